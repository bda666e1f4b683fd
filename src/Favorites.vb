''' <summary>
''' Finds the Favorites folder through the shell API and sets up shared module state for loading it
''' into a tree view. GetFavorites calls GetFolderPath and stores the result in favpath. It then
''' fills the shared FP search parameters (root folder, "*.url" pattern, recursion on) and calls
''' LoadTreeView for the root node. An empty path shows an error and ends the program. LoadTreeView
''' writes only the Tag of the shared Itm node.
''' </summary>
Module Favorites
    '///OpenFav///
    Public Declare Function SHGetFolderPath Lib "shfolder.dll" Alias "SHGetFolderPathA" (ByVal hwndOwner As IntPtr, ByVal nFolder As Integer, ByVal hToken As IntPtr, ByVal dwReserved As Integer, ByVal lpszPath As String) As Integer
    Public Const SHGFP_TYPE_CURRENT = &H0&
    Public Const MAX_LENGTH = 260&
    Public Const S_OK = 0&
    Public Const CSIDL_FAVORITES = &H6&

    Public Declare Function DoOrganizeFavDlg Lib "shdocvw.dll" (ByVal hWnd As Long, ByVal lpszRootFolder As String) As Long

    Public FP As FILE_PARAMS
    Public Itm As TreeNode

    Public favpath As String
    Public sLastFolder As String
    Public sRoot As String
    Public bSubItem As Boolean
    Public nCount As Long
    Public bCancel As Boolean

    Public MaxTab_Index As Integer
    Public CurTab_Index As Integer

    Public Structure FILE_PARAMS
        Dim bRecurse As Boolean
        Dim bList As Boolean
        Dim bFound As Boolean
        Dim sFileRoot As String
        Dim sFileNameExt As String
        Dim sResult As String
        Dim nFileCount As Long
        Dim nFileSize As Double
    End Structure

    '***********************************************************************************************************************************
    '''''getFolderPath
    '''''This function retrieves the folderpath based on the constants passed.
    ''''''
    Public Function GetFolderPath(ByVal CSIDL As Long) As String
        Dim RetVal As Long
        Dim sPath As String
        Dim sTmp As String

        sTmp = ""                           'to sanitize variable
        ' Preallocates a 260-character buffer, because the ANSI call writes the path into the
        ' passed string in place.
        sPath = Space$(MAX_LENGTH)
        RetVal = SHGetFolderPath(FrmBrowser.Handle, CInt(CSIDL), IntPtr.Zero, 0, sPath)

        ' On any non-zero result sTmp stays empty, which GetFavorites treats as a missing folder.
        If RetVal = S_OK Then               'RETRIEVES PATH
            ' Keeps the text before the first null terminator, so "C:\Fav" followed by padding
            ' nulls becomes "C:\Fav".
            sTmp = Left$(sPath, InStr(sPath, vbNullChar) - 1)
        End If

        GetFolderPath = sTmp

    End Function
    Public Sub GetFavorites()

        favpath = GetFolderPath(CSIDL_FAVORITES)

        If Len(favpath) > 0 Then

            FP.sFileRoot = favpath
            FP.sFileNameExt = "*.url"
            FP.bRecurse = True

            LoadTreeView("Internet Favorites", True, True)

        Else

            MsgBox(" Could not locate favorites folder! This program requires Microsoft's Internet Explorer to be installed. Program will shutdown now!", MsgBoxStyle.Critical, "FavMenu Error")
            End
        End If

    End Sub
    Private Sub LoadTreeView(ByVal ItemName As String, ByVal bFolder As Boolean, ByVal bRoot As Boolean, Optional ByVal SubItem As String = "", Optional ByVal sURL As String = "")
        ' Root and folder nodes are tagged with FP.sFileRoot. Other nodes get sURL, except when
        ' SubItem matches the fixed name, in which case Tag is left untouched.
        If bRoot = True Then
            Itm.Tag = (FP.sFileRoot)
        ElseIf bFolder = True Then

            If Len(SubItem) > 0 Then
            Else
            End If
            Itm.Tag = (FP.sFileRoot)
        ElseIf SubItem <> "VF Corporation" Then
            Itm.Tag = sURL 'assign property
        End If


    End Sub

End Module
