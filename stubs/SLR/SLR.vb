' Stand-in for the SLR licence library, which cannot be had here. It is not the real library:
' no licence is ever found or activated, activation and deactivation refuse, and the cover
' check always says no, so the program runs as its own evaluation copy.
Namespace SLR

    Public Class SmartLicenseReader
        Private FProductIsActivate As Boolean = False

        ''' <summary>Looks a licence up by name; no licence is installed, so none is found.</summary>
        Public Sub FindLicenseByName(ByVal aName As String)
            FProductIsActivate = False
        End Sub

        ''' <summary>Refuses: there is no licence server to register with.</summary>
        Public Sub AgentRegisterLicense()
            Throw New InvalidOperationException("Licence activation is not available.")
        End Sub

        ''' <summary>Refuses: there is no activated licence to give back.</summary>
        Public Sub AgentDeactivateLicense()
            Throw New InvalidOperationException("Licence deactivation is not available.")
        End Sub

        Public ReadOnly Property ProductIsActivate() As Boolean
            Get
                Return FProductIsActivate
            End Get
        End Property

        Public ReadOnly Property ProductRegisteredToCompanyName() As String = ""
        Public ReadOnly Property ProductRegisteredToCompanyROC() As String = ""
        Public ReadOnly Property ProductSerialKey() As String = ""
        Public ReadOnly Property ProductActivationDate() As Date
        Public ReadOnly Property ProductLicenseType() As String = ""
        Public ReadOnly Property ProductLicenseUserCount() As Integer
        Public ReadOnly Property ProductIsBlock() As Boolean
        Public ReadOnly Property ProductBlockFromDate() As Date
        Public ReadOnly Property ProductBlockMessage() As String = ""
        Public ReadOnly Property CoverIsSubscribe() As Boolean
        Public ReadOnly Property CoverProductSerialKey() As String = ""
        Public ReadOnly Property CoverActivationDate() As Date
        Public ReadOnly Property CoverExpiryDate() As Date
        Public ReadOnly Property CoverDaysToExpire() As Integer
        Public ReadOnly Property CoverYearVersion() As Integer
        Public ReadOnly Property ServiceProviderName() As String = ""
        Public ReadOnly Property ServiceProviderContactPerson() As String = ""
        Public ReadOnly Property ServiceProviderTelephone() As String = ""
        Public ReadOnly Property ServiceProviderFax() As String = ""
        Public ReadOnly Property ServiceProviderEmail() As String = ""
        Public ReadOnly Property ServiceProviderWebSite() As String = ""
        Public ReadOnly Property EldeNixWebSite() As String = ""
        Public ReadOnly Property POS_CCTV_Integration() As Boolean
        Public ReadOnly Property POS_INCard_Integration() As Boolean
    End Class

    Public Class SmartLicenseAgent
        ''' <summary>There is no cover server: a cover is never valid.</summary>
        Public Function CheckIsCoverDateValid(ByVal aCoverSerialKey As String) As Boolean
            Return False
        End Function
    End Class

End Namespace
