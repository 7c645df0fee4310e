''' <summary>
''' Plain data holder for environment settings; its two Boolean flags start False, and the other
''' properties stay Nothing or zero until assigned.
''' </summary>
Public Class EnvironmentInformation
	Public Property Version As String
	Public Property AreUrlsOrganizationSpecific As Boolean = False
	Public Property NextUrl As String
	Public Property ClientUrl As String
	Public Property MobileUrl As String
	Public Property AdminUrl As String
	Public Property PortalUrl As String
	Public Property SignalRUrl As String
	Public Property OrganizationUsesSso As Boolean = False
	Public Property TimeZoneName As String
	Public Property StandardTimeZoneOffset As Double
End Class
