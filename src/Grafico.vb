Public Class Grafico

    ''' <summary>
    ''' The chart images of each language, in the application order of Calculo.cboAplicacao (0 to
    ''' 3), the same ones that PrintCalculoRI.PrintRelatorio draws.
    ''' </summary>
    Private Shared ReadOnly Graficos As New Dictionary(Of String, String()) From {
        {"pt-BR", {"pt_bomba_centrifuga_valvula", "pt_bomba_centrifuga_by_pass", "pt_ventilador_exaustor_damper_na_entrada", "pt_ventilador_exaustor_damper_na_saida"}},
        {"en-US", {"en_centrifugal_pumps_valve", "en_centrifugal_pumps_by_pass", "en_fan_centrifugal_fan_input_damper", "en_fan_centrifugal_fan_output_damper"}},
        {"es-ES", {"es_bombas_centrifugas_valvula", "es_bombas_centrifugas_by_pass", "es_ventilador_extractor_de_aire_damper_en_la_entrada", "es_ventilador_extractor_de_aire_damper_en_la_salida"}}}

    ''' <summary>
    ''' Shows the chart of the application (0 to 3) in the language; any other index, such as -1
    ''' when nothing is chosen, shows no image.
    ''' </summary>
    Public Sub SeGraficoToShow(ByVal tipoAplicacao As Integer, ByVal culture As String)
        Dim nomes() As String = Nothing
        If tipoAplicacao >= 0 AndAlso tipoAplicacao <= 3 AndAlso Graficos.TryGetValue(culture, nomes) Then
            picGrafico.Image = CType(My.Resources.ResourceManager.GetObject(nomes(tipoAplicacao)), Image)
        Else
            picGrafico.Image = Nothing
        End If
    End Sub

End Class
