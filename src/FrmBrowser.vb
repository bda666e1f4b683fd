''' <summary>
''' The window that Favorites.GetFolderPath names as the owner of its SHGetFolderPath call; only its
''' Handle is used.
''' </summary>
Public Class FrmBrowser
    Inherits System.Windows.Forms.Form

End Class
