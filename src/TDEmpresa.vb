' Copies configuration and staff data from one employer's database file into another's. The form
' lists employers from the shared Empresas table in two combo boxes and remembers the last choices
' across activations. The transfer button works out each employer's folder into
' RutaEmpleadorOrigen and RutaEmpleadorDestino, and the two open routines use those values to
' build the path of each director.mdb. For every table chosen in ListaTbl, the button sets those
' paths and then calls SubAbrirTblBDOrigen and SubAbrirTblBDDestino. Those calls fill the shared
' TTbl and BDTbl fields that the copy loop reads and writes.
Imports System.Data.OleDb

Public Class TDEmpresa
    ''' <summary>
    ''' Each open routine replaces its table and adapter pair, so these fields hold only the table
    ''' opened most recently.
    ''' </summary>
    Public TTblOrigen As DataTable
    Public BDTblOrigen As OleDbDataAdapter
    Public TTblDestino As DataTable
    Public BDTblDestino As OleDbDataAdapter
    ''' <summary>
    ''' The two Anterior values keep the last non-empty combo texts so Activated can restore them
    ''' after rebuilding the lists. The two Ruta values are set on each transfer and read by the
    ''' open routines.
    ''' </summary>
    Dim EmpleadorOrigenAnterior, EmpleadorDestinoAnterior As String, RutaEmpleadorOrigen, RutaEmpleadorDestino As String

    Private Sub TDEmpresa_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The main menu entry at position 0, 4 is turned back on when this form closes.
        LanbeRen.MainMenu.MenuItems(0).MenuItems(4).Enabled = True
    End Sub

    Private Sub IDEmpresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SubIconVentana(Me, "Argentina") 'Colocamos el icono en la barra del formulario
        Call SubIconGuarDat(Imagen1)
        ' Starting empty means the first activation leaves both combos without a restored name.
        EmpleadorOrigenAnterior = ""
        EmpleadorDestinoAnterior = ""
    End Sub

    ''' <summary>
    ''' Runs each time the form gains focus, so both lists reflect the Empresas table as it stands
    ''' at that moment.
    ''' </summary>
    Private Sub IDEmpresa_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim TRegEmpresas As DataRow
        Try
            ' The code relies on this call leaving the employer rows in TEmpresas, which the loop
            ' below reads.
            Call SubAbrirEmpresasGral("SELECT * FROM Empresas")

            'Rellenamos Empresas Origen y Destino
            CmbEmpleadorOrigen.Items.Clear()
            ' Clearing both lists first keeps repeated activations from duplicating entries; the
            ' remembered names are put back afterwards.
            CmbEmpleadorDestino.Items.Clear()
            For Ciclo = 0 To TEmpresas.Rows.Count - 1
                TRegEmpresas = TEmpresas.Rows(Ciclo)
                CmbEmpleadorOrigen.Items.Add(TRegEmpresas("Empleador").ToString)
                CmbEmpleadorDestino.Items.Add(TRegEmpresas("Empleador").ToString)
            Next

            'Rellenamos Empresas por la última selección
            If EmpleadorOrigenAnterior <> "" Or EmpleadorDestinoAnterior <> "" Then
                ' Example: the origin was chosen earlier but the destination never was, so the
                ' origin text is restored and the destination is set to an empty string.
                CmbEmpleadorOrigen.Text = EmpleadorOrigenAnterior
                CmbEmpleadorDestino.Text = EmpleadorDestinoAnterior
            End If

        Catch ExceptionError As Exception
            MessageBox.Show(ExceptionError.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CmbEmpleadorOrigen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbEmpleadorOrigen.SelectedIndexChanged
        ' Only non-empty text is stored, so a selection reset that leaves the text blank does not
        ' erase the remembered employer.
        If CmbEmpleadorOrigen.Text <> "" Then EmpleadorOrigenAnterior = CmbEmpleadorOrigen.Text
    End Sub

    Private Sub CmbEmpleadorDestino_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbEmpleadorDestino.SelectedIndexChanged
        If CmbEmpleadorDestino.Text <> "" Then EmpleadorDestinoAnterior = CmbEmpleadorDestino.Text
    End Sub

    Private Sub TDEmpresa_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Moving over the form itself clears the hint that the transfer button writes to the
        ' status bar.
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub BtnTransferir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTransferir.Click
        Dim Ciclo, ICiclo As Integer
        Dim TRegEmp, TRegTblOrigen, TRegTblDestino As DataRow, Correcto As Boolean = True

        Try
            ' All three conditions must hold. A SelectedIndex other than -1 means at least one
            ' table is chosen in ListaTbl.
            If CmbEmpleadorOrigen.Text <> "" And CmbEmpleadorDestino.Text <> "" And ListaTbl.SelectedIndex <> -1 Then
                ' The comparison uses the displayed name, which is also the key used below to look
                ' up each employer.
                If CmbEmpleadorOrigen.Text = CmbEmpleadorDestino.Text Then
                    MessageBox.Show("Las empresas origen y destino no puede ser la misma.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    Me.Cursor = Cursors.WaitCursor

                    ' Single quotes in the name are doubled so the name stays inside the SQL
                    ' literal; a name with one apostrophe is sent with two.
                    Call SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleadorOrigen.Text, "'", "''") & "'")
                    ' Rows(0) assumes the name exists. An empty result throws, and the Catch
                    ' reports it before anything is copied.
                    TRegEmp = TEmpresas.Rows(0)
                    ' A Directorio of "0" places the database directly under Ruta, and any other
                    ' value names a subfolder. Example: Directorio 12 gives Ruta &
                    ' "\12\director.mdb", while 0 gives Ruta & "\director.mdb".
                    If TRegEmp("Directorio").ToString = "0" Then
                        RutaEmpleadorOrigen = "\"
                    Else
                        RutaEmpleadorOrigen = "\" & TRegEmp("Directorio").ToString & "\"
                    End If

                    ' This second lookup overwrites TEmpresas, so the origin path must be worked
                    ' out before this call.
                    Call SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleadorDestino.Text, "'", "''") & "'")
                    TRegEmp = TEmpresas.Rows(0)
                    If TRegEmp("Directorio").ToString = "0" Then
                        RutaEmpleadorDestino = "\"
                    Else
                        RutaEmpleadorDestino = "\" & TRegEmp("Directorio").ToString & "\"
                    End If

                    ' Each selected item is handled independently. An item whose text matches no
                    ' Case is skipped without a message.
                    For Ciclo = 0 To ListaTbl.SelectedItems.Count - 1
                        Select Case ListaTbl.SelectedItems(Ciclo).ToString
                            Case "Campos variables SICOSS"
                                ' Only rows with Tipo V are copied. The destination is opened
                                ' unfiltered because it only supplies the schema for NewRow and
                                ' the adapter for inserts.
                                Call SubAbrirTblBDOrigen("SELECT * FROM SCampoSIJP WHERE Tipo = 'V'")
                                Call SubAbrirTblBDDestino("SELECT * FROM SCampoSIJP")

                                For ICiclo = 0 To TTblOrigen.Rows.Count - 1
                                    TRegTblOrigen = TTblOrigen.Rows(ICiclo)
                                    TRegTblDestino = TTblDestino.NewRow
                                    ' Every copied row takes the destination employer's name,
                                    ' whatever Empleador it had before. The origin query does not
                                    ' filter by employer, so all matching rows in the origin file
                                    ' are copied.
                                    TRegTblDestino("Empleador") = CmbEmpleadorDestino.Text
                                    TRegTblDestino("Tipo") = TRegTblOrigen("Tipo").ToString
                                    TRegTblDestino("NombreCampo") = TRegTblOrigen("NombreCampo").ToString
                                    TRegTblDestino("Expresion") = TRegTblOrigen("Expresion").ToString
                                    TRegTblDestino("Valor") = TRegTblOrigen("Valor").ToString
                                    TTblDestino.Rows.Add(TRegTblDestino)
                                    ' Update sends this single new row to the database at once,
                                    ' and AcceptChanges leaves no pending change for the next
                                    ' Update. Rows inserted before an exception stay in the
                                    ' destination file.
                                    BDTblDestino.Update(TTblDestino)
                                    TTblDestino.AcceptChanges()
                                Next

                            Case "Categorías"
                                ' Both sides select the whole SCategoria table, but only the
                                ' origin rows are walked.
                                Call SubAbrirTblBDOrigen("SELECT * FROM SCategoria")
                                Call SubAbrirTblBDDestino("SELECT * FROM SCategoria")

                                For ICiclo = 0 To TTblOrigen.Rows.Count - 1
                                    TRegTblOrigen = TTblOrigen.Rows(ICiclo)
                                    ' Every company already has the fixed "Sin Categoría" row.
                                    If TRegTblOrigen("Categoria").ToString = SinCategoria Then Continue For
                                    TRegTblDestino = TTblDestino.NewRow
                                    TRegTblDestino("Empleador") = CmbEmpleadorDestino.Text
                                    TRegTblDestino("Categoria") = TRegTblOrigen("Categoria").ToString
                                    TRegTblDestino("Observacion") = TRegTblOrigen("Observacion").ToString
                                    TTblDestino.Rows.Add(TRegTblDestino)
                                    BDTblDestino.Update(TTblDestino)
                                    TTblDestino.AcceptChanges()
                                Next

                            Case "Conceptos"
                                Call SubAbrirTblBDOrigen("SELECT * FROM SConceptos")
                                Call SubAbrirTblBDDestino("SELECT * FROM SConceptos")

                                For ICiclo = 0 To TTblOrigen.Rows.Count - 1
                                    TRegTblOrigen = TTblOrigen.Rows(ICiclo)
                                    TRegTblDestino = TTblDestino.NewRow
                                    TRegTblDestino("Empleador") = CmbEmpleadorDestino.Text
                                    TRegTblDestino("Concepto") = TRegTblOrigen("Concepto").ToString
                                    ' Orden is copied as the raw value, keeping its type and any
                                    ' null. The ToString columns turn a null into an empty string.
                                    TRegTblDestino("Orden") = TRegTblOrigen("Orden")
                                    TRegTblDestino("Tipo") = TRegTblOrigen("Tipo").ToString
                                    TRegTblDestino("Categoria") = TRegTblOrigen("Categoria").ToString
                                    TRegTblDestino("Valor") = TRegTblOrigen("Valor").ToString
                                    TRegTblDestino("Multiplicador") = TRegTblOrigen("Multiplicador").ToString
                                    ' CBool of the text turns "True" or "False" back into a
                                    ' Boolean. A null becomes an empty string, which CBool
                                    ' rejects, and the transfer ends in the Catch.
                                    TRegTblDestino("Alternativo") = CBool(TRegTblOrigen("Alternativo").ToString)
                                    TRegTblDestino("General") = CBool(TRegTblOrigen("General").ToString)
                                    TRegTblDestino("Observacion") = TRegTblOrigen("Observacion").ToString
                                    TTblDestino.Rows.Add(TRegTblDestino)
                                    BDTblDestino.Update(TTblDestino)
                                    TTblDestino.AcceptChanges()
                                Next

                            Case "Empleados"
                                Call SubAbrirTblBDOrigen("SELECT * FROM SEmpleados")
                                ' Employee records are copied field by field, so each column name
                                ' used below must exist in both files' SEmpleados; a missing name
                                ' throws.
                                Call SubAbrirTblBDDestino("SELECT * FROM SEmpleados")

                                For ICiclo = 0 To TTblOrigen.Rows.Count - 1
                                    TRegTblOrigen = TTblOrigen.Rows(ICiclo)
                                    TRegTblDestino = TTblDestino.NewRow
                                    TRegTblDestino("Empleador") = CmbEmpleadorDestino.Text
                                    TRegTblDestino("Orden") = TRegTblOrigen("Orden")
                                    TRegTblDestino("Legajo") = TRegTblOrigen("Legajo").ToString
                                    TRegTblDestino("Apellido") = TRegTblOrigen("Apellido").ToString
                                    TRegTblDestino("Nombre") = TRegTblOrigen("Nombre").ToString
                                    TRegTblDestino("Documento") = TRegTblOrigen("Documento")
                                    TRegTblDestino("Numero") = TRegTblOrigen("Numero")
                                    TRegTblDestino("Sector") = TRegTblOrigen("Sector").ToString
                                    TRegTblDestino("Turno") = TRegTblOrigen("Turno").ToString
                                    TRegTblDestino("Domicilio") = TRegTblOrigen("Domicilio").ToString
                                    TRegTblDestino("Localidad") = TRegTblOrigen("Localidad").ToString
                                    TRegTblDestino("CP") = TRegTblOrigen("CP").ToString
                                    TRegTblDestino("Provincia") = TRegTblOrigen("Provincia").ToString
                                    TRegTblDestino("Telefono") = TRegTblOrigen("Telefono").ToString
                                    TRegTblDestino("Email") = TRegTblOrigen("Email").ToString
                                    ' The dates, Documento, Numero and the spouse fields keep
                                    ' their raw values, so nulls and date types pass through
                                    ' unchanged.
                                    TRegTblDestino("Nacimiento") = TRegTblOrigen("Nacimiento")
                                    TRegTblDestino("Nacionalidad") = TRegTblOrigen("Nacionalidad").ToString
                                    TRegTblDestino("EestadoCivil") = TRegTblOrigen("EestadoCivil").ToString
                                    TRegTblDestino("Ingreso") = TRegTblOrigen("Ingreso")
                                    TRegTblDestino("Egreso") = TRegTblOrigen("Egreso")
                                    ' Categoria is copied raw here, unlike the string copy used
                                    ' for Conceptos.
                                    TRegTblDestino("Categoria") = TRegTblOrigen("Categoria")
                                    TRegTblDestino("Cargo") = TRegTblOrigen("Cargo").ToString
                                    ' A column name with a slash works in the generated insert
                                    ' because the command builder wraps it in brackets.
                                    TRegTblDestino("Jornal/Mensual") = TRegTblOrigen("Jornal/Mensual").ToString
                                    TRegTblDestino("Sindicato") = TRegTblOrigen("Sindicato").ToString
                                    TRegTblDestino("ObraSocial") = TRegTblOrigen("ObraSocial").ToString
                                    TRegTblDestino("NombreConyuge") = TRegTblOrigen("NombreConyuge").ToString
                                    TRegTblDestino("DocumentoConyuge") = TRegTblOrigen("DocumentoConyuge")
                                    TRegTblDestino("NumeroConyuge") = TRegTblOrigen("NumeroConyuge")
                                    TRegTblDestino("NacimientoConyuge") = TRegTblOrigen("NacimientoConyuge")
                                    TRegTblDestino("NacionalidadConyuge") = TRegTblOrigen("NacionalidadConyuge").ToString
                                    TRegTblDestino("OpcionJubilacion") = TRegTblOrigen("OpcionJubilacion").ToString
                                    TRegTblDestino("AFJP") = TRegTblOrigen("AFJP").ToString
                                    TRegTblDestino("CUIL") = TRegTblOrigen("CUIL").ToString
                                    TRegTblDestino("SituacionSIJP") = TRegTblOrigen("SituacionSIJP").ToString
                                    TRegTblDestino("CondicionSIJP") = TRegTblOrigen("CondicionSIJP").ToString
                                    TRegTblDestino("ActividadSIJP") = TRegTblOrigen("ActividadSIJP").ToString
                                    TRegTblDestino("ZonaSIJP") = TRegTblOrigen("ZonaSIJP").ToString
                                    TRegTblDestino("ContratacionSIJP") = TRegTblOrigen("ContratacionSIJP").ToString
                                    TRegTblDestino("OSocialSIJP") = TRegTblOrigen("OSocialSIJP").ToString
                                    TRegTblDestino("Observacion") = TRegTblOrigen("Observacion").ToString
                                    TTblDestino.Rows.Add(TRegTblDestino)
                                    BDTblDestino.Update(TTblDestino)
                                    TTblDestino.AcceptChanges()
                                Next
                        End Select
                    Next

                    ' Correcto is never changed after its declaration. A table that cannot be
                    ' opened ends the transfer in the Catch below, so this message appears only
                    ' when the loop completes.
                    If Correcto = True Then MessageBox.Show("La transferencia de datos se realizó con éxito.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The cursor is reset here on success, and the Catch resets it on failure.
                    Me.Cursor = Cursors.Default

                End If
            Else
                MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ExceptionError As Exception
            ' Resetting the cursor here covers failures after the wait cursor was set, such as a
            ' lookup with no rows or a table that fails to open.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ExceptionError.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnTransferir_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnTransferir.MouseMove
        ' This hint is shown while the pointer is over the button, and the form's MouseMove clears
        ' it.
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para para transferir los datos de empresa origen a destino"
    End Sub

    'Funciones
    Sub SubAbrirTblBDOrigen(ByVal SeleccionSQL As String)
        'Establecemos la conexión con el archivo de la Base de datos Empresa que pertence a Tablas, aunque no se abre la tabla se puede editar, borrar e insertar
        'ésta forma de conectar con la base de la Empresa es para toda la información detallada.
        Dim CBDTbl As OleDbCommandBuilder

        ' Errors are not caught here: BtnTransferir_Click shows them and copies no rows from a
        ' table that was not opened.
        ' The file path depends on RutaEmpleadorOrigen, which BtnTransferir_Click must set
        ' before calling this.
        BDTblOrigen = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & RutaEmpleadorOrigen & "director.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        ' The builder derives insert, update and delete statements from the SELECT. Bracket
        ' quoting lets column names with symbols, such as Jornal/Mensual, appear in them.
        CBDTbl = New OleDbCommandBuilder(BDTblOrigen)
        CBDTbl.QuotePrefix = "["
        CBDTbl.QuoteSuffix = "]"
        BDTblOrigen.UpdateCommand = CBDTbl.GetUpdateCommand
        BDTblOrigen.InsertCommand = CBDTbl.GetInsertCommand
        BDTblOrigen.DeleteCommand = CBDTbl.GetDeleteCommand
        ' A new DataTable on each call drops rows from a previous open, so Fill loads only the
        ' rows of this query.
        TTblOrigen = New DataTable
        BDTblOrigen.Fill(TTblOrigen)
    End Sub

    ''' <summary>
    ''' Mirrors SubAbrirTblBDOrigen against the destination employer's file, so RutaEmpleadorDestino
    ''' must be set first. Its table supplies the schema that NewRow uses, and its adapter performs
    ''' the inserts.
    ''' </summary>
    Sub SubAbrirTblBDDestino(ByVal SeleccionSQL As String)
        'Establecemos la conexión con el archivo de la Base de datos Empresa que pertence a Tablas, aunque no se abre la tabla se puede editar, borrar e insertar
        'ésta forma de conectar con la base de la Empresa es para toda la información detallada.
        Dim CBDTbl As OleDbCommandBuilder

        BDTblDestino = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & RutaEmpleadorDestino & "director.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        CBDTbl = New OleDbCommandBuilder(BDTblDestino)
        CBDTbl.QuotePrefix = "["
        CBDTbl.QuoteSuffix = "]"
        ' The transfer adds only new rows, so of these three commands the insert command is the
        ' one its Update calls use.
        BDTblDestino.UpdateCommand = CBDTbl.GetUpdateCommand
        BDTblDestino.InsertCommand = CBDTbl.GetInsertCommand
        BDTblDestino.DeleteCommand = CBDTbl.GetDeleteCommand
        TTblDestino = New DataTable
        ' Fill also reads the column schema, which NewRow in the click handler needs before it can
        ' accept the named columns.
        BDTblDestino.Fill(TTblDestino)
    End Sub
End Class
