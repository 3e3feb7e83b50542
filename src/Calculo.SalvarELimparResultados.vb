' Persists the calculator's inputs to a one-line file, exports a formatted text report of inputs
' and results, and clears the shown results when an input changes. Salvar and SalvarComo work as a
' pair through the shared NomeArq path: Salvar writes when a path is known and otherwise defers to
' SalvarComo, which picks a path and calls Salvar again. SalvarComoTexto is independent and leaves
' NomeArq unchanged. The change handlers all route to LimparResultados, so the result boxes stay
' empty until the next calculation.
Imports System.IO

Partial Public Class Calculo
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Writes every input as one comma-separated line to NomeArq. With no path yet, it asks for one
    ''' through SalvarComo; if that dialog is cancelled nothing is written. Any failure while
    ''' writing shows message 78.
    ''' </summary>
    Private Sub Salvar()
        Try
            ' An empty NomeArq leads into SalvarComo, which sets a non-empty name before calling
            ' back here, so the recursion stops after one round.
            If (NomeArq.Length = 0) Then
                SalvarComo()
            Else
                ' FileMode.Create truncates an existing file, so after a save the file holds only
                ' this one line.
                Dim p_Arquivo As New FileStream(NomeArq, FileMode.Create, FileAccess.Write)
                Dim db As New StreamWriter(p_Arquivo)
                db.BaseStream.Seek(0, SeekOrigin.Begin)

                ' The application index goes first and unquoted, and is -1 when nothing is
                ' selected. Each later field is identified only by its position: reference, days,
                ' flows 100 to 50, motor power, unit flag, kWh price, inverter price, efficiency,
                ' then flows 40 to 10. Reordering these appends changes the file layout.
                Dim Linha As New Text.StringBuilder(cboAplicacao.SelectedIndex.ToString)
                Linha.Append(",""" & txtReferencia.Text & """")
                Linha.Append(",""" & nudDiasEmOperacao.Value & """")
                Linha.Append(",""" & nudVazao_100.Value & """")
                Linha.Append(",""" & nudVazao_90.Value & """")
                Linha.Append(",""" & nudVazao_80.Value & """")
                Linha.Append(",""" & nudVazao_70.Value & """")
                Linha.Append(",""" & nudVazao_60.Value & """")
                Linha.Append(",""" & nudVazao_50.Value & """")
                Linha.Append(",""" & txtPotenciaMotor.Text & """")
                ' The power unit is stored as a flag between # marks rather than quotes. Index 0
                ' gives #TRUE#, and any other index, including -1, gives #FALSE#.
                Linha.Append(",#" & IIf(cboUnPotencia.SelectedIndex = 0, "TRUE", "FALSE") & "#")
                Linha.Append(",""" & txtValorkWh.Text & """")
                Linha.Append(",""" & txtValorInversorDeFrequencia.Text & """")
                Linha.Append(",""" & txtRendimento.Text & """")
                Linha.Append(",""" & nudVazao_40.Value & """")
                Linha.Append(",""" & nudVazao_30.Value & """")
                Linha.Append(",""" & nudVazao_20.Value & """")
                Linha.Append(",""" & nudVazao_10.Value & """")

                db.WriteLine(Linha.ToString)
                ' Close flushes the writer's buffer and closes the underlying FileStream. Without
                ' it, the line may never reach the disk.
                db.Close()
            End If
        Catch ex As Exception
            MsgBox(component_resource_manager.GetString("strMensagem_78", objCulture), MsgBoxStyle.Critical, Me.ParentForm.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Sets NomeArq only when the dialog is confirmed with a non-empty name, then saves through
    ''' Salvar. Errors from that write show Salvar's message, not this one.
    ''' </summary>
    Private Sub SalvarComo()
        Try
            If SaveFileDialog1.ShowDialog() = DialogResult.OK AndAlso SaveFileDialog1.FileName.Length > 0 Then
                NomeArq = SaveFileDialog1.FileName
                Salvar()
            End If
        Catch ex As Exception
            ' Reached only for failures outside Salvar's own Try block, such as those from the
            ' dialog itself.
            MsgBox(component_resource_manager.GetString("strMensagem_79", objCulture), MsgBoxStyle.Critical, Me.ParentForm.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a human-readable report to a path chosen in SaveFileDialog2, overwriting any existing
    ''' file. Failures show message 75.
    ''' </summary>
    Private Sub SalvarComoTexto()
        Try
            If SaveFileDialog2.ShowDialog() = DialogResult.OK AndAlso SaveFileDialog2.FileName.Length > 0 Then
                Dim FileStream As New FileStream(SaveFileDialog2.FileName, FileMode.Create, FileAccess.Write)
                Dim StreamWriter As New StreamWriter(FileStream)
                StreamWriter.BaseStream.Seek(0, SeekOrigin.Begin)

                ' Each of the three header lines is built by StringManipulation.GetBiAlinhedText
                ' from two texts and StringManipulation.FixWidth. These lines combine the
                ' My.Settings company fields with today's short date, phone and fax.
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(My.Settings.Empresa, component_resource_manager.GetString("strMensagem_130", objCulture) & Date.Today.ToShortDateString, StringManipulation.FixWidth))
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(My.Settings.Endereço, component_resource_manager.GetString("strMensagem_203", objCulture) & ": " & My.Settings.Telefone, StringManipulation.FixWidth))
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(My.Settings.Cidade & ", " & My.Settings.Estado & " " & My.Settings.CEP & " - " & My.Settings.Pais, component_resource_manager.GetString("strMensagem_204", objCulture) & ": " & My.Settings.Fax, StringManipulation.FixWidth))
                ' A dash rule as wide as StringManipulation.FixWidth, so it matches the header
                ' width.
                StreamWriter.WriteLine(New String("-"c, StringManipulation.FixWidth))

                StreamWriter.WriteLine(component_resource_manager.GetString("strMensagem_131", objCulture))
                StreamWriter.WriteLine()
                StreamWriter.WriteLine(cboAplicacao.Text)
                StreamWriter.WriteLine(component_resource_manager.GetString("strMensagem_134", objCulture) & txtReferencia.Text)
                StreamWriter.WriteLine(component_resource_manager.GetString("strMensagem_137", objCulture) & "     " & component_resource_manager.GetString("strMensagem_136", objCulture))
                StreamWriter.WriteLine("                  " & component_resource_manager.GetString("strMensagem_138", objCulture))
                ' The flow table lists percentages 100 down to 10 in a fixed-spaced column,
                ' followed by each NumericUpDown value. The order here is descending, unlike the
                ' order in the saved line.
                StreamWriter.WriteLine(" 100                 " & nudVazao_100.Value.ToString)
                StreamWriter.WriteLine("  90                 " & nudVazao_90.Value.ToString)
                StreamWriter.WriteLine("  80                 " & nudVazao_80.Value.ToString)
                StreamWriter.WriteLine("  70                 " & nudVazao_70.Value.ToString)
                StreamWriter.WriteLine("  60                 " & nudVazao_60.Value.ToString)
                StreamWriter.WriteLine("  50                 " & nudVazao_50.Value.ToString)
                StreamWriter.WriteLine("  40                 " & nudVazao_40.Value.ToString)
                StreamWriter.WriteLine("  30                 " & nudVazao_30.Value.ToString)
                StreamWriter.WriteLine("  20                 " & nudVazao_20.Value.ToString)
                StreamWriter.WriteLine("  10                 " & nudVazao_10.Value.ToString)
                StreamWriter.WriteLine()
                ' Label and value pairs use a fixed width of 50. The unit or currency text
                ' currently shown in the combo box is embedded in parentheses in the label.
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(component_resource_manager.GetString("strMensagem_151", objCulture) & "(" & cboUnPotencia.Text & "):", txtPotenciaMotor.Text, 50))
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(component_resource_manager.GetString("strMensagem_155", objCulture) & "(" & cboMoeda.Text & "):", txtValorkWh.Text, 50))
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(component_resource_manager.GetString("strMensagem_157", objCulture) & "(" & cboMoeda.Text & "):", txtValorInversorDeFrequencia.Text, 50))
                StreamWriter.WriteLine()
                ' Results are copied from the text boxes as they stand. After any input change,
                ' LimparResultados has emptied them, so the report carries blank results until
                ' they are recalculated.
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(component_resource_manager.GetString("strMensagem_158", objCulture) & ":", txtEconomiaAnualkWh.Text, 50))
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(component_resource_manager.GetString("strMensagem_159", objCulture) & " (" & cboMoeda.Text & "):", txtEconomiaAnualValor.Text, 50))
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(component_resource_manager.GetString("strMensagem_122", objCulture) & ":", txtTempoDeRetornoDeInvestimento.Text, 50))
                StreamWriter.WriteLine()
                StreamWriter.WriteLine(StringManipulation.GetBiAlinhedText(component_resource_manager.GetString("strMensagem_165", objCulture), nudDiasEmOperacao.Value.ToString, 50))

                StreamWriter.WriteLine()
                StreamWriter.WriteLine()
                ' Three resource strings are joined into one text before being passed to
                ' GetTextWithBreakLines with 0.
                StreamWriter.WriteLine(StringManipulation.GetTextWithBreakLines(component_resource_manager.GetString("strMensagem_166", objCulture) & component_resource_manager.GetString("strMensagem_167", objCulture) & component_resource_manager.GetString("strMensagem_168", objCulture), 0))
                StreamWriter.WriteLine()
                StreamWriter.WriteLine(StringManipulation.GetTextWithBreakLines(component_resource_manager.GetString("strMensagem_169", objCulture), 0))
                StreamWriter.WriteLine(StringManipulation.GetTextWithBreakLines(component_resource_manager.GetString("strMensagem_170", objCulture), 0))
                StreamWriter.Close()
            End If
        Catch ex As Exception
            MsgBox(component_resource_manager.GetString("strMensagem_75", objCulture), MsgBoxStyle.Critical, Me.ParentForm.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Empties the three result boxes. The handlers below call it so that a result never stays on
    ''' screen after one of their inputs changes.
    ''' </summary>
    Private Sub LimparResultados()
        txtEconomiaAnualkWh.Text = ""
        txtEconomiaAnualValor.Text = ""
        txtTempoDeRetornoDeInvestimento.Text = ""
    End Sub

    Private Sub cboMoeda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMoeda.SelectedIndexChanged
        ' Each label is rebuilt from its Tag rather than its Text, because the Text no longer
        ' contains the "R$" placeholder after the first change. For example, a Tag of "Valor (R$)"
        ' with "US$" selected gives "Valor (US$)", and switching again still works.
        lblEconomiaAnualValor.Text = lblEconomiaAnualValor.Tag.Replace("R$", cboMoeda.SelectedItem.ToString())
        lblValorDoInversosDeFrequencia.Text = lblValorDoInversosDeFrequencia.Tag.Replace("R$", cboMoeda.SelectedItem.ToString())
        lblValorDokWh.Text = lblValorDokWh.Tag.Replace("R$", cboMoeda.SelectedItem.ToString())
        ' A currency change also clears the results, like the other input changes.
        LimparResultados()
    End Sub

    ''' <summary>
    ''' Changing the application clears the results computed for the previous one.
    ''' </summary>
    Private Sub cboAplicacao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAplicacao.SelectedIndexChanged
        LimparResultados()
    End Sub

    Private Sub cboUnPotencia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUnPotencia.SelectedIndexChanged
        LimparResultados()
    End Sub

    Private Sub nudDiasEmOperacao_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudDiasEmOperacao.ValueChanged
        LimparResultados()
    End Sub

    Private Sub nudVazao_100_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudVazao_100.ValueChanged
        LimparResultados()
    End Sub

    Private Sub nudVazao_50_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudVazao_50.ValueChanged
        LimparResultados()
    End Sub

    Private Sub nudVazao_60_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudVazao_60.ValueChanged
        LimparResultados()
    End Sub

    Private Sub nudVazao_70_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudVazao_70.ValueChanged
        LimparResultados()
    End Sub

    Private Sub nudVazao_80_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudVazao_80.ValueChanged
        LimparResultados()
    End Sub

    Private Sub nudVazao_90_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudVazao_90.ValueChanged
        LimparResultados()
    End Sub

    Private Sub txtPotenciaMotor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPotenciaMotor.TextChanged
        LimparResultados()
    End Sub

    Private Sub txtRendimento_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRendimento.TextChanged
        LimparResultados()
    End Sub

    Private Sub txtValorkWh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorkWh.TextChanged
        LimparResultados()
    End Sub

    Private Sub txtValorInversorDeFrequencia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorInversorDeFrequencia.TextChanged
        LimparResultados()
    End Sub

End Class
