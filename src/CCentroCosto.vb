' Shows cost centres from the SCentroCosto table and prints a listing of them. When the window is
' activated, the combo box is refilled, and picking an entry loads its name, code and note into
' the text boxes. Every query goes through SubAbrirTblBD and is read back from TTbl, so each query
' replaces the rows the previous one left there. The listing button first builds the whole report
' text into InformacionImpresion, then hands PrintDocumento to a preview or print dialog, whose
' PrintPage handler cuts that text into pages using the document's default page settings.
#Region " Importaciones "

Imports System.Drawing.Printing

#End Region

Public Class CCentroCosto

#Region " Variables y Constantes "

    ''' <summary>
    ''' Filled by BtnListado_Click and read page by page in PrintDocumento_PrintPage, so it must be
    ''' built before any preview or print starts.
    ''' </summary>
    Private InformacionImpresion As String ' Necesaria para controlar el listado

#End Region

#Region " Instrucciones al cargar el Formulario "

    Private Sub CCentroCosto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Usar los iconos de Windows.
        Call SubIconVentana(Me, "GRAPH14")
        Call SubIconListado(Image1)

    End Sub

#End Region

#Region " Manipulación de Ventana "

    Private Sub CCentroCosto_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' Clears the hint that BtnListado_MouseMove writes, once the pointer is back over the form
        ' itself.
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

#End Region

#Region " Instrucciones de la ventana "

    Private Sub CCentroCosto_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            ' ***
            Call SubAbrirTblBD("SELECT * FROM SCentroCosto ORDER BY CentroCosto")
            ' Saved before the list is cleared so the current choice survives the refill; an empty
            ' value is not restored.
            Dim CCDep As String = CmbSeleccion.Text
            CmbSeleccion.Items.Clear()
            ' *** Cargar txtCentro con los nombres únicos en BD.
            For Ciclo = 0 To TTbl.Rows.Count - 1
                Dim row As DataRow = TTbl.Rows(Ciclo)
                ' The placeholder centre "Sin Centro de costos" is left out here and in the
                ' printed listing.
                If Not row("CentroCosto").ToString = "Sin Centro de costos" Then
                    CmbSeleccion.Items.Add(row("CentroCosto").ToString)
                End If
            Next
            If Not CCDep = "" Then CmbSeleccion.Text = CCDep
        Catch ex As Exception
            Call SubLimpiarTex() ' Limpia todos los TexBox.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SubLimpiarTex()
        For Each ctl As Control In Controls
            If TypeOf ctl Is System.Windows.Forms.TextBox Then
                ctl.Text = ""
            End If
        Next ctl
    End Sub

    Private Sub CmbSeleccion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbSeleccion.SelectedIndexChanged
        Try
            ' ***
            If Not CmbSeleccion.Text = "" Then
                ' Single quotes are doubled so a name containing an apostrophe stays inside the
                ' SQL string literal.
                Call SubAbrirTblBD("SELECT * FROM SCentroCosto WHERE CentroCosto = '" & CmbSeleccion.Text.Replace("'", "''") & "'")
                ' Only the first matching row is used; if none matches, Rows(0) throws and the
                ' Catch below shows the message.
                With TTbl.Rows(0)
                    TexNombre.Text = .Item("CentroCosto").ToString
                    TexCodigo.Text = .Item("Codigo").ToString
                    TexObservacion.Text = .Item("Observacion").ToString
                End With
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CCentroCosto_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Re-enables the menu entry at that position (third menu, third submenu, first item) when
        ' this window closes.
        LanbeRen.MainMenu.MenuItems(2).MenuItems(2).MenuItems(0).Enabled = True
    End Sub

#End Region

#Region " Instrucciones de Listado de Usuarios "

    Private Sub BtnListado_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnListado.Click
        Dim print As Boolean = True
        Try
            Me.Cursor = Cursors.WaitCursor
            ' **********************
            Call SubAbrirTblBD("SELECT * FROM SCentroCosto ORDER BY CentroCosto")
            ' Reset so repeated clicks do not append to the previous report.
            InformacionImpresion = "" ' prepara la variable para imprimir
            For Ciclo = 0 To TTbl.Rows.Count - 1
                Dim Row As DataRow = TTbl.Rows(Ciclo)
                If Not Row("CentroCosto").ToString = "Sin Centro de costos" Then
                    ' Each record adds three lines; the trailing vbTab indents every line after
                    ' the first by one tab.
                    InformacionImpresion &= "Nombre : " & Row("CentroCosto").ToString & "  Código : " & Row("Codigo").ToString & vbNewLine & vbTab ' Población infomarmación para imprimir
                    InformacionImpresion &= "Observación : " & Row("Observacion").ToString & vbNewLine & vbTab ' Población infomarmación para imprimir
                    InformacionImpresion &= "_______________________________________________________________________________________________________________" & vbNewLine & vbTab
                End If
            Next
            ' ***
            If ChcPrevisualizar.Checked Then
                Dim Preview As New PrintPreviewDialog
                With Preview
                    .Document = PrintDocumento
                    .Text = "TelteRix LanbeRen 2010"
                    .Icon = New Icon(Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    .Document.PrintController = New StandardPrintController ' Mono keeps the preview's controller on the document
                    .Icon.Dispose()
                    .Dispose()
                End With
            Else
                Dim Impresion As New PrintDialog
                With Impresion
                    .Document = PrintDocumento
                    .AllowSomePages = True
                    ' Prints only on OK; the chosen page range stays in
                    ' PrintDocumento.PrinterSettings, where PrintPage reads it.
                    If .ShowDialog = DialogResult.OK Then
                        PrintDocumento.Print()
                    End If
                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnListado_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnListado.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para previsualizar el listado de Centro de costos"
    End Sub

    Private Sub BtnCImpresion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
        Try
            Dim Configurar As New PageSetupDialog
            With Configurar
                .Document = PrintDocumento
                .PageSettings = PrintDocumento.DefaultPageSettings
            End With
            ' The settings are copied back only on OK, and PrintPage later overrides the left,
            ' right and top margins.
            If Configurar.ShowDialog = DialogResult.OK Then PrintDocumento.DefaultPageSettings = Configurar.PageSettings
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PrintDocumento_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumento.PrintPage
        ' Static values persist between PrintPage calls, so the position in the text and the page
        ' count carry over from page to page. They are reset to 0 after the last page of a job,
        ' or after a page that fails.
        Static intCurrentChar As Int32

        Static PageNumber As Integer

        ' Created on every page and released in Finally.
        Dim objFont As New Font("Courier New", 8)
        Dim objFontTitulo As New Font("Times New Roman", 25, FontStyle.Bold)
        Dim iTextHeight As Integer
        Dim iTextWidth As Integer
        Dim iLeftMargin As Integer
        Dim iTopMargin As Integer
        Dim iLines As Integer
        Dim objRect As RectangleF
        Dim objFormat As StringFormat
        Dim CaracterComp, LineasComp As Integer
        Dim BloqueoActivo As Boolean = False

        Try
            ' Coonfigura el tamaño de la página a imprimir.
            With PrintDocumento.DefaultPageSettings() ' Configurar tamaño de Impresión.
                ' These margins are written back into DefaultPageSettings on every page, so only
                ' paper size, orientation and bottom margin keep the page-setup choice.
                .Margins.Left = 35 ' Margen Izquierdo
                .Margins.Right = 5  ' Margen Derecho
                .Margins.Top = 170
                ' For Letter paper (850 by 1100 hundredths of an inch) with a bottom margin of
                ' 100, the text area is 1100 - 170 - 100 = 830 high and 850 - 35 - 5 = 810 wide.
                iTextHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom ' Tamaño de la hoja.
                iTextWidth = .PaperSize.Width - .Margins.Left - .Margins.Right  ' Tamaño de la hoja.
                iLeftMargin = .Margins.Left
                iTopMargin = .Margins.Top
            End With
            ' If we are printing in landscape, then swap the height and width of the text.
            If PrintDocumento.DefaultPageSettings.Landscape Then
                Dim iTemp As Integer
                iTemp = iTextHeight
                iTextHeight = iTextWidth
                iTextWidth = iTemp
            End If

            ' Dibuja el area en donde se va a imprimir.
            iLines = CInt(iTextHeight / Me.Font.Height)
            ' The header is drawn above this rectangle, at fixed positions between y = 60 and y =
            ' 130, inside the 170 top margin.
            objRect = New RectangleF(iLeftMargin, iTopMargin, iTextWidth, iTextHeight)
            ' Eliminar alguna palabra que no cabe para que sea cortada en la parte final del párrafo.
            objFormat = New StringFormat(StringFormatFlags.LineLimit)

            ' Each pass stands for one page. Pages before FromPage are only measured and skipped
            ' by advancing intCurrentChar. The first page in range, or the first page when
            ' printing all, is drawn, and then the loop exits so each call emits one page.
            Do While intCurrentChar < InformacionImpresion.Length
                PageNumber += 1 ' Expresion de incremento
                ' CaracterComp receives how many characters of the remaining text fit in the text
                ' area. LineLimit leaves out any partly visible last line. Mid is 1-based, hence
                ' the + 1 on the zero-based position.
                e.Graphics.MeasureString(Mid(InformacionImpresion, intCurrentChar + 1), objFont, New SizeF(iTextWidth, iTextHeight), objFormat, CaracterComp, LineasComp)
                If (PageNumber >= PrintDocumento.PrinterSettings.FromPage And PageNumber <= PrintDocumento.PrinterSettings.ToPage) Or PrintDocumento.PrinterSettings.PrintRange = PrintRange.AllPages Then
                    ' Imprime el Reporte.
                    Call SubAbrirTblBD("SELECT * FROM SCentroCosto")
                    With TTbl.Rows(0)
                        e.Graphics.DrawString("Listado de Centro de Costos", objFontTitulo, Brushes.Blue, 200, 60)
                        e.Graphics.DrawLine(Pens.Red, 35, 104, 800, 104)
                        e.Graphics.DrawString(Date.Today & "  Empleador : " & .Item("Empleador").ToString, objFont, Brushes.Black, 35, 112)
                        e.Graphics.DrawLine(Pens.Red, 35, 130, 800, 130)
                        e.Graphics.DrawString(Mid(InformacionImpresion, intCurrentChar + 1, 8000), objFont, Brushes.Black, objRect, objFormat)
                        ' Advanced here because Exit Do skips the increment at the bottom of the
                        ' loop.
                        intCurrentChar += CaracterComp ' Expresion de incremento. Esta expresion debe ser resultado del proceso de impresión.

                        Exit Do
                    End With
                End If
                intCurrentChar += CaracterComp ' Expresion de incremento. Esta expresion debe ser resultado del proceso de impresión.
            Loop

            ' Controla el Tmr Bloqueo
            BloqueoActivo = LanbeRen.TmrBloqueo.Enabled
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Stop()

            ' hace la pregunta del if hacia abajo para saber cuando fin imprimir todos los caracteres.
            If PrintDocumento.PrinterSettings.PrintRange = PrintRange.AllPages Then
                If intCurrentChar < InformacionImpresion.Length Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    intCurrentChar = 0
                    PageNumber = 0
                End If
            Else ' si son impresión de rangos.
                ' In range mode the job also ends once PageNumber reaches ToPage. Example with
                ' FromPage 2 and ToPage 3: the first call skips page 1, draws page 2 and sets
                ' HasMorePages to True since 2 < 3. The second call draws page 3 and stops because
                ' 3 < 3 is false, which resets both counters.
                If intCurrentChar < InformacionImpresion.Length And PageNumber < PrintDocumento.PrinterSettings.ToPage Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    intCurrentChar = 0
                    PageNumber = 0
                End If
            End If

            If BloqueoActivo Then LanbeRen.TmrBloqueo.Start()
        Catch ex As Exception
            ' Clearing the counters here lets the next job start from the first character and page
            ' 1 after a failed page.
            intCurrentChar = 0
            PageNumber = 0
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Start()
        Finally
            objFont.Dispose()
            objFontTitulo.Dispose()
        End Try
    End Sub

#End Region

End Class
