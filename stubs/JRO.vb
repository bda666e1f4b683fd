' Stand-in for the Jet Replication Objects COM library (JRO), which is Windows-only. Only
' JetEngine.CompactDatabase, which the program calls: it writes a compacted copy of the source data
' file (an SQLite file, see stubs/OleDb.vb) to the destination through SQLite's VACUUM INTO.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.JRO

    Public Class JetEngine

        ''' <summary>Both arguments are Jet connection strings; the destination must not exist yet.</summary>
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim source As String = DataSourceOf(SourceConnection)
            Dim destination As String = DataSourceOf(Destconnection)
            If Not File.Exists(source) Then Throw New FileNotFoundException("Could not find file '" & source & "'.", source)
            If File.Exists(destination) Then Throw New IOException("Database '" & destination & "' already exists.")
            Using con As New SqliteConnection("Data Source=" & source & ";Version=3")
                con.Open()
                Using cmd As SqliteCommand = con.CreateCommand()
                    cmd.CommandText = "VACUUM INTO ?"
                    cmd.Parameters.Add(New SqliteParameter With {.Value = destination})
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Shared Function DataSourceOf(ByVal connection As String) As String
            Dim b As New DbConnectionStringBuilder
            b.ConnectionString = connection
            Dim value As Object = Nothing
            If Not b.TryGetValue("Data Source", value) Then Throw New ArgumentException("No Data Source in '" & connection & "'.")
            Return CStr(value).Trim.Replace("\", "/")
        End Function

    End Class

End Namespace
