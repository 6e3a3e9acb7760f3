' Maintains the list of employer companies: it fills a combo from the master Empresas table, shows
' the chosen company in text boxes, and creates, edits or deletes companies. Each company has a
' row in the master table and, apart from the root company, its own numbered folder under Ruta
' holding Director.mdb and Sueldos.mdb. Creation copies template databases into a new folder and
' writes the same fields into the master row and each copy, while saving writes the master row and
' the company's Empresa table. TextChanged and KeyUp handlers raise two unsaved-changes flags,
' which the combo handler and FormClosing check before edits are discarded. Selecting a company
' sets the form-wide Directorio that Eliminar uses to find the folder, and enables the buttons
' that act on the loaded company.
Option Strict On
Option Explicit On

Imports System.Data
Imports System.Data.OleDb
Friend Class Empresa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Table and adapter for one company's director.mdb. Each SubAbrirTblBDLocal call replaces
    ''' both, and Update writes edits of TTblLocal back through the commands the builder made.
    ''' </summary>
    Public TTblLocal As DataTable
    Public BDTblLocal As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Same pair for the company's sueldos.mdb, replaced by each SubAbrirSueldoBDLocal call.
    ''' </summary>
    Public TTblSueldos As DataTable
    Public BDTblSueldos As OleDb.OleDbDataAdapter

    ''' <summary>
    ''' CambioCUIT is raised by any edit of the CUIT box; it blocks Eliminar and makes Guardar ask
    ''' for confirmation. The other two mark unsaved edits of the company fields and of the deposit
    ''' fields, and are cleared after each save or load.
    ''' </summary>
    Dim CambioCUIT, DatosNoGuardados, DatosNoGuardadosDeposito As Boolean
    ''' <summary>
    ''' Name of the company last loaded. The combo handler writes it back into the combo to undo a
    ''' new selection when the user chooses to keep unsaved edits.
    ''' </summary>
    Dim SeleccionEmpleador As String
    ''' <summary>
    ''' Set just before that write-back, so the SelectedIndexChanged it raises is ignored once and
    ''' the flag is then reset.
    ''' </summary>
    Dim CancelarCmb As Boolean


    ''' <summary>
    ''' Creates a company. It increments DirectorioContador, inserts the master row, creates the
    ''' numbered folder, copies the template databases into it and writes the same data into the
    ''' first row of each copy. On any exception SubDesregistracion takes back the master row it added.
    ''' </summary>
    Private Sub BtnCrear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCrear.Click
        Dim DataRowEmpresas As DataRow = Nothing
        Try

            Me.Cursor = Cursors.WaitCursor

            ' Opened without a filter, because the new row is added to the full Empresas table;
            ' the configuration table holds the folder counter.
            Call SubAbrirEmpresasGral("SELECT * FROM Empresas")
            Call SubAbrirConfiguracionGral("SELECT * FROM Configuracion")

            ' The counter in the first configuration row is read through ToString and CDbl and
            ' raised before use, so a stored 7 becomes 8, giving folder Ruta\8 and a Directorio
            ' value of "8". This local Directorio shadows the form-wide one that Eliminar uses.
            Dim Directorio1, Directorio As String

            ' Cargo datos de la tabla configuración
            Dim DataRowConfig As DataRow = TConfiguracion.Rows(0)

            ' Incremento el indicador del número de directorio
            DataRowConfig("DirectorioContador") = CDbl(DataRowConfig("DirectorioContador").ToString) + 1

            ' Agrego un nuevo registro a las bds del directorio Raiz y
            ' actualizo
            DataRowEmpresas = TEmpresas.NewRow
            With DataRowEmpresas
                ' Agrego valores a los campos completados
                .Item("Empleador") = TexEmpleador.Text
                .Item("Domicilio") = TexDireccion.Text
                .Item("Actividad") = TexActividad.Text
                .Item("LugarPago") = TexPago.Text
                .Item("CUIT") = TexCUIT.Text
                .Item("Inscripcion") = TexInscripcion.Text
                .Item("Caja") = TexCaja.Text
                .Item("PeriodoDeposito") = TexPeriodoDeposito.Text
                .Item("DocEmpleador") = 0
                ' An empty date box stores DBNull. Otherwise CDate parses the text with the
                ' current culture and throws on an invalid date; at this point the row is still
                ' Detached, so the Catch has nothing to take back.
                If TexFechaDeposito.Text = "" Then
                    .Item("FechaDeposito") = System.DBNull.Value
                Else
                    .Item("FechaDeposito") = CDate(Me.TexFechaDeposito.Text)
                End If

                .Item("BancoDeposito") = TexBancoDeposito.Text
                ' Links the master row to its folder name.
                .Item("Directorio") = DataRowConfig("DirectorioContador").ToString
                .Item("Valores") = "<valores>"
                .Item("ValoresEmpleado") = "<valores-empleado>"

            End With
            ' The master row is saved before the counter and before any folder or file work. From
            ' here on, a failure reaches the Catch with the row attached, and SubDesregistracion
            ' deletes it again.
            TEmpresas.Rows.Add(DataRowEmpresas)
            BDEmpresas.Update(TEmpresas)
            TEmpresas.AcceptChanges()

            ' The counter is saved before MkDir. The Catch only takes back the master row, so
            ' after a later failure this number stays used.
            BDConfiguracion.Update(TConfiguracion)
            TConfiguracion.AcceptChanges()

            ' Creo el directorio de la empresa y copio las bds
            MkDir(Ruta & "\" & DataRowConfig("DirectorioContador").ToString)
            ' With Ruta "C:\D" and counter 8, Directorio is "C:\D\" and Directorio1 is "C:\D\8\".
            ' MkDir above throws if that folder already exists.
            Directorio = Ruta & "\"
            Directorio1 = Ruta & "\" & DataRowConfig("DirectorioContador").ToString & "\"
            ' Root templates are copied under the names the local opens use; those opens write
            ' them as director.mdb and sueldos.mdb, which match on a case-insensitive file system.
            FileCopy(Directorio & "Direct.mdb", Directorio1 & "Director.mdb")
            FileCopy(Directorio & "Sueld.mdb", Directorio1 & "Sueldos.mdb")

            'Actualizo la bd del directorio local de la nueva empresa
            Call SubAbrirTblBDLocal("SELECT * FROM Empresa", DataRowConfig("DirectorioContador").ToString)
            ' The copied Empresa table must already hold a row, because it is overwritten rather
            ' than inserted. If the template is empty, Rows(0) throws and the Catch removes the
            ' master row.
            Dim DataRowDirector As DataRow = Me.TTblLocal.Rows(0)
            With DataRowDirector
                ' Acualizo los valores ingresados
                .Item("Empleador") = TexEmpleador.Text
                .Item("Domicilio") = TexDireccion.Text
                .Item("Actividad") = TexActividad.Text
                .Item("LugarPago") = TexPago.Text
                .Item("CUIT") = TexCUIT.Text
                .Item("Inscripcion") = TexInscripcion.Text
                .Item("Caja") = TexCaja.Text
                .Item("PeriodoDeposito") = TexPeriodoDeposito.Text
                If TexFechaDeposito.Text = "" Then
                    .Item("FechaDeposito") = System.DBNull.Value
                Else
                    .Item("FechaDeposito") = CDate(Me.TexFechaDeposito.Text)
                End If

                .Item("BancoDeposito") = TexBancoDeposito.Text
            End With
            Me.BDTblLocal.Update(Me.TTblLocal)
            Me.TTblLocal.AcceptChanges()

            'Actualizo la bd de sueldos del directorio local de la nueva empresa
            Call SubAbrirSueldoBDLocal("SELECT * FROM Descripcion", DataRowConfig("DirectorioContador").ToString)
            ' Same rule for the Descripcion table of the copied sueldos database: its first row is
            ' overwritten.
            Dim DataRowSueldos As DataRow = Me.TTblSueldos.Rows(0)
            With DataRowSueldos
                ' Acualizo los valores ingresados
                .Item("Empleador") = TexEmpleador.Text
                .Item("Domicilio") = TexDireccion.Text
                .Item("Actividad") = TexActividad.Text
                .Item("LugarPago") = TexPago.Text
                .Item("CUIT") = TexCUIT.Text
                .Item("Inscripcion") = TexInscripcion.Text
                .Item("Caja") = TexCaja.Text
                .Item("PeriodoDeposito") = TexPeriodoDeposito.Text
                If TexFechaDeposito.Text = "" Then
                    .Item("FechaDeposito") = System.DBNull.Value
                Else
                    .Item("FechaDeposito") = CDate(Me.TexFechaDeposito.Text)
                End If

                .Item("BancoDeposito") = TexBancoDeposito.Text
            End With
            Me.BDTblSueldos.Update(Me.TTblSueldos)
            Me.TTblSueldos.AcceptChanges()


            MessageBox.Show("Los nuevos datos de la Empresa " & UCase(TexEmpleador.Text) & " se guardaron en las BDs", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)

            'Agrego el nombre del empeador al combo
            CmbEmpleador.Items.Add(TexEmpleador.Text)

            ' Flags are cleared before the combo text is set. Selecting the new name raises
            ' SelectedIndexChanged, which would otherwise ask about unsaved edits.
            DatosNoGuardados = False
            DatosNoGuardadosDeposito = False

            ' Setting Text to an item's text selects that item, so the new company is loaded
            ' through the combo handler, which also sets Directorio for it.
            CmbEmpleador.Text = TexEmpleador.Text

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Only an attached row is handed back. A Detached row never reached the table, so
            ' there is nothing to take back.
            If Not DataRowEmpresas Is Nothing AndAlso DataRowEmpresas.RowState <> DataRowState.Detached Then Call SubDesregistracion(DataRowEmpresas)
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a fresh adapter and table over Ruta\&lt;Empresa&gt;\director.mdb through the Jet OLE
    ''' DB provider, where Empresa is the folder name, such as "8". The command builder derives
    ''' update, insert and delete commands from the select, which needs a key column in the result;
    ''' brackets quote table and column names. Errors are shown in a message and not rethrown.
    ''' </summary>
    Private Sub SubAbrirTblBDLocal(ByVal SeleccionSQL As String, ByVal Empresa As String)
        Try
            BDTblLocal = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & "\" & Empresa & "\director.mdb;Jet OLEDB:Database Password=<db-password>")
            Dim BDTblLocalCommBuil As New OleDb.OleDbCommandBuilder(BDTblLocal)
            BDTblLocalCommBuil.QuotePrefix = "["
            BDTblLocalCommBuil.QuoteSuffix = "]"
            BDTblLocal.UpdateCommand = BDTblLocalCommBuil.GetUpdateCommand()
            BDTblLocal.InsertCommand = BDTblLocalCommBuil.GetInsertCommand()
            BDTblLocal.DeleteCommand = BDTblLocalCommBuil.GetDeleteCommand()

            ' A new table on each call keeps rows of an earlier company out of it.
            TTblLocal = New DataTable()
            BDTblLocal.Fill(TTblLocal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works like SubAbrirTblBDLocal, but over sueldos.mdb in the same company folder, filling
    ''' TTblSueldos and BDTblSueldos.
    ''' </summary>
    Private Sub SubAbrirSueldoBDLocal(ByVal SeleccionSQL As String, ByVal Empresa As String)
        Try
            BDTblSueldos = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & "\" & Empresa & "\sueldos.mdb;Jet OLEDB:Database Password=<db-password-sueldos>")
            Dim BDTblSueldosCommBuil As New OleDb.OleDbCommandBuilder(BDTblSueldos)
            BDTblSueldosCommBuil.QuotePrefix = "["
            BDTblSueldosCommBuil.QuoteSuffix = "]"
            BDTblSueldos.UpdateCommand = BDTblSueldosCommBuil.GetUpdateCommand()
            BDTblSueldos.InsertCommand = BDTblSueldosCommBuil.GetInsertCommand()
            BDTblSueldos.DeleteCommand = BDTblSueldosCommBuil.GetDeleteCommand()

            TTblSueldos = New DataTable()
            BDTblSueldos.Fill(TTblSueldos)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Status-bar hint shown while the pointer is over the button. The MouseMove handlers of the
    ''' form and of DiseñoEmpresa clear it again.
    ''' </summary>
    Private Sub BtnCrear_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnCrear.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para crear una nueva empresa"

    End Sub

    ''' <summary>
    ''' Saves only the three deposit fields: first into the master row found by the combo's name,
    ''' then into the first row of the Empresa table opened by SubAbrirTblBD. The other company
    ''' fields are not written.
    ''' </summary>
    Private Sub BtnDeposito_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnDeposito.Click
        Try
            Dim TableEmpresas, TablaEmpleado As DataRow

            ' The combo text, not the name box, selects the master row. Single quotes are doubled
            ' for the SQL literal, so O'Brien becomes 'O''Brien'. With duplicate names Rows(0)
            ' takes the first match; with no match it throws before anything is saved.
            Me.Cursor = Cursors.WaitCursor

            'Abro las bd del directorio raiz y del directorio de la empresa
            Call SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleador.Text, "'", "''") & "'")
            Call SubAbrirTblBD("SELECT * FROM Empresa")

            'Actualizo las bd del directorio raiz
            TableEmpresas = TEmpresas.Rows(0)
            With TableEmpresas
                ' Acualizo los valores ingresados
                .Item("PeriodoDeposito") = TexPeriodoDeposito.Text
                If TexFechaDeposito.Text = "" Then
                    .Item("FechaDeposito") = System.DBNull.Value
                Else
                    .Item("FechaDeposito") = CDate(Me.TexFechaDeposito.Text)
                End If
                .Item("BancoDeposito") = TexBancoDeposito.Text
            End With
            BDEmpresas.Update(TEmpresas)
            TEmpresas.AcceptChanges()

            'Actualizo las bd del directorio de la empresa
            TablaEmpleado = TTbl.Rows(0)
            With TablaEmpleado
                ' Acualizo los valores ingresados
                .Item("PeriodoDeposito") = TexPeriodoDeposito.Text
                If TexFechaDeposito.Text = "" Then
                    .Item("FechaDeposito") = System.DBNull.Value
                Else
                    .Item("FechaDeposito") = CDate(Me.TexFechaDeposito.Text)
                End If
                .Item("BancoDeposito") = TexBancoDeposito.Text
            End With
            BDTbl.Update(TTbl)
            TTbl.AcceptChanges()

            MsgBox("Los datos se guardaron en las BDs.", MsgBoxStyle.Information)

            ' Only the deposit flag is cleared, so other pending edits still count as unsaved.
            DatosNoGuardadosDeposito = False

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a non-root company: first its database files and folder, then its master row, then
    ''' its combo entry. It acts only when the name box still equals the combo selection and the
    ''' CUIT box has not been edited since the company was loaded.
    ''' </summary>
    Private Sub BtnEliminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminar.Click
        Try
            Dim DirectorioBorrar As String

            'Veo si el nombre del Empleador es igual al seleccionado
            If TexEmpleador.Text = CmbEmpleador.Text And Not CambioCUIT Then
                If MsgBox("ATENCION: ¿Desea eliminar los datos de la Empresa " & UCase(CmbEmpleador.Text), MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                    Call SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleador.Text, "'", "''") & "'")
                    ' Verifico si es la empresa Raiz
                    Dim DataRowEmpresas As DataRow = TEmpresas.Rows(0)
                    ' Directorio "0" marks the company whose files sit in Ruta itself. Its
                    ' form-wide Directorio is "\", so the deletes below would act on Ruta
                    ' directly; that is why it is refused.
                    If DataRowEmpresas("Directorio").ToString = "0" Then
                        MessageBox.Show("La Empresa seleccionada se considera en la bd del tipo ""Raiz"" , entonces sus datos no se pueden eliminar, solo pueden modificarse.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        ' Muestro el directorio a borrar
                        DirectorioBorrar = Ruta & Directorio
                        ' Borro las bds
                        Kill(DirectorioBorrar & "Director.mdb")
                        ' Kill throws if Director.mdb or Sueldos.mdb is missing, and RmDir throws
                        ' if the folder still holds anything. Either one stops the method before
                        ' the master row is deleted. The *2.mdb copies exist only after Compactar.
                        Kill(DirectorioBorrar & "Sueldos.mdb")
                        ' Paths come from the form-wide Directorio set when the company was
                        ' loaded. With Ruta "C:\D" and Directorio "\8\", the files are removed
                        ' from "C:\D\8\" and then RmDir removes that folder.
                        If Dir(DirectorioBorrar & "director2.mdb") <> "" Then Kill(DirectorioBorrar & "director2.mdb")
                        If Dir(DirectorioBorrar & "sueldos2.mdb") <> "" Then Kill(DirectorioBorrar & "sueldos2.mdb")
                        RmDir(Ruta & Directorio)
                        ' Borra los datos de la empresa de la bd del directorio Raiz
                        DataRowEmpresas.Delete()
                        BDEmpresas.Update(TEmpresas)
                        TEmpresas.AcceptChanges()
                        MessageBox.Show("Los datos de la Empresa han sido eliminadosn de las BDs.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        'Elimino el nombre del empeador del combo
                        CmbEmpleador.Items.RemoveAt(CmbEmpleador.SelectedIndex)
                        ' Flags are cleared before the first entry is selected. Its
                        ' SelectedIndexChanged then loads that company without a save prompt.
                        DatosNoGuardados = False
                        DatosNoGuardadosDeposito = False

                        CmbEmpleador.Text = CmbEmpleador.Items(0).ToString
                    End If
                End If
            Else
                MsgBox("Los datos del Empleador y/o C.U.I.T. no coinciden con los datos de alguna empresa incluida en la bd. El procedimiento no se puede realizar.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MessageBox.Show("No es posible eliminar los datos de la empresa, reinicie el software LanbeRen 2010 y en primer lugar realice la misma acción.  Erroro : " & ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Called without a row, so SubDesregistracion deletes the first row of TEmpresas,
            ' which is the company found by name above, and removes the selected combo entry.
            Call SubDesregistracion()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the given row of TEmpresas (the one a failed Alta added, whose name the combo does not hold yet)
    ''' and stops there. Without one (Eliminar) it deletes the first row, the company Eliminar found by name,
    ''' removes the selected combo entry and selects the first remaining one.
    ''' </summary>
    Private Sub SubDesregistracion(Optional ByVal DataRowEmpresas As DataRow = Nothing)
        Try
            ' Elimino el registro dado o el primero de la tabla de empresas abierta
            Dim Alta As Boolean = Not DataRowEmpresas Is Nothing
            ' Delete followed by Update covers both states. For a row still in Added state, Delete
            ' just drops it and Update sends nothing; for a saved row, Update issues the DELETE.
            If Not Alta Then DataRowEmpresas = TEmpresas.Rows(0)
            DataRowEmpresas.Delete()
            BDEmpresas.Update(TEmpresas)
            TEmpresas.AcceptChanges()
            If Alta Then Exit Sub
            ' Elimino el nombre del empleador seleccionado del combo
            CmbEmpleador.Items.RemoveAt(CmbEmpleador.SelectedIndex)
            CmbEmpleador.Text = CmbEmpleador.Items(0).ToString
            DatosNoGuardados = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnEliminar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnEliminar.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para eliminar los datos de la empresa seleccionada"

    End Sub

    ''' <summary>
    ''' Writes every field into the master row found by the combo's current name, then into the
    ''' first row of the Empresa table opened by SubAbrirTblBD. Because the lookup uses the combo
    ''' text, a renamed company is found under its old name and renamed there.
    ''' </summary>
    Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
        Try
            Dim TableEmpresas, TablaEmpleado As DataRow

            ' Or evaluates both sides. Either a new name or an edited CUIT asks for confirmation,
            ' and answering No leaves without saving anything.
            If TexEmpleador.Text <> CmbEmpleador.Text Or CambioCUIT Then
                If MsgBox("ATENCION: Ha modificado el C.U.I.T. y/o el nombre del Empleador, y puede modificar el Estado del software con la misma empresa. Si no es la ""Empresa Raiz"", asegurarse que lo conveniente no es dar de alta una nueva empresa." & Chr(13) & Chr(10) & "¿Desea continuar?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                Else
                    Exit Sub
                End If
            End If

            ' Deposit fields are saved by this button too; the message only points to the separate
            ' button.
            If DatosNoGuardadosDeposito Then
                MsgBox("Recuerde que las modificaciones de los datos del último depósito se guardan con el botón ""Guardar datos de depósito"".", MsgBoxStyle.Information)
            End If

            Me.Cursor = Cursors.WaitCursor

            'Abro las bd del directorio raiz y del directorio de la empresa
            Call SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleador.Text, "'", "''") & "'")
            Call SubAbrirTblBD("SELECT * FROM Empresa")

            'Actualizo las bd del directorio raiz
            TableEmpresas = TEmpresas.Rows(0)
            With TableEmpresas
                ' Acualizo los valores ingresados
                .Item("Empleador") = TexEmpleador.Text
                .Item("Domicilio") = TexDireccion.Text
                .Item("Actividad") = TexActividad.Text
                .Item("LugarPago") = TexPago.Text
                .Item("CUIT") = TexCUIT.Text
                .Item("Inscripcion") = TexInscripcion.Text
                .Item("Caja") = TexCaja.Text
                .Item("PeriodoDeposito") = TexPeriodoDeposito.Text
                If TexFechaDeposito.Text = "" Then
                    .Item("FechaDeposito") = System.DBNull.Value
                Else
                    .Item("FechaDeposito") = CDate(Me.TexFechaDeposito.Text)
                End If

                .Item("BancoDeposito") = TexBancoDeposito.Text
            End With
            BDEmpresas.Update(TEmpresas)
            TEmpresas.AcceptChanges()

            'Actualizo las bd del directorio de la empresa
            TablaEmpleado = TTbl.Rows(0)
            With TablaEmpleado
                ' Acualizo los valores ingresados
                .Item("Empleador") = TexEmpleador.Text
                .Item("Domicilio") = TexDireccion.Text
                .Item("Actividad") = TexActividad.Text
                .Item("LugarPago") = TexPago.Text
                .Item("CUIT") = TexCUIT.Text
                .Item("Inscripcion") = TexInscripcion.Text
                .Item("Caja") = TexCaja.Text
                .Item("PeriodoDeposito") = TexPeriodoDeposito.Text
                If TexFechaDeposito.Text = "" Then
                    .Item("FechaDeposito") = System.DBNull.Value
                Else
                    .Item("FechaDeposito") = TexFechaDeposito.Text
                End If
                .Item("BancoDeposito") = TexBancoDeposito.Text
            End With
            BDTbl.Update(TTbl)
            TTbl.AcceptChanges()

            MsgBox("Los datos se guardaron en las BDs.", MsgBoxStyle.Information)

            ' Both flags are cleared before the combo changes, so the reload below does not
            ' prompt.
            DatosNoGuardados = False
            DatosNoGuardadosDeposito = False

            ' After a rename, the old entry is removed, the new name is appended at the end and
            ' selected, and the combo handler reloads the company and resets CambioCUIT. Without a
            ' rename CambioCUIT stays set until the next load.
            If TexEmpleador.Text <> CmbEmpleador.Text Then
                'Actualizo el combo
                CmbEmpleador.Items.RemoveAt(CmbEmpleador.SelectedIndex)
                CmbEmpleador.Items.Add(TexEmpleador.Text)
                CmbEmpleador.Text = TexEmpleador.Text
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"

    End Sub

    ''' <summary>
    ''' Loads the selected company into every field, sets Directorio and the derived values, and
    ''' refreshes the labels for the variable data. Unsaved edits are offered back; answering No
    ''' discards them and loads the company chosen.
    ''' </summary>
    Private Sub CmbEmpleador_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbEmpleador.SelectedIndexChanged
        Try
            Dim TableEmpresas As DataRow
            Dim NombreEmpleador As String

            ' Analizo si hay un nombre en el combo seleccionado
            ' por si al evento lo genere el programdor con combo vacio
            If CmbEmpleador.Text <> "" Then
                ' No ejecuto el evento si se lo genera intencionalmente para revertir un cambio de datos
                ' Sin confirmación de guardar
                If CancelarCmb Then
                    ' This is the second pass of the revert below. Writing SeleccionEmpleador back
                    ' raises this event again, and this branch swallows it once so the edits on
                    ' screen stay.
                    CancelarCmb = False
                Else
                    ' Analizo si hubieron cambios sin guardar en Datos Variables o Deposito
                    If (DatosNoGuardados Or DatosNoGuardadosDeposito) AndAlso MessageBox.Show("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                        ' Yes keeps the edits: the combo goes back to the company loaded before,
                        ' so its data can still be saved. For example, with A loaded and edited,
                        ' picking B and answering Yes sets CancelarCmb and writes A back, and the
                        ' event that write raises does nothing. No falls through and loads B over
                        ' the edits.
                        CancelarCmb = True
                        CmbEmpleador.Text = SeleccionEmpleador
                    Else
                        ' No hay cambios sin guardar en Datos Variables ni Deposito, o se descartan
                        ' EXTERIORIZO NUEVOS DATOS
                        Me.Cursor = Cursors.WaitCursor

                        'Abro el directorio general y la configuración
                        Call SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleador.Text, "'", "''") & "'")
                        ' The configuration table is opened alongside the filtered company row,
                        ' and both tables go to SubDeterminarEstado below.
                        Call SubAbrirConfiguracionGral("SELECT * FROM Configuracion")

                        'Cargo datos de la tabla empresa
                        TableEmpresas = TEmpresas.Rows(0)

                        'Cargo datos fijos de la empresa
                        TexEmpleador.Text = TableEmpresas.Item("Empleador").ToString
                        TexDireccion.Text = TableEmpresas.Item("Domicilio").ToString
                        TexActividad.Text = TableEmpresas.Item("Actividad").ToString
                        TexPago.Text = TableEmpresas.Item("LugarPago").ToString

                        'Cargo datos variables de la empresa
                        TexCUIT.Text = TableEmpresas.Item("CUIT").ToString
                        TexInscripcion.Text = TableEmpresas.Item("Inscripcion").ToString
                        TexCaja.Text = TableEmpresas.Item("Caja").ToString
                        'Cargo datos de depósitos de la empresa
                        TexPeriodoDeposito.Text = TableEmpresas.Item("PeriodoDeposito").ToString
                        ' DBNull.ToString gives an empty string, so a missing date clears the box.
                        ' Otherwise the stored date is shown in short-date form.
                        If TableEmpresas.Item("FechaDeposito").ToString <> "" Then
                            TexFechaDeposito.Text = FormatDateTime(CDate(TableEmpresas.Item("FechaDeposito").ToString), vbShortDate)
                        Else
                            TexFechaDeposito.Text = ""
                        End If
                        TexBancoDeposito.Text = TableEmpresas.Item("BancoDeposito").ToString

                        ' The title below is built from Evaluacion and EstadoPrograma after
                        ' SubDeterminarEstado has run with both tables. The two branches differ
                        ' only in the added modo prueba text.
                        Call SubDeterminarEstado(TEmpresas, TConfiguracion)

                        If Evaluacion = True Then
                            CType(MdiParent, LanbeRen).Text = "LanbeRen 2010 - Sueldos y jornales " & " " & " - " & " Empresa : " & TableEmpresas.Item("Empleador").ToString & " " & " - " & " Estado actual del software : " & Chr(34) & "estado " & EstadoPrograma & " modo prueba" & Chr(34)
                        Else
                            CType(MdiParent, LanbeRen).Text = "LanbeRen 2010 - Sueldos y jornales " & " " & " - " & " Empresa : " & TableEmpresas.Item("Empleador").ToString & " " & " - " & " Estado actual del software : " & Chr(34) & "estado " & EstadoPrograma & Chr(34)
                        End If

                        ' A second open of the same company row, held in TEmpresas2, supplies the
                        ' Valores fields for the values derived below.
                        Call SubAbrirEmpresasGral2("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleador.Text, "'", "''") & "'")
                        'Guardo la contraseña de todas las empresas
                        Dim DataRowEmpresas2 As DataRow = TEmpresas2.Rows(0)
                        'Asigno la contraseña de las empresas
                        If TableEmpresas.Item("Directorio").ToString = "0" Then
                            ' Directorio "0" maps to "\", so paths built as Ruta & Directorio
                            ' point at Ruta itself. Any other value n maps to "\n\", so 8 gives
                            ' "\8\". Only this root case also sets ContrasenPrincipalGral.
                            Directorio = "\"
                            TexRaiz.Text = "con ""datos raíz"""
                            TexDirectorio.Text = ""
                            ContrasenPrincipalGral = Str(CInt(DataRowEmpresas2.Item("Valores").ToString) / 2 - 25187)
                        Else
                            Directorio = "\" & TableEmpresas.Item("Directorio").ToString & "\"
                            TexRaiz.Text = "con ""datos no raíz"""
                            TexDirectorio.Text = TableEmpresas.Item("Directorio").ToString
                        End If
                        ' Each value is CInt of the stored text, divided by two, minus 25187,
                        ' turned into text by Str, which puts a leading space before a
                        ' non-negative number. For example, "50380" gives 25190 - 25187 = 3, so "
                        ' 3". An odd stored number leaves a .5, and non-numeric text makes CInt
                        ' throw into the Catch.
                        ContrasenPrincipal = Str(CInt(DataRowEmpresas2.Item("Valores").ToString) / 2 - 25187)
                        ContrasenSueldo = Str(CInt(DataRowEmpresas2.Item("ValoresEmpleado").ToString) / 2 - 25187)

                        NombreEmpleador = TableEmpresas.Item("Empleador").ToString

                        'Pongo los indicadores de accion del evento en false
                        CambioCUIT = False
                        ' Clearing happens after the boxes are filled, because each text
                        ' assignment above fires a TextChanged handler that raises these flags.
                        DatosNoGuardados = False
                        DatosNoGuardadosDeposito = False
                        ' Remembered for the revert branch at the top of this handler.
                        SeleccionEmpleador = CmbEmpleador.Text

                        'BASE --------------------------------  Cargo los datos de la base Documentación
                        Call SubAbrirTblBD("SELECT * FROM Documentacion WHERE TipoDocumento = 'DocEmpleador1'")
                        ' The Documentacion rows DocEmpleador1 to DocEmpleador3 supply the
                        ' captions for the CUIT, Inscripcion and Caja fields. They are reread
                        ' here, after Directorio has been assigned, and a missing row throws into
                        ' the Catch.
                        Dim DataRowDocEmpleador2 As DataRow = TTbl.Rows(0)
                        EqtCUIT.Text = DataRowDocEmpleador2.Item("NombreDocumento").ToString

                        Call SubAbrirTblBD("SELECT * FROM Documentacion WHERE TipoDocumento = 'DocEmpleador2'")
                        Dim DataRowDocEmpleador3 As DataRow = TTbl.Rows(0)
                        EqtInscripcion.Text = DataRowDocEmpleador3.Item("NombreDocumento").ToString

                        Call SubAbrirTblBD("SELECT * FROM Documentacion WHERE TipoDocumento = 'DocEmpleador3'")
                        Dim DataRowDocEmpleador4 As DataRow = TTbl.Rows(0)
                        EqtCaja.Text = DataRowDocEmpleador4.Item("NombreDocumento").ToString

                        'Habilito botones importantes si no están habilitados
                        BtnGuarDat.Enabled = True
                        BtnEliminar.Enabled = True
                        BtnDeposito.Enabled = True
                        Me.Focus()

                        Me.Cursor = Cursors.Default
                    End If
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("Se generan errores al intentar acceder a la información de la empresa seleccionada. Evite seleccionarla, y una posible solución es dar de baja sus datos y generar sus datos de nuevo.  Error : " & ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Answering Yes cancels the close so the edits can still be saved, and answering No closes
    ''' without saving. The menu item is re-enabled whenever the form does close.
    ''' </summary>
    Private Sub Empresa_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If DatosNoGuardados Or DatosNoGuardadosDeposito Then
            If MessageBox.Show("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                e.Cancel = True
            End If
        End If
        ' Runs only when the close goes ahead, including the case where nothing was unsaved.
        If Not e.Cancel Then LanbeRen.MainMenu.MenuItems(2).MenuItems(6).Enabled = True

    End Sub

    ''' <summary>
    ''' Fills the combo with every company name in table order and sets the document captions. No
    ''' company is loaded until one is picked, so Directorio and the button enabling wait for that
    ''' choice.
    ''' </summary>
    Private Sub Empresa_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            'Asigno las imágenes al formulario
            Call SubIconGuarDat(Image1)
            Call SubIconGuarDat(Image5)
            Call SubIconEliminar(Image4)

            ' The height is fixed here, and DrawGradient bases its band heights on Me.Height.
            Me.Height = 499
            Me.Width = 662
            Call SubAbrirEmpresasGral("SELECT * FROM Empresas")
            'Envio al combo todas las empresa registradas
            For Ciclo = 0 To TEmpresas.Rows.Count - 1
                Dim DataRowEmpresasCombo As DataRow = TEmpresas.Rows(Ciclo)
                CmbEmpleador.Items.Add(DataRowEmpresasCombo.Item("Empleador").ToString)
            Next

            'Carga los datos de la documentación del empleador
            'Carga datos de la base Documentación 'BASE
            Call SubAbrirTblBD("SELECT * FROM Documentacion WHERE TipoDocumento = 'DocEmpleador1'")
            Dim DataRowDocEmpleador2 As DataRow = TTbl.Rows(0)
            EqtCUIT.Text = DataRowDocEmpleador2.Item("NombreDocumento").ToString

            Call SubAbrirTblBD("SELECT * FROM Documentacion WHERE TipoDocumento = 'DocEmpleador2'")
            Dim DataRowDocEmpleador3 As DataRow = TTbl.Rows(0)
            EqtInscripcion.Text = DataRowDocEmpleador3.Item("NombreDocumento").ToString

            Call SubAbrirTblBD("SELECT * FROM Documentacion WHERE TipoDocumento = 'DocEmpleador3'")
            Dim DataRowDocEmpleador4 As DataRow = TTbl.Rows(0)
            EqtCaja.Text = DataRowDocEmpleador4.Item("NombreDocumento").ToString

            'Pongo los indicadores de accion del evento en false
            DatosNoGuardados = False
            ' Both flags are cleared last, so any TextChanged raised before this point does not
            ' make the first selection prompt.
            DatosNoGuardadosDeposito = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Empresa_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = ""

    End Sub

    ''' <summary>
    ''' Edits of the company fields raise DatosNoGuardados, and edits of the deposit fields raise
    ''' DatosNoGuardadosDeposito. Loading a company fills these boxes too, so the combo handler
    ''' clears the flags afterwards.
    ''' </summary>
    Private Sub TexActividad_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexActividad.TextChanged

        DatosNoGuardados = True

    End Sub

    Private Sub TexBancoDeposito_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexBancoDeposito.TextChanged

        DatosNoGuardadosDeposito = True

    End Sub

    Private Sub TexCaja_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexCaja.TextChanged

        DatosNoGuardados = True

    End Sub

    Private Sub TexCUIT_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexCUIT.TextChanged

        ' CUIT edits also raise CambioCUIT, which blocks Eliminar and makes Guardar ask for
        ' confirmation until the next load.
        DatosNoGuardados = True
        CambioCUIT = True

    End Sub

    Private Sub TexDireccion_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexDireccion.TextChanged

        DatosNoGuardados = True

    End Sub

    Private Sub TexEmpleador_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexEmpleador.TextChanged

        DatosNoGuardados = True

    End Sub

    ''' <summary>
    ''' The date box uses KeyUp rather than TextChanged, so only keystrokes mark the deposit as
    ''' unsaved, including keys such as Tab or the arrows; filling the box from code does not.
    ''' SubCondicionFecha receives the box and the key released.
    ''' </summary>
    Private Sub TexFechaDeposito_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexFechaDeposito.KeyUp

        DatosNoGuardadosDeposito = True
        SubCondicionFecha(TexFechaDeposito, eventArgs.KeyCode)

    End Sub

    Private Sub TexInscripcion_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexInscripcion.TextChanged

        DatosNoGuardados = True

    End Sub

    Private Sub TexPago_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexPago.TextChanged

        DatosNoGuardados = True

    End Sub

    Private Sub TexPeriodoDeposito_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexPeriodoDeposito.TextChanged

        DatosNoGuardadosDeposito = True

    End Sub

    ''' <summary>
    ''' Each repaint draws the gradient strip through DrawGradient.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Esta función la vuelve a dibujar el formulario
        ' Pinto de gradiente el fondo
        DrawGradient(Color.Cyan, Color.White, Drawing2D.LinearGradientMode.Vertical)
    End Sub
    ''' <summary>
    ''' Paints an 80-pixel strip on the left in three equal bands of (Height - 34) / 3: a fade from
    ''' Color1 to Color2, solid Color2, then a fade back to Color1. With Height 499 each band is 155
    ''' high, starting at 0, 155 and 310; dividing 465 by 1.5 gives 310, the top of the third band.
    ''' </summary>
    Private Sub DrawGradient(ByVal Color1 As Color, ByVal Color2 As Color, ByVal mode As Drawing2D.LinearGradientMode)
        ' Esta función pinta de gradiente el fondo
        Dim Br1 As New Drawing2D.LinearGradientBrush( _
            New RectangleF(0, 0, 80, CSng((Me.Height - 34) / 3)), Color1, Color2, mode)
        ' Both ends are Color2, so this brush paints the solid middle band.
        Dim Br2 As New Drawing2D.LinearGradientBrush( _
            New RectangleF(0, 0, 80, CSng((Me.Height - 34) / 3)), Color2, Color2, mode)
        Dim Br3 As New Drawing2D.LinearGradientBrush( _
            New RectangleF(0, 0, 80, CSng((Me.Height - 34) / 3)), Color2, Color1, mode)
        ' Drawn on a Graphics obtained from CreateGraphics rather than the one in PaintEventArgs,
        ' and disposed once the three bands are filled.
        Dim G As Graphics = Me.CreateGraphics
        G.FillRectangle(Br1, New RectangleF(0, 0, 80, CSng((Me.Height - 34) / 3)))
        G.FillRectangle(Br2, New RectangleF(0, CSng((Me.Height - 34) / 3), _
        80, CSng((Me.Height - 34) / 3)))
        G.FillRectangle(Br3, New RectangleF(0, CSng((Me.Height - 34) / 1.5), _
        80, CSng((Me.Height - 34) / 3)))
        G.Dispose()
    End Sub

    Private Sub DiseñoEmpresa_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoEmpresa.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = ""

    End Sub

    ''' <summary>
    ''' Passes the CUIT text to SubCUITValido; this handler neither stores the outcome nor changes
    ''' CambioCUIT.
    ''' </summary>
    Private Sub BtnValidar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValidar.Click

        Call SubCUITValido(TexCUIT.Text)

    End Sub

End Class
