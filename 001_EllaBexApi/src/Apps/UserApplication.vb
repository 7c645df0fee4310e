Namespace Apps
    ''' <summary>
    ''' An organization application listed on a user (User.OrgApplications).
    ''' </summary>
    Public Class UserApplication
    End Class
End Namespace
