' Stand-in for Jet's replication objects (the COM class JRO.JetEngine), whose CompactDatabase writes a compacted
' copy of a database into a new file. Here SQLite's VACUUM INTO writes that copy (see OleDbConnection.vb).
Imports System.Data.OleDb
Imports Mono.Data.Sqlite

Namespace Global.JRO

    <Runtime.InteropServices.ProgId("JRO.JetEngine")>
    Public Class JetEngine

        Public Sub CompactDatabase(SourceConnection As String, Destconnection As String)
            Using zdroj As New OleDbConnection(SourceConnection), cil As New OleDbConnection(Destconnection)
                zdroj.Open()
                Using prikaz As SqliteCommand = zdroj.Sqlite.CreateCommand()
                    prikaz.CommandText = "VACUUM INTO @cil"
                    prikaz.Parameters.Add(New SqliteParameter("@cil", cil.DataSource))
                    prikaz.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
