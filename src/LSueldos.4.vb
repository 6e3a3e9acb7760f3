Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Partial Friend Class LSueldos
    Inherits System.Windows.Forms.Form
    Dim I, J As Integer
#Region "Código generado por el Diseñador de Windows Forms "
#End Region

    ''' <summary>
    ''' Works on row Ciclo of TTblSueldo and appends a header only when that row's "Legajo
    ''' Apellido" key differs from EmpleadoActual. EmpleadoActual is passed ByRef and updated here,
    ''' so adjacent rows of the same employee get a single header, while an employee whose rows are
    ''' not adjacent gets a header each time they reappear.
    ''' </summary>
    Private Sub SubEncabezadoEmpleado(ByRef EmpleadoActual As String, ByVal SueldoActual As String)
        With TTblSueldo.Rows(Ciclo)
            ' In the OpnSueldo layout the rule and header are indented and followed by one blank
            ' line, with no employee data and no pay-run title.
            If OpnSueldo.Checked = True Then
                If EmpleadoActual <> .Item("Legajo").ToString & Space(3) & .Item("Apellido").ToString Then
                    EmpleadoActual = .Item("Legajo").ToString & Space(3) & .Item("Apellido").ToString
                    InformacionImpresion = InformacionImpresion & "    _____________________________________________________________________________________________" & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & "  Empleado " & EmpleadoActual & "     Orden Tipo Concepto          Multiplicador   Resultado" & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                End If
            Else
                ' In the other layouts the header is flush left, may be followed by the employee's
                ' record, and may be followed by the pay-run title.
                If EmpleadoActual <> .Item("Legajo").ToString & Space(3) & .Item("Apellido").ToString Then
                    EmpleadoActual = .Item("Legajo").ToString & Space(3) & .Item("Apellido").ToString
                    InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & "Empleado " & EmpleadoActual & "     Orden Tipo Concepto          Multiplicador   Resultado" & vbCrLf & vbTab
                    If ChcDatoEmpleado.Checked = True Then
                        ' Legajo is cut from EmpleadoActual up to and including the first space of
                        ' the three-space separator. For "125   Perez", InStr gives 4 and Left
                        ' keeps "125 ", so the query ends in "Legajo = 125 ". Only the first
                        ' matching row is read.
                        SubAbrirTblBDSueldo3("SELECT * FROM Empleado WHERE Legajo = " & Microsoft.VisualBasic.Left(EmpleadoActual, InStr(EmpleadoActual, Space(3))))
                        With TTblSueldo3.Rows(0)
                            InformacionImpresion = InformacionImpresion & "           ____________________________________________________________________________" & vbCrLf & vbTab
                            InformacionImpresion = InformacionImpresion & "Ingreso : " & .Item("IngresoDerecho").ToString & "     Sector : " & .Item("Sector").ToString _
                            & "    CUIL : " & .Item("CUIL").ToString & vbCrLf & vbTab
                            InformacionImpresion = InformacionImpresion & "Categoría : " & .Item("Categoria").ToString & "         Cargo : " & .Item("Cargo").ToString & vbCrLf & vbTab
                            InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                        End With
                    Else
                        InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                    End If
                    ' The pay-run title is added only when SueldoActual equals this row's
                    ' NombreSueldo, and only together with a new employee header.
                    If SueldoActual = .Item("NombreSueldo").ToString Then
                        InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                        InformacionImpresion = InformacionImpresion & "    _____________________________________________________________________________________________" & vbCrLf & vbTab
                        InformacionImpresion = InformacionImpresion & "  Liquidación de sueldo : " & .Item("NombreSueldo").ToString & vbCrLf & vbTab
                        InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                    End If
                End If
            End If
        End With
    End Sub

    Private Sub BtnImprimirLista_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnImprimirLista.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para imprimir el listado luego de configurarlo"
    End Sub

    Private Sub LSueldos_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Try
            ' Stopping and starting a running TmrBloqueo starts its interval again from this
            ' activation. A stopped timer is left stopped.
            If LanbeRen.TmrBloqueo.Enabled = True Then
                LanbeRen.TmrBloqueo.Stop()
                LanbeRen.TmrBloqueo.Start()
            End If
            ' Runs on every activation, so a company or pay run changed in another window is
            ' listed. The pay runs, employees and concepts selected before, if still listed, are
            ' selected again.
            Dim Elegidos As New ArrayList(ListaSueldo.SelectedItems)
            ' Elegidos is filled before the lists are cleared, and it holds plain strings, so
            ' choices are matched by text once the lists are rebuilt.
            Elegidos.AddRange(ListaEmpleado.SelectedItems)
            Elegidos.AddRange(ListaConcepto.SelectedItems)
            SubAbrirTblBDSueldo("SELECT * FROM Descripcion ORDER BY FechaPeriodoDerecho, NombreSueldo")
            ListaEmpleado.Items.Clear()
            ListaConcepto.Items.Clear()
            ListaSueldo.Items.Clear()
            ' Ciclo is a counter shared with SubEncabezadoEmpleado and the selection handler. Only
            ' the pay-run list is refilled here.
            For Ciclo = 0 To TTblSueldo.Rows.Count - 1
                With TTblSueldo.Rows(Ciclo)
                    ListaSueldo.Items.Add(.Item("NombreSueldo").ToString)
                End With
            Next
            ' ListaSueldo must come first. Each SetSelected on it raises
            ' ListaSueldo_SelectedIndexChanged, which refills ListaEmpleado and ListaConcepto
            ' before they are searched for earlier choices. Concepts are refilled under whatever
            ' type option is checked now, so an earlier concept of another type is not selected
            ' again.
            For Each Lista As ListBox In New ListBox() {ListaSueldo, ListaEmpleado, ListaConcepto}
                For Indice As Integer = 0 To Lista.Items.Count - 1
                    If Elegidos.Contains(Lista.Items(Indice)) Then Lista.SetSelected(Indice, True)
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LSueldos_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this form enables BtnLSueldo on frmMaestro and Administración > Listado again.
        frmMaestro.BtnLSueldo.Enabled = True
        LanbeRen.MainMenu.MenuItems(1).MenuItems(2).Enabled = True
    End Sub

    Private Sub LSueldos_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Fixes the window size and gives TblExportacion eight generic 150-pixel columns with
        ' full-row selection.
        SubIconListado(Image1)
        Me.Height = 553
        Me.Width = 786
        With TblExportacion
            .FullRowSelect = True
            With .Columns
                .Add("Columna 1", 150, HorizontalAlignment.Left)
                .Add("Columna 2", 150, HorizontalAlignment.Left)
                .Add("Columna 3", 150, HorizontalAlignment.Left)
                .Add("Columna 4", 150, HorizontalAlignment.Left)
                .Add("Columna 5", 150, HorizontalAlignment.Left)
                .Add("Columna 6", 150, HorizontalAlignment.Left)
                .Add("Columna 7", 150, HorizontalAlignment.Left)
                .Add("Columna 8", 150, HorizontalAlignment.Left)
            End With
        End With
    End Sub

    Private Sub LSueldos_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Moving over the form itself clears the hint that BtnImprimirLista_MouseMove put in the
        ' status bar.
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds both lists as the union over every selected pay run. Employees come from Resultado
    ''' and concepts from Parcial, and each entry is listed once even when several pay runs contain
    ''' it.
    ''' </summary>
    Private Sub ListaSueldo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaSueldo.SelectedIndexChanged
        Try
            Dim Seleccionado As Boolean
            Dim CicloR As Integer
            Me.Cursor = Cursors.WaitCursor
            ListaEmpleado.Items.Clear()
            ListaConcepto.Items.Clear()
            For CicloX = 0 To ListaSueldo.Items.Count - 1
                If ListaSueldo.GetSelected(CicloX) = True Then
                    ' Single quotes in the pay-run name are doubled so that the name stays inside
                    ' the SQL literal. Parcial rows go to TTblSueldo for concepts, and Resultado
                    ' rows go to TTblSueldo2 for employees.
                    SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE NombreSueldo = '" & ListaSueldo.Items.Item(CicloX).ToString.Replace("'", "''") & "'")
                    SubAbrirTblBDSueldo2("SELECT * FROM Resultado WHERE NombreSueldo = '" & ListaSueldo.Items.Item(CicloX).ToString.Replace("'", "''") & "' ORDER BY Legajo")
                    CicloR = 0
                    For Ciclo = 0 To TTblSueldo2.Rows.Count - 1
                        With TTblSueldo2.Rows(Ciclo)
                            ' Linear search: CicloR walks ListaEmpleado until it finds a match or
                            ' reaches the end. For example, if "7   Diaz  Ana" is already listed
                            ' from one pay run, the same row from a second pay run sets
                            ' Seleccionado to True and is not added again.
                            Do
                                If ListaEmpleado.Items.Count = CicloR Then
                                    Seleccionado = False
                                    Exit Do
                                ' List entries use the form "Legajo   Apellido  Nombre", with
                                ' three spaces and then two. This differs from the key in
                                ' SubEncabezadoEmpleado, which leaves out Nombre.
                                ElseIf .Item("Legajo").ToString & Space(3) & .Item("Apellido").ToString & Space(2) & .Item("Nombre").ToString = ListaEmpleado.Items.Item(CicloR).ToString Then
                                    Seleccionado = True
                                    Exit Do
                                End If
                                CicloR = CicloR + 1
                            Loop
                            If Seleccionado = False Then
                                ListaEmpleado.Items.Add(.Item("Legajo").ToString & Space(3) & .Item("Apellido").ToString & Space(2) & .Item("Nombre").ToString)
                            End If
                            CicloR = 0
                        End With
                    Next Ciclo
                    CicloR = 0
                    For Ciclo = 0 To TTblSueldo.Rows.Count - 1
                        With TTblSueldo.Rows(Ciclo)
                            ' Keeps only concepts of the checked type: FM, FF or FH for retention,
                            ' FA for exempt, FD for deduction and FI for invisible. If none of
                            ' these four options is checked, no concepts are listed.
                            If (OpnRetencion.Checked = True And (.Item("Tipo").ToString = "FM" Or .Item("Tipo").ToString = "FF" Or .Item("Tipo").ToString = "FH")) _
                            Or (OpnExenta.Checked = True And .Item("Tipo").ToString = "FA") _
                            Or (OpnDeduccion.Checked = True And .Item("Tipo").ToString = "FD") _
                            Or (OpnInvisible.Checked = True And .Item("Tipo").ToString = "FI") Then
                                Do
                                    If ListaConcepto.Items.Count = CicloR Then
                                        Seleccionado = False
                                        Exit Do
                                    ' Under Option Strict Off, the string is compared with the
                                    ' Object list item through late binding.
                                    ElseIf .Item("Concepto").ToString = ListaConcepto.Items.Item(CicloR) Then
                                        Seleccionado = True
                                        Exit Do
                                    End If
                                    CicloR = CicloR + 1
                                Loop
                                If Seleccionado = False Then
                                    ListaConcepto.Items.Add(.Item("Concepto").ToString)
                                End If
                                CicloR = 0
                            End If
                        End With
                    Next Ciclo
                End If
            Next CicloX
            ' These controls are enabled even when no pay run remains selected, in which case both
            ' lists are empty.
            BtnImprimirLista.Enabled = True
            BtnCImpresion.Enabled = True
            BtnExportarExcel.Enabled = True
            ChcPrevisualizar.Enabled = True
            ListaEmpleado.Enabled = True
            ' Under OpnTotal the concept controls stay disabled, as in OpnTotal_CheckedChanged, and
            ' the concept list under centre totals, as in ChcTotal_CheckedChanged.
            If OpnTotal.Checked = False Then
                ListaConcepto.Enabled = Not (OpnCentro.Checked And ChcTotal.Checked)
                OpnSeleccionConcepto.Enabled = True
                OpnNoseleccionConcepto.Enabled = True
                OpnRetencion.Enabled = True
                OpnExenta.Enabled = True
                OpnDeduccion.Enabled = True
                OpnInvisible.Enabled = True
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' On failure every list, print, export and filter control is disabled, so nothing runs
            ' on half-filled lists until a new pay-run selection succeeds.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ListaEmpleado.Enabled = False
            ListaConcepto.Enabled = False
            OpnSeleccionConcepto.Enabled = False
            OpnNoseleccionConcepto.Enabled = False
            BtnImprimirLista.Enabled = False
            BtnExportarExcel.Enabled = False
            BtnCImpresion.Enabled = False
            ChcPrevisualizar.Enabled = False
            OpnRetencion.Enabled = False
            OpnExenta.Enabled = False
            OpnDeduccion.Enabled = False
            OpnInvisible.Enabled = False
        End Try
    End Sub

    Private Sub OpnSueldo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnSueldo.CheckedChanged
        ' CheckedChanged also fires for the option losing its check, so each layout handler acts
        ' only when its own option becomes checked.
        If OpnSueldo.Checked = True Then
            ChcDescripcion.Enabled = True
            ' Employee data is cleared and locked here because SubEncabezadoEmpleado reads
            ' ChcDatoEmpleado only outside the OpnSueldo layout.
            ChcDatoEmpleado.Checked = False
            ChcDatoEmpleado.Enabled = False
            ChcTotal.Enabled = True
            ListaConcepto.Enabled = True
            OpnNoseleccionConcepto.Enabled = True
            OpnSeleccionConcepto.Enabled = True
            OpnRetencion.Enabled = True
            OpnExenta.Enabled = True
            OpnDeduccion.Enabled = True
            OpnInvisible.Enabled = True
        End If
    End Sub

    Private Sub OpnEmpleado_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnEmpleado.CheckedChanged
        If OpnEmpleado.Checked = True Then
            ' The description check box is cleared and locked in the employee layout, while
            ' employee data becomes available.
            ChcDescripcion.Checked = False
            ChcDescripcion.Enabled = False
            ChcDatoEmpleado.Enabled = True
            ChcTotal.Enabled = True
            ListaConcepto.Enabled = True
            OpnNoseleccionConcepto.Enabled = True
            OpnSeleccionConcepto.Enabled = True
            OpnRetencion.Enabled = True
            OpnExenta.Enabled = True
            OpnDeduccion.Enabled = True
            OpnInvisible.Enabled = True
        End If
    End Sub

    Private Sub OpnTotal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnTotal.CheckedChanged
        ' The totals layout clears every check box and disables all concept controls.
        ' ListaSueldo_SelectedIndexChanged leaves them disabled while this option is checked.
        If OpnTotal.Checked = True Then
            ChcDescripcion.Enabled = False
            ChcDescripcion.Checked = False
            ChcDatoEmpleado.Enabled = False
            ChcDatoEmpleado.Checked = False
            ChcTotal.Enabled = False
            ChcTotal.Checked = False
            ListaConcepto.Enabled = False
            OpnNoseleccionConcepto.Enabled = False
            OpnSeleccionConcepto.Enabled = False
            OpnRetencion.Enabled = False
            OpnExenta.Enabled = False
            OpnDeduccion.Enabled = False
            OpnInvisible.Enabled = False
        End If
    End Sub

    Private Sub OpnTbl_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnTbl.CheckedChanged
        ' The concept-table layout clears and locks the check boxes but keeps concept selection
        ' and type filtering available.
        If OpnTbl.Checked = True Then
            ChcDescripcion.Enabled = False
            ChcDescripcion.Checked = False
            ChcDatoEmpleado.Enabled = False
            ChcDatoEmpleado.Checked = False
            ChcTotal.Enabled = False
            ChcTotal.Checked = False
            ListaConcepto.Enabled = True
            OpnNoseleccionConcepto.Enabled = True
            OpnSeleccionConcepto.Enabled = True
            OpnRetencion.Enabled = True
            OpnExenta.Enabled = True
            OpnDeduccion.Enabled = True
            OpnInvisible.Enabled = True
        End If
    End Sub

    Private Sub PrintDocumento_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumento.PrintPage
        ' A fixed-pitch font keeps the space-aligned columns of the report text lined up.
        Dim PrintFont As System.Drawing.Font = New System.Drawing.Font("Courier New", 8)
        Dim FontLetra As New System.Drawing.Font("Times New Roman", 25, FontStyle.Bold)
        Try
            '//// Verificar las configuraciones del papel a imprimir ////
            With PrintDocumento.DefaultPageSettings
                ' Margins are in hundredths of an inch and are rewritten on every page, replacing
                ' the left, right and top margins chosen in BtnCImpresion. A top margin of 170
                ' reserves the band holding the title at y 60, the red rules at 104 and 130, the
                ' date line at 112 and the column header at 145.
                .Margins.Left = 35
                .Margins.Right = 5
                .Margins.Top = 170
                Dim PageHeight, PageWidth, LeftMargin, TopMargin As Int32
                Dim CaracteresTotales As Int32
                PageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                PageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                LeftMargin = .Margins.Left
                TopMargin = .Margins.Top
                ' PaperSize does not reflect orientation, so the usable height and width are
                ' swapped for landscape.
                If PrintDocumento.DefaultPageSettings.Landscape Then
                    Dim aux As Int32
                    aux = PageHeight
                    PageHeight = PageWidth
                    PageWidth = aux
                End If
                CaracteresTotales = PageHeight / Font.Height
                '// área que ocupa el contenido del texto
                Dim RectArea As RectangleF = New RectangleF(LeftMargin, TopMargin, PageWidth, PageHeight)
                ' LineLimit makes MeasureString count only the characters of lines that fit whole,
                ' and makes DrawString draw only those lines.
                Dim ParagraphProperties As StringFormat = New StringFormat(StringFormatFlags.LineLimit)
                Dim Caracteres, Line As Int32
                Do While J < InformacionImpresion.Length
                    I = I + 1
                    ' Mid is one-based, hence J + 1.
                    e.Graphics.MeasureString(Mid(InformacionImpresion, J + 1), PrintFont, New SizeF(PageWidth, PageHeight), ParagraphProperties, Caracteres, Line)
                    If (I >= PrintDocumento.PrinterSettings.FromPage And I <= PrintDocumento.PrinterSettings.ToPage) Or PrintDocumento.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.AllPages Then
                        ' Descripcion is read again for every drawn page, and only its first row's
                        ' Empleador is printed.
                        SubAbrirTblBDSueldo3("SELECT * FROM Descripcion")
                        With TTblSueldo3.Rows(0)
                            ' The title depends on the layout, and the first checked option in
                            ' this order wins. Only the totals layouts, OpnTotal and OpnCentro
                            ' with ChcTotal, draw the column header at y 145.
                            If OpnTotal.Checked = True Then
                                e.Graphics.DrawString("Listado de Totales", FontLetra, Brushes.Blue, 250, 60)
                                e.Graphics.DrawString("    Empleado                       Bruto      Adicional     Deducción        Neto       Invisible  Histórico", PrintFont, Brushes.Black, 35, 145)
                            ElseIf OpnSueldo.Checked = True Then
                                e.Graphics.DrawString("Listado de Sueldos ordenados por sueldo", FontLetra, Brushes.Blue, 100, 60)
                            ElseIf OpnCentro.Checked Then
                                If ChcTotal.Checked = True Then
                                    e.Graphics.DrawString("Listado de totales de empleados por Centro de costos", FontLetra, Brushes.Blue, 15, 60)
                                    e.Graphics.DrawString("    Empleado                       Bruto      Adicional     Deducción        Neto       Invisible  Histórico", PrintFont, Brushes.Black, 35, 145)
                                Else
                                    e.Graphics.DrawString("Listado de Sueldos ordenados por Centro de costos", FontLetra, Brushes.Blue, 35, 60)
                                End If
                            ElseIf OpnEmpleado.Checked = True Then
                                e.Graphics.DrawString("Listado de Sueldos ordenados por empleado", FontLetra, Brushes.Blue, 100, 60)
                            ElseIf OpnTbl.Checked = True Then
                                e.Graphics.DrawString("Tbl de conceptos", FontLetra, Brushes.Blue, 235, 60)
                            End If
                            e.Graphics.DrawLine(Pens.Red, 35, 104, 800, 104)
                            e.Graphics.DrawString(Date.Today & "  " & "Empleador : " & .Item("Empleador").ToString, PrintFont, Brushes.Black, 35, 112)
                            e.Graphics.DrawLine(Pens.Red, 35, 130, 800, 130)
                            e.Graphics.DrawString(Mid(InformacionImpresion, J + 1), PrintFont, Brushes.Black, RectArea, ParagraphProperties)
                            J = J + Caracteres
                            Exit Do
                        End With
                    Else
                        J = J + Caracteres
                    End If
                Loop
                ParagraphProperties.Dispose()
                If PrintDocumento.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.AllPages Then
                    If J < InformacionImpresion.Length Then
                        e.HasMorePages = True
                    Else
                        e.HasMorePages = False
                        J = 0
                        I = 0
                    End If
                Else
                    If J < InformacionImpresion.Length And I < PrintDocumento.PrinterSettings.ToPage Then
                        e.HasMorePages = True
                    Else
                        e.HasMorePages = False
                        J = 0
                        I = 0
                    End If
                End If
            End With
        Catch ex As Exception
            ' Resetting here keeps a failed job from leaving the next print starting partway
            ' through the text.
            J = 0
            I = 0
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Both fonts are created on every page, so they are disposed on every page, whether
            ' the page succeeds or fails.
            PrintFont.Dispose()
            FontLetra.Dispose()
        End Try
    End Sub

    Private Sub BtnCImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
        Dim SetupDialog As PageSetupDialog
        Try
            ' The dialog edits PrintDocumento's default page settings, which are stored back when
            ' the user clicks OK. PrintPage reads them for paper size and orientation but
            ' overwrites the left, right and top margins.
            SetupDialog = New PageSetupDialog
            With SetupDialog
                .Document = PrintDocumento
                .PageSettings = PrintDocumento.DefaultPageSettings
            End With
            If SetupDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                PrintDocumento.DefaultPageSettings = SetupDialog.PageSettings
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DisEmpleado_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisEmpleado.MouseMove
        ' Moving over the employee area clears the status bar hint.
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub DisConcepto_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisConcepto.MouseMove
        ' Moving over the concept area clears the status bar hint.
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub
End Class
