' Loads query results from two password-protected Jet databases into shared DataTables, and
' prepares each matching adapter so edits to those tables can later be written back. Each routine
' builds an OleDbDataAdapter for the caller's SELECT and attaches a command builder that quotes
' names in brackets. All but SubAbrirTblBDSueldoB then copy the builder's update, insert and
' delete commands onto the adapter before replacing the shared table with a fresh one and filling
' it. Routines 2 to 7 read director.mdb with ContrasenPrincipal, while the Sueldo and Demo
' routines read sueldos.mdb with ContrasenSueldo. Each routine reassigns its own adapter/table
' pair, except that SubAbrirTblBDSueldo and SubAbrirTblBDSueldoB share BDTblSueldo and TTblSueldo.
Imports System.Data.OleDb
Module Operacion



    ''' <summary>
    ''' Fills TTbl2 from director.mdb with SeleccionSQL and leaves BDTbl2 ready to save changes made
    ''' to TTbl2. The path is plain concatenation, so Ruta and Directorio must carry their own
    ''' separators: Ruta "C:\App\" plus Directorio "Datos\" gives C:\App\Datos\director.mdb, while a
    ''' missing trailing backslash would merge two folder names into one.
    ''' </summary>
    Public Sub SubAbrirTblBD2(ByVal SeleccionSQL As String)
        Try
            ' Once this assignment succeeds, a failure in any later step leaves BDTbl2 holding the
            ' new adapter while TTbl2 keeps the rows from the previous call, because the table is
            ' replaced only just before Fill.
            BDTbl2 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipal)
            ' The builder derives the change commands from the SELECT's schema, so SeleccionSQL
            ' must read a single table and return its primary key or a unique column. Otherwise
            ' the Get calls below throw, and the error box appears before any data is loaded.
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTbl2)
            ' Bracket quoting lets generated commands handle names with spaces or reserved words;
            ' for example, a column named Fecha Alta becomes [Fecha Alta] in the SQL.
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            ' Requesting the commands here runs the schema lookup now, so key problems surface
            ' when the table is opened rather than at the first save.
            BDTbl2.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTbl2.InsertCommand = MiCommandBuilder.GetInsertCommand
            BDTbl2.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            ' A new DataTable discards earlier rows and columns. Filling the old one instead would
            ' merge rows by primary key, or append duplicates if there is no key.
            TTbl2 = New DataTable
            ' Fill opens the connection itself and closes it again afterwards, so no connection
            ' stays open between calls.
            BDTbl2.Fill(TTbl2)
        Catch ex As Exception
            ' Failures are only shown to the user and the caller gets no signal, so code after a
            ' call cannot tell from TTbl2 alone whether this call succeeded.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same sequence for the BDTbl3 and TTbl3 pair against director.mdb. Calling it again
    ''' with another query replaces both, so edits in TTbl3 are lost unless BDTbl3.Update ran first.
    ''' </summary>
    Public Sub SubAbrirTblBD3(ByVal SeleccionSQL As String)
        Try
            BDTbl3 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipal)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTbl3)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTbl3.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            ' The builder's insert command leaves out columns it sees as generated by the
            ' database, such as AutoNumber keys, so new rows need no value for them.
            BDTbl3.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTbl3.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTbl3 = New DataTable
            BDTbl3.Fill(TTbl3)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Loads TTbl4 through BDTbl4 from director.mdb. This pair is separate from the other numbered
    ''' pairs, so several queries can be held and edited at once.
    ''' </summary>
    Public Sub SubAbrirTblBD4(ByVal SeleccionSQL As String)
        Try
            BDTbl4 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipal)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTbl4)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTbl4.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTbl4.InsertCommand = MiCommandBuilder.GetInsertCommand()
            ' The generated update and delete commands match rows on their original values. Saving
            ' therefore fails with a concurrency error if the row changed in the file after this
            ' fill.
            BDTbl4.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTbl4 = New DataTable
            BDTbl4.Fill(TTbl4)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills TTbl5 through BDTbl5 from director.mdb. The connection string is rebuilt on each call,
    ''' so Ruta, Directorio and ContrasenPrincipal must already hold their final values when this
    ''' runs.
    ''' </summary>
    Public Sub SubAbrirTblBD5(ByVal SeleccionSQL As String)
        Try
            BDTbl5 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipal)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTbl5)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTbl5.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTbl5.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTbl5.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTbl5 = New DataTable
            BDTbl5.Fill(TTbl5)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads TTbl6 via BDTbl6 from director.mdb. An empty result still yields a table with the
    ''' query's columns, because Fill adds the schema even when no rows come back.
    ''' </summary>
    Public Sub SubAbrirTblBD6(ByVal SeleccionSQL As String)
        Try
            BDTbl6 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipal)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTbl6)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTbl6.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTbl6.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTbl6.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTbl6 = New DataTable
            BDTbl6.Fill(TTbl6)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Last of the director.mdb loaders, for the BDTbl7 and TTbl7 pair. SeleccionSQL must be
    ''' complete Jet SQL text, because it is passed to the adapter unchanged.
    ''' </summary>
    Public Sub SubAbrirTblBD7(ByVal SeleccionSQL As String)
        Try
            BDTbl7 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipal)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTbl7)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTbl7.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTbl7.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTbl7.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTbl7 = New DataTable
            BDTbl7.Fill(TTbl7)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Switches to sueldos.mdb and ContrasenSueldo, filling TTblSueldo through BDTblSueldo.
    ''' SubAbrirTblBDSueldoB reuses the same two variables, so whichever of the two ran last decides
    ''' what TTblSueldo holds and which SELECT BDTblSueldo saves against.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo = New DataTable
            BDTblSueldo.Fill(TTblSueldo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the same BDTblSueldo and TTblSueldo pair but skips the Get calls, so a SELECT without
    ''' a key, or over a join, still fills without error. The builder stays attached to the adapter,
    ''' so if BDTblSueldo.Update is called it generates the commands at that moment, and any key
    ''' problem appears there instead.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldoB(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            ' No schema lookup has run at this point, so the only database access in this routine
            ' is the Fill itself.
            TTblSueldo = New DataTable
            BDTblSueldo.Fill(TTblSueldo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills TTblSueldo2 from sueldos.mdb through BDTblSueldo2. This pair is separate from
    ''' TTblSueldo, so a second query from the same file can be held alongside the first.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo2(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo2 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo2)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo2.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo2.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo2.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo2 = New DataTable
            BDTblSueldo2.Fill(TTblSueldo2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads TTblSueldo3 through BDTblSueldo3. If the schema lookup fails, the error is shown and
    ''' TTblSueldo3 keeps the rows it had before the call.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo3(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo3 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo3)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo3.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo3.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo3.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo3 = New DataTable
            BDTblSueldo3.Fill(TTblSueldo3)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the BDTblSueldo4 and TTblSueldo4 pair against sueldos.mdb. Ruta and Directorio are
    ''' the same values used for director.mdb, so both database files must sit in one folder.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo4(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo4 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo4)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo4.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo4.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo4.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo4 = New DataTable
            BDTblSueldo4.Fill(TTblSueldo4)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads TTblSueldo5 via BDTblSueldo5. This adapter holds its own connection string, so a later
    ''' save through it is unaffected by other loaders replacing their own pairs.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo5(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo5 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo5)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo5.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo5.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo5.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo5 = New DataTable
            BDTblSueldo5.Fill(TTblSueldo5)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills TTblSueldo6 from sueldos.mdb. Any exception, from a wrong password to a bad query,
    ''' ends in the same error box showing the provider's message text.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo6(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo6 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo6)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo6.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo6.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo6.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo6 = New DataTable
            BDTblSueldo6.Fill(TTblSueldo6)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the BDTblSueldo7 and TTblSueldo7 pair. Rows added to TTblSueldo7 are saved with the
    ''' insert command captured here, so it writes only the columns this SELECT returns.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo7(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo7 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo7)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo7.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo7.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo7.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo7 = New DataTable
            BDTblSueldo7.Fill(TTblSueldo7)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills TTblSueldo8 through BDTblSueldo8, with all three change commands prepared before the
    ''' rows are read.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo8(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo8 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo8)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo8.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo8.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo8.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo8 = New DataTable
            BDTblSueldo8.Fill(TTblSueldo8)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads TTblSueldo9 through BDTblSueldo9 from sueldos.mdb. Reopening with the same query
    ''' refreshes the rows and drops local edits that were not yet saved.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo9(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo9 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo9)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo9.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo9.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo9.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo9 = New DataTable
            BDTblSueldo9.Fill(TTblSueldo9)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Highest-numbered sueldos.mdb pair, BDTblSueldo10 and TTblSueldo10, prepared with the same
    ''' command and fill sequence.
    ''' </summary>
    Public Sub SubAbrirTblBDSueldo10(ByVal SeleccionSQL As String)
        Try
            BDTblSueldo10 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblSueldo10)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblSueldo10.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblSueldo10.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblSueldo10.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblSueldo10 = New DataTable
            BDTblSueldo10.Fill(TTblSueldo10)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the same sueldos.mdb file with ContrasenSueldo as the Sueldo loaders, filling TTblDemo
    ''' through BDTblDemo.
    ''' </summary>
    Public Sub SubAbrirTblBDDemo(ByVal SeleccionSQL As String)
        Try
            BDTblDemo = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblDemo)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblDemo.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblDemo.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblDemo.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblDemo = New DataTable
            BDTblDemo.Fill(TTblDemo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills TTblDemo2 through BDTblDemo2 from sueldos.mdb. This pair is independent of TTblDemo,
    ''' so both results can be held and saved separately.
    ''' </summary>
    Public Sub SubAbrirTblBDDemo2(ByVal SeleccionSQL As String)
        Try
            BDTblDemo2 = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "sueldos.mdb;Jet OLEDB:Database Password=" & ContrasenSueldo)
            Dim MiCommandBuilder As New OleDbCommandBuilder(BDTblDemo2)
            MiCommandBuilder.QuotePrefix = "["
            MiCommandBuilder.QuoteSuffix = "]"
            BDTblDemo2.UpdateCommand = MiCommandBuilder.GetUpdateCommand
            BDTblDemo2.InsertCommand = MiCommandBuilder.GetInsertCommand()
            BDTblDemo2.DeleteCommand = MiCommandBuilder.GetDeleteCommand
            TTblDemo2 = New DataTable
            BDTblDemo2.Fill(TTblDemo2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Module
