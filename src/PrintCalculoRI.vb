' Prints a one-page report of a savings calculation. The caller fills the public fields, the
' resource manager and the culture, then either calls Imprimir to pick a printer and print, or
' calls PreparePrintDocument to get an unprinted document to render itself. Both attach
' PrintRelatorio to PrintPage. That handler draws a logo, a header with company data from
' My.Settings, two tables, a chart image and two note paragraphs. Positions are layout units
' scaled by 1.44 and tracked in the margin fields and a running anchor, intLocal. Errors during
' printing are shown in a message box rather than thrown.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Printing

Public Class PrintCalculoRI

    ''' <summary>
    ''' Declared without a type, so these are Object and the arithmetic on them is late-bound.
    ''' PrintRelatorio reassigns all of them on entry because it shifts both margins while drawing,
    ''' and a second render of the same document would otherwise start from the shifted positions.
    ''' </summary>
    Private mlngTopMargin, mlngLeftMargin, mlngHeaderFontSize, mlngBodyFontSize
    Private mstrHeaderFontName, mstrBodyFontName As Object
    Private Pagina As Integer

    ''' <summary>
    ''' Supplies every localized label on the page and the error texts. It and objCulture must be
    ''' assigned before any print, because both the drawing code and its Catch blocks call GetString
    ''' on them.
    ''' </summary>
    Public component_resource_manager As System.ComponentModel.ComponentResourceManager
    Public objCulture As System.Globalization.CultureInfo

    ''' <summary>
    ''' Printed exactly as given, with no formatting or checking. They are read when the page is
    ''' drawn, not when the document is created, so they can change up to the moment of printing.
    ''' </summary>
    Public Referencia, Aplicacao, Potencia, Rendimento As String
    Public ValorkWh As String
    Public ValorInversor As String
    ''' <summary>
    ''' Flow-table values for the 100% row down to the 10% row, drawn in that order in the third
    ''' column of the left table.
    ''' </summary>
    Public Vazao100, Vazao90, Vazao80, Vazao70, Vazao60, Vazao50 As String
    Public Vazao40, Vazao30, Vazao20, Vazao10, DiaAno As String
    Public UnPotencia, Moeda As String
    Public EconomiaAnualkWh, EconomiaAnualValor As String
    Public TempoDeRetornoDeInvestimento As String
    ''' <summary>
    ''' Selects the chart together with culture: 0 to 3 pick the resources named for pump valve,
    ''' pump bypass, fan inlet damper and fan outlet damper. Any other value leaves the blank
    ''' placeholder.
    ''' </summary>
    Public oTipoGrafico As Integer
    ''' <summary>
    ''' Matched as a culture name (pt-BR, en-US, es-ES) only when choosing the chart. objCulture
    ''' separately drives the strings and the date column, so the caller keeps the two in step.
    ''' </summary>
    Public culture As String

    ''' <summary>
    ''' Returns a document with the page handler attached but not printed, for a caller that
    ''' previews or prints it itself and then owns it.
    ''' </summary>
    Public Function PreparePrintDocument() As PrintDocument
        Dim MyPrintDocument As New PrintDocument
        AddHandler MyPrintDocument.PrintPage, AddressOf Me.PrintRelatorio
        Return MyPrintDocument
    End Function

    ''' <summary>
    ''' Builds its own document and prints only when the dialog returns OK. Cancel prints nothing
    ''' and shows no message.
    ''' </summary>
    Public Sub Imprimir()
        Try
            Dim MyPrintDocument As New PrintDocument
            AddHandler MyPrintDocument.PrintPage, AddressOf Me.PrintRelatorio
            Dim Dialogo As New PrintDialog
            With Dialogo
                .Document = MyPrintDocument
                ' Requests the extended, newer-style Windows print dialog.
                .UseEXDialog = True
                If .ShowDialog() = DialogResult.OK Then .Document.Print()
            End With
        Catch ex As System.Drawing.Printing.InvalidPrinterException
            ' Raised when no valid printer is available. The user then sees the generic
            ' print-failure text followed by the printer-specific message instead of the exception
            ' text.
            MsgBox(component_resource_manager.GetString("strMensagem_94", objCulture) & ". " & component_resource_manager.GetString("strMensagem_97", objCulture), MsgBoxStyle.Exclamation, frmMain.Text)
        Catch ex As Exception
            MsgBox(component_resource_manager.GetString("strMensagem_94", objCulture) & ". " & ex.Message, MsgBoxStyle.Exclamation, frmMain.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the whole report on a single page, from a fixed top margin downward, with offsets
    ''' multiplied by PxlPerMM_X or PxlPerMM_Y. intLocal is the vertical anchor for each block, and
    ''' rows are placed above and below it. HasMorePages is never set, so printing ends after this
    ''' page.
    ''' </summary>
    Private Sub PrintRelatorio(ByVal sender As Object, ByVal Relatorio As System.Drawing.Printing.PrintPageEventArgs)

        Try
            Dim intLocal As Integer

            Dim objfont, objfont2, objfont3 As Font

            Dim intI, intX As Integer
            Dim arrStr() As String

            Dim PxlPerMM_X As Single
            Dim PxlPerMM_Y As Single

            ' Scale from layout units to page coordinates. For example, the logo's x offset of 458
            ' becomes 41 + 458 × 1.44 = 700.52.
            PxlPerMM_X = 1.44   ' mm
            PxlPerMM_Y = 1.44   ' mm

            ' Reset on every call because later steps add to the top margin and replace the left
            ' margin.
            mlngTopMargin = 44 ' top margin
            mlngLeftMargin = 41 'left margin
            mlngHeaderFontSize = 16
            mlngBodyFontSize = 7
            mstrHeaderFontName = "Arial"
            mstrBodyFontName = "Arial"

            Pagina = 1

            objfont = New Font("Arial", 14, FontStyle.Bold)

            objfont2 = New Font("Arial", 8)
            objfont3 = New Font("Arial", 11, FontStyle.Bold Or FontStyle.Italic)

            ' Logo at the top right, drawn at a fixed 75 × 52 whatever the resource's own size.
            Relatorio.Graphics.DrawImage(My.Resources.GARRITIX, mlngLeftMargin + 458 * PxlPerMM_X, mlngTopMargin, 75, 52)

            ' The header grid goes 50 × 1.44 = 72 units below the top, and the next line moves the
            ' top margin there too, so header text is placed relative to 44 + 72 = 116.
            Relatorio.Graphics.DrawImage(My.Resources.Grid_de_Impressão, mlngLeftMargin, mlngTopMargin + 50 * PxlPerMM_Y)
            mlngTopMargin += 50 * PxlPerMM_Y

            Dim Lengh_DataPrint As Integer
            ' Picks the x of the right column for date, phone and fax. pt-BR and en-US give 362 ×
            ' 1.44 = 521.28, and es-ES gives 504. Any other culture leaves 0, which puts those
            ' lines at the left margin over the company column.
            Select Case objCulture.Name
                Case "pt-BR"
                    Lengh_DataPrint = 362
                Case "es-ES"
                    Lengh_DataPrint = 350
                Case "en-US"
                    Lengh_DataPrint = 362
            End Select

            ' Company name in 14 pt bold, then address and city lines at raw offsets 22 and 35.
            ' These pair with the date, phone and fax in the right column at 9, 22 and 35; those
            ' offsets are not scaled.
            Relatorio.Graphics.DrawString(My.Settings.Empresa, objfont, Brushes.Black, mlngLeftMargin + 65 * PxlPerMM_X, mlngTopMargin, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_130", objCulture) & Date.Today.ToShortDateString, objfont2, Brushes.Black, mlngLeftMargin + Lengh_DataPrint * PxlPerMM_X, mlngTopMargin + 9, New StringFormat)
            Relatorio.Graphics.DrawString(My.Settings.Endereço & " CEP:" & My.Settings.CEP, objfont2, Brushes.Black, mlngLeftMargin + 65 * PxlPerMM_X, mlngTopMargin + 22, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_203", objCulture) & ": " & My.Settings.Telefone, objfont2, Brushes.Black, mlngLeftMargin + Lengh_DataPrint * PxlPerMM_X, mlngTopMargin + 22, New StringFormat)
            Relatorio.Graphics.DrawString(My.Settings.Cidade & ", " & My.Settings.Estado & " - " & My.Settings.Pais, objfont2, Brushes.Black, mlngLeftMargin + 65 * PxlPerMM_X, mlngTopMargin + 35, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_204", objCulture) & ": " & My.Settings.Fax, objfont2, Brushes.Black, mlngLeftMargin + Lengh_DataPrint * PxlPerMM_X, mlngTopMargin + 35, New StringFormat)
            ' Rule under the header, 60 raw units below the shifted top margin, from x = 41 + 93.6
            ' to 41 + 645.12.
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 65 * PxlPerMM_X, mlngTopMargin + 45 + 15, mlngLeftMargin + 448 * PxlPerMM_X, mlngTopMargin + 45 + 15)

            ' Moves the title left of the header column: 41 − 10.08 + 103.68 ≈ 134.6.
            mlngLeftMargin -= 7 * PxlPerMM_X

            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_131", objCulture), objfont3, Brushes.Black, mlngLeftMargin + 72 * PxlPerMM_X, mlngTopMargin + 48 + 20, New StringFormat)
            ' Assigned outright rather than adjusted, so the body always starts at 95 × 1.44 =
            ' 136.8 whatever the header did to the margin.
            mlngLeftMargin = (100 * PxlPerMM_X) - (5 * PxlPerMM_X) 'left margin
            ' Replaces the 8 pt header font with the 7 pt body font used for all table text and
            ' notes.
            objfont2.Dispose()
            objfont2 = New Font("Arial", mlngBodyFontSize)

            ' Anchor of the first box: 116 + 146.88 = 262.88, rounded to 263 on assignment to the
            ' Integer.
            intLocal = mlngTopMargin + (102 * PxlPerMM_Y)

            ' Application/reference box: a frame 350 units wide with a divider at 45. The
            ' application row runs from −29 to −18 and the reference row from there to −10.
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y) 'TOP
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin, intLocal - 10 * PxlPerMM_Y) 'h top Left
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 45 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 45 * PxlPerMM_X, intLocal - 10 * PxlPerMM_Y) 'h top 
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 10 * PxlPerMM_Y)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_2", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 4 * PxlPerMM_X, intLocal - 28 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(Aplicacao, objfont2, Brushes.Black, mlngLeftMargin + 48 * PxlPerMM_X, intLocal - 28 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal - 18 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 18 * PxlPerMM_Y)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_134", objCulture) & Space(2) & (Referencia), objfont2, Brushes.Black, mlngLeftMargin + 4 * PxlPerMM_X, intLocal - 18 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal - 10 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 10 * PxlPerMM_Y)
            ' Drawn against this first anchor before it moves, 116 × 1.44 = 167.04 below it (263 +
            ' 167.04 ≈ 430). That lands under the flow table, whose bottom is at 299 + 113.76 ≈
            ' 413.
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_165", objCulture) & Space(1) & DiaAno, objfont2, Brushes.Black, mlngLeftMargin, intLocal + 116 * PxlPerMM_Y, New StringFormat)
            ' Adds 36 raw, unscaled units, so 263 becomes 299, the anchor shared by the two
            ' side-by-side tables.
            intLocal = intLocal + 27 + 9

            ' Left table, 128 units wide. A header band runs from −29 to −11, then ten rows 9
            ' units apart run from −11 to 79, and each row's text sits 1 unit below its top rule.
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal - 11 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal - 11 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_135", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 4 * PxlPerMM_X, intLocal - 28 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_136", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 48 * PxlPerMM_X, intLocal - 28 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_138", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 48 * PxlPerMM_X, intLocal - 19 * PxlPerMM_Y, New StringFormat)
            ' Row labels: six localized ones for the upper rows, then literal numbers for the last
            ' four.
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_139", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 15 * PxlPerMM_X, intLocal - 10 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_141", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 15 * PxlPerMM_X, intLocal - 1 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_143", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 15 * PxlPerMM_X, intLocal + 8 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_145", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 15 * PxlPerMM_X, intLocal + 17 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_147", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 15 * PxlPerMM_X, intLocal + 26 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_149", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 15 * PxlPerMM_X, intLocal + 35 * PxlPerMM_Y, New StringFormat)
            ' Plain numbers need no translation; they sit 2 units further right than the localized
            ' labels.
            Relatorio.Graphics.DrawString("40", objfont2, Brushes.Black, mlngLeftMargin + 17 * PxlPerMM_X, intLocal + 44 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString("30", objfont2, Brushes.Black, mlngLeftMargin + 17 * PxlPerMM_X, intLocal + 53 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString("20", objfont2, Brushes.Black, mlngLeftMargin + 17 * PxlPerMM_X, intLocal + 62 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString("10", objfont2, Brushes.Black, mlngLeftMargin + 17 * PxlPerMM_X, intLocal + 71 * PxlPerMM_Y, New StringFormat)

            ' Each value goes in the third column at 75 units, and the rule closing its row is
            ' drawn right after it.
            Relatorio.Graphics.DrawString(Vazao100, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal - 10 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal - 2 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal - 2 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(Vazao90, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal - 1 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal + 7 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 7 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(Vazao80, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal + 8 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal + 16 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 16 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(Vazao70, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal + 17 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal + 25 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 25 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(Vazao60, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal + 26 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal + 34 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 34 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(Vazao50, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal + 35 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal + 43 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 43 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(Vazao40, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal + 44 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal + 52 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 52 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(Vazao30, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal + 53 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal + 61 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 61 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(Vazao20, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal + 62 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal + 70 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 70 * PxlPerMM_Y)

            Relatorio.Graphics.DrawString(Vazao10, objfont2, Brushes.Black, mlngLeftMargin + 75 * PxlPerMM_X, intLocal + 71 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal + 79 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 79 * PxlPerMM_Y)

            ' Vertical borders of the left table at 0, 45 and 128, spanning its full height from
            ' −29 to 79.
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin, intLocal + 79 * PxlPerMM_Y)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 45 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 45 * PxlPerMM_X, intLocal + 79 * PxlPerMM_Y)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 128 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 128 * PxlPerMM_X, intLocal + 79 * PxlPerMM_Y)

            ' Right table starts 10 units past the left one, spans 138 to 350 with values at 283,
            ' and its first four rows run from −29 to 7.
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 138 * PxlPerMM_X, intLocal + 7 * PxlPerMM_Y)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 283 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 283 * PxlPerMM_X, intLocal + 7 * PxlPerMM_Y)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 29 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal + 7 * PxlPerMM_Y)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_153", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 146 * PxlPerMM_X, intLocal - 28 * PxlPerMM_Y, New StringFormat)
            ' Only the exact text kW selects the strMensagem_152 suffix after the power; any other
            ' unit, including an empty one, gets strMensagem_154.
            If UnPotencia = "kW" Then
                Relatorio.Graphics.DrawString(Potencia & component_resource_manager.GetString("strMensagem_152", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 285 * PxlPerMM_X, intLocal - 28 * PxlPerMM_Y, New StringFormat)
            Else
                Relatorio.Graphics.DrawString(Potencia & component_resource_manager.GetString("strMensagem_154", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 285 * PxlPerMM_X, intLocal - 28 * PxlPerMM_Y, New StringFormat)
            End If

            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal - 20 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 20 * PxlPerMM_Y)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_197", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 146 * PxlPerMM_X, intLocal - 19 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(Rendimento, objfont2, Brushes.Black, mlngLeftMargin + 285 * PxlPerMM_X, intLocal - 19 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal - 11 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 11 * PxlPerMM_Y)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_155", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 146 * PxlPerMM_X, intLocal - 10 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(ValorkWh, objfont2, Brushes.Black, mlngLeftMargin + 285 * PxlPerMM_X, intLocal - 10 * PxlPerMM_Y, New StringFormat)

            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal - 2 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 2 * PxlPerMM_Y)
            ' Moeda is inserted into the label in parentheses, giving the label text, then a
            ' space, then "(" & Moeda & "):".
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_157", objCulture) & " (" & Moeda & "):", objfont2, Brushes.Black, mlngLeftMargin + 146 * PxlPerMM_X, intLocal - 1 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(ValorInversor, objfont2, Brushes.Black, mlngLeftMargin + 285 * PxlPerMM_X, intLocal - 1 * PxlPerMM_Y, New StringFormat)

            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal + 7 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal + 7 * PxlPerMM_Y)

            ' Adds 40 raw units, so 299 becomes 339. The savings block's top rule at 339 − 15.84 ≈
            ' 323 therefore leaves a gap below the first block's bottom at 299 + 10.08 ≈ 309.
            intLocal = intLocal + 27 + 9 + 4

            ' Savings block with annual kWh, annual value and payback rows, using the same columns
            ' as the block above.
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal - 11 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 11 * PxlPerMM_Y)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal - 11 * PxlPerMM_Y, mlngLeftMargin + 138 * PxlPerMM_X, intLocal + 16 * PxlPerMM_Y)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 283 * PxlPerMM_X, intLocal - 11 * PxlPerMM_Y, mlngLeftMargin + 283 * PxlPerMM_X, intLocal + 16 * PxlPerMM_Y)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 11 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal + 16 * PxlPerMM_Y)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_158", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 146 * PxlPerMM_X, intLocal - 10 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(EconomiaAnualkWh, objfont2, Brushes.Black, mlngLeftMargin + 285 * PxlPerMM_X, intLocal - 10 * PxlPerMM_Y, New StringFormat)

            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal - 2 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal - 2 * PxlPerMM_Y)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_159", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 146 * PxlPerMM_X, intLocal - 1 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(EconomiaAnualValor, objfont2, Brushes.Black, mlngLeftMargin + 285 * PxlPerMM_X, intLocal - 1 * PxlPerMM_Y, New StringFormat)

            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal + 7 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal + 7 * PxlPerMM_Y)
            Relatorio.Graphics.DrawString(component_resource_manager.GetString("strMensagem_35", objCulture), objfont2, Brushes.Black, mlngLeftMargin + 146 * PxlPerMM_X, intLocal + 8 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawString(TempoDeRetornoDeInvestimento, objfont2, Brushes.Black, mlngLeftMargin + 285 * PxlPerMM_X, intLocal + 8 * PxlPerMM_Y, New StringFormat)
            Relatorio.Graphics.DrawLine(Pens.Black, mlngLeftMargin + 138 * PxlPerMM_X, intLocal + 16 * PxlPerMM_Y, mlngLeftMargin + 350 * PxlPerMM_X, intLocal + 16 * PxlPerMM_Y)
            ' Chart anchor: 339 − 27 + 144 = 456.
            intLocal = CInt(intLocal - 27 + 100 * PxlPerMM_Y)

            ' Placeholder, so an unmatched culture or chart type draws a 1 × 1 blank bitmap
            ' instead of failing on Nothing.
            Dim img As Image = New Bitmap(1, 1)

            Select Case culture
                Case "pt-BR"
                    If oTipoGrafico = 0 Then
                        img = My.Resources.pt_bomba_centrifuga_valvula
                    ElseIf oTipoGrafico = 1 Then
                        img = My.Resources.pt_bomba_centrifuga_by_pass
                    ElseIf oTipoGrafico = 2 Then
                        img = My.Resources.pt_ventilador_exaustor_damper_na_entrada
                    ElseIf oTipoGrafico = 3 Then
                        img = My.Resources.pt_ventilador_exaustor_damper_na_saida
                    End If
                Case "en-US"
                    If oTipoGrafico = 0 Then
                        img = My.Resources.en_centrifugal_pumps_valve
                    ElseIf oTipoGrafico = 1 Then
                        img = My.Resources.en_centrifugal_pumps_by_pass
                    ElseIf oTipoGrafico = 2 Then
                        img = My.Resources.en_fan_centrifugal_fan_input_damper
                    ElseIf oTipoGrafico = 3 Then
                        img = My.Resources.en_fan_centrifugal_fan_output_damper
                    End If
                Case "es-ES"
                    If oTipoGrafico = 0 Then
                        img = My.Resources.es_bombas_centrifugas_valvula
                    ElseIf oTipoGrafico = 1 Then
                        img = My.Resources.es_bombas_centrifugas_by_pass
                    ElseIf oTipoGrafico = 2 Then
                        img = My.Resources.es_ventilador_extractor_de_aire_damper_en_la_entrada
                    ElseIf oTipoGrafico = 3 Then
                        img = My.Resources.es_ventilador_extractor_de_aire_damper_en_la_salida
                    End If
            End Select

            ' Chart drawn at 65% of its pixel size, 2 units left of the body margin.
            Relatorio.Graphics.DrawImage(img, mlngLeftMargin - 2 * PxlPerMM_X, intLocal + 5 * PxlPerMM_Y, CInt(img.Width * 0.65), CInt(img.Height * 0.65))
            ' Advances the anchor by the drawn height divided by 1.44. For example, an image 400
            ' pixels high is drawn 260 high and adds 260 / 1.44 ≈ 180.6, rounded to 181. The notes
            ' then add their own 72-unit offset.
            intLocal = intLocal + (CInt(img.Height * 0.65) / PxlPerMM_Y)

            ' StringManipulation.GetTextWithBreakLines wraps the note at 110 and the result is
            ' split into lines. Each line is drawn 9 units below the previous one, starting 72
            ' units under the anchor.
            arrStr = StringManipulation.GetTextWithBreakLines(component_resource_manager.GetString("strMensagem_191", objCulture), 110).Split(Environment.NewLine)
            For intI = 0 To arrStr.Length - 1
                ' Removes any carriage return or line feed still inside a piece after the split,
                ' so none is drawn.
                Relatorio.Graphics.DrawString(arrStr(intI).Replace(Environment.NewLine, "").Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "").Replace(Chr(10), ""), objfont2, Brushes.Black, mlngLeftMargin, intLocal + (72 + (9 * intI)) * PxlPerMM_Y, New StringFormat)
            Next
            ' Line count of the first note, so the second starts right after it. With 3 lines it
            ' begins at 72 + 27 = 99 units.
            intX = arrStr.Length

            arrStr = StringManipulation.GetTextWithBreakLines(component_resource_manager.GetString("strMensagem_192", objCulture), 110).Split(Environment.NewLine)
            For intI = 0 To arrStr.Length - 1
                Relatorio.Graphics.DrawString(arrStr(intI).Replace(Environment.NewLine, "").Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "").Replace(Chr(10), ""), objfont2, Brushes.Black, mlngLeftMargin, intLocal + (72 + (9 * intX) + (9 * intI)) * PxlPerMM_Y, New StringFormat)
            Next
            objfont.Dispose()
            ' This is the 7 pt body font; the 8 pt one was disposed when it was replaced.
            objfont2.Dispose()
            objfont3.Dispose()

        Catch ex As System.Drawing.Printing.InvalidPrinterException
            ' Drawing errors are shown and not rethrown, so the print job goes on with whatever
            ' was drawn before the failure.
            MsgBox(component_resource_manager.GetString("strMensagem_94", objCulture) & ". " & component_resource_manager.GetString("strMensagem_97", objCulture), MsgBoxStyle.Exclamation, frmMain.Text)
        Catch ex As Exception
            MsgBox(component_resource_manager.GetString("strMensagem_94", objCulture) & ". " & ex.Message, MsgBoxStyle.Exclamation, frmMain.Text)
        End Try
    End Sub

End Class
