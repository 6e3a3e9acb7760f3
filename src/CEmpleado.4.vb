' Builds and prints two text listings from the employee tables, and handles several list and link
' events of the employee form. Each of the two listing buttons runs a query and joins the rows
' into the shared InformacionImpresion string. It then shows a preview or print dialog for its own
' PrintDocument, whose PrintPage handler cuts that same string into pages and keeps its place in
' Static counters between calls. Page size and margins come from PrintDocumento's default
' settings, which the page-setup button edits. The click handler must finish filling
' InformacionImpresion before the dialog opens, because the PrintPage handlers only read it.
Partial Class CEmpleado
    Inherits System.Windows.Forms.Form

#Region " Impresion del listados "

#Region " Impresión de listado de familliares de empleados"

    ''' <summary>
    ''' Builds the family listing. For each employee it writes a rule and three header lines from
    ''' SEmpleados, then one padded line for each row of SHijos with the same Legajo. Every line
    ''' ends with vbCrLf and a tab, so each following line begins one tab in. The text goes into
    ''' InformacionImpresion, which PrintDocumentoF_PrintPage reads while the preview or print
    ''' dialog runs.
    ''' </summary>
    Private Sub BtnListadoF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListadoF.Click

        Try
            ' The wait cursor is reset both on the normal path and in the Catch, since there is no
            ' Finally.
            Cursor = Cursors.WaitCursor

            ' The loop reads TTbl right after this call, so the query's rows are expected there.
            ' Ordering by Legajo fixes the order of the listing.
            SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")

            ' Emptied first so that text built by an earlier listing, from either button, is not
            ' printed again.
            InformacionImpresion = ""

            For Ciclo = 0 To TTbl.Rows.Count - 1
                Dim TblEmpl As DataRow = TTbl.Rows(Ciclo)
                'decoracion inicio
                InformacionImpresion = InformacionImpresion & "_______________________________________________________________________________________________________________" & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Legajo : " & TblEmpl.Item("Legajo").ToString & "  Apellido : " & TblEmpl.Item("Apellido").ToString & "  Nombre : " & TblEmpl.Item("Nombre").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Nombre Conyuge : " & TblEmpl.Item("NombreConyuge").ToString & "  Nacimiento Con. : " & TblEmpl.Item("NacimientoConyuge").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Tipo documento : " & TblEmpl.Item("DocumentoConyuge").ToString & "  Número : " & TblEmpl.Item("NumeroConyuge").ToString & "  Nacionalidad : " & TblEmpl.Item("NacionalidadConyuge").ToString & vbCrLf & vbTab

                ' Runs once per employee and refills TTbl2 with that employee's children. An
                ' employee without rows in SHijos gets only the rule and header lines.
                SubAbrirTblBD2("SELECT Legajo, ApellidoNombreHijo, DocumentoHijo, NumeroHijo, NacimientoHijo FROM SHijos WHERE Legajo = " & TblEmpl.Item("Legajo").ToString)

                Dim o As Integer
                For o = 0 To TTbl2.Rows.Count - 1
                    ' Example: a 12-character name gets 25 spaces, a 3-character document type
                    ' gets 5, and an 8-character number gets 6. The birth date therefore always
                    ' starts 59 characters after the tab while every value fits its column.
                    Dim TblHijo As DataRow = TTbl2.Rows(o)
                    InformacionImpresion = InformacionImpresion & "          __________________________________________________________________________________________           " & vbCrLf & vbTab
                    ' Courier New is monospaced, so padding to 37, 8 and 14 characters lines up
                    ' with the column header drawn on each page. A value longer than its column
                    ' gets no padding.
                    InformacionImpresion = InformacionImpresion & TblHijo.Item("ApellidoNombreHijo").ToString & Microsoft.VisualBasic.Space(Math.Max(0, 37 - Microsoft.VisualBasic.Len(TblHijo.Item("ApellidoNombreHijo").ToString))) & TblHijo.Item("DocumentoHijo").ToString & Microsoft.VisualBasic.Space(Math.Max(0, 8 - Microsoft.VisualBasic.Len(TblHijo.Item("DocumentoHijo").ToString))) & TblHijo.Item("NumeroHijo").ToString & Microsoft.VisualBasic.Space(Math.Max(0, 14 - Microsoft.VisualBasic.Len(TblHijo.Item("NumeroHijo").ToString))) & TblHijo.Item("NacimientoHijo").ToString & vbCrLf & vbTab
                Next

            Next Ciclo

            ' With preview, the preview dialog itself raises PrintPage to render the pages.
            ' Otherwise PrintDialog lets the user pick a printer and, through AllowSomePages, a
            ' page range that PrintPage checks via FromPage and ToPage.
            If ChcPrevisualizarF.Checked = True Then
                Dim ventana1 As New PrintPreviewDialog
                With ventana1
                    .Document = PrintDocumentoF
                    .Text = "TelteRix LanbeRen 2010"
                    ' The icon is loaded from the program folder on each click. If the file is
                    ' missing, the exception goes to the Catch and no preview appears.
                    .Icon = New Icon(Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    .Document.PrintController = New StandardPrintController ' Mono keeps the preview's controller on the document
                    ' Both the icon and the dialog were created for this one click, so they are
                    ' released here.
                    .Icon.Dispose()
                    .Dispose()
                End With
            Else
                Dim Ventana1 As New PrintDialog
                With Ventana1
                    .Document = PrintDocumentoF
                    .AllowSomePages = True
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' Print raises PrintPage once per page until the handler sets HasMorePages
                        ' to False.
                        PrintDocumentoF.Print()
                    End If
                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With
            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default

            ' Query, icon or dialog errors end here. InformacionImpresion keeps whatever text was
            ' built before the failure.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Draws one page of InformacionImpresion per call. It first skips ahead page by page,
    ''' measuring how much text each page would hold, until it reaches a page inside the requested
    ''' range. Pages before FromPage are therefore counted but not drawn. Each drawn page repeats
    ''' the title, date, employer and column header above the text area.
    ''' </summary>
    Private Sub PrintDocumentoF_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentoF.PrintPage
        ' Both fonts are created for each page and released in the Finally.
        Dim FuenteTabla As New Font("Courier New", 8)
        Dim FuenteTitulo As New Font("Times New Roman", 25, FontStyle.Bold)

        ' Static, so the page count and the text position survive between PrintPage calls of one
        ' job. They go back to 0 when a job ends or a page fails, so the next job starts at
        ' the first character.
        Static Pagina As Integer
        Static Caracter As Integer

        Try

            ' Layout is taken from PrintDocumento's default settings, which BtnCImpresion_Click
            ' sets.
            Dim ConfiguracionDeLaPagina As Printing.PageSettings = PrintDocumento.DefaultPageSettings

            ' A top margin of 170 keeps the text below the title, rules and column header, which
            ' are drawn at fixed heights from 60 to 135.
            ConfiguracionDeLaPagina.Margins.Left = 35
            ConfiguracionDeLaPagina.Margins.Right = 5
            ConfiguracionDeLaPagina.Margins.Top = 170

            ' Text area in the page settings' units. For example, paper 850 by 1100 with a bottom
            ' margin of 100 gives Ancho 850 - 35 - 5 = 810 and Alto 1100 - 170 - 100 = 830.
            Dim Alto As Integer = ConfiguracionDeLaPagina.PaperSize.Height - ConfiguracionDeLaPagina.Margins.Top - ConfiguracionDeLaPagina.Margins.Bottom
            Dim Ancho As Integer = ConfiguracionDeLaPagina.PaperSize.Width - ConfiguracionDeLaPagina.Margins.Left - ConfiguracionDeLaPagina.Margins.Right
            Dim X As Integer = ConfiguracionDeLaPagina.Margins.Left
            Dim Y As Integer = ConfiguracionDeLaPagina.Margins.Top

            ' Only the local reference is dropped; the settings themselves stay in PrintDocumento.
            ConfiguracionDeLaPagina = Nothing

            ' In landscape the sizes are swapped, so the figures above become Ancho 830 and Alto
            ' 810.
            If PrintDocumento.DefaultPageSettings.Landscape Then
                Dim Temp As Integer = Alto
                Alto = Ancho
                Ancho = Temp
            End If

            Dim LineasPorPagina As Integer = CInt(Alto / Font.Height)

            Dim RectanguloImpresion As New RectangleF(X, Y, Ancho, Alto)
            ' LineLimit makes MeasureString and DrawString both stop at the last line that fits
            ' whole. The characters counted then match the characters drawn, and no line is split
            ' across two pages.
            Dim Formato As New StringFormat(StringFormatFlags.LineLimit)

            ' Caracter is a 0-based offset while Mid counts from 1, hence the Caracter + 1 below.
            While Caracter < InformacionImpresion.Length

                ' Pagina counts from the start of the job, including pages skipped before
                ' FromPage.
                Pagina += 1

                Dim CantidadDeLineas As Integer
                Dim CantidadDeCaracteres As Integer

                ' CantidadDeCaracteres receives how many characters of the remaining text fit in
                ' Ancho by Alto. That is how far Caracter moves for this page, whether it is drawn
                ' or skipped.
                e.Graphics.MeasureString(Microsoft.VisualBasic.Mid(InformacionImpresion, Caracter + 1), FuenteTabla, New SizeF(Ancho, Alto), Formato, CantidadDeCaracteres, CantidadDeLineas)

                ' Example with a range of 2 to 3: the first call measures and skips page 1, then
                ' draws page 2; the second call draws page 3. With AllPages every page is drawn,
                ' whatever FromPage and ToPage hold.
                If (Pagina >= PrintDocumentoF.PrinterSettings.FromPage And Pagina <= PrintDocumentoF.PrinterSettings.ToPage) Or PrintDocumentoF.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then
                    ' The employer is read from the first row of SCategoria on every drawn page.
                    ' An empty table makes Rows(0) throw, and the Catch ends the job.
                    SubAbrirTblBD3("SELECT * FROM SCategoria")
                    Dim TblCategoria As DataRow = TTbl3.Rows(0)
                    e.Graphics.DrawString("Listado de datos familiares de empleados", FuenteTitulo, Brushes.Blue, 100, 60)
                    e.Graphics.DrawLine(Pens.Red, 35, 104, 800, 104)
                    e.Graphics.DrawString(CStr(Date.Today) & "  Empleador : " & TblCategoria.Item("Empleador").ToString, FuenteTabla, Brushes.Black, 35, 112)
                    e.Graphics.DrawLine(Pens.Red, 35, 130, 800, 130)
                    e.Graphics.DrawString("        Nombre hijo               Tipo doc.  Número doc.   Nacimiento", FuenteTabla, Brushes.Black, 35, 135)
                    ' At most 8000 characters are passed, and the rectangle plus LineLimit trim
                    ' them to the lines MeasureString counted above.
                    e.Graphics.DrawString(Microsoft.VisualBasic.Mid(InformacionImpresion, Caracter + 1, 8000), FuenteTabla, Brushes.Black, RectanguloImpresion, Formato)

                    Caracter += CantidadDeCaracteres

                    ' Exit While ends this call after one drawn page; HasMorePages below decides
                    ' whether PrintPage is raised again.
                    Exit While

                End If

                ' Reached only for a page outside the range, whose text is passed over without
                ' drawing.
                Caracter += CantidadDeCaracteres


            End While

            ' Both counters go back to 0 whenever the job ends, so the next preview or print
            ' starts at page 1 and the first character.
            If PrintDocumentoF.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then

                If Caracter < InformacionImpresion.Length Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    Caracter = 0
                    Pagina = 0
                End If
            Else

                ' With a page range, the job also stops once ToPage has been drawn, even if text
                ' remains. For ToPage 3, after drawing page 3, Pagina 3 < 3 is false and
                ' HasMorePages becomes False.
                If Caracter < InformacionImpresion.Length And Pagina < PrintDocumentoF.PrinterSettings.ToPage Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    Caracter = 0
                    Pagina = 0
                End If
            End If

        Catch ex As Exception
            ' Reset on error so that a later job does not resume in the middle of the text.
            Caracter = 0
            Pagina = 0
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            FuenteTabla.Dispose()
            FuenteTitulo.Dispose()
        End Try
    End Sub

#End Region

#Region " Impresión de listado de empleados"

    ''' <summary>
    ''' Builds the employee listing: a rule and nine field lines per employee from SEmpleados, each
    ''' ending in vbCrLf and a tab, with no child rows. PrintDocumentoE_PrintPage pages the result
    ''' the same way the family listing is paged.
    ''' </summary>
    Private Sub BtnListadoE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListadoE.Click

        Try
            Cursor = Cursors.WaitCursor

            SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")

            InformacionImpresion = ""

            For Ciclo = 0 To TTbl.Rows.Count - 1
                Dim TblEmpl As DataRow = TTbl.Rows(Ciclo)
                'decoracion inicio
                InformacionImpresion = InformacionImpresion & "_______________________________________________________________________________________________________________" & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Legajo : " & TblEmpl.Item("Legajo").ToString & "  Apellido : " & TblEmpl.Item("Apellido").ToString & "  Nombre : " & TblEmpl.Item("Nombre").ToString & "  Orden : " & TblEmpl.Item("Orden").ToString & "  Ingreso : " & TblEmpl.Item("Ingreso").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Egreso : " & TblEmpl.Item("Egreso").ToString & "  Categoría : " & TblEmpl.Item("Categoria").ToString & "  Cargo : " & TblEmpl.Item("Cargo").ToString & "  Sector : " & TblEmpl.Item("Sector").ToString & "  Turno : " & TblEmpl.Item("Turno").ToString & vbCrLf & vbTab
                ' The Documento value is printed as the caption for Numero, two spaces after the
                ' previous field.
                InformacionImpresion = InformacionImpresion & "Jornal/mensual : " & TblEmpl.Item("Jornal/Mensual").ToString & "  Sindicato : " & TblEmpl.Item("Sindicato").ToString & "  O. S. : " & TblEmpl.Item("ObraSocial").ToString & "  Opción Jubilación : " & TblEmpl.Item("OpcionJubilacion").ToString & "  Jubilación : " & TblEmpl.Item("AFJP").ToString & Microsoft.VisualBasic.Space(2) & TblEmpl.Item("Documento").ToString & " : " & TblEmpl.Item("Numero").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Cod. Situación : " & TblEmpl.Item("SituacionSIJP").ToString & "  Cod. Zona : " & TblEmpl.Item("ZonaSIJP").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Cod. Condición : " & TblEmpl.Item("CondicionSIJP").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Cod. Actividad : " & TblEmpl.Item("ActividadSIJP").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Cod. Contratación : " & TblEmpl.Item("ContratacionSIJP").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Cod. O. S. : " & TblEmpl.Item("OSocialSIJP").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Observación : " & TblEmpl.Item("Observacion").ToString & vbCrLf & vbTab
            Next Ciclo

            If ChcPrevisualizarE.Checked = True Then
                Dim ventana1 As New PrintPreviewDialog
                With ventana1
                    .Document = PrintDocumentoE
                    .Text = "TelteRix LanbeRen 2010"
                    .Icon = New Icon(Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    .Document.PrintController = New StandardPrintController ' Mono keeps the preview's controller on the document
                    .Icon.Dispose()
                    .Dispose()
                End With
            Else
                Dim Ventana1 As New PrintDialog
                With Ventana1
                    .Document = PrintDocumentoE
                    .AllowSomePages = True
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        PrintDocumentoE.Print()
                    End If
                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With
            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Pages InformacionImpresion like PrintDocumentoF_PrintPage, but with its own title and no
    ''' column header. It also pauses TmrBloqueo of the LanbeRen form while it decides whether more
    ''' pages follow.
    ''' </summary>
    Private Sub PrintDocumentoE_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentoE.PrintPage
        Dim FuenteTabla As New Font("Courier New", 8)
        Dim FuenteTitulo As New Font("Times New Roman", 25, FontStyle.Bold)

        Static Pagina As Integer
        Static Caracter As Integer
        ' Records whether this call stopped the timer, so the timer is restarted only in that
        ' case. It stays False if an error occurs before the timer is checked, and then nothing is
        ' restarted.
        Dim BloqueoActivo As Boolean = False

        Try

            Dim ConfiguracionDeLaPagina As Printing.PageSettings = PrintDocumento.DefaultPageSettings

            ConfiguracionDeLaPagina.Margins.Left = 35
            ConfiguracionDeLaPagina.Margins.Right = 5
            ConfiguracionDeLaPagina.Margins.Top = 170

            Dim Alto As Integer = ConfiguracionDeLaPagina.PaperSize.Height - ConfiguracionDeLaPagina.Margins.Top - ConfiguracionDeLaPagina.Margins.Bottom
            Dim Ancho As Integer = ConfiguracionDeLaPagina.PaperSize.Width - ConfiguracionDeLaPagina.Margins.Left - ConfiguracionDeLaPagina.Margins.Right
            Dim X As Integer = ConfiguracionDeLaPagina.Margins.Left
            Dim Y As Integer = ConfiguracionDeLaPagina.Margins.Top

            ConfiguracionDeLaPagina = Nothing

            If PrintDocumento.DefaultPageSettings.Landscape Then
                Dim Temp As Integer = Alto
                Alto = Ancho
                Ancho = Temp
            End If

            Dim LineasPorPagina As Integer = CInt(Alto / Font.Height)

            Dim RectanguloImpresion As New RectangleF(X, Y, Ancho, Alto)
            Dim Formato As New StringFormat(StringFormatFlags.LineLimit)

            While Caracter < InformacionImpresion.Length

                Pagina += 1

                Dim CantidadDeLineas As Integer
                Dim CantidadDeCaracteres As Integer

                e.Graphics.MeasureString(Microsoft.VisualBasic.Mid(InformacionImpresion, Caracter + 1), FuenteTabla, New SizeF(Ancho, Alto), Formato, CantidadDeCaracteres, CantidadDeLineas)

                If (Pagina >= PrintDocumentoE.PrinterSettings.FromPage And Pagina <= PrintDocumentoE.PrinterSettings.ToPage) Or PrintDocumentoE.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then
                    SubAbrirTblBD3("SELECT * FROM SCategoria")
                    Dim TblCategoria As DataRow = TTbl3.Rows(0)
                    ' The shorter title starts at x 210, not at 100 as in the family listing.
                    e.Graphics.DrawString("Listado de datos del empleado", FuenteTitulo, Brushes.Blue, 210, 60)
                    e.Graphics.DrawLine(Pens.Red, 35, 104, 800, 104)
                    e.Graphics.DrawString(CStr(Date.Today) & "  Empleador : " & TblCategoria.Item("Empleador").ToString, FuenteTabla, Brushes.Black, 35, 112)
                    e.Graphics.DrawLine(Pens.Red, 35, 130, 800, 130)
                    e.Graphics.DrawString(Microsoft.VisualBasic.Mid(InformacionImpresion, Caracter + 1, 8000), FuenteTabla, Brushes.Black, RectanguloImpresion, Formato)

                    Caracter += CantidadDeCaracteres

                    Exit While

                End If

                Caracter += CantidadDeCaracteres


            End While

            ' The timer is restarted after HasMorePages and the counters are set, and also in the
            ' Catch, so a failure here does not leave it stopped.
            BloqueoActivo = My.Forms.LanbeRen.TmrBloqueo.Enabled
            If BloqueoActivo Then My.Forms.LanbeRen.TmrBloqueo.Stop()

            If PrintDocumentoE.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then

                If Caracter < InformacionImpresion.Length Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    Caracter = 0
                    Pagina = 0
                End If
            Else

                If Caracter < InformacionImpresion.Length And Pagina < PrintDocumentoE.PrinterSettings.ToPage Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    Caracter = 0
                    Pagina = 0
                End If
            End If
            If BloqueoActivo Then My.Forms.LanbeRen.TmrBloqueo.Start()
        Catch ex As Exception
            Caracter = 0
            Pagina = 0

            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)

            If BloqueoActivo Then My.Forms.LanbeRen.TmrBloqueo.Start()
        Finally
            FuenteTabla.Dispose()
            FuenteTitulo.Dispose()
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Page settings chosen here go into PrintDocumento, whose DefaultPageSettings both
    ''' PrintPage handlers read.
    ''' </summary>
    Private Sub BtnCImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
        Try
            Dim ventanaPagina As New PageSetupDialog

            With ventanaPagina
                .Document = PrintDocumento
                ' The dialog edits the PageSettings object handed to it. Assigning it back on OK
                ' stores the choice as PrintDocumento's defaults, which both PrintPage handlers
                ' read.
                .PageSettings = PrintDocumento.DefaultPageSettings
            End With
            If ventanaPagina.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocumento.DefaultPageSettings = ventanaPagina.PageSettings
            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as BtnCImpresion_Click, but for PrintDocumentoE's default page settings.
    ''' </summary>
    Private Sub BtnConfigE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConfigE.Click
        Try
            Dim ventanaPagina As New PageSetupDialog

            With ventanaPagina
                .Document = PrintDocumentoE
                .PageSettings = PrintDocumentoE.DefaultPageSettings
            End With
            If ventanaPagina.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocumentoE.DefaultPageSettings = ventanaPagina.PageSettings
            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same steps again, this time for PrintDocumentoF's default page settings.
    ''' </summary>
    Private Sub BtnConfigF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConfigF.Click
        Try
            Dim ventanaPagina As New PageSetupDialog

            With ventanaPagina
                .Document = PrintDocumentoF
                .PageSettings = PrintDocumentoF.DefaultPageSettings
            End With
            If ventanaPagina.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocumentoF.DefaultPageSettings = ventanaPagina.PageSettings
            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


#End Region

    ''' <summary>
    ''' Empties the text boxes on OrejaEmpleadoTabPage0, 1 and 3 and in DisSIJP and DiseñoConyuge,
    ''' plus several boxes named one by one. Controls lists only direct children, so a text box
    ''' inside a nested container in these areas is not reached by the loops. Such a box must be
    ''' cleared by name.
    ''' </summary>
    Private Sub SubLimpiarTex()
        For Each vControl As Control In OrejaEmpleadoTabPage0.Controls
            ' Only TextBox controls are emptied; other input controls keep their values.
            If TypeOf vControl Is TextBox Then
                vControl.Text = ""
            End If
        Next
        TexTipo.Text = ""
        TexNumero.Text = ""
        For Each vControl As Control In OrejaEmpleadoTabPage1.Controls
            If TypeOf vControl Is TextBox Then
                vControl.Text = ""
            End If
        Next
        TexContratacion.Text = ""
        TexJubilacion.Text = ""
        For Each vControl As Control In OrejaEmpleadoTabPage3.Controls
            If TypeOf vControl Is TextBox Then
                vControl.Text = ""
            End If
        Next
        For Each vControl As Control In DisSIJP.Controls
            If TypeOf vControl Is TextBox Then
                vControl.Text = ""
            End If
        Next
        For Each vControl As Control In DiseñoConyuge.Controls
            If TypeOf vControl Is TextBox Then
                vControl.Text = ""
            End If
        Next
        TexTipoConyuge.Text = ""
        TexNumeroConyuge.Text = ""
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged also fires when the selection is cleared, so the Count guard leaves the
    ''' fields showing the last selected child. Sub-items are read by position: 0 name, 1 document
    ''' type, 2 number, 3 birth date, 4 observation. Changing the list's column order means changing
    ''' these indexes.
    ''' </summary>
    Private Sub TblHijos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblHijos.SelectedIndexChanged

        If TblHijos.SelectedItems.Count > 0 Then
            TexNombreHijo.Text = TblHijos.SelectedItems(0).SubItems(0).Text
            TexNacimientoHijo.Text = TblHijos.SelectedItems(0).SubItems(3).Text
            TexNumeroHijo.Text = TblHijos.SelectedItems(0).SubItems(2).Text
            TexTipoHijo.Text = TblHijos.SelectedItems(0).SubItems(1).Text
            TexObservacionHijo.Text = TblHijos.SelectedItems(0).SubItems(4).Text
        End If

    End Sub

    Private Sub TblHijos_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblHijos.ColumnClick
        Dim Ordenar As String

        ' Column 3 holds the birth date, so it is compared as a date and every other column as
        ' text. The same lvwColumnSorter object also sorts TblConceptoActual.
        If e.Column = 3 Then
            Ordenar = "Date"
        Else
            Ordenar = "String"
        End If

        SubTablaOrdenarDatos(TblHijos, e, lvwColumnSorter, Ordenar)
    End Sub

    Private Sub TblConceptoActual_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblConceptoActual.ColumnClick

        Dim Ordenar As String

        ' Columns 0 and 3 are compared as numbers, the rest as text.
        If e.Column = 3 Or e.Column = 0 Then
            Ordenar = "Numeric"
        Else
            Ordenar = "String"
        End If

        SubTablaOrdenarDatos(TblConceptoActual, e, lvwColumnSorter, Ordenar)
    End Sub

    ''' <summary>
    ''' Shows the selected concept's value and multiplier. The multiplier controls are disabled
    ''' first and enabled again only when sub-item 2 is exactly FMHorario, so every other row leaves
    ''' them disabled.
    ''' </summary>
    Private Sub TblConceptoActual_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblConceptoActual.SelectedIndexChanged

        If TblConceptoActual.SelectedItems.Count > 0 Then
            With TblConceptoActual
                TexMultiActual.Enabled = False
                EqtMultiActual.Enabled = False
                TexValorActual.Text = .SelectedItems(0).SubItems(4).Text
                TexMultiActual.Text = "" & .SelectedItems(0).SubItems(3).Text
                If .SelectedItems(0).SubItems(2).Text = "FMHorario" Then
                    TexMultiActual.Enabled = True
                    EqtMultiActual.Enabled = True
                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Process.Start passes the mailto address to whichever program the system has registered for
    ''' mail links.
    ''' </summary>
    Private Sub VnlEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles VnlEmail.LinkClicked
        System.Diagnostics.Process.Start("mailto:" & VnlEmail.Text)
    End Sub

End Class
