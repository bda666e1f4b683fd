' Stand-in for the outside licence library's sheilddefs module (software-protection calls), which
' can't be had. Only SS_LicenseInfo is called (FormTransmitter.vb, FormTransmitter2.2.vb). It
' always refuses: no licence is held and no trial days are left.
Module sheilddefs

    ''' <summary>
    ''' The trial days left, as text; always "0".
    ''' </summary>
    Public Function SS_LicenseInfo() As String
        Return "0"
    End Function

End Module
