' Stand-in for JRO (Jet and Replication Objects, the COM library whose JetEngine compacts a Jet
' database), which this machine does not have. It is a stand-in, compiled into the program only when
' it is not built on Windows: CompactDatabase writes a compacted copy of the source database to the
' destination's Data Source with SQLite's VACUUM INTO.
Imports System.Data.OleDb

Namespace Global.JRO

    Public Interface JetEngine
        Sub CompactDatabase(SourceConnection As String, Destconnection As String)
    End Interface

    Public Class JetEngineClass
        Implements JetEngine

        Public Sub CompactDatabase(SourceConnection As String, Destconnection As String) Implements JetEngine.CompactDatabase
            Using source As New OleDbConnection(SourceConnection)
                source.Open()
                Using cmd As New OleDbCommand("VACUUM INTO ?;", source)
                    cmd.Parameters.AddWithValue("@Destination", New OleDbConnection(Destconnection).FilePath())
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

End Namespace
