' Use: call TestDb.Fresh() at the start of a test; the program (ObjFrm.conn, FormMain) then works on a new, empty data file, whose path it returns.
Imports System.Diagnostics

''' <summary>
''' A fresh W21099s.dat made from W21099s.sql (copied beside the tests by the build). Under
''' "dotnet test" Application.StartupPath is the shared test host's folder, so the file is made in a
''' folder of this test run instead and the program's connection is pointed at it. Read and write
''' the data through the program's own ObjFrm.FillDataDT / ObjFrm.executesql: a test that names
''' OleDbConnection or OleDbCommand meets two of each (System.Data's and the program's stand-in).
''' </summary>
Public Module TestDb

    Private template As String

    Public Function Fresh() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "SolleRex-tests-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(folder)
        If template Is Nothing Then
            template = Path.Combine(folder, "template.dat")
            If File.Exists(template) Then File.Delete(template)
            Dim script As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "W21099s.sql")
            Dim p As New ProcessStartInfo("sqlite3", "-bail """ & template & """ "".read '" & script & "'""")
            p.UseShellExecute = False
            p.RedirectStandardError = True
            Using run As Process = Process.Start(p)
                Dim err As String = run.StandardError.ReadToEnd()
                run.WaitForExit()
                If run.ExitCode <> 0 Then Throw New InvalidOperationException("sqlite3: " & err)
            End Using
        End If
        Dim dat As String = Path.Combine(folder, "W21099s.dat")
        ' a new file, not the old one overwritten: connections the program left open keep the old one
        If File.Exists(dat) Then File.Delete(dat)
        File.Copy(template, dat)

        ObjFrm.stringpath = dat
        ObjFrm.conn = New DataAccessLayer.ConnectDatabase(dat)
        ObjFrm.con = ObjFrm.conn.Connect()
        Dim main As FormMain = SolleRex.My.MyProject.Forms.FormMain
        main.stringpathdatabase = dat
        main.conn = ObjFrm.conn
        Return dat
    End Function

End Module

''' <summary>
''' Answers the program's message boxes while a job runs: a timer on the UI thread, which ticks in
''' the message box's own modal loop, closes each one with the given answer.
''' </summary>
Friend Class MessageBoxAnswer
    Implements IDisposable
    Private ReadOnly timer As New Timer With {.Interval = 100}
    Public ReadOnly Shown As New List(Of String)

    Public Sub New(ByVal answer As DialogResult)
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.GetType().DeclaringType Is GetType(MessageBox) Then
                                           Shown.Add(String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & f.Text)
                                           f.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
