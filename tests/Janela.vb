Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's main window, started once as the program starts it (My.Forms' frmMain run by
''' Application.Run), on a thread of its own; the tests act on it through Executa.
''' </summary>
Public Module Janela

    Private Principal As frmMain
    Private Fio As Thread
    Private ReadOnly Pronta As New ManualResetEvent(False)

    Public Function Executa(Of T)(ByVal acao As Func(Of frmMain, T)) As T
        If Principal Is Nothing Then
            Fio = New Thread(Sub()
                                     Principal = Global.GARRITIX.AUTOMACAO.CRI.My.MyProject.Forms.frmMain
                                     AddHandler Principal.Shown, Sub() Pronta.Set()
                                     Application.Run(Principal)
                                 End Sub)
            Fio.SetApartmentState(ApartmentState.STA)
            Fio.IsBackground = True
            Fio.Start()
            If Not Pronta.WaitOne(30000) Then Throw New TimeoutException("The window did not open.")
        End If
        ' The window's own culture holds inside, as in the program: the caller's does not flow.
        Using ExecutionContext.SuppressFlow()
            Return CType(Principal.Invoke(acao, Principal), T)
        End Using
    End Function

    Public Sub Executa(ByVal acao As Action(Of frmMain))
        Executa(Function(f)
                    acao(f)
                    Return True
                End Function)
    End Sub

    ''' <summary>
    ''' Closes the window as a user does, answering Yes to its question, and waits for the program
    ''' to end.
    ''' </summary>
    Public Sub Fecha()
        If Principal IsNot Nothing Then
            Responde(DialogResult.Yes, Sub(f) f.Close())
            Fio.Join(10000)
        End If
    End Sub

    ''' <summary>
    ''' Runs the action on the window, answering each modal box that it opens with the result (OK
    ''' clicks the box's accept button where it has one, as a user does: Mono's file dialogs return
    ''' OK only so); returns the texts of the boxes, one a line (a message box's message, else its
    ''' title).
    ''' </summary>
    Public Function Responde(ByVal resposta As DialogResult, ByVal acao As Action(Of frmMain)) As String
        Return Executa(Function(f)
                           Dim textos As New List(Of String)
                           Dim relogio As New Windows.Forms.Timer With {.Interval = 100}
                           AddHandler relogio.Tick, Sub()
                                                        For Each caixa As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                            If caixa IsNot f AndAlso caixa.Modal Then
                                                                Dim campo As FieldInfo = caixa.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                                textos.Add(If(campo Is Nothing, caixa.Text, CStr(campo.GetValue(caixa))))
                                                                If resposta = DialogResult.OK AndAlso caixa.AcceptButton IsNot Nothing Then caixa.AcceptButton.PerformClick() Else caixa.DialogResult = resposta
                                                            End If
                                                        Next
                                                    End Sub
                           relogio.Start()
                           acao(f)
                           relogio.Dispose()
                           Return String.Join(Environment.NewLine, textos)
                       End Function)
    End Function

    ''' <summary>
    ''' Fills Cálculo with the worked example: 10 kW, 90 %, 0,50 a kWh, 5000 for the inverter, 4 hours a day
    ''' at each flow from 100 to 50 %, 300 days.
    ''' </summary>
    Public Sub Preenche(ByVal c As Calculo, ByVal aplicacao As Integer)
        c.cboAplicacao.SelectedIndex = aplicacao
        c.cboUnPotencia.SelectedIndex = 0
        c.txtPotenciaMotor.Text = "10"
        c.txtRendimento.Text = "90"
        c.txtValorkWh.Text = "0,50"
        c.txtValorInversorDeFrequencia.Text = "5000"
        c.nudDiasEmOperacao.Value = 300
        For Each n As NumericUpDown In {c.nudVazao_100, c.nudVazao_90, c.nudVazao_80, c.nudVazao_70, c.nudVazao_60, c.nudVazao_50}
            n.Value = 4
        Next
        For Each n As NumericUpDown In {c.nudVazao_40, c.nudVazao_30, c.nudVazao_20, c.nudVazao_10}
            n.Value = 0
        Next
    End Sub

    ''' <summary>
    ''' Clicks a link label as a user does, raising its LinkClicked event.
    ''' </summary>
    Public Sub Clica(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>
    ''' Leaves a field as a user does after typing in it, raising its Validated event.
    ''' </summary>
    Public Sub Sai(ByVal campo As Control)
        GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(campo, {EventArgs.Empty})
    End Sub

End Module

<CollectionDefinition("Janela")>
Public Class JanelaColecao
    Implements ICollectionFixture(Of JanelaAberta)
End Class

''' <summary>
''' Closes the window once the tests that use it have run.
''' </summary>
Public Class JanelaAberta
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Fecha()
    End Sub
End Class
