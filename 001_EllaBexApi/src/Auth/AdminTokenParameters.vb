' Carries two Guid values, a BEID and a web services key.
Namespace Auth
Public Class AdminTokenParameters

#Region "Properties"

    Public Property BEID As Guid
    Public Property WebServicesKey As Guid

#End Region

End Class
End Namespace
