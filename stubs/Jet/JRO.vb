' Stand-in for JRO.JetEngine (Jet Replication Objects, a Windows COM library): see stubs/Jet.
Namespace Global.JRO
    Public Class JetEngine
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal DestConnection As String)
            Throw New NotImplementedException("Jet stand-in over SQLite, the three databases, and the frame's jobs")
        End Sub
    End Class
End Namespace
