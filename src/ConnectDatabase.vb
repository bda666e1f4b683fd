Imports System.Data.OleDb

Namespace Global.DataAccessLayer

    ''' <summary>
    ''' The program's way to the data file W21099s.dat. Connect hands out a new, closed connection
    ''' on every call: the callers open and close it themselves and some hold two at once.
    ''' </summary>
    Public Class ConnectDatabase

        Private ReadOnly strConnection As String

        Public Sub New(ByVal path As String)
            strConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path
        End Sub

        Public Function Connect() As OleDbConnection
            Dim con As New OleDbConnection
            con.ConnectionString = strConnection
            Return con
        End Function

    End Class

End Namespace
