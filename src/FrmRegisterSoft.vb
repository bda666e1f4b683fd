''' <summary>
''' Licence status screen. This copy is not registered: lbInfo reads "Trial Version", which the
''' print and e-file gates read (PrintFrm.4.vb, PrintFrm.5.vb, PrintFrm.7.vb, FormTransmitter.vb,
''' FormTransmitter2.2.vb). It takes no registration code.
''' </summary>
Public Class FrmRegisterSoft

    ''' <summary>
    ''' Normal start (FormMain_Load).
    ''' </summary>
    Public Sub startup()
        lbInfo.Text = "Trial Version"
    End Sub

    ''' <summary>
    ''' First start for this Windows user (FormMain_Load); the status is the same.
    ''' </summary>
    Public Sub startup_First()
        Call startup()
    End Sub

End Class
