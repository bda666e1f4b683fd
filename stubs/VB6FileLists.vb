' Stand-in for the drive, folder and file list boxes of the VB6 compatibility library
' (Microsoft.VisualBasic.Compatibility.VB6 DriveListBox, DirListBox, FileListBox), which can't be
' had. Only the members the forms call are here. They list this machine's drives (the root on
' Linux), its folders and the files that match the pattern.
Imports System.IO

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' A drop-down list of the drives; Drive is the one chosen.
    ''' </summary>
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            If Path.DirectorySeparatorChar = "/"c Then
                Items.Add("/")
            Else
                For Each d As String In Environment.GetLogicalDrives()
                    Items.Add(d.TrimEnd("\"c).ToLower())
                Next
            End If
            Drive = Path.GetPathRoot(Environment.CurrentDirectory)
        End Sub

        Public Property Drive As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Dim root As String = value.TrimEnd("\"c).ToLower()
                If root = "" Then root = "/"
                For i As Integer = 0 To Items.Count - 1
                    If CStr(Items(i)) = root Then SelectedIndex = i
                Next
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The folders from the root down to Path, then the folders inside Path. Double-clicking a
    ''' folder makes it the Path and raises Change.
    ''' </summary>
    Public Class DirListBox
        Inherits ListBox

        Private _path As String = ""
        ' The full path of each line.
        Private ReadOnly _dirs As New List(Of String)

        Public Event Change As EventHandler

        Public Sub New()
            Me.Path = Environment.CurrentDirectory
        End Sub

        Public Property Path As String
            Get
                Return _path
            End Get
            Set(ByVal value As String)
                ' "c:" (a drive) stands for that drive's root.
                If value.EndsWith(":") Then value &= "\"
                Dim full As String = System.IO.Path.GetFullPath(value)
                If full.Length > System.IO.Path.GetPathRoot(full).Length Then full = full.TrimEnd(System.IO.Path.DirectorySeparatorChar)
                If Not Directory.Exists(full) Then Throw New DirectoryNotFoundException("Path not found: " & value)
                If full = _path Then Return
                _path = full
                Fill()
                RaiseEvent Change(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Fill()
            BeginUpdate()
            Items.Clear()
            _dirs.Clear()
            Dim chain As New List(Of String)
            Dim d As DirectoryInfo = New DirectoryInfo(_path)
            While d IsNot Nothing
                chain.Insert(0, d.FullName)
                d = d.Parent
            End While
            For i As Integer = 0 To chain.Count - 1
                AddLine(chain(i), i)
            Next
            Dim current As Integer = chain.Count - 1
            Try
                Dim subs As New List(Of DirectoryInfo)
                For Each s As DirectoryInfo In New DirectoryInfo(_path).GetDirectories()
                    If (s.Attributes And (FileAttributes.Hidden Or FileAttributes.System)) = 0 Then subs.Add(s)
                Next
                subs.Sort(Function(a, b) String.Compare(a.Name, b.Name, StringComparison.OrdinalIgnoreCase))
                For Each s As DirectoryInfo In subs
                    AddLine(s.FullName, chain.Count)
                Next
            Catch ex As UnauthorizedAccessException
            End Try
            EndUpdate()
            SelectedIndex = current
        End Sub

        Private Sub AddLine(ByVal full As String, ByVal depth As Integer)
            Dim name As String = System.IO.Path.GetFileName(full)
            If name = "" Then name = full
            _dirs.Add(full)
            Items.Add(New String(" "c, 2 * depth) & name)
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            If SelectedIndex >= 0 Then Path = _dirs(SelectedIndex)
            MyBase.OnDoubleClick(e)
        End Sub
    End Class

    ''' <summary>
    ''' The files in Path that match Pattern (patterns split by ";"); FileName is the one chosen.
    ''' </summary>
    Public Class FileListBox
        Inherits ListBox

        Private _path As String = Environment.CurrentDirectory
        Private _pattern As String = "*.*"

        Public Sub New()
            Fill()
        End Sub

        Public Property Path As String
            Get
                Return _path
            End Get
            Set(ByVal value As String)
                _path = value
                Fill()
            End Set
        End Property

        Public Property Pattern As String
            Get
                Return _pattern
            End Get
            Set(ByVal value As String)
                _pattern = value
                Fill()
            End Set
        End Property

        Public Property FileName As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                SelectedIndex = Items.IndexOf(value)
            End Set
        End Property

        Private Sub Fill()
            BeginUpdate()
            Items.Clear()
            Try
                Dim names As New List(Of String)
                For Each f As FileInfo In New DirectoryInfo(_path).GetFiles()
                    If (f.Attributes And (FileAttributes.Hidden Or FileAttributes.System)) <> 0 Then Continue For
                    For Each p As String In _pattern.Split(";"c)
                        ' Names match as on Windows: letter case does not count, "*.*" is any name.
                        p = p.Trim().ToLower()
                        If p = "*.*" Then p = "*"
                        If p <> "" AndAlso f.Name.ToLower() Like p Then
                            names.Add(f.Name)
                            Exit For
                        End If
                    Next
                Next
                names.Sort(StringComparer.OrdinalIgnoreCase)
                Items.AddRange(names.ToArray())
            Catch ex As IOException
            Catch ex As UnauthorizedAccessException
            End Try
            EndUpdate()
        End Sub
    End Class

End Namespace
