' Renders receipt sheets for PrintDocumento2R from the prepared text InformacionImpresion, one
' sheet per PrintPage call, cutting the text at the "Firma empleador" and "Firma empleado"
' signature markers. Form fields carry a character cursor, a sheet counter, an index into
' Conceptos and a copy counter across calls, because the print engine calls the handler again
' while HasMorePages is True. Each call measures how much text up to the next marker fits. It
' passes over sheets outside the chosen page range, then draws a light green form grid with
' image-filled cells, an optional logo and the text, and advances the cursor. With Chc2Recibos
' checked, a receipt whose concept count is above GlbCantidadConceptosTope gets one copy per
' sheet, and a shorter one gets two frames on one sheet; unchecked prints one copy per sheet. When
' the text or the range runs out, the cursor and sheet counter go back to 0, and in the two-column
' layouts so does the Conceptos index.
Partial Friend Class ISueldos
    Inherits Form
    ''' <summary>
    ''' PuntoIrt is the zero-based offset in InformacionImpresion where the next unprinted text
    ''' begins. HojaIrd counts sheets from the start of the job, passed-over ones included, for the
    ''' print range test. Private_I indexes Conceptos for the current receipt.
    ''' IndicadorLeftLetraIrDosRecibos is the copy counter whose parity picks the marker. They live
    ''' on the form so each PrintPage call resumes where the last one stopped. The handler never
    ''' resets the copy counter.
    ''' </summary>
    Private PuntoIrt As Integer, HojaIrd As Integer, Private_I As Integer, IndicadorLeftLetraIrDosRecibos As Integer
#Region "Impresion - 02 de Octubre de 2014"

    ''' <summary>
    ''' Each call walks sheets from the cursor, measuring each one, until a sheet falls in the print
    ''' range; that sheet is drawn and the loop exits. A call therefore draws at most one sheet,
    ''' however many it passes over. HasMorePages then tells the engine whether to call again.
    ''' </summary>
    Private Sub PrintDocumento2R_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocumento2R.PrintPage
        ' Records whether LanbeRen.TmrBloqueo was running on entry, so the Start at the end of the
        ' handler only resumes a timer that was on. The shared-sheet and single-column branches
        ' also Stop it, and only when this flag is set.
        Dim BloqueoActivo As Boolean = LanbeRen.TmrBloqueo.Enabled

        'VERIFICO DONDE IMPRIMIR

        If Chc2Recibos.Checked = True Then

            'IMPRIMO EN PAPEL 2 COLUMNAS CON PARAMETRIZACION

            If Conceptos(Private_I) > GlbCantidadConceptosTope Then

                ' The layout is chosen on each call from the current receipt's concept count, so
                ' one job can mix one-copy sheets and shared sheets as Private_I moves on. Bumping
                ' the counter once per call flips its parity. If it is 0 before the first call,
                ' the first sheet is odd and cut at "Firma empleado", and the next is even and cut
                ' at "Firma empleador".
                IndicadorLeftLetraIrDosRecibos = IndicadorLeftLetraIrDosRecibos + 1

                ' Fonts are created per call and disposed before the call ends. Courier New is
                ' monospaced, so every character of the text takes the same width.
                Dim Fuente07 As Font
                Fuente07 = New Font("Courier New", 10)

                Dim FuenteTitulo As Font
                FuenteTitulo = New Font("Times New Roman", 25, FontStyle.Bold)

                ' MiCantCaracteFinal receives the number of characters MeasureString fits on the
                ' sheet. It sets the cursor step for drawn and passed-over sheets alike.
                Dim MiCantCaracteFinal As Integer
                Dim CantFinalRenglones As Integer
                Dim MiTamañoPagina As Integer
                Dim MiCantLineasPorPag As Integer
                Dim MiAnchoPagina As Integer
                Dim MiLeftPagina As Integer
                Dim MiTopPagina As Integer

                Dim MiConf As Printing.PageSettings
                ' The margins are forced to 35 left, 5 right and 10 top on the document's default
                ' page settings before the printable area is computed. The bottom margin is left
                ' as it is.
                MiConf = PrintDocumento2R.DefaultPageSettings

                MiConf.Margins.Left = 35
                MiConf.Margins.Right = 5

                MiConf.Margins.Top = 10

                ' The usable height and width are the paper size, in hundredths of an inch, minus
                ' the margins. Example: an 850 by 1100 sheet with a bottom margin of 100 gives a
                ' height of 1100 - 10 - 100 = 990 and a width of 850 - 35 - 5 = 810.
                MiTamañoPagina = MiConf.PaperSize.Height - MiConf.Margins.Top - MiConf.Margins.Bottom
                MiAnchoPagina = MiConf.PaperSize.Width - MiConf.Margins.Left - MiConf.Margins.Right
                MiLeftPagina = MiConf.Margins.Left
                MiTopPagina = MiConf.Margins.Top

                ' Only the four values read above are used from here on.
                MiConf = Nothing

                ' PaperSize reports the sheet in portrait terms, so in landscape the height and
                ' width are swapped to match the rotated page.
                If PrintDocumento2R.DefaultPageSettings.Landscape Then
                    Dim Temporal As Integer
                    Temporal = MiTamañoPagina
                    MiTamañoPagina = MiAnchoPagina
                    MiAnchoPagina = Temporal
                End If

                MiCantLineasPorPag = MiTamañoPagina / Me.Font.Height

                ' The text is laid out in this rectangle from the left and top margins. The grid
                ' below uses fixed coordinates and does not depend on it.
                Dim MiAreaImpresionFecha As New RectangleF(MiLeftPagina, MiTopPagina, MiAnchoPagina, MiTamañoPagina)

                Dim FormatoTexto As StringFormat
                ' LineLimit keeps off the page any line that would only partly fit. The character
                ' count MeasureString reports therefore covers whole laid-out lines, and the next
                ' sheet resumes at the start of a line.
                FormatoTexto = New StringFormat(StringFormatFlags.LineLimit)

                ' The loop runs while more than three characters remain after the cursor, so a
                ' tail of three characters or fewer never starts a sheet. Example: with 500
                ' characters and PuntoIrt at 497, 497 + 3 < 500 is false and the loop ends.
                While PuntoIrt + 3 < InformacionImpresion.Length

                    ' HojaIrd counts every sheet the text fills, drawn or not, so the page numbers
                    ' in the print range refer to positions in the whole job.
                    HojaIrd = HojaIrd + 1

                    ' The parity of IndicadorLeftLetraIrDosRecibos picks the copy. Even values cut
                    ' the text at "Firma empleador" and odd values cut it at "Firma empleado". The
                    ' counter goes up once per PrintPage call and once per skipped page, so
                    ' successive pages alternate between the two copies.
                    If IndicadorLeftLetraIrDosRecibos / 2 = Int(IndicadorLeftLetraIrDosRecibos / 2) Then

                        ' The slice runs from the cursor to the last character of the next "Firma
                        ' empleador". InStr gives the 1-based position p of the marker, which is
                        ' 15 characters long, so the length p - PuntoIrt + 14 ends the slice at p
                        ' + 14. For example, PuntoIrt 0 and p 101 take characters 1 to 115. The
                        ' search starts at PuntoIrt + 2, so the marker must lie past the cursor's
                        ' first character.
                        e.Graphics.MeasureString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleador") - PuntoIrt + 14), Fuente07, New SizeF(MiAnchoPagina, MiTamañoPagina), FormatoTexto, MiCantCaracteFinal, CantFinalRenglones)
                    Else

                        ' Same cut for "Firma empleado", which is 14 characters long, so the
                        ' length adds 13. The text must contain this marker past the cursor for
                        ' the slice to end at a signature.
                        e.Graphics.MeasureString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleado") - PuntoIrt + 13), Fuente07, New SizeF(MiAnchoPagina, MiTamañoPagina), FormatoTexto, MiCantCaracteFinal, CantFinalRenglones)
                    End If

                    ' A sheet is drawn when all pages are selected or when HojaIrd lies between
                    ' FromPage and ToPage. Any other sheet is only measured, and the loop moves
                    ' past it. And and Or here evaluate every operand.
                    If (HojaIrd >= PrintDocumento2R.PrinterSettings.FromPage And HojaIrd <= PrintDocumento2R.PrinterSettings.ToPage) Or PrintDocumento2R.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then

                        ' Upper frame: a top edge from x 30 to 780, a diagonal from (780, 25) to
                        ' (800, 45) that cuts the top right corner, and horizontal rules 16 units
                        ' apart at y 41, 57, 73 and 89.
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 25, 780, 25)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 104, 800, 104)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 25, 30, 104)
                        e.Graphics.DrawLine(Pens.LightGreen, 800, 45, 800, 104)

                        e.Graphics.DrawLine(Pens.LightGreen, 780, 25, 800, 45)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 41, 796, 41)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 57, 800, 57)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 73, 800, 73)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 89, 800, 89)

                        ' Vertical dividers split the rows into cells; each lies within a single
                        ' 16-unit row, for example x 140 from y 41 to 57.
                        e.Graphics.DrawLine(Pens.LightGreen, 140, 41, 140, 57)
                        e.Graphics.DrawLine(Pens.LightGreen, 220, 57, 220, 73)

                        e.Graphics.DrawLine(Pens.LightGreen, 360, 57, 360, 73)
                        e.Graphics.DrawLine(Pens.LightGreen, 550, 57, 550, 73)
                        e.Graphics.DrawLine(Pens.LightGreen, 240, 73, 240, 89)

                        e.Graphics.DrawLine(Pens.LightGreen, 360, 73, 360, 89)
                        e.Graphics.DrawLine(Pens.LightGreen, 550, 73, 550, 89)
                        e.Graphics.DrawLine(Pens.LightGreen, 125, 89, 125, 105)

                        e.Graphics.DrawLine(Pens.LightGreen, 350, 89, 350, 104)
                        e.Graphics.DrawLine(Pens.LightGreen, 430, 89, 430, 104)
                        ' Lower block: a bottom edge at y 167, side edges from 103 to 167, and
                        ' rules at 119, 135 and 151, followed by their cell dividers.
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 167, 800, 167)

                        e.Graphics.DrawLine(Pens.LightGreen, 30, 103, 30, 167)
                        e.Graphics.DrawLine(Pens.LightGreen, 800, 103, 800, 167)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 119, 800, 119)

                        e.Graphics.DrawLine(Pens.LightGreen, 30, 135, 800, 135)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 151, 800, 151)
                        e.Graphics.DrawLine(Pens.LightGreen, 115, 104, 115, 119)

                        e.Graphics.DrawLine(Pens.LightGreen, 170, 104, 170, 119)
                        e.Graphics.DrawLine(Pens.LightGreen, 260, 104, 260, 119)
                        e.Graphics.DrawLine(Pens.LightGreen, 125, 119, 125, 135)

                        e.Graphics.DrawLine(Pens.LightGreen, 225, 119, 225, 135)
                        e.Graphics.DrawLine(Pens.LightGreen, 330, 119, 330, 135)
                        e.Graphics.DrawLine(Pens.LightGreen, 530, 119, 530, 135)

                        e.Graphics.DrawLine(Pens.LightGreen, 600, 119, 600, 135)
                        e.Graphics.DrawLine(Pens.LightGreen, 110, 135, 110, 151)
                        e.Graphics.DrawLine(Pens.LightGreen, 300, 135, 300, 151)

                        e.Graphics.DrawLine(Pens.LightGreen, 390, 135, 390, 151)
                        e.Graphics.DrawLine(Pens.LightGreen, 580, 135, 580, 151)
                        e.Graphics.DrawLine(Pens.LightGreen, 660, 135, 660, 151)

                        e.Graphics.DrawLine(Pens.LightGreen, 190, 151, 190, 167)

                        ' Sixteen label cells are filled with FondoRecibo.jpg from the
                        ' application's start folder, stretched to each cell's width and to a
                        ' height of 15 so the image sits inside the 16-unit rows. These loads have
                        ' no error handler, so a missing file raises an error out of the handler.
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 42, 109, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 58, 189, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 74, 209, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 89, 94, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 361, 58, 190, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 361, 74, 190, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 351, 89, 79, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 104, 84, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 120, 94, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 136, 79, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 152, 159, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 170, 104, 89, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 226, 120, 104, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 531, 120, 69, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 301, 136, 89, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 581, 136, 79, 15)

                        ' The logo is drawn at (85, 190), scaled to 600 by 220, from the folder
                        ' built from Ruta and Directorio. On Error Resume Next lets the sheet
                        ' print without it if the file cannot be loaded, and On Error GoTo 0
                        ' restores normal error raising for the lines after it.
                        On Error Resume Next
                        e.Graphics.DrawImage(Image.FromFile(Ruta & Directorio & "LogoRecibo.jpg"), 85, 190, 600, 220)
                        On Error GoTo 0

                        ' The slice drawn here must be cut at the same marker as the MeasureString
                        ' call above, because the cursor advances by the count measured on that
                        ' text.
                        If IndicadorLeftLetraIrDosRecibos / 2 = Int(IndicadorLeftLetraIrDosRecibos / 2) Then

                            e.Graphics.DrawString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleador") - PuntoIrt + 14), Fuente07, Brushes.Black, MiAreaImpresionFecha, FormatoTexto)
                            ' Only the employer copy moves Private_I on, so both copies of one
                            ' receipt read the same Conceptos entry.
                            Private_I = Private_I + 1

                        Else

                            e.Graphics.DrawString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleado") - PuntoIrt + 13), Fuente07, Brushes.Black, MiAreaImpresionFecha, FormatoTexto)

                        End If

                        ' The cursor moves by the characters that fit. When the whole slice fits,
                        ' the next call starts right after the marker.
                        PuntoIrt = PuntoIrt + MiCantCaracteFinal

                        ' Leaving the loop after one drawn sheet hands control back to the print
                        ' engine for this page.
                        Exit While

                    End If

                    ' A skipped page is a copy as well: the next one is the other copy, and after the
                    ' employer copy it belongs to the next receipt.
                    If IndicadorLeftLetraIrDosRecibos / 2 = Int(IndicadorLeftLetraIrDosRecibos / 2) Then Private_I = Private_I + 1
                    IndicadorLeftLetraIrDosRecibos = IndicadorLeftLetraIrDosRecibos + 1
                    ' A passed-over sheet moves the cursor by its measured count too, so the next
                    ' measurement starts where that sheet would have ended.
                    PuntoIrt = PuntoIrt + MiCantCaracteFinal

                End While
                ' This point is reached both after a drawn sheet and when the text runs out, so
                ' the fonts made for this call are released either way.
                Fuente07.Dispose()
                FuenteTitulo.Dispose()

                ' With all pages selected, the job goes on while text remains. When it ends, the
                ' cursor, sheet counter and Private_I return to 0 so a later print or preview
                ' starts from the first receipt; the copy counter keeps its value.
                If PrintDocumento2R.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then

                    If PuntoIrt + 3 < InformacionImpresion.Length Then
                        e.HasMorePages = True
                    Else
                        e.HasMorePages = False
                        PuntoIrt = 0
                        HojaIrd = 0
                        Private_I = 0
                    End If
                Else

                    ' For a page range, the job also stops at ToPage. Example with FromPage 3 and
                    ' ToPage 4: the first call passes over sheets 1 and 2, draws 3 and asks for
                    ' more because 3 < 4. The second call draws 4 and stops, resetting the state.
                    If PuntoIrt + 3 < InformacionImpresion.Length And HojaIrd < PrintDocumento2R.PrinterSettings.ToPage Then
                        e.HasMorePages = True
                    Else
                        e.HasMorePages = False
                        PuntoIrt = 0
                        HojaIrd = 0
                        Private_I = 0
                    End If

                End If

            Else

                ' Both frames of a receipt share one sheet here. The margins, printable area and
                ' fonts are set up as in the other layout, under separate names.
                Dim Fuente08 As Font
                Fuente08 = New Font("Courier New", 10)

                Dim FuenteTitulo2 As Font
                FuenteTitulo2 = New Font("Times New Roman", 25, FontStyle.Bold)

                Dim Mover As Integer
                Dim MiCantCaracteFinal As Integer
                Dim CantFinalRenglones As Integer
                Dim MiTamañoPagina2 As Integer
                Dim MiCantLineasPorPag2 As Integer
                Dim MiAnchoPagina2 As Integer
                Dim MiLeftPagina2 As Integer
                Dim MiTopPagina2 As Integer

                Dim MiConf2 As Printing.PageSettings
                MiConf2 = PrintDocumento2R.DefaultPageSettings

                MiConf2.Margins.Left = 35
                MiConf2.Margins.Right = 5

                MiConf2.Margins.Top = 10

                MiTamañoPagina2 = MiConf2.PaperSize.Height - MiConf2.Margins.Top - MiConf2.Margins.Bottom
                MiAnchoPagina2 = MiConf2.PaperSize.Width - MiConf2.Margins.Left - MiConf2.Margins.Right
                MiLeftPagina2 = MiConf2.Margins.Left
                MiTopPagina2 = MiConf2.Margins.Top

                MiConf2 = Nothing

                If PrintDocumento2R.DefaultPageSettings.Landscape Then
                    Dim Temporal As Integer
                    Temporal = MiTamañoPagina2
                    MiTamañoPagina2 = MiAnchoPagina2
                    MiAnchoPagina2 = Temporal
                End If

                MiCantLineasPorPag2 = MiTamañoPagina2 / Me.Font.Height

                Dim MiAreaImpresionFecha2 As New RectangleF(MiLeftPagina2, MiTopPagina2, MiAnchoPagina2, MiTamañoPagina2)

                Dim FormatoTexto2 As StringFormat
                FormatoTexto2 = New StringFormat(StringFormatFlags.LineLimit)

                ' Same sheet loop, but every slice is cut at "Firma empleador", so one slice takes
                ' all the text up to and including the next employer marker.
                While PuntoIrt + 3 < InformacionImpresion.Length

                    HojaIrd = HojaIrd + 1

                    ' Measured with the same employer cut as above: the length p - PuntoIrt + 14
                    ' ends at the marker's last character, with no parity test.
                    e.Graphics.MeasureString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleador") - PuntoIrt + 14), Fuente08, New SizeF(MiAnchoPagina2, MiTamañoPagina2), FormatoTexto2, MiCantCaracteFinal, CantFinalRenglones)

                    If (HojaIrd >= PrintDocumento2R.PrinterSettings.FromPage And HojaIrd <= PrintDocumento2R.PrinterSettings.ToPage) Or PrintDocumento2R.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then

                        ' The upper frame uses the same coordinates as the one-copy layout.
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 25, 780, 25)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 104, 800, 104)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 25, 30, 104)
                        e.Graphics.DrawLine(Pens.LightGreen, 800, 45, 800, 104)

                        e.Graphics.DrawLine(Pens.LightGreen, 780, 25, 800, 45)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 41, 796, 41)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 57, 800, 57)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 73, 800, 73)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 89, 800, 89)

                        e.Graphics.DrawLine(Pens.LightGreen, 140, 41, 140, 57)
                        e.Graphics.DrawLine(Pens.LightGreen, 220, 57, 220, 73)

                        e.Graphics.DrawLine(Pens.LightGreen, 360, 57, 360, 73)
                        e.Graphics.DrawLine(Pens.LightGreen, 550, 57, 550, 73)
                        e.Graphics.DrawLine(Pens.LightGreen, 240, 73, 240, 89)

                        e.Graphics.DrawLine(Pens.LightGreen, 360, 73, 360, 89)
                        e.Graphics.DrawLine(Pens.LightGreen, 550, 73, 550, 89)
                        e.Graphics.DrawLine(Pens.LightGreen, 125, 89, 125, 105)

                        e.Graphics.DrawLine(Pens.LightGreen, 350, 89, 350, 104)
                        e.Graphics.DrawLine(Pens.LightGreen, 430, 89, 430, 104)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 167, 800, 167)

                        e.Graphics.DrawLine(Pens.LightGreen, 30, 103, 30, 167)
                        e.Graphics.DrawLine(Pens.LightGreen, 800, 103, 800, 167)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 119, 800, 119)

                        e.Graphics.DrawLine(Pens.LightGreen, 30, 135, 800, 135)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 151, 800, 151)
                        e.Graphics.DrawLine(Pens.LightGreen, 115, 104, 115, 119)

                        e.Graphics.DrawLine(Pens.LightGreen, 170, 104, 170, 119)
                        e.Graphics.DrawLine(Pens.LightGreen, 260, 104, 260, 119)
                        e.Graphics.DrawLine(Pens.LightGreen, 125, 119, 125, 135)

                        e.Graphics.DrawLine(Pens.LightGreen, 225, 119, 225, 135)
                        e.Graphics.DrawLine(Pens.LightGreen, 330, 119, 330, 135)
                        e.Graphics.DrawLine(Pens.LightGreen, 530, 119, 530, 135)

                        e.Graphics.DrawLine(Pens.LightGreen, 600, 119, 600, 135)
                        e.Graphics.DrawLine(Pens.LightGreen, 110, 135, 110, 151)
                        e.Graphics.DrawLine(Pens.LightGreen, 300, 135, 300, 151)

                        e.Graphics.DrawLine(Pens.LightGreen, 390, 135, 390, 151)
                        e.Graphics.DrawLine(Pens.LightGreen, 580, 135, 580, 151)
                        e.Graphics.DrawLine(Pens.LightGreen, 660, 135, 660, 151)

                        e.Graphics.DrawLine(Pens.LightGreen, 190, 151, 190, 167)

                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 42, 109, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 58, 189, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 74, 209, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 89, 94, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 361, 58, 190, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 361, 74, 190, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 351, 89, 79, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 104, 84, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 120, 94, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 136, 79, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 152, 159, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 170, 104, 89, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 226, 120, 104, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 531, 120, 69, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 301, 136, 89, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 581, 136, 79, 15)

                        On Error Resume Next
                        e.Graphics.DrawImage(Image.FromFile(Ruta & Directorio & "LogoRecibo.jpg"), 85, 190, 600, 220)
                        On Error GoTo 0

                        ' Mover shifts the second frame down by 16 units per concept plus 376,
                        ' matching the 16-unit row height. Example: 5 concepts give 5 * 16 + 376 =
                        ' 456, so the lower frame's top edge is at 25 + 456 = 481. It is read
                        ' before Private_I moves on, so it uses this receipt's count.
                        Mover = Conceptos(Private_I) * 16 + 376

                        ' Lower frame: the same lines as the upper one, offset by Mover.
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 25 + Mover, 780, 25 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 105 + Mover, 800, 105 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 25 + Mover, 30, 105 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 800, 45 + Mover, 800, 105 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 780, 25 + Mover, 800, 45 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 41 + Mover, 796, 41 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 57 + Mover, 800, 57 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 73 + Mover, 800, 73 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 89 + Mover, 800, 89 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 140, 41 + Mover, 140, 57 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 220, 57 + Mover, 220, 73 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 360, 57 + Mover, 360, 73 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 550, 57 + Mover, 550, 73 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 240, 73 + Mover, 240, 89 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 360, 73 + Mover, 360, 89 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 550, 73 + Mover, 550, 89 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 125, 89 + Mover, 125, 106 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 350, 89 + Mover, 350, 106 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 430, 89 + Mover, 430, 106 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 167 + Mover, 800, 167 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 30, 103 + Mover, 30, 167 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 800, 103 + Mover, 800, 167 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 119 + Mover, 800, 119 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 30, 135 + Mover, 800, 135 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 30, 151 + Mover, 800, 151 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 115, 103 + Mover, 115, 119 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 170, 103 + Mover, 170, 119 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 260, 103 + Mover, 260, 119 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 125, 119 + Mover, 125, 135 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 225, 119 + Mover, 225, 135 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 330, 119 + Mover, 330, 135 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 530, 119 + Mover, 530, 135 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 600, 119 + Mover, 600, 135 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 110, 135 + Mover, 110, 151 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 300, 135 + Mover, 300, 151 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 390, 135 + Mover, 390, 151 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 580, 135 + Mover, 580, 151 + Mover)
                        e.Graphics.DrawLine(Pens.LightGreen, 660, 135 + Mover, 660, 151 + Mover)

                        e.Graphics.DrawLine(Pens.LightGreen, 190, 151 + Mover, 190, 167 + Mover)

                        ' Label cells of the lower frame, offset by Mover and loaded the same way,
                        ' with no error handler.
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 42 + Mover, 109, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 58 + Mover, 189, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 74 + Mover, 209, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 90 + Mover, 94, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 361, 58 + Mover, 190, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 361, 74 + Mover, 190, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 351, 89 + Mover, 79, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 104 + Mover, 84, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 120 + Mover, 94, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 136 + Mover, 79, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 152 + Mover, 159, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 170, 104 + Mover, 89, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 226, 120 + Mover, 104, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 531, 120 + Mover, 69, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 301, 136 + Mover, 89, 15)
                        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 581, 136 + Mover, 79, 15)

                        On Error Resume Next
                        ' The lower logo is left out in the same way as the upper one if its file
                        ' fails to load.
                        e.Graphics.DrawImage(Image.FromFile(Ruta & Directorio & "LogoRecibo.jpg"), 85, 190 + Mover, 600, 220)
                        On Error GoTo 0

                        ' Each sheet here holds one whole receipt, so Private_I advances once per
                        ' sheet, printed or skipped.
                        Private_I = Private_I + 1

                        ' The text is drawn once over the whole printable area from the top
                        ' margin; only the frame, cell images and logo repeat for the lower copy.
                        ' Private_I has already moved on, which does not change the slice, since
                        ' the slice depends on PuntoIrt alone.
                        e.Graphics.DrawString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleador") - PuntoIrt + 14), Fuente08, Brushes.Black, MiAreaImpresionFecha2, FormatoTexto2)
                        ' The cursor moves by the count measured on this same slice above.
                        PuntoIrt = PuntoIrt + MiCantCaracteFinal

                        Exit While

                    End If

                    ' A skipped sheet holds a receipt as well, so the next one reads the next count.
                    Private_I = Private_I + 1
                    PuntoIrt = PuntoIrt + MiCantCaracteFinal

                End While
                ' Unlike the one-copy layout, this one stops TmrBloqueo after the sheet is built,
                ' but only when the timer was running on entry; the end of the handler starts it
                ' again.
                Fuente08.Dispose()
                FuenteTitulo2.Dispose()

                If BloqueoActivo Then LanbeRen.TmrBloqueo.Stop()

                ' The end-of-job rules match the one-copy layout, including the reset of
                ' Private_I.
                If PrintDocumento2R.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then

                    If PuntoIrt + 3 < InformacionImpresion.Length Then
                        e.HasMorePages = True
                    Else
                        e.HasMorePages = False
                        PuntoIrt = 0
                        HojaIrd = 0
                        Private_I = 0
                    End If
                Else

                    If PuntoIrt + 3 < InformacionImpresion.Length And HojaIrd < PrintDocumento2R.PrinterSettings.ToPage Then
                        e.HasMorePages = True
                    Else
                        e.HasMorePages = False
                        PuntoIrt = 0
                        HojaIrd = 0
                        Private_I = 0
                    End If

                End If

            End If

        Else

            'IMPRIMO EN PAPEL UNA COLUMNA CON PARAMETRIZACION

            IndicadorLeftLetraIrDosRecibos = IndicadorLeftLetraIrDosRecibos + 1

            ' In the single-column layout, the copy counter was bumped just above, so calls
            ' alternate between the two markers. Conceptos is never read here, and Private_I is
            ' left as it is.
            Dim Fuente07R As Font
            Fuente07R = New Font("Courier New", 10)

            Dim FuenteTituloR As Font
            FuenteTituloR = New Font("Times New Roman", 25, FontStyle.Bold)

            Dim MiCantCaracteFinal As Integer
            Dim CantFinalRenglones As Integer
            Dim MiTamañoPaginaR As Integer
            Dim MiCantLineasPorPagR As Integer
            Dim MiAnchoPaginaR As Integer
            Dim MiLeftPaginaR As Integer
            Dim MiTopPaginaR As Integer

            Dim MiConfR As Printing.PageSettings
            ' The margins and printable area are set up exactly as in the two-column layouts.
            MiConfR = PrintDocumento2R.DefaultPageSettings

            MiConfR.Margins.Left = 35
            MiConfR.Margins.Right = 5

            MiConfR.Margins.Top = 10

            MiTamañoPaginaR = MiConfR.PaperSize.Height - MiConfR.Margins.Top - MiConfR.Margins.Bottom
            MiAnchoPaginaR = MiConfR.PaperSize.Width - MiConfR.Margins.Left - MiConfR.Margins.Right
            MiLeftPaginaR = MiConfR.Margins.Left
            MiTopPaginaR = MiConfR.Margins.Top

            MiConfR = Nothing

            If PrintDocumento2R.DefaultPageSettings.Landscape Then
                Dim Temporal As Integer
                Temporal = MiTamañoPaginaR
                MiTamañoPaginaR = MiAnchoPaginaR
                MiAnchoPaginaR = Temporal
            End If

            MiCantLineasPorPagR = MiTamañoPaginaR / Me.Font.Height

            Dim MiAreaImpresionFechaR As New RectangleF(MiLeftPaginaR, MiTopPaginaR, MiAnchoPaginaR, MiTamañoPaginaR)

            Dim FormatoTextoR As StringFormat
            FormatoTextoR = New StringFormat(StringFormatFlags.LineLimit)

            ' Same loop rules as above: measure, pass over sheets outside the range, then draw one
            ' sheet and leave.
            While PuntoIrt + 3 < InformacionImpresion.Length

                HojaIrd = HojaIrd + 1

                ' Parity picks the marker for both the measurement and the drawing below. The
                ' counter only changes for passed-over sheets, after any drawing is finished, so
                ' both checks see the same value.
                If IndicadorLeftLetraIrDosRecibos / 2 = Int(IndicadorLeftLetraIrDosRecibos / 2) Then

                    e.Graphics.MeasureString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleador") - PuntoIrt + 14), Fuente07R, New SizeF(MiAnchoPaginaR, MiTamañoPaginaR), FormatoTextoR, MiCantCaracteFinal, CantFinalRenglones)
                Else

                    e.Graphics.MeasureString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleado") - PuntoIrt + 13), Fuente07R, New SizeF(MiAnchoPaginaR, MiTamañoPaginaR), FormatoTextoR, MiCantCaracteFinal, CantFinalRenglones)
                End If

                If (HojaIrd >= PrintDocumento2R.PrinterSettings.FromPage And HojaIrd <= PrintDocumento2R.PrinterSettings.ToPage) Or PrintDocumento2R.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then

                    e.Graphics.DrawLine(Pens.LightGreen, 30, 25, 780, 25)
                    e.Graphics.DrawLine(Pens.LightGreen, 30, 104, 800, 104)
                    e.Graphics.DrawLine(Pens.LightGreen, 30, 25, 30, 104)
                    e.Graphics.DrawLine(Pens.LightGreen, 800, 45, 800, 104)

                    e.Graphics.DrawLine(Pens.LightGreen, 780, 25, 800, 45)
                    e.Graphics.DrawLine(Pens.LightGreen, 30, 41, 796, 41)
                    e.Graphics.DrawLine(Pens.LightGreen, 30, 57, 800, 57)
                    e.Graphics.DrawLine(Pens.LightGreen, 30, 73, 800, 73)
                    e.Graphics.DrawLine(Pens.LightGreen, 30, 89, 800, 89)

                    e.Graphics.DrawLine(Pens.LightGreen, 140, 41, 140, 57)
                    e.Graphics.DrawLine(Pens.LightGreen, 220, 57, 220, 73)

                    e.Graphics.DrawLine(Pens.LightGreen, 360, 57, 360, 73)
                    e.Graphics.DrawLine(Pens.LightGreen, 550, 57, 550, 73)
                    e.Graphics.DrawLine(Pens.LightGreen, 240, 73, 240, 89)

                    e.Graphics.DrawLine(Pens.LightGreen, 360, 73, 360, 89)
                    e.Graphics.DrawLine(Pens.LightGreen, 550, 73, 550, 89)
                    e.Graphics.DrawLine(Pens.LightGreen, 125, 89, 125, 105)

                    e.Graphics.DrawLine(Pens.LightGreen, 350, 89, 350, 104)
                    e.Graphics.DrawLine(Pens.LightGreen, 430, 89, 430, 104)
                    e.Graphics.DrawLine(Pens.LightGreen, 30, 167, 800, 167)

                    e.Graphics.DrawLine(Pens.LightGreen, 30, 103, 30, 167)
                    e.Graphics.DrawLine(Pens.LightGreen, 800, 103, 800, 167)
                    e.Graphics.DrawLine(Pens.LightGreen, 30, 119, 800, 119)

                    e.Graphics.DrawLine(Pens.LightGreen, 30, 135, 800, 135)
                    e.Graphics.DrawLine(Pens.LightGreen, 30, 151, 800, 151)
                    e.Graphics.DrawLine(Pens.LightGreen, 115, 104, 115, 119)

                    e.Graphics.DrawLine(Pens.LightGreen, 170, 104, 170, 119)
                    e.Graphics.DrawLine(Pens.LightGreen, 260, 104, 260, 119)
                    e.Graphics.DrawLine(Pens.LightGreen, 125, 119, 125, 135)

                    e.Graphics.DrawLine(Pens.LightGreen, 225, 119, 225, 135)
                    e.Graphics.DrawLine(Pens.LightGreen, 330, 119, 330, 135)
                    e.Graphics.DrawLine(Pens.LightGreen, 530, 119, 530, 135)

                    e.Graphics.DrawLine(Pens.LightGreen, 600, 119, 600, 135)
                    e.Graphics.DrawLine(Pens.LightGreen, 110, 135, 110, 151)
                    e.Graphics.DrawLine(Pens.LightGreen, 300, 135, 300, 151)

                    e.Graphics.DrawLine(Pens.LightGreen, 390, 135, 390, 151)
                    e.Graphics.DrawLine(Pens.LightGreen, 580, 135, 580, 151)
                    e.Graphics.DrawLine(Pens.LightGreen, 660, 135, 660, 151)

                    e.Graphics.DrawLine(Pens.LightGreen, 190, 151, 190, 167)

                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 42, 109, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 58, 189, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 74, 209, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 89, 94, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 361, 58, 190, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 361, 74, 190, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 351, 89, 79, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 104, 84, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 120, 94, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 136, 79, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 31, 152, 159, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 170, 104, 89, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 226, 120, 104, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 531, 120, 69, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 301, 136, 89, 15)
                    e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/FondoRecibo.jpg"), 581, 136, 79, 15)

                    On Error Resume Next
                    e.Graphics.DrawImage(Image.FromFile(Ruta & Directorio & "LogoRecibo.jpg"), 85, 190, 600, 220)
                    On Error GoTo 0

                    ' Cut at the same marker as the measurement, so the cursor step below matches
                    ' what is drawn.
                    If IndicadorLeftLetraIrDosRecibos / 2 = Int(IndicadorLeftLetraIrDosRecibos / 2) Then

                        e.Graphics.DrawString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleador") - PuntoIrt + 14), Fuente07R, Brushes.Black, MiAreaImpresionFechaR, FormatoTextoR)

                    Else

                        e.Graphics.DrawString(Mid(InformacionImpresion, PuntoIrt + 1, InStr(PuntoIrt + 2, InformacionImpresion, "Firma empleado") - PuntoIrt + 13), Fuente07R, Brushes.Black, MiAreaImpresionFechaR, FormatoTextoR)

                    End If

                    PuntoIrt = PuntoIrt + MiCantCaracteFinal

                    Exit While

                End If

                ' A skipped page is a copy as well, so the next one is the other copy.
                IndicadorLeftLetraIrDosRecibos = IndicadorLeftLetraIrDosRecibos + 1
                ' A passed-over sheet moves the cursor by its measured count, as in the other
                ' layouts.
                PuntoIrt = PuntoIrt + MiCantCaracteFinal

            End While
            Fuente07R.Dispose()
            FuenteTituloR.Dispose()

            ' TmrBloqueo is stopped here only if it was running on entry; the end of the handler
            ' starts it again.
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Stop()

            ' The end of a job resets only the cursor and sheet counter. The copy counter carries
            ' over into the next job, so the first marker of a new job depends on how many sheets
            ' came before.
            If PrintDocumento2R.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then

                If PuntoIrt + 3 < InformacionImpresion.Length Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    PuntoIrt = 0
                    HojaIrd = 0
                End If
            Else

                ' A page range also ends when HojaIrd reaches ToPage, as in the other layouts.
                If PuntoIrt + 3 < InformacionImpresion.Length And HojaIrd < PrintDocumento2R.PrinterSettings.ToPage Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    PuntoIrt = 0
                    HojaIrd = 0
                End If

            End If

        End If

        ' Runs for every layout: a timer that was running on entry is started again whether or not
        ' the layout stopped it, and a timer that was off stays off.
        If BloqueoActivo Then LanbeRen.TmrBloqueo.Start()

    End Sub

#End Region
End Class
