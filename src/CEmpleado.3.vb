' Loads one employee's record, pay concepts and children from the database into text fields and
' two list views, and prints a paged listing of all employees. Queries go through SubAbrirTblBD,
' SubAbrirTblBD2 and SubAbrirTblBD3, and the code reads their rows from TTbl, TTbl2 and TTbl3
' right after each call. These tables are shared by every handler, so a later query replaces what
' an earlier one left there. Activation refills the employee combo, and choosing an item in it
' fills the form. The print button builds one text block in InformacionImpresion, and PrintPage
' walks through it page by page using the form fields k and h, which must be zero when a job
' starts.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Drawing

Partial Friend Class CEmpleado
    Inherits System.Windows.Forms.Form

#Region "Controles"
#End Region

    ''' <summary>
    ''' Fills the form for the employee picked in the combo. The legajo is the leading number of the
    ''' item text, as Activated builds it; for "12     Perez Juan" Val reads the leading digits and
    ''' gives 12. That value keys all three queries: the employee, his concepts ordered by Orden
    ''' then Concepto, and his children ordered by name.
    ''' </summary>
    Private Sub CmbEmpleado_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbEmpleado.SelectedIndexChanged
        Dim ItmX As Integer
        Dim CRwT, CRwT2, CRwT3 As DataRow
        Try
            ' An empty combo text means there is nothing to load, so the form is left as it is.
            If CmbEmpleado.Text = "" Then Exit Sub
            Cursor = Cursors.WaitCursor
            SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Legajo = " & Val(CmbEmpleado.Text.PadLeft(InStr(2, CmbEmpleado.Text, " ", CompareMethod.Binary))))
            SubAbrirTblBD2("SELECT * FROM SEmpleadosConceptos WHERE Legajo = " & Val(CmbEmpleado.Text.PadLeft(InStr(2, CmbEmpleado.Text, " ", CompareMethod.Binary))) & " ORDER BY Orden, Concepto")
            SubAbrirTblBD3("SELECT * FROM SHijos WHERE Legajo = " & Val(CmbEmpleado.Text.PadLeft(InStr(2, CmbEmpleado.Text, " ", CompareMethod.Binary))) & " ORDER BY ApellidoNombreHijo")
            ' SubLimpiarTex runs before filling; the date fields below are written only when their
            ' column has text, so for an empty date whatever it leaves there stays.
            SubLimpiarTex()
            ' When no row matches the legajo, Rows(0) throws and nothing after this line runs; the
            ' Catch resets the cursor and shows the message.
            CRwT = TTbl.Rows(0)
            TexApellido.Text = CRwT.Item("Apellido").ToString
            TexNombre.Text = CRwT.Item("Nombre").ToString
            TexDomicilio.Text = CRwT.Item("Domicilio").ToString
            TexLocalidad.Text = CRwT.Item("Localidad").ToString
            TexCP.Text = CRwT.Item("CP").ToString
            TexProvincia.Text = CRwT.Item("Provincia").ToString
            TexTelefono.Text = CRwT.Item("Telefono").ToString
            VnlEmail.Text = CRwT.Item("Email").ToString
            TexNacionalidad.Text = CRwT.Item("Nacionalidad").ToString
            TexNombreConyuge.Text = CRwT.Item("NombreConyuge").ToString
            ' Dates arrive as text and go through CDate, then FormatDateTime with ShortDate, so
            ' they show in the short date format of the current culture; an empty column leaves
            ' the field untouched.
            If CRwT.Item("NacimientoConyuge").ToString.Length <> 0 Then TexNacimientoConyuge.Text = FormatDateTime((CDate(CRwT.Item("NacimientoConyuge").ToString)), DateFormat.ShortDate)
            TexNacionalidadConyuge.Text = CRwT.Item("NacionalidadConyuge").ToString
            TexTipoConyuge.Text = CRwT.Item("DocumentoConyuge").ToString
            TexNumeroConyuge.Text = CRwT.Item("NumeroConyuge").ToString
            TexCivil.Text = CRwT.Item("EestadoCivil").ToString
            ' Only the exact text "Casado/a" enables the spouse labels and fields. Any other
            ' status, an empty one included, disables them but still shows the spouse data loaded
            ' above.
            If TexCivil.Text = "Casado/a" Then
                EqtNombreConyuge.Enabled = True
                EqtNacimientoConyuge.Enabled = True
                EqtFormatoNacimientoConyuge.Enabled = True
                EqtTipoDocumentoConyuge.Enabled = True
                EqtNumeroConyuge.Enabled = True
                EqtNacionalidadConyuge.Enabled = True
                DiseñoDocumentoConyuge.Enabled = True
                TexTipoConyuge.Enabled = True
                TexNombreConyuge.Enabled = True
                TexNacimientoConyuge.Enabled = True
                TexNumeroConyuge.Enabled = True
                TexNacionalidadConyuge.Enabled = True
            Else
                EqtNombreConyuge.Enabled = False
                EqtNacimientoConyuge.Enabled = False
                EqtFormatoNacimientoConyuge.Enabled = False
                EqtTipoDocumentoConyuge.Enabled = False
                EqtNumeroConyuge.Enabled = False
                EqtNacionalidadConyuge.Enabled = False
                DiseñoDocumentoConyuge.Enabled = False
                TexTipoConyuge.Enabled = False
                TexNombreConyuge.Enabled = False
                TexNacimientoConyuge.Enabled = False
                TexNumeroConyuge.Enabled = False
                TexNacionalidadConyuge.Enabled = False
            End If
            If CRwT.Item("Nacimiento").ToString.Length <> 0 Then TexNacimiento.Text = FormatDateTime(CDate(CRwT.Item("Nacimiento").ToString), DateFormat.ShortDate)
            TexNumero.Text = CRwT.Item("Numero").ToString
            TexTipo.Text = CRwT.Item("Documento").ToString
            If CRwT.Item("Ingreso").ToString.Length <> 0 Then TexIngreso.Text = FormatDateTime(CDate(CRwT.Item("Ingreso").ToString), DateFormat.ShortDate)
            If CRwT.Item("Egreso").ToString.Length <> 0 Then TexEgreso.Text = FormatDateTime(CDate(CRwT.Item("Egreso").ToString), DateFormat.ShortDate)
            TexCUIL.Text = CRwT.Item("CUIL").ToString
            TexTurno.Text = CRwT.Item("Turno").ToString
            TexCategoria.Text = CRwT.Item("Categoria").ToString
            TexSector.Text = CRwT.Item("Sector").ToString
            TexCargo.Text = CRwT.Item("Cargo").ToString
            TexAFJP.Text = CRwT.Item("AFJP").ToString
            TexObra.Text = CRwT.Item("ObraSocial").ToString
            TexSindicato.Text = CRwT.Item("Sindicato").ToString
            TexOrden.Text = CRwT.Item("Orden").ToString
            TexCentroCosto.Text = CRwT.Item("CentroCosto").ToString
            TexSituacion.Text = CRwT.Item("SituacionSIJP").ToString
            TexCondicion.Text = CRwT.Item("CondicionSIJP").ToString
            TexActividad.Text = CRwT.Item("ActividadSIJP").ToString
            TexZona.Text = CRwT.Item("ZonaSIJP").ToString
            TexContratacionSIJP.Text = CRwT.Item("ContratacionSIJP").ToString
            TexOSocial.Text = CRwT.Item("OSocialSIJP").ToString
            TexObservacion.Text = CRwT.Item("Observacion").ToString
            ' Only the code "JOR" shows Jornalizado; any other value, an empty one included, shows
            ' Mensualizado. The jubilación line below works the same way: "EST" gives Estatal and
            ' everything else gives Privada.
            If CRwT.Item("Jornal/Mensual").ToString = "JOR" Then TexContratacion.Text = "Jornalizado" Else TexContratacion.Text = "Mensualizado"
            TexRemuneracionAsignada.Text = CRwT.Item("RemuneracionAsignada").ToString
            If CRwT.Item("OpcionJubilacion").ToString = "EST" Then TexJubilacion.Text = "Estatal" Else TexJubilacion.Text = "Privada"
            TblConceptoActual.Items.Clear()
            With TblConceptoActual
                For Ciclo = 0 To TTbl2.Rows.Count - 1
                    CRwT2 = TTbl2.Rows(Ciclo)
                    ' ItmX is one less than the item count before the Add, so Items(ItmX + 1) is
                    ' the row just appended; for the first concept ItmX is -1 and the row lands at
                    ' index 0.
                    ItmX = .Items.Count - 1
                    .Items.Add(CRwT2.Item("Orden").ToString, ItmX)
                    .Items(ItmX + 1).SubItems.Add(CRwT2.Item("Concepto").ToString)
                    ' The two-letter type code is shown as a name. A code missing from this list
                    ' adds no sub-item, so Multiplicador and the values after it move one column
                    ' to the left.
                    Dim C11Str As String = CRwT2.Item("Tipo").ToString
                    Select Case C11Str
                        Case "FH" : .Items(ItmX + 1).SubItems.Add("FHorario")
                        Case "FF" : .Items(ItmX + 1).SubItems.Add("FFijo")
                        Case "FM" : .Items(ItmX + 1).SubItems.Add("FMHorario")
                        Case "FA" : .Items(ItmX + 1).SubItems.Add("FAdicional")
                        Case "FI" : .Items(ItmX + 1).SubItems.Add("FInvisible")
                        Case "FD" : .Items(ItmX + 1).SubItems.Add("FDeductivo")
                    End Select
                    .Items(ItmX + 1).SubItems.Add("" & CRwT2.Item("Multiplicador").ToString)
                    .Items(ItmX + 1).SubItems.Add(CRwT2.Item("Valor").ToString)
                    ' With Option Strict Off the column text is converted to Boolean, so "True" or
                    ' a non-zero number shows Sí and "False" or zero shows No; text that cannot
                    ' convert throws into the Catch below.
                    If CRwT2.Item("Alternativo").ToString Then .Items(ItmX + 1).SubItems.Add("Sí") Else .Items(ItmX + 1).SubItems.Add("No")
                    If CRwT2.Item("Desactivado").ToString Then .Items(ItmX + 1).SubItems.Add("Sí") Else .Items(ItmX + 1).SubItems.Add("No")
                Next Ciclo
                ' The multiplier editor starts disabled every time an employee is loaded.
                TexMultiActual.Enabled = False
                EqtMultiActual.Enabled = False
            End With
            TblHijos.Items.Clear()
            With TblHijos
                ' The child edit fields start empty; the list below holds the loaded children.
                TexNombreHijo.Text = ""
                TexNacimientoHijo.Text = ""
                TexNumeroHijo.Text = ""
                TexObservacionHijo.Text = ""
                For Ciclo = 0 To TTbl3.Rows.Count - 1
                    CRwT3 = TTbl3.Rows(Ciclo)
                    ItmX = .Items.Count - 1
                    .Items.Add(CRwT3.Item("ApellidoNombreHijo").ToString, ItmX)
                    .Items(ItmX + 1).SubItems.Add("" & CRwT3.Item("DocumentoHijo").ToString)
                    .Items(ItmX + 1).SubItems.Add("" & CRwT3.Item("NumeroHijo").ToString)
                    ' An empty birth date still adds a blank sub-item so that Observaciones stays
                    ' in its own column. The five columns set up in Load take the name plus four
                    ' sub-items.
                    If CRwT3.Item("NacimientoHijo").ToString.Length <> 0 Then .Items(ItmX + 1).SubItems.Add("" & FormatDateTime(CDate(CRwT3.Item("NacimientoHijo").ToString), DateFormat.ShortDate)) Else .Items(ItmX + 1).SubItems.Add("")
                    .Items(ItmX + 1).SubItems.Add("" & CRwT3.Item("ObservacionHijo").ToString)
                Next Ciclo
            End With
            ' The cursor goes back to default on both the success path and the Catch path.
            Cursor = Cursors.Default
        Catch Eex As Exception
            Cursor = Cursors.Default : MessageBox.Show(Eex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every activation of the form, not only the first, so returning from another window
    ''' reloads the combo from SEmpleados in legajo order. It also sets the CUIL label caption from
    ''' the first Documentacion row of type DocEmpleadoA.
    ''' </summary>
    Private Sub CEmpleado_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Dim CRwT, JRwT As DataRow
        Dim AuxStr As String
        Try
            SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")
            SubAbrirTblBD2("SELECT * FROM Documentacion WHERE TipoDocumento = 'DocEmpleadoA'")
            ' When no DocEmpleadoA row exists, Rows(0) throws and the Catch shows the message
            ' before the combo is refilled, so the old items stay.
            CRwT = TTbl2.Rows(0)
            EqtCUIL.Text = CRwT.Item("NombreDocumento").ToString
            ' The current text is saved because Items.Clear below drops the selection.
            AuxStr = CmbEmpleado.Text
            CmbEmpleado.Items.Clear()
            For Ciclo = 0 To TTbl.Rows.Count - 1
                JRwT = TTbl.Rows(Ciclo)
                ' Each item is the legajo, five spaces, then surname and name.
                ' SelectedIndexChanged relies on the legajo coming first so it can read it back
                ' with Val.
                CmbEmpleado.Items.Add(JRwT.Item("Legajo").ToString & Space(5) & JRwT.Item("Apellido").ToString & " " & JRwT.Item("Nombre").ToString)
            Next Ciclo
            ' In a single-line If, all the colon-joined statements belong to the If, so the clears
            ' run only when something was selected before the reload; selecting it again then loads
            ' the employee anew.
            If AuxStr <> "" Then SubLimpiarTex() : TblHijos.Items.Clear() : TblConceptoActual.Items.Clear() : CmbEmpleado.Text = AuxStr
        Catch Eex As Exception
            MessageBox.Show(Eex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Closing the form enables again the main menu entry reached through indices 2, 0, 0.
    ''' </summary>
    Private Sub CEmpleado_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LanbeRen.MainMenu.MenuItems.Item(2).MenuItems.Item(0).MenuItems.Item(0).Enabled = True
    End Sub
    ''' <summary>
    ''' Icons, size and list columns are set once at load. The column counts must match the
    ''' sub-items added in SelectedIndexChanged: five for children and seven for concepts.
    ''' </summary>
    Private Sub CEmpleado_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SubIconListado(Image1)
        SubIconListado(Image3)
        SubIconListado(Image4)
        ' The form is fixed at 782 by 555 pixels with its top at 10.
        Me.Height = 555
        Me.Width = 782
        Me.Top = 10
        With TblHijos
            .FullRowSelect = True
            With .Columns
                .Add("Nombre", 200, HorizontalAlignment.Left)
                .Add("Tipo", 50, HorizontalAlignment.Left)
                .Add("Documento", 85, HorizontalAlignment.Right)
                .Add("Nacimiento", 85, HorizontalAlignment.Right)
                .Add("Observaciones", 200, HorizontalAlignment.Left)
            End With
        End With
        With TblConceptoActual
            .FullRowSelect = True
            With .Columns
                .Add("Orden", 50, HorizontalAlignment.Right)
                .Add("Concepto", 200, HorizontalAlignment.Left)
                .Add("Tipo", 85, HorizontalAlignment.Left)
                .Add("Multiplicador", 150, HorizontalAlignment.Left)
                .Add("Valor", 150, HorizontalAlignment.Right)
                .Add("Alter.", 50, HorizontalAlignment.Right)
                .Add("Desac.", 50, HorizontalAlignment.Right)
            End With
        End With
    End Sub
    ''' <summary>
    ''' Moving over the bare form clears the status bar hint that the listing buttons set.
    ''' </summary>
    Private Sub CEmpleado_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub
    ''' <summary>
    ''' Moving over the tab area clears the button hint in the same way.
    ''' </summary>
    Private Sub OrejaEmpleado_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles OrejaEmpleado.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub
#Region "ArearResultados"
    ''' <summary>
    ''' Builds the whole employee listing as one string, then either previews it or prints it
    ''' through PrintDocumento, whose PrintPage handler draws it.
    ''' </summary>
    Private Sub BtnListadoP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListadoP.Click
        Dim CRwT As DataRow
        Try
            Cursor = Cursors.WaitCursor
            SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")
            ' The listing is rebuilt from empty on each click; PrintPage reads it starting at
            ' offset k.
            InformacionImpresion = ""
            For Ciclo = 0 To TTbl.Rows.Count - 1
                CRwT = TTbl.Rows(Ciclo)
                ' Each employee becomes a block of six lines: a separator, then five lines of
                ' fields. Every line ends with CRLF plus a tab, so every line after the very first
                ' starts indented.
                InformacionImpresion = InformacionImpresion & "_______________________________________________________________________________________________________________" & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Legajo : " & CRwT.Item("Legajo").ToString & "  Apellido : " & CRwT.Item("Apellido").ToString & "  Nombre : " & CRwT.Item("Nombre").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Domicilio : " & CRwT.Item("Domicilio").ToString & "  Localidad : " & CRwT.Item("Localidad").ToString & "  CP : " & CRwT.Item("CP").ToString & "  Provincia : " & CRwT.Item("Provincia").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Nacionalidad : " & CRwT.Item("Nacionalidad").ToString & "  Teléfono : " & CRwT.Item("Telefono").ToString & "  E. Civil : " & CRwT.Item("EestadoCivil").ToString & "  E-mail : " & CRwT.Item("Email").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Nombre Conyuge : " & CRwT.Item("NombreConyuge").ToString & "  Nacimiento Con. : " & CRwT.Item("NacimientoConyuge").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Observación : " & CRwT.Item("Observacion").ToString & vbCrLf & vbTab
            Next Ciclo
            ' The checkbox chooses between a preview and the print dialog; both use
            ' PrintDocumento, so PrintPage handles either one.
            If ChcPrevisualizarP.Checked = True Then
                Dim D1 As New System.Windows.Forms.PrintPreviewDialog
                With D1
                    .Document = PrintDocumento
                    .Text = "TelteRix LanbeRen 2010"
                    ' The icon is loaded from TelteRix.ico in the startup folder; if it cannot be
                    ' read, the constructor throws and the Catch shows the message before any
                    ' preview opens.
                    .Icon = New Icon(Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    .Document.PrintController = New StandardPrintController ' Mono keeps the preview's controller on the document
                    .Icon.Dispose()
                    .Dispose()
                End With
            Else
                Dim D2 As New System.Windows.Forms.PrintDialog
                With D2
                    .Document = PrintDocumento
                    ' AllowSomePages lets the user enter From and To pages, which PrintPage reads
                    ' back through PrinterSettings.
                    .AllowSomePages = True
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The document prints only when the dialog returns OK.
                        PrintDocumento.Print()
                    End If
                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With
            End If
            Cursor = Cursors.Default
        Catch Eex As Exception
            Cursor = Cursors.Default : MessageBox.Show(Eex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Hover hint for the listing button; the two buttons below show the same text.
    ''' </summary>
    Private Sub BtnListadoP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnListadoP.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para previsualizar el listado de empleados"
    End Sub
    Private Sub BtnListadoF_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnListadoF.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para previsualizar el listado de empleados"
    End Sub
    Private Sub BtnListadoE_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnListadoE.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para previsualizar el listado de empleados"
    End Sub
#End Region
    ''' <summary>
    ''' k counts the characters of InformacionImpresion already consumed and h counts the pages
    ''' walked. They live on the form so that they carry over from one PrintPage call to the next
    ''' within a job, and they go back to 0 when the job ends or fails.
    ''' </summary>
    Dim k, h As Integer
#Region "EventosDispusoñarImprimir"
    ''' <summary>
    ''' Called once per page. Each call walks forward from k, counting pages in h, until it reaches
    ''' a page inside the requested range; it draws that page, stops, and then decides whether
    ''' another call is needed.
    ''' </summary>
    Private Sub PrintDocumento_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumento.PrintPage
        Dim BloqueoActivo As Boolean = False
        Try

#Region "DefinicionFuentes"
            Dim Fuente_10 As New Font("Courier New", 8)
            Dim TituPrin As New Font("Times New Roman", 25, FontStyle.Bold)
#End Region
#Region "DefiniciónAreasImpresión"
            Dim areaInfoVert As Integer
            Dim areaInfoHorz As Integer
            Dim leftMargin As Integer
            Dim topMargin As Integer
            With PrintDocumento.DefaultPageSettings
                ' The margins are set again on every page; a top margin of 170 leaves room for the
                ' header drawn between y 60 and 130. The bottom margin keeps its default.
                .Margins.Left = 35
                .Margins.Right = 5
                .Margins.Top = 170
                ' The printable extents are the paper size minus the margins.
                areaInfoVert = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                areaInfoHorz = .PaperSize.Width - .Margins.Left - .Margins.Right
                leftMargin = .Margins.Left
                topMargin = .Margins.Top
            End With
            ' In landscape the two extents swap.
            If PrintDocumento.DefaultPageSettings.Landscape Then
                Dim holder As Integer
                holder = areaInfoVert
                areaInfoVert = areaInfoHorz
                areaInfoHorz = holder
            End If
            ' Calculates how many lines of text can be printed
            ' on one page based on the Font size and paper 
            ' size with margins.
            Dim lineCount As Integer = CInt(areaInfoVert / Font.Height)
            Dim printFont As Font = Fuente_10
            Dim areaInfo As New RectangleF( _
                CSng(leftMargin), _
                CSng(topMargin), _
                CSng(areaInfoHorz), _
                CSng(areaInfoVert))
            ' LineLimit makes measuring and drawing count only full lines that fit, so the
            ' numberOfCharacters from MeasureString marks where the next page begins.
            Dim formatoString As New StringFormat(StringFormatFlags.LineLimit)
            Dim numberOfLines As Integer
            Dim numberOfCharacters As Integer
            Dim CRwT As DataRow
#End Region
#Region "EspecificacionesDeContenido"
            ' Each pass measures one page of text starting at k + 1, because Mid is 1-based and k
            ' is a 0-based count. With an empty listing the loop never runs, nothing is drawn, and
            ' the job ends after one page.
            Do While k < InformacionImpresion.Length
                h += 1
                e.Graphics.MeasureString( _
                    Mid(InformacionImpresion, k + 1), _
                    printFont, _
                    New SizeF(CSng(areaInfoHorz), CSng(areaInfoVert)), _
                    formatoString, _
                    numberOfCharacters, _
                    numberOfLines)
                ' Prints the page.
                If h >= PrintDocumento.PrinterSettings.FromPage And h <= PrintDocumento.PrinterSettings.ToPage Or _
                   PrintDocumento.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.AllPages Then
                    ' Reached when page h lies between FromPage and ToPage, or when the range is
                    ' AllPages (And binds before Or). For example, with pages 3 to 4 requested,
                    ' the first call skips pages 1 and 2 by only advancing k, then draws page 3.
                    SubAbrirTblBD3("SELECT * FROM SCategoria")
                    ' The employer name comes from the first SCategoria row and is queried again
                    ' for each printed page, replacing the children rows in TTbl3. If that table
                    ' has no rows, Rows(0) throws and the Catch resets k and h.
                    CRwT = TTbl3.Rows(0)
                    e.Graphics.DrawString("Listado de datos personales de empleados", TituPrin, Brushes.Blue, 100, 60)
                    e.Graphics.DrawLine(Pens.Red, 35, 104, 800, 104)
                    ' Today's date and the employer name sit between the two red lines.
                    e.Graphics.DrawString(DateTime.Today & "  Empleador : " & CRwT.Item("Empleador").ToString, Fuente_10, Brushes.Black, 35, 112)
                    e.Graphics.DrawLine(Pens.Red, 35, 130, 800, 130)
                    ' At most 8000 characters of the remainder are passed, and LineLimit clips
                    ' them to whole lines inside the area.
                    e.Graphics.DrawString(Mid(InformacionImpresion, k + 1, 8000), Fuente_10, Brushes.Black, areaInfo, formatoString)
                    ' Corrige la cantidad de caractéres impresos en este preciso instante
                    ' Corrige  la cantidad de caractéres impresos en este preciso instante
                    k = k + numberOfCharacters
                    ' Only one page is drawn per call, so the loop ends here.
                    Exit Do
                End If
                ' Corrige la cantidad de caractéres impresos en este preciso intante 
                ' Corrige la cantidad de caractéres impresos en este preciso intante 
                k = k + numberOfCharacters
            Loop
#End Region
#Region "ChequeoModoImpresion"
            ' The lock timer on the main form is stopped while HasMorePages is decided, and it is
            ' started again only if it was running before.
            BloqueoActivo = LanbeRen.TmrBloqueo.Enabled
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Stop()
            ' In AllPages mode another page follows while text remains; the last page resets k and
            ' h for the next job.
            If PrintDocumento.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.AllPages Then
                If k < InformacionImpresion.Length Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    k = 0
                    h = 0
                End If
            ElseIf k < InformacionImpresion.Length And h < PrintDocumento.PrinterSettings.ToPage Then
                ' In range mode another page follows only while text remains and h is below
                ' ToPage. With ToPage 4, the call that draws page 4 leaves h at 4, and the job
                ' ends.
                e.HasMorePages = True
            Else
                ' The job is finished here, so the offsets are reset.
                e.HasMorePages = False
                k = 0
                h = 0
            End If
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Start()
            ' Both fonts are created on each call and disposed at its end.
            Fuente_10.Dispose()
            TituPrin.Dispose()
#End Region
        Catch Eex As Exception
            ' After any error the offsets are reset so that the next job starts from the beginning
            ' of the listing.
            k = 0
            h = 0
            MessageBox.Show(Eex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
End Class
