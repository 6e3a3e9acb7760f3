' Backs the salary-liquidation screen. Picking a liquidation in ListaSueldo loads its employees
' and its header row, totals them, and enables the editing buttons only while the liquidation is
' not confirmed. The export button first checks that the CampoSIJP layout rows are contiguous. It
' then writes one fixed-width text line per employee, built field by field from Empleado,
' EmpleadoCampo, Hijos and formula results. Each SubAbrirTblBDSueldo* call is followed by reads of
' the matching TTblSueldo* table, so a query must run before its table is read. The flags
' CambioInterno, CalculoCampo and Cancelar are shared with code outside these methods.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms

Partial Friend Class ISueldos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each MouseMove handler here writes a hint into the first panel of the main window's status
    ''' bar; BtnLibro_Click blanks that panel before opening its dialog.
    ''' </summary>
    Private Sub BtnAdicion_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnAdicion.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para adicionar un nuevo concepto al empleado seleccionado"
    End Sub

    Private Sub BtnCalculo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnCalculo.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para revalorizar datos de sueldo del empleado"
    End Sub

    Private Sub BtnEliminarConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnEliminarConcepto.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para eliminar el concepto de sueldo del empleado"
    End Sub

    ''' <summary>
    ''' Exports the selected liquidation as a fixed-width text file. It loads the employees and the
    ''' layout, checks the layout, asks for a file name, then writes one line per employee. Any
    ''' exception closes every open file and shows the message.
    ''' </summary>
    Private Sub BtnExportacionSIJP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnExportacionSIJP.Click
        Try
            Dim TCursor As Integer
            Dim TNumero As String
            Dim TLargo As Integer
            Dim TNombre As String
            Dim TInicio As Integer
            Dim TLargo2 As Integer
            Dim TFila As DataRow
            Dim TFila2 As DataRow
            Dim TFila3 As DataRow
            Dim TFila4 As DataRow
            Dim TFila5 As DataRow
            Dim TFila6 As DataRow
            Dim TValor As String
            Dim TNombreCampo As String
            Dim TFila7 As DataRow
            Me.Cursor = Cursors.WaitCursor
            ' Picks which liquidation's Empleado and CampoSIJP rows drive the export. In the
            ' "Demo" state, or when evaluating with a date out of range, the fixed '1º ENERO 2006'
            ' liquidation is used instead of ListaSueldo.Text.
            If EstadoPrograma = "Demo" Then
                MsgBox("Disculpe, en ""estado Demo"" se creará un archivo en base a la liquidación de sueldos modelo.", MsgBoxStyle.Information)
                SubAbrirTblBDSueldo("SELECT * FROM Empleado WHERE NombreSueldo = '1º ENERO 2006'")
                SubAbrirTblBDSueldo2("SELECT * FROM CampoSIJP WHERE Inicio <> 0 AND NombreSueldo = '1º ENERO 2006' ORDER BY Inicio")
            Else
                If Evaluacion = True Then
                    ' Both the payment date and the period date must give FnDiasPrueba a result
                    ' from 1 to 64; any other result falls back to the model liquidation.
                    If FnDiasPrueba(CDate(TexFecha.Text)) <= 0 Or FnDiasPrueba(CDate(TexFecha.Text)) > 64 Or FnDiasPrueba(CDate(TexFechaPeriodo.Text)) <= 0 Or FnDiasPrueba(CDate(TexFechaPeriodo.Text)) > 64 Then
                        MsgBox("Disculpe, la fecha de pago y/o período de pago está fuera del rango permitido para el ""estado Profesional modo prueba"". Se exportarán datos de la liquidación modelo.", MsgBoxStyle.Information)
                        SubAbrirTblBDSueldo("SELECT * FROM Empleado WHERE NombreSueldo = '1º ENERO 2006'")
                        SubAbrirTblBDSueldo2("SELECT * FROM CampoSIJP WHERE Inicio <> 0 AND NombreSueldo = '1º ENERO 2006' ORDER BY Inicio")
                    Else
                        ' Single quotes are doubled so a liquidation name containing an apostrophe
                        ' still forms a valid SQL string literal.
                        SubAbrirTblBDSueldo("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
                        SubAbrirTblBDSueldo2("SELECT * FROM CampoSIJP WHERE Inicio <> 0 AND NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' ORDER BY Inicio")
                    End If
                Else
                    SubAbrirTblBDSueldo("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
                    SubAbrirTblBDSueldo2("SELECT * FROM CampoSIJP WHERE Inicio <> 0 AND NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' ORDER BY Inicio")
                End If
            End If
            ' Validates the layout, whose rows are ordered by Inicio. Each field must start
            ' exactly where the previous one ends. For example, CUIL at Inicio 1 with Largo 11
            ' requires the next field to start at 12, otherwise the export stops before any file
            ' is created.
            TCursor = 0
            Do Until TCursor > TTblSueldo2.Rows.Count - 1
                TFila = TTblSueldo2.Rows(TCursor)
                TNombre = TFila("NombreCampo").ToString
                ' With Option Strict Off, the string from ToString is converted implicitly to
                ' Integer; a non-numeric value raises an exception, which the Catch reports.
                TInicio = TFila("Inicio").ToString
                TLargo2 = TFila("Largo").ToString
                ' The fixed widths match what the writer below emits: a single "F" or "T" for
                ' Cónyuge and 11 characters for CUIL.
                If TNombre = "Cónyuge" Then
                    If TLargo2 <> 1 Then
                        MsgBox("En el campo ""CONYUGE"" el largo se necesita que sea 1 en vez de " & TLargo2 & ". No es posible realizar la exportación. ¿Desea anular la salida del formulario para solucionar el problema?", MsgBoxStyle.Critical)
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                ElseIf TNombre = "CUIL" Then
                    If TLargo2 <> 11 Then
                        MsgBox("En el campo ""CUIL"" el largo se necesita que sea 11 en vez de " & TLargo2 & ". No es posible realizar la exportación. ¿Desea anular la salida del formulario para solucionar el problema?", MsgBoxStyle.Critical)
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                End If
                TCursor = TCursor + 1
                ' The last layout row has no successor, so the contiguity check only runs between
                ' pairs of rows.
                If TCursor > TTblSueldo2.Rows.Count - 1 Then Exit Do
                TFila2 = TTblSueldo2.Rows(TCursor)
                ' The string Inicio of the next row is compared numerically with the sum TInicio +
                ' TLargo2.
                If TFila2("Inicio").ToString <> TInicio + TLargo2 Then
                    MsgBox("Entre los campos " & UCase(TNombre) & " y " & UCase(TFila2("NombreCampo").ToString) & " se genera un error de datos entre Largo e Inicio. No es posible realizar la exportación. ¿Desea anular la salida del formulario para solucionar el problema?", MsgBoxStyle.Critical)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            Loop
            ' An empty FileName after the dialog is treated as cancellation and nothing is
            ' written.
            With SaveFileDialogo
                .Title = "Guardar archivo de exportación SICOSS"
                .FileName = ""
                .DefaultExt = "txt"
                .Filter = "Archivos de texto|*.txt"
                .ShowDialog()
                If .FileName = "" Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' File number 1 stays open for the whole loop. It is closed on formula
                ' cancellation, at the end, or by FileClose() in the Catch.
                FileOpen(1, .FileName, OpenMode.Output)
            End With
            TCursor = 0
            Me.Cursor = Cursors.WaitCursor
            ' Builds one output line per Empleado row. It walks every layout row in Inicio order
            ' and appends each field's text to TNumero.
            Do Until TCursor > TTblSueldo.Rows.Count - 1
                TFila7 = TTblSueldo.Rows(TCursor)
                TNumero = ""
                For TLargo = 0 To TTblSueldo2.Rows.Count - 1
                    TFila3 = TTblSueldo2.Rows(TLargo)
                    ' Fields of Tipo "V" take their value from the employee's EmpleadoCampo row
                    ' for that field name. If no such row exists, nothing is appended for the
                    ' field.
                    If TFila3("Tipo").ToString = "V" Then
                        SubAbrirTblBDSueldo3("SELECT * FROM EmpleadoCampo WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND NombreCampo = '" & Replace(TFila3("NombreCampo").ToString, "'", "''") & "' AND Legajo = " & TFila7("Legajo").ToString)
                        If TTblSueldo3.Rows.Count > 0 Then
                            TFila4 = TTblSueldo3.Rows(0)
                            ' Expresion "N" means Valor is a formula. The employee's Resultado and
                            ' Empleado rows are opened into tables 8 and 7 first, then
                            ' SubCalculoFormula is called with CalculoCampo raised around the
                            ' call, and the result is read from ResultadoFormula.
                            If TFila3("Expresion").ToString = "N" Then
                                CalculoCampo = True
                                TNombreCampo = TFila4("NombreCampo").ToString
                                TValor = TFila4("Valor").ToString
                                SubAbrirTblBDSueldo8("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & TFila7("Legajo").ToString)
                                SubAbrirTblBDSueldo7("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & TFila7("Legajo").ToString)
                                SubCalculoFormula(TValor, TNombreCampo)
                                CalculoCampo = False
                                ' A Cancelar raised during the formula is reset and aborts the
                                ' whole export, leaving the partly written file closed.
                                If Cancelar = True Then
                                    Cancelar = False
                                    FileClose(1)
                                    Me.Cursor = Cursors.Default
                                    Exit Sub
                                End If
                                ' Str puts a leading space before a non-negative number, so
                                ' Len(Str(x)) - 1 is its printed length. Longer values keep their
                                ' rightmost Largo characters, and shorter ones are right-aligned
                                ' with spaces. Example: 1234.5 with Largo 10 gives Str " 1234.5"
                                ' (7 chars), so 10 - 7 + 1 = 4 spaces are added before "1234.5",
                                ' making 10 characters.
                                If Len(Str(ResultadoFormula)) - 1 > TFila3("Largo").ToString Then
                                    TNumero = TNumero & VB.Right(CStr(ResultadoFormula), TFila3("Largo").ToString)
                                Else
                                    TNumero = TNumero & Space(CInt(TFila3("Largo").ToString) - Len(Str(ResultadoFormula)) + 1) & CStr(ResultadoFormula)
                                End If
                            Else
                                ' Plain values are cut to the first Largo characters or
                                ' right-aligned with leading spaces; "ABC" with Largo 5 becomes "
                                ' ABC".
                                If Len(TFila4("Valor").ToString) > TFila3("Largo").ToString Then
                                    TNumero = TNumero & VB.Left(TFila4("Valor").ToString, TFila3("Largo").ToString)
                                Else
                                    TNumero = TNumero & Space(CInt(TFila3("Largo").ToString) - Len(TFila4("Valor").ToString)) & TFila4("Valor").ToString
                                End If
                            End If
                        End If
                    Else
                        ' Fixed fields read the employee's own Empleado row; Rows(0) throws if
                        ' that row is missing, and the Catch then ends the export.
                        SubAbrirTblBDSueldo5("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & TFila7("Legajo").ToString)
                        TFila5 = TTblSueldo5.Rows(0)
                        Select Case TFila3("NombreCampo").ToString
                            Case "Apellido y Nombre"
                                ' The name is left-aligned and padded with trailing spaces, or cut
                                ' to Largo characters when it is as long or longer.
                                If Len(TFila5("Nombre").ToString) < TFila3("Largo").ToString Then
                                    TNumero = TNumero & TFila5("Nombre").ToString & Space(CInt(TFila3("Largo").ToString) - Len(TFila5("Nombre").ToString))
                                Else
                                    TNumero = TNumero & VB.Left(TFila5("Nombre").ToString, TFila3("Largo").ToString)
                                End If
                            Case "Cantidad de Hijos"
                                ' The child count is the number of Hijos rows for this employee
                                ' and liquidation; with none, the field is spaces ending in "0".
                                SubAbrirTblBDSueldo6("SELECT * FROM Hijos WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & TFila7("Legajo").ToString)
                                If TTblSueldo6.Rows.Count <= 0 Then
                                    TNumero = TNumero & Space(CInt(TFila3("Largo").ToString) - 1) & "0"
                                Else
                                    TFila6 = TTblSueldo6.Rows(0)
                                    ' Str(count) includes a leading space, so the right-cut branch
                                    ' applies once that padded text reaches Largo. Otherwise the
                                    ' count is zero-padded: 3 children with Largo 3 gives Str " 3"
                                    ' (length 2 < 3) and the output "003".
                                    If Len(Str(TTblSueldo6.Rows.Count)) >= TFila3("Largo").ToString Then
                                        TNumero = TNumero & VB.Right(Str(TTblSueldo6.Rows.Count), TFila3("Largo").ToString)
                                    Else
                                        TNumero = TNumero & New String("0"c, CInt(TFila3("Largo").ToString) - Len(CStr(TTblSueldo6.Rows.Count))) & TTblSueldo6.Rows.Count
                                    End If
                                End If
                            Case "Código de Actividad"
                                ' The code fields share SubRegistrarCampo, which appends the named
                                ' Empleado column cut to Largo, or Largo spaces when the column is
                                ' blank.
                                SubRegistrarCampo("ActividadSIJP", TFila5, TNumero, TFila3)
                            Case "Código de Condición"
                                SubRegistrarCampo("CondicionSIJP", TFila5, TNumero, TFila3)
                            Case "Código de Modalidad de Contratación"
                                SubRegistrarCampo("ContratacionSIJP", TFila5, TNumero, TFila3)
                            Case "Código de Obra Social"
                                SubRegistrarCampo("OSocialSIJP", TFila5, TNumero, TFila3)
                            Case "Código de Situación"
                                SubRegistrarCampo("SituacionSIJP", TFila5, TNumero, TFila3)
                            Case "Código de Zona"
                                ' Unlike the other code fields, the zone keeps its rightmost Largo
                                ' characters; a blank zone becomes Largo spaces.
                                If TFila5("ZonaSIJP").ToString <> "" Then
                                    TNumero = TNumero & VB.Right(TFila5("ZonaSIJP").ToString, TFila3("Largo").ToString)
                                Else
                                    TNumero = TNumero & Space(TFila3("Largo").ToString)
                                End If
                            Case "Cónyuge"
                                ' Only the exact text "Soltero/a" yields "F"; any other civil
                                ' status, including blank, yields "T".
                                If TFila5("EstadoCivil").ToString = "Soltero/a" Then
                                    TNumero = TNumero & "F"
                                Else
                                    TNumero = TNumero & "T"
                                End If
                            Case "CUIL"
                                ' Takes characters 1-2, 4-11 and the last one, dropping the
                                ' separators of a formatted CUIL: "20-12345678-9" becomes
                                ' "20123456789".
                                TNumero = TNumero & VB.Left(TFila5("CUIL").ToString, 2) & Mid(TFila5("CUIL").ToString, 4, 8) & VB.Right(TFila5("CUIL").ToString, 1)
                            Case Else
                                ' An unrecognised fixed field only shows a warning. The loop goes
                                ' on without appending anything for it.
                                MsgBox("El campo " & UCase(TFila3("NombreCampo").ToString) & " no es reconocible como fijo.", MsgBoxStyle.Critical)
                        End Select
                    End If
                Next
                ' PrintLine writes the assembled line followed by a line break.
                PrintLine(1, TNumero)
                TCursor = TCursor + 1
            Loop
            FileClose(1)
            Me.Cursor = Cursors.Default
            MessageBox.Show("El archivo de exportación ha sido generado.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch excp As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(excp.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FileClose()
        End Try
    End Sub

    ''' <summary>
    ''' Appends the DataRow column named by Campo to LineaExportacion, which is passed ByRef so the
    ''' caller's TNumero grows in place. Non-blank values are cut to the first Largo characters and
    ''' are not padded when shorter; a blank column contributes Largo spaces.
    ''' </summary>
    Private Sub SubRegistrarCampo(ByRef Campo As String, ByRef FTblSueldo As DataRow, ByRef LineaExportacion As String, ByVal FTblSueldo2 As DataRow)
        If FTblSueldo.Item(Campo).ToString <> "" Then
            LineaExportacion = LineaExportacion & VB.Left(FTblSueldo.Item(Campo).ToString, FTblSueldo2("Largo").ToString)
        Else
            LineaExportacion = LineaExportacion & Space(FTblSueldo2("Largo").ToString)
        End If
    End Sub

    ''' <summary>
    ''' The selected liquidation name is put into GlbListaSueldo before the children dialog is shown
    ''' modally.
    ''' </summary>
    Private Sub BtnHijoSueldo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnHijoSueldo.Click
        GlbListaSueldo = ListaSueldo.Text
        frmMHijoS.ShowDialog()
    End Sub

    Private Sub BtnHijoSueldo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnHijoSueldo.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para ingresar a las ventanas de edición de hijos"
    End Sub

    ''' <summary>
    ''' Copies the liquidation name and both dates into the Glb* globals, then opens a fresh ILibro
    ''' modally.
    ''' </summary>
    Private Sub BtnLibro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnLibro.Click
        GlbListaSueldo = ListaSueldo.Text
        GlbTexFecha = TexFecha.Text
        GlbTexFechaPeriodo = TexFechaPeriodo.Text
        LanbeRen.BarraEstado.Panels(0).Text = ""
        Dim TFormulario As New ILibro
        TFormulario.ShowDialog()
    End Sub

    Private Sub BtnLibro_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnLibro.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para imprimir el libro de sueldos"
    End Sub

    Private Sub BtnModificar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnModificar.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para modificar el concepto del empleado seleccionado"
    End Sub

    ''' <summary>
    ''' Loads the chosen liquidation: the employees' Resultado rows fill ListaEmpleado and the grand
    ''' totals, and the Descripcion row supplies dates, confirmation state and observation.
    ''' </summary>
    Private Sub ListaSueldo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaSueldo.SelectedIndexChanged
        Try
            ' An empty selection leaves the form untouched.
            If ListaSueldo.Text = "" Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim TFila As DataRow
            Dim TFila2 As DataRow
            ' CambioInterno stays True while controls are refilled and is set back to False on
            ' both the success and the error path.
            CambioInterno = True
            ' Editing buttons are disabled first and re-enabled further down only when the
            ' liquidation is not confirmed.
            BtnAdicion.Enabled = False
            BtnModificar.Enabled = False
            BtnEliminarConcepto.Enabled = False
            BtnCalculo.Enabled = False
            BtnEliminar.Enabled = False
            BtnHijoSueldo.Enabled = False
            TexHistorico.Text = ""
            TexBruto.Text = ""
            TexAdicional.Text = ""
            TexDeduccion.Text = ""
            TexInvisible.Text = ""
            TexNeto.Text = ""
            TexObservacion.Text = ""
            TblConcepto.Items.Clear()
            SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' ORDER BY Legajo, Apellido, Nombre")
            SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
            ListaEmpleado.Items.Clear()
            For Ciclo = 0 To TTblSueldo.Rows.Count - 1
                TFila2 = TTblSueldo.Rows(Ciclo)
                ' Each entry reads Legajo, two spaces, Apellido, three spaces, Nombre, in Legajo
                ' order.
                ListaEmpleado.Items.Add(TFila2("Legajo").ToString & Space(2) & TFila2("Apellido").ToString & Space(3) & TFila2("Nombre").ToString)
            Next Ciclo
            SubGranTotal(TTblSueldo)
            BtnRecibos.Enabled = True
            ChcPrevisualizar.Enabled = True
            Chc2Recibos.Enabled = True
            BtnLibro.Enabled = True
            BtnExportacionSIJP.Enabled = True
            BtnCImpresionR.Enabled = True
            ' Rows(0) throws when the liquidation has no Descripcion row; the Catch then clears
            ' the totals and dates and disables the output buttons.
            TFila = TTblSueldo2.Rows(0)
            TexFecha.Text = FormatDateTime(CDate(TFila("FechaDerecha").ToString), DateFormat.ShortDate)
            TexFechaPeriodo.Text = FormatDateTime(CDate(TFila("FechaPeriodoDerecho").ToString), DateFormat.ShortDate)
            ' CBool converts the column's text form, so "True" and "False" map directly; any other
            ' text throws into the Catch.
            If CBool(TFila("Confirmado").ToString) = True Then
                ChcConfirmada.Checked = True
            Else
                ChcConfirmada.Checked = False
                BtnAdicion.Enabled = True
                BtnModificar.Enabled = True
                BtnEliminarConcepto.Enabled = True
                BtnCalculo.Enabled = True
                BtnEliminar.Enabled = True
                BtnHijoSueldo.Enabled = True
            End If
            TexObservacion.Text = "" & TFila("Descripcion").ToString
            CambioInterno = False
            Me.Cursor = Cursors.Default
        Catch excp As Exception
            ' On failure the list, totals and dates are cleared and the printing controls
            ' disabled, so nothing from a partial load stays usable.
            Me.Cursor = Cursors.Default
            MessageBox.Show(excp.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            BtnRecibos.Enabled = False
            ChcPrevisualizar.Enabled = False
            Chc2Recibos.Enabled = False
            BtnLibro.Enabled = False
            ListaEmpleado.Items.Clear()
            TexLiqBruto.Text = ""
            TexLiqAdicional.Text = ""
            TexLiqDeduccion.Text = ""
            TexLiqNeto.Text = ""
            TexLiqInvisible.Text = ""
            TexFecha.Text = ""
            TexFechaPeriodo.Text = ""
            ChcConfirmada.Checked = False
            CambioInterno = False
        End Try
    End Sub

    ''' <summary>
    ''' Sums Bruto, Adicional, Deduccion, Neto and Invisible over every row as Single and shows each
    ''' with two decimals. An empty table shows 0.00. A blank or non-numeric cell makes CSng throw,
    ''' and the exception reaches the caller's Catch.
    ''' </summary>
    Private Sub SubGranTotal(ByRef TTblSueldo As DataTable)
        Dim TAdicional As Single
        Dim TBruto As Single
        Dim TDeduccion As Single
        Dim TNeto As Single
        Dim TInvisible As Single
        Dim TFila As DataRow
        For Ciclo = 0 To TTblSueldo.Rows.Count - 1
            TFila = TTblSueldo.Rows(Ciclo)
            TBruto = TBruto + CSng(TFila("Bruto").ToString)
            TAdicional = TAdicional + CSng(TFila("Adicional").ToString)
            TDeduccion = TDeduccion + CSng(TFila("Deduccion").ToString)
            TNeto = TNeto + CSng(TFila("Neto").ToString)
            TInvisible = TInvisible + CSng(TFila("Invisible").ToString)
        Next Ciclo
        TexLiqBruto.Text = FormatNumber(TBruto, 2)
        TexLiqAdicional.Text = FormatNumber(TAdicional, 2)
        TexLiqDeduccion.Text = FormatNumber(TDeduccion, 2)
        TexLiqNeto.Text = FormatNumber(TNeto, 2)
        TexLiqInvisible.Text = FormatNumber(TInvisible, 2)
    End Sub

    ''' <summary>
    ''' A concept can only be added once an employee is selected in ListaEmpleado; the IAConcepto
    ''' dialog is then shown modally.
    ''' </summary>
    Private Sub BtnAdicion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnAdicion.Click
        If ListaEmpleado.Text = "" Then
            MessageBox.Show("Antes debe seleccionar el nombre de un empleado.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim TFormulario As New IAConcepto
        TFormulario.ShowDialog()
    End Sub
End Class
