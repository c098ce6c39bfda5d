''' <summary>
''' The signed-in user. The sign-in service is not part of this program: a plain stand-in (SignIn) fills the
''' session from the program's settings.
''' </summary>
Public Class ClientSessionInfo

    Public Shared Property OfficeCode As String
    Public Shared Property UserId As String
    Public Shared Property AuthorizationType As String
    Public Shared Property OrganizationCode As String
    Public Shared Property OrganizationName As String

    ''' <summary>
    ''' Stand-in for the sign-in: fills the user's and the office's session from the settings.
    ''' </summary>
    Public Shared Sub SignIn()
        OfficeCode = Setting("OfficeCode", "SEL")
        UserId = Setting("UserId", "")
        AuthorizationType = Setting("AuthorizationType", "")
        OrganizationCode = Setting("OrganizationCode", "")
        OrganizationName = Setting("OrganizationName", "")
        ClientSessionOfficeInfo.OfficeName = Setting("OfficeName", "")
        ClientSessionOfficeInfo.CurrencyCode = Setting("CurrencyCode", "")
        ClientSessionOfficeInfo.CustomsCode = Setting("CustomsCode", "")
        ClientSessionOfficeInfo.CountryCode = Setting("CountryCode", "")
        ClientSessionOfficeInfo.USE_VAT = Setting("USE_VAT", "")
        ClientSessionOfficeInfo.VAT_RATE = Setting("VAT_RATE", "")
    End Sub

End Class

''' <summary>
''' The office of the signed-in user.
''' </summary>
Public Class ClientSessionOfficeInfo

    Public Shared Property OfficeName As String
    Public Shared Property CurrencyCode As String
    Public Shared Property CustomsCode As String
    Public Shared Property CountryCode As String
    Public Shared Property USE_VAT As String
    Public Shared Property VAT_RATE As String

End Class
