Namespace Global.DataAccessLayer

    ''' <summary>
    ''' A recipient of the data layer. FormListEmployee.ShowListRecipient creates one and reads the
    ''' recipients straight from the Recipient table, so no member of it is used.
    ''' </summary>
    Public Class Reci

    End Class

End Namespace
