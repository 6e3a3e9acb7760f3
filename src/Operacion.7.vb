Partial Module Operacion

    ''' <summary>
    ''' Builds the editable adapter BDTblDemo3 and its table TTblDemo3 over sueldos.mdb. The path is
    ''' Ruta &amp; Directorio &amp; "sueldos.mdb" with no separator added, so Directorio must start
    ''' and end with one: Ruta "C:\Sueldos" and Directorio "\Emp01\" give
    ''' "C:\Sueldos\Emp01\sueldos.mdb".
    ''' </summary>
    Sub SubAbrirTblBDDemo3(ByVal SeleccionSQL As String)
        Try
            '**************************************************************************************************
            ' Abre la tabla y la configura para que puedan actualizarse los datos desde el DataGrid
            ' Los pasos a seguir son:
            '   1) Indicar cual es la base de datos
            '   2) Definir el objeto dataadapter
            '   3) definir el objeto commandbuilder
            '   4) Extraer los comando SQL del commandbuilder
            '   5) Rellenar la tabla
            '**************************************************************************************************
            BDTblDemo3 = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            ' SeleccionSQL must read a single table and return its primary key or a unique column.
            ' Otherwise the builder cannot generate the update and delete commands and throws.
            Dim comandoBuilder As New OleDb.OleDbCommandBuilder(BDTblDemo3)
            ' Brackets let column names with spaces or Jet reserved words work. They must be set
            ' before the Get...Command calls, because the builder writes its SQL with them.
            comandoBuilder.QuotePrefix = "["
            comandoBuilder.QuoteSuffix = "]"
            ' Generating the commands reads the table schema from the database. A missing file, a
            ' wrong password or a bad SELECT usually fails here, before Fill runs.
            BDTblDemo3.UpdateCommand = comandoBuilder.GetUpdateCommand
            BDTblDemo3.InsertCommand = comandoBuilder.GetInsertCommand
            BDTblDemo3.DeleteCommand = comandoBuilder.GetDeleteCommand
            ' The table is replaced only after the commands are built. If an earlier step throws,
            ' TTblDemo3 keeps its previous rows (or stays Nothing) while BDTblDemo3 already holds
            ' the new query.
            TTblDemo3 = New DataTable
            ' Fill opens and closes the connection itself and leaves the loaded rows Unchanged, so
            ' a later Update sends only edits made after this call.
            BDTblDemo3.Fill(TTblDemo3)
        Catch ex As Exception
            ' The error is only shown and the sub returns normally, so callers cannot tell a
            ' failed load from a good one.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as SubAbrirTblBDDemo3, for BDTblDemo4 and TTblDemo4 over the same sueldos.mdb.
    ''' The same single-table and key rule for SeleccionSQL applies.
    ''' </summary>
    Sub SubAbrirTblBDDemo4(ByVal SeleccionSQL As String)
        Try
            '**************************************************************************************************
            ' Abre la tabla y la configura para que puedan actualizarse los datos desde el DataGrid
            ' Los pasos a seguir son:
            '   1) Indicar cual es la base de datos
            '   2) Definir el objeto dataadapter
            '   3) definir el objeto commandbuilder
            '   4) Extraer los comando SQL del commandbuilder
            '   5) Rellenar la tabla
            '**************************************************************************************************
            BDTblDemo4 = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim comandoBuilder As New OleDb.OleDbCommandBuilder(BDTblDemo4)
            comandoBuilder.QuotePrefix = "["
            comandoBuilder.QuoteSuffix = "]"
            BDTblDemo4.UpdateCommand = comandoBuilder.GetUpdateCommand
            BDTblDemo4.InsertCommand = comandoBuilder.GetInsertCommand
            BDTblDemo4.DeleteCommand = comandoBuilder.GetDeleteCommand
            TTblDemo4 = New DataTable
            BDTblDemo4.Fill(TTblDemo4)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as SubAbrirTblBDDemo3, for BDTblDemo5 and TTblDemo5 over the same sueldos.mdb.
    ''' </summary>
    Sub SubAbrirTblBDDemo5(ByVal SeleccionSQL As String)
        Try
            '**************************************************************************************************
            ' Abre la tabla y la configura para que puedan actualizarse los datos desde el DataGrid
            ' Los pasos a seguir son:
            '   1) Indicar cual es la base de datos
            '   2) Definir el objeto dataadapter
            '   3) definir el objeto commandbuilder
            '   4) Extraer los comando SQL del commandbuilder
            '   5) Rellenar la tabla
            '**************************************************************************************************
            BDTblDemo5 = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim comandoBuilder As New OleDb.OleDbCommandBuilder(BDTblDemo5)
            comandoBuilder.QuotePrefix = "["
            comandoBuilder.QuoteSuffix = "]"
            BDTblDemo5.UpdateCommand = comandoBuilder.GetUpdateCommand
            BDTblDemo5.InsertCommand = comandoBuilder.GetInsertCommand
            BDTblDemo5.DeleteCommand = comandoBuilder.GetDeleteCommand
            TTblDemo5 = New DataTable
            BDTblDemo5.Fill(TTblDemo5)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Opens director.mdb with ContrasenPrincipalGral. The path adds "\director.mdb" to Ruta, so
    ''' Ruta must not end with a separator: "C:\Sueldos" gives "C:\Sueldos\director.mdb".
    ''' </summary>
    Sub SubAbrirConfiguracionGral(ByVal SeleccionSQL As String)
        Try
            '**************************************************************************************************
            ' Abre la tabla y la configura para que puedan actualizarse los datos desde el DataGrid
            ' Los pasos a seguir son:
            '   1) Indicar cual es la base de datos
            '   2) Definir el objeto dataadapter
            '   3) definir el objeto commandbuilder
            '   4) Extraer los comando SQL del commandbuilder
            '   5) Rellenar la tabla
            '**************************************************************************************************
            BDConfiguracion = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & "\director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipalGral)
            Dim comandoBuilder As New OleDb.OleDbCommandBuilder(BDConfiguracion)
            comandoBuilder.QuotePrefix = "["
            comandoBuilder.QuoteSuffix = "]"
            BDConfiguracion.UpdateCommand = comandoBuilder.GetUpdateCommand
            BDConfiguracion.InsertCommand = comandoBuilder.GetInsertCommand
            BDConfiguracion.DeleteCommand = comandoBuilder.GetDeleteCommand
            TConfiguracion = New DataTable
            BDConfiguracion.Fill(TConfiguracion)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Second, independent adapter and table over director.mdb. It lets two queries be open and
    ''' edited at once without replacing TConfiguracion.
    ''' </summary>
    Sub SubAbrirConfiguracionGral2(ByVal SeleccionSQL As String)
        Try
            '**************************************************************************************************
            ' Abre la tabla y la configura para que puedan actualizarse los datos desde el DataGrid
            ' Los pasos a seguir son:
            '   1) Indicar cual es la base de datos
            '   2) Definir el objeto dataadapter
            '   3) definir el objeto commandbuilder
            '   4) Extraer los comando SQL del commandbuilder
            '   5) Rellenar la tabla
            '**************************************************************************************************
            BDConfiguracion2 = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & "\director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipalGral)
            Dim comandoBuilder As New OleDb.OleDbCommandBuilder(BDConfiguracion2)
            comandoBuilder.QuotePrefix = "["
            comandoBuilder.QuoteSuffix = "]"
            BDConfiguracion2.UpdateCommand = comandoBuilder.GetUpdateCommand
            BDConfiguracion2.InsertCommand = comandoBuilder.GetInsertCommand
            BDConfiguracion2.DeleteCommand = comandoBuilder.GetDeleteCommand
            TConfiguracion2 = New DataTable
            BDConfiguracion2.Fill(TConfiguracion2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens director.mdb with ContrasenPrincipal, not ContrasenPrincipalGral as the other
    ''' director.mdb subs use. The result goes into BDEmpresas and TEmpresas.
    ''' </summary>
    Sub SubAbrirEmpresasGral(ByVal SeleccionSQL As String)
        Try
            '**************************************************************************************************
            ' Abre la tabla y la configura para que puedan actualizarse los datos desde el DataGrid
            ' Los pasos a seguir son:
            '   1) Indicar cual es la base de datos
            '   2) Definir el objeto dataadapter
            '   3) definir el objeto commandbuilder
            '   4) Extraer los comando SQL del commandbuilder
            '   5) Rellenar la tabla
            '**************************************************************************************************
            BDEmpresas = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & "\director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipal)
            Dim comandoBuilder As New OleDb.OleDbCommandBuilder(BDEmpresas)
            comandoBuilder.QuotePrefix = "["
            comandoBuilder.QuoteSuffix = "]"
            BDEmpresas.UpdateCommand = comandoBuilder.GetUpdateCommand
            BDEmpresas.InsertCommand = comandoBuilder.GetInsertCommand
            BDEmpresas.DeleteCommand = comandoBuilder.GetDeleteCommand
            TEmpresas = New DataTable
            BDEmpresas.Fill(TEmpresas)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Second, independent adapter and table over director.mdb with ContrasenPrincipalGral, so
    ''' TEmpresas is left untouched.
    ''' </summary>
    Sub SubAbrirEmpresasGral2(ByVal SeleccionSQL As String)
        Try
            '**************************************************************************************************
            ' Abre la tabla y la configura para que puedan actualizarse los datos desde el DataGrid
            ' Los pasos a seguir son:
            '   1) Indicar cual es la base de datos
            '   2) Definir el objeto dataadapter
            '   3) definir el objeto commandbuilder
            '   4) Extraer los comando SQL del commandbuilder
            '   5) Rellenar la tabla
            '**************************************************************************************************
            BDEmpresas2 = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & "\director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipalGral)
            Dim comandoBuilder As New OleDb.OleDbCommandBuilder(BDEmpresas2)
            comandoBuilder.QuotePrefix = "["
            comandoBuilder.QuoteSuffix = "]"
            BDEmpresas2.UpdateCommand = comandoBuilder.GetUpdateCommand
            BDEmpresas2.InsertCommand = comandoBuilder.GetInsertCommand
            BDEmpresas2.DeleteCommand = comandoBuilder.GetDeleteCommand
            TEmpresas2 = New DataTable
            BDEmpresas2.Fill(TEmpresas2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens valores.mdb in the Ruta folder. Its password is written in the connection string
    ''' instead of coming from a variable.
    ''' </summary>
    Sub SubAbrirTblBDValores(ByVal SeleccionSQL As String)
        Try
            '**************************************************************************************************
            ' Abre la tabla y la configura para que puedan actualizarse los datos desde el DataGrid
            ' Los pasos a seguir son:
            '   1) Indicar cual es la base de datos
            '   2) Definir el objeto dataadapter
            '   3) definir el objeto commandbuilder
            '   4) Extraer los comando SQL del commandbuilder
            '   5) Rellenar la tabla
            '**************************************************************************************************
            BDValores = New OleDb.OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & "\valores.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            Dim comandoBuilder As New OleDb.OleDbCommandBuilder(BDValores)
            comandoBuilder.QuotePrefix = "["
            comandoBuilder.QuoteSuffix = "]"
            BDValores.UpdateCommand = comandoBuilder.GetUpdateCommand
            BDValores.InsertCommand = comandoBuilder.GetInsertCommand
            BDValores.DeleteCommand = comandoBuilder.GetDeleteCommand
            TTValores = New DataTable
            ' As in the other subs, TTValores is replaced only when the commands were built
            ' without error.
            BDValores.Fill(TTValores)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Module
