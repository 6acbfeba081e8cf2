' Stand-in for JRO.JetEngine (Jet Replication Objects, a Windows COM library): see stubs/Jet.
Namespace Global.JRO
    Public Class JetEngine
        ' Writes a compacted copy of the source to the target's path (SQLite's VACUUM INTO); like Jet,
        ' it fails when the target exists. The caller deletes and renames the files itself.
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal DestConnection As String)
            Dim src As New System.Data.OleDb.OleDbConnection(SourceConnection)
            Dim cmd As New System.Data.OleDb.OleDbCommand("VACUUM INTO ?", src)
            cmd.Parameters.AddWithValue("?", System.Data.OleDb.OleDbConnection.DataSource(DestConnection))
            src.Open()
            cmd.ExecuteNonQuery()
            src.Close()
        End Sub
    End Class
End Namespace
