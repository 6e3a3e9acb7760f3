' Stand-in for System.Data.OleDb with the Jet provider (Microsoft.Jet.OLEDB.4.0), which Mono lacks:
' only the members the program calls. An .mdb file is a SQLite file of that name, worked through
' Mono.Data.Sqlite; Jet-only SQL that the program uses (#m/d/yyyy# date literals) is rewritten.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Private Shared ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        Private ReadOnly cn As Mono.Data.Sqlite.SqliteConnection

        ' The connection string's password is ignored; a missing file is an error, as in Jet.
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Dim f = Archivo(selectConnectionString)
            If Not IO.File.Exists(f) Then Throw New IO.FileNotFoundException("No se pudo encontrar el archivo '" & f & "'.", f)
            cn = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & f)
            SelectCommand = New Mono.Data.Sqlite.SqliteCommand(Text.RegularExpressions.Regex.Replace(selectCommandText, "'(?:[^']|'')*'|#([^#']*)#", AddressOf FechaJet), cn)
        End Sub

        ' Data Source of a Jet connection string, found without regard to case as on Windows.
        Friend Shared Function Archivo(ByVal cadena As String) As String
            Dim p = Text.RegularExpressions.Regex.Match(cadena, "Data Source\s*=\s*([^;]*)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value.Trim.Replace("\", "/")
            Return Buscar(Text.RegularExpressions.Regex.Replace(p, "/{2,}", "/"))
        End Function

        Private Shared Function Buscar(ByVal p As String) As String
            Dim d = IO.Path.GetDirectoryName(p)
            If d Is Nothing Then Return p
            d = Buscar(If(d = "", ".", d))
            If IO.Directory.Exists(d) Then
                For Each e In IO.Directory.GetFileSystemEntries(d)
                    If String.Equals(IO.Path.GetFileName(e), IO.Path.GetFileName(p), StringComparison.OrdinalIgnoreCase) Then Return e
                Next
            End If
            Return IO.Path.Combine(d, IO.Path.GetFileName(p))
        End Function

        ' Jet reads #m/d/yyyy#, and d/m/yyyy where that is no m/d date; stored dates are text.
        Private Shared Function FechaJet(ByVal m As Text.RegularExpressions.Match) As String
            If Not m.Groups(1).Success Then Return m.Value
            Dim s = m.Groups(1).Value.Trim, f As Date
            If Not Date.TryParseExact(s, {"M/d/yyyy", "M/d/yyyy H:mm:ss", "M/d/yyyy H:mm"}, Inv, Globalization.DateTimeStyles.None, f) AndAlso
               Not Date.TryParseExact(s, {"d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy H:mm"}, Inv, Globalization.DateTimeStyles.None, f) Then f = Date.Parse(s, Inv)
            Return "'" & f.ToString("yyyy-MM-dd HH:mm:ss", Inv) & "'"
        End Function

        ' Columns get Jet's types: SQLite's provider reads INTEGER/LONG/COUNTER as Long and SINGLE as Double.
        Protected Overrides Function Fill(ByVal tablas() As DataTable, ByVal inicio As Integer, ByVal cantidad As Integer, ByVal orden As IDbCommand, ByVal modo As CommandBehavior) As Integer
            Abrir()
            Try
                Using r = orden.ExecuteReader(CommandBehavior.SchemaOnly)
                    For i = 0 To r.FieldCount - 1
                        If tablas(0).Columns.Contains(r.GetName(i)) Then Continue For
                        Select Case r.GetDataTypeName(i).Split("("c)(0).Trim.ToUpperInvariant
                            Case "INTEGER", "LONG", "COUNTER" : tablas(0).Columns.Add(r.GetName(i), GetType(Integer))
                            Case "SINGLE" : tablas(0).Columns.Add(r.GetName(i), GetType(Single))
                            Case Else : tablas(0).Columns.Add(r.GetName(i), r.GetFieldType(i))
                        End Select
                    Next
                End Using
                Return MyBase.Fill(tablas, inicio, cantidad, orden, modo)
            Finally
                cn.Close()
            End Try
        End Function

        Protected Overrides Function Update(ByVal filas() As DataRow, ByVal mapa As Common.DataTableMapping) As Integer
            Abrir()
            Try
                Return MyBase.Update(filas, mapa)
            Finally
                cn.Close()
            End Try
        End Function

        ' Relations the schema declares are enforced, as in Jet (SQLite's foreign keys are off by default).
        Private Sub Abrir()
            cn.Open()
            Call New Mono.Data.Sqlite.SqliteCommand("PRAGMA foreign_keys=ON", cn).ExecuteNonQuery()
        End Sub

        ' Dates are written as 'yyyy-MM-dd HH:mm:ss' text; a Single goes as the Double of its shortest text
        ' (0.1 and not 0.100000001), so that the update's WHERE finds what SQL text such as 0.1 stored.
        ' A Yes/No column holds no Null in Jet: Null is written as No.
        Protected Overrides Sub OnRowUpdating(ByVal e As Common.RowUpdatingEventArgs)
            For Each p As Common.DbParameter In e.Command.Parameters
                If p.Value Is DBNull.Value AndAlso e.Row.Table.Columns(p.SourceColumn)?.DataType Is GetType(Boolean) Then p.Value = False
                If TypeOf p.Value Is Date Then p.Value = CDate(p.Value).ToString("yyyy-MM-dd HH:mm:ss", Inv)
                If TypeOf p.Value Is Single Then p.Value = Double.Parse(CSng(p.Value).ToString("R", Inv), Inv)
            Next
        End Sub
    End Class

    Public Class OleDbCommandBuilder
        Inherits Common.DbCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            DataAdapter = adapter
        End Sub

        ' The parameters take their types from the row values (see OnRowUpdating).
        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As Common.DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal
        End Function

        ' The program sets the adapter's commands itself, so none is made on the fly.
        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As Common.DbDataAdapter)
        End Sub
    End Class

End Namespace
