' Stand-in for JRO (Microsoft Jet and Replication Objects): JetEngine.CompactDatabase on the SQLite
' files that stand in for the .mdb files (see OleDb.vb). Passwords and Engine Type are ignored.
Namespace Global.JRO

    Public Class JetEngine

        ' Writes a compacted copy of the source file at the target, which must not exist yet.
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal DestConnection As String)
            Dim f = Global.System.Data.OleDb.OleDbDataAdapter.Archivo(SourceConnection)
            If Not Global.System.IO.File.Exists(f) Then Throw New Global.System.IO.FileNotFoundException("No se pudo encontrar el archivo '" & f & "'.", f)
            Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & f)
                cn.Open()
                Dim orden As New Mono.Data.Sqlite.SqliteCommand("VACUUM INTO @destino", cn)
                orden.Parameters.AddWithValue("@destino", Global.System.Data.OleDb.OleDbDataAdapter.Archivo(DestConnection))
                orden.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
