Public Class ECertificado
    'Valor
    Dim InformacionImpresion As String
    Dim n, p As Integer 'variable para el control del número de página y el contador de caracteres impresos : 'n' para las páginas y 'p' para los caracteres

    Private Sub ECertificado_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        LanbeRen.MainMenu.MenuItems.Item(1).MenuItems.Item(3).Enabled = True
    End Sub

    Private Sub ECertificado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SubIconListado(Image1)
        'Carga el icono de seguridad.
        Call SubIconVentana(Me, "15-33")
    End Sub

    'Ante de mostrar la ventana
    Private Sub ECertificado_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus, for example after returning from
        ' frmISueldos. The lists are then reloaded and any selection is cleared.
        Try
            Dim SI As Integer
            Dim dr, drs As DataRow
            Call SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")
            Call SubAbrirTblBDSueldo("SELECT * FROM Descripcion ORDER BY FechaPeriodoDerecho, NombreSueldo")
            ListaEmpleado.Items.Clear()
            ListaSueldo.Items.Clear()
            For SI = 0 To TTbl.Rows.Count - 1
                dr = TTbl.Rows(SI)
                ' The five spaces after Legajo are the separator the Click handler searches for to
                ' read Legajo back.
                ListaEmpleado.Items.Add(dr("Legajo").ToString() & Space(5) & dr("Apellido").ToString() & Space(1) & dr("Nombre").ToString())

            Next SI
            For SI = 0 To TTblSueldo.Rows.Count - 1
                drs = TTblSueldo.Rows(SI)
                ListaSueldo.Items.Add(drs("NombreSueldo").ToString())
            Next SI

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ECertificado_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = "" 'Muestra un mensaje que informa el objetivo del boton
    End Sub
    Private Sub BtnListado_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnListado.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para previsualizar el listado de categorías" 'Muestra un mensaje que informa el objetivo del boton
    End Sub

    'Imprimir certificado
    Private Sub BtnListado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListado.Click
        Try
            If ListaEmpleado.Text = "" Or ListaSueldo.Text = "" Then
                MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else

                'Cambia el cursor por uno de espera
                Me.Cursor = Cursors.WaitCursor

                ' Abre las tablas requeridas
                Call SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Legajo = " & Val(ListaEmpleado.Text.Substring(0, InStr(2, ListaEmpleado.Text, Space(5)))))
                Call SubAbrirTblBD2("SELECT * FROM Empresa")
                ' Single quotes are doubled so the run name stays inside the SQL string literal.
                Call SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & Val(ListaEmpleado.Text.Substring(0, InStr(2, ListaEmpleado.Text, Space(5)))))

                Dim drEmpresa As DataRow = TTbl2.Rows(0) 'Empresa
                Dim fecha As String
                'Bucle principal 
                InformacionImpresion = ""
                ' Rows(0) throws if no row matches. The Catch below then restores the cursor and
                ' shows the message.
                Dim dr As DataRow = TTbl.Rows(0) 'Empleados
                Dim dr2 As DataRow = TTblSueldo.Rows(0) 'Sueldo

                ' An empty Egreso means the employee has not left, so the text says "to the
                ' present".
                If dr("Egreso").ToString() <> "" Then
                    fecha = "el " & FormatDateTime(dr("Egreso").ToString(), DateFormat.ShortDate) & " inclusive,"

                Else
                    fecha = "la actualidad,"

                End If

                Dim mes As String
                ' The month name is always Spanish, whatever the machine's culture.
                Select Case Today.Month
                    Case 1 : mes = "enero"
                    Case 2 : mes = "febrero"
                    Case 3 : mes = "marzo"
                    Case 4 : mes = "abril"
                    Case 5 : mes = "mayo"
                    Case 6 : mes = "junio"
                    Case 7 : mes = "julio"
                    Case 8 : mes = "agosto"
                    Case 9 : mes = "septiembre"
                    Case 10 : mes = "octubre"
                    Case 11 : mes = "noviembre"
                    Case 12 : mes = "diciembre"
                    Case Else : mes = ""
                End Select

                ' Both copies go into one string, and each ends with the "*___*" line. PrintPage
                ' splits pages on that line.
                For Ciclo = 1 To 2
                    InformacionImpresion = InformacionImpresion & "Por medio del presente se certifica que " & dr("Apellido").ToString() & Space(1) & dr("Nombre").ToString()
                    InformacionImpresion = InformacionImpresion & " Domiciliado en " & dr("Domicilio").ToString() & ", de la localidad de " & dr("Localidad").ToString()
                    InformacionImpresion = InformacionImpresion & ", trabajó en relación de dependencia para nuestra firma, desde el día " & FormatDateTime(dr("Ingreso").ToString(), DateFormat.ShortDate) & " hasta " & fecha
                    InformacionImpresion = InformacionImpresion & " habiéndose desempeñado en  el cargo de " & dr("Cargo").ToString() & ", siendo su última"
                    InformacionImpresion = InformacionImpresion & " remuneración de $ " & dr2("Neto").ToString() & " mensual/jornal. Se deja constancia de que los aportes"
                    ' The vbCrLf/vbTab pairs leave blank space above the signature line.
                    InformacionImpresion = InformacionImpresion & " y contribuciones con destino a los organismos de seguridad social fueron depositados oportunamente." & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & Space(35) & "_____________________________" & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & Space(40) & "Firma del Empleador" & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & "En la ciudad de " & drEmpresa("LugarPago").ToString() & ", a los " & Today.Day & " días del mes de " & mes
                    InformacionImpresion = InformacionImpresion & ", de " & Today.Year & " siendo las " & FormatDateTime(Date.Now, DateFormat.ShortTime) & " horas, recibo un original"
                    InformacionImpresion = InformacionImpresion & " del presente certificado y el certificado de remuneración y servicios (PS 6.2) de la Anses." & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & Space(35) & "_____________________________" & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & Space(39) & "Firma del Trabajador" & vbCrLf & vbTab & vbCrLf & vbTab & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & "*_______________________________________________________________________________________*"
                Next Ciclo
                'Control de previsualización.
                If ChcPrevisualizar.Checked = True Then
                    Dim ventanadpp As New PrintPreviewDialog
                    With ventanadpp
                        .Document = PrintDocumento
                        .Text = "TelteRix LanbeRen 2010"
                        ' The icon is read from the startup folder. If the file is missing, the
                        ' exception is caught below.
                        .Icon = New System.Drawing.Icon(Application.StartupPath & "\TelteRix.ico")
                        .ShowDialog()
                        ' Mono keeps the preview's controller on the document: put the standard one back.
                        .Document.PrintController = New StandardPrintController
                        .Icon.Dispose()
                        .Dispose()
                    End With
                Else
                    Dim ventanadpi As New PrintDialog
                    With ventanadpi
                        .Document = PrintDocumento
                        ' This enables a page range, which PrintPage reads through FromPage and
                        ' ToPage.
                        .AllowSomePages = True
                        If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                            PrintDocumento.Print()
                        End If
                        .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                    End With

                End If
                'Vuelve el cursor a la normalidad
                Me.Cursor = Cursors.Default
            End If

        Catch ex As Exception
            'Vuelve el cursor a la normalidad
            Me.cursor = cursors.default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Variable necesaria
    'n = variable para controlar el número de página
    'p = variable de control para el contador de caracteres impresos.

    Private Sub PrintDocumento_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumento.PrintPage
        Dim Fuente As New Font("Courier New", 10)
        Dim Fuente2 As New Font("Times New Roman", 25, FontStyle.Bold)
        Try

            'Ajuste de medidas, de acuerdo a la configuración de la impresora
            Dim VerPagActual As Integer
            With PrintDocumento.DefaultPageSettings
                ' These margins are set again on every page. They override any left, right or top
                ' margins chosen in page setup.
                .Margins.Left = 35
                .Margins.Right = 5
                .Margins.Top = 170
                'Define las variables que almacenan la configuración nueva de las medidas.
                Dim AnchoPag As Integer = .PaperSize.Width - .Margins.Left - .Margins.Right ' Ancho
                ' PaperSize is in hundredths of an inch. For example, 850x1100 paper gives a width
                ' of 850-35-5=810 and a height of 1100-170-bottom margin.
                Dim AltoPag As Integer = .PaperSize.Height - .Margins.Top - .Margins.Bottom 'Alto
                Dim MargenPagIzq As Integer = .Margins.Left
                Dim MargenPagSup As Integer = .Margins.Top

                'Cambia de configuración de medidas si se trata de un modo vertical u horizontal
                If PrintDocumento.DefaultPageSettings.Landscape = True Then
                    ' PaperSize keeps its portrait dimensions, so width and height are swapped for
                    ' landscape.
                    Dim T As Integer
                    T = AltoPag
                    AltoPag = AnchoPag
                    AnchoPag = T
                End If

                'Define la cantidad de lineas por pagina
                Dim CantLineasPag As Integer = AltoPag / Me.Font.Height
                'Define el área de impresión
                Dim RectImpresion As New RectangleF(MargenPagIzq, MargenPagSup, AnchoPag, AltoPag)
                Dim TipoMedida As New StringFormat(StringFormatFlags.LineLimit)
                'Aqui esta el punto conflictivo de mal funcionamiento en el control de hoja.
                'Esto es porque al querer hacer una impresión de "Selección", el cálculo predeterminado funciona mal
                While p + 3 < InformacionImpresion.Length
                    n += 1
                    ' Each page prints one chunk: from p+1 up to the next "_________________*"
                    ' marker, with the +17 stretching the chunk to include the marker itself. A
                    ' chunk never crosses into the next copy. MeasureString writes the number of
                    ' characters that fit into VerPagActual, so a copy too long for one page
                    ' carries over to the next page.
                    e.Graphics.MeasureString(Mid(InformacionImpresion, p + 1, (InStr(p + 2, InformacionImpresion, "_________________*")) - p + 17), Fuente, New SizeF(AnchoPag, AltoPag), TipoMedida, VerPagActual, CantLineasPag)
                    ' In VB, And binds tighter than Or, so this reads (page inside
                    ' FromPage..ToPage) Or AllPages. Pages outside the range are still measured,
                    ' so p moves past them without drawing.
                    If n >= PrintDocumento.PrinterSettings.FromPage And n <= PrintDocumento.PrinterSettings.ToPage Or PrintDocumento.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then
                        ' The title is drawn at a fixed position above the 170 top margin.
                        e.Graphics.DrawString("Certificado de trabajo", Fuente2, Brushes.Black, 245, 60)
                        e.Graphics.DrawString(Mid(InformacionImpresion, p + 1, (InStr(p + 2, InformacionImpresion, "_________________*")) - p + 17), Fuente, Brushes.Black, RectImpresion, TipoMedida)
                        p += VerPagActual
                        Exit While
                    End If
                    ' This is reached only for a skipped page. p advances by the measured fit, and
                    ' the loop tries the next page.
                    p += VerPagActual
                End While

            End With

            'Controla si las siguientes hojas, en cuanto a rango se refiere
            If PrintDocumento.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then
                'Controla la siguiente página en modo reporte Total]
                If p + 3 < InformacionImpresion.Length Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    ' The counters are reset when the last page has been emitted (or a page fails). The next
                    ' print or preview then starts again from the first copy.
                    p = 0 'resetea la variable 'p'
                    n = 0 'resetea la variable 'n'
                End If
                'Enumera las páginas, según la selección del usuario
            ElseIf p + 3 < InformacionImpresion.Length And n < PrintDocumento.PrinterSettings.ToPage Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
                p = 0 'resetea la variable 'p'
                n = 0 'resetea la variable 'n'
            End If

        Catch ex As Exception
            p = 0
            n = 0
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Fuente.Dispose()
            Fuente2.Dispose()
        End Try
    End Sub

    'Ir a la liquidación de sueldos seleccionada.
    Private Sub ListaSueldo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListaSueldo.DoubleClick
        ' The global is set before frmISueldos becomes visible, so that form opens with this run.
        GlbLiquidacionAbrir = ListaSueldo.Text
        CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems.Item(1).MenuItems.Item(1).Enabled = False
        frmISueldos.MdiParent = Me.MdiParent
        frmISueldos.Visible = True
    End Sub

    'Se abre nuestro diálogo personalización de la página impresa (papel, márgenes)
    Private Sub BtnCImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
        Try
            Dim ventanapagedit As New PageSetupDialog()
            With ventanapagedit
                .Document = PrintDocumento
                ' The dialog starts from the current settings. Only an OK result copies them back.
                .PageSettings = PrintDocumento.DefaultPageSettings
            End With
            If ventanapagedit.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocumento.DefaultPageSettings = ventanapagedit.PageSettings
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
End Class
