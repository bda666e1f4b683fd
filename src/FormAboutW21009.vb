Public Class FormAboutW21009
    '~~~> Private constants for the API calls
    Private Const READ_CONTROL = &H20000
    Private Const KEY_QUERY_VALUE = &H1
    Private Const KEY_SET_VALUE = &H2
    Private Const KEY_CREATE_SUB_KEY = &H4
    Private Const KEY_ENUMERATE_SUB_KEYS = &H8
    Private Const KEY_NOTIFY = &H10
    Private Const KEY_CREATE_LINK = &H20
    ''' <summary>
    ''' The flags are distinct bits, so adding them gives the same result as Or: &amp;H3F +
    ''' &amp;H20000 = &amp;H2003F.
    ''' </summary>
    Private Const KEY_ALL_ACCESS = KEY_QUERY_VALUE + KEY_SET_VALUE + KEY_CREATE_SUB_KEY + KEY_ENUMERATE_SUB_KEYS + KEY_NOTIFY + KEY_CREATE_LINK + READ_CONTROL

    Private Const HKEY_LOCAL_MACHINE = &H80000002
    Private Const ERROR_SUCCESS = 0
    Private Const REG_SZ = 1                         '~~> Unicode string
    Private Const REG_DWORD = 4                      '~~> 32-bit number

    Private Const gREGKEYSYSINFOLOC = "SOFTWARE\Microsoft\Shared Tools Location"
    Private Const gREGVALSYSINFOLOC = "MSINFO"
    Private Const gREGKEYSYSINFO = "SOFTWARE\Microsoft\Shared Tools\MSINFO"
    Private Const gREGVALSYSINFO = "PATH"

    '~~> Private declarations of the API calls
    Private Declare Function RegOpenKeyEx Lib "advapi32" Alias _
               "RegOpenKeyExA" (ByVal hKey As IntPtr, ByVal lpSubKey As String, _
               ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As IntPtr) As Integer
    Private Declare Function RegQueryValueEx Lib "advapi32" Alias _
               "RegQueryValueExA" (ByVal hKey As IntPtr, ByVal lpValueName As String, _
               ByVal lpReserved As IntPtr, ByRef lpType As Integer, ByVal lpData As String, _
               ByRef lpcbData As Integer) As Integer
    Private Declare Function RegCloseKey Lib "advapi32" (ByVal hKey As IntPtr) As Integer
    ''' <summary>
    ''' Tries MSINFO\PATH first and runs that value as it is. Otherwise it takes the folder from
    ''' Shared Tools Location and adds MSINFO32.EXE only if that file exists. Every failure ends at
    ''' the same message.
    ''' </summary>
    Public Sub StartSysInfo()

        On Error GoTo SysInfoErr
        Dim SysInfoPath As String = ""

        '~~> This code is to open System Info
        If GetKeyValue(HKEY_LOCAL_MACHINE, gREGKEYSYSINFO, _
          gREGVALSYSINFO, SysInfoPath) Then

        ElseIf GetKeyValue(HKEY_LOCAL_MACHINE, gREGKEYSYSINFOLOC, _
                  gREGVALSYSINFOLOC, SysInfoPath) Then
            ' Dir$ returns an empty string when the file is absent.
            If Not Len(Dir$(SysInfoPath & "\MSINFO32.EXE")) = 0 Then
                SysInfoPath = SysInfoPath & "\MSINFO32.EXE"
            Else : GoTo SysInfoErr
            End If
        Else : GoTo SysInfoErr
        End If

        ' A Shell failure also jumps to SysInfoErr through On Error.
        Call Shell(SysInfoPath, vbNormalFocus)
        Exit Sub

        '~~> In case of any error
SysInfoErr:
        MsgBox("System Information Is Unavailable At This Time", vbOKOnly)
    End Sub
    ''' <summary>
    ''' Returns True and sets KeyVal only for REG_SZ or REG_DWORD data. On any API failure it
    ''' returns False and KeyVal is "".
    ''' </summary>
    Public Function GetKeyValue(KeyRoot As Long, KeyName As String, SubKeyRef As String, ByRef KeyVal As String) As Boolean
        Dim m_lRetVal As Long         '~~> RegOpenKeyEx return value
        Dim m_hKey As IntPtr          '~~> Registry key from RegOpenKeyEx
        Dim m_lBufferSize As Long     '~~> Length of value data
        Dim m_lRegDataType As Long    '~~> Value of Registry data type
        Dim m_sKeyVal As String       '~~> Variable to hold value data
        Dim m_iCharLoc As Integer     '~~> Locate terminating null char
        Dim m_lBufferDumpNum As Long  '~~> Different display types

        '~~> Open the key (KeyName) within KeyRoot
        m_lRetVal = RegOpenKeyEx(New IntPtr(KeyRoot), KeyName, 0, KEY_QUERY_VALUE, m_hKey)

        '~~> Check returns
        If m_lRetVal Then GoTo GetKeyError

        '~~> Fill sKeyVal buffer space
        m_sKeyVal = StrDup(1024, Chr(0))

        '~~> Set buffer length
        m_lBufferSize = 1024

        '~~> Return value type and data
        m_lRetVal = RegQueryValueEx(m_hKey, SubKeyRef, IntPtr.Zero, _
          m_lRegDataType, m_sKeyVal, m_lBufferSize)

        '~~> Check returns
        If m_lRetVal Then GoTo GetKeyError

        '~~> If Zero-byte Data, get out
        If Asc(Mid$(m_sKeyVal, m_lBufferSize, 1)) = 0 Then
            ' The byte count includes the terminator for strings. A 4-character path comes back as
            ' 5, so 4 characters are kept.
            m_sKeyVal = Microsoft.VisualBasic.Left(m_sKeyVal, m_lBufferSize - 1)
        Else : m_sKeyVal = Microsoft.VisualBasic.Left(m_sKeyVal, m_lBufferSize)
        End If

        '~~> Format sKeyVal data based on data type
        Select Case m_lRegDataType
            '~~> String formats
            Case REG_SZ
                KeyVal = m_sKeyVal
                '~~> DWORD format
            Case REG_DWORD
                '~~> Data has to be reversed before being converted from Hex to Dec
                For m_lBufferDumpNum = Len(m_sKeyVal) To 1 Step -1
                    ' DWORD bytes are stored least significant first, so reading them from last to
                    ' first builds the hex digits in the right order.
                    KeyVal = KeyVal & Microsoft.VisualBasic.Right("0" & Hex(Asc(Mid(m_sKeyVal, _
                      m_lBufferDumpNum, 1))), 2)
                Next

                '~~> Convert Hex to Dec
                KeyVal = CStr(Convert.ToUInt32(KeyVal, 16))

        End Select

        '~~> Successfully obtained value from Registry
        GetKeyValue = True

        '~~> Close registry key
        m_lRetVal = RegCloseKey(m_hKey)

        '~~> Function return value (KeyVal)
        Exit Function

GetKeyError:      ' Cleanup after an error has occured.
        KeyVal = ""       ' Set return val to zero-length string
        GetKeyValue = False            '~~> GetKeyValue returns False
        m_lRetVal = RegCloseKey(m_hKey)              '~~> Close Reg Key
    End Function
    Private Sub btclose_Click(sender As System.Object, e As System.EventArgs) Handles btclose.Click
        Me.Close()
    End Sub
    Private Sub SystenInfo_Click(sender As System.Object, e As System.EventArgs) Handles SystenInfo.Click
        Call StartSysInfo()
    End Sub
End Class
