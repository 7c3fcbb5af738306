Imports SLR

''' <summary>
''' Process-wide snapshot of licence, support-cover and service-provider details. It is filled from
''' an SLR reader by RefreshData. Until the first refresh, strings are Nothing, Booleans False,
''' numbers 0 and dates DateTime.MinValue.
''' </summary>
Public Class SmartLicenseReader
    ''' <summary>
    ''' Holds the one shared object for the process. It stays Nothing until Instance is first
    ''' called, and it is assigned nowhere else, so stored values last for the life of the process.
    ''' </summary>
    Private Shared FInstance As SmartLicenseReader

    Public Shared Function Instance() As SmartLicenseReader
        ' The first call creates the object and every later call returns that same reference, so
        ' values stored by one caller's RefreshData or setters are seen by all other callers.
        If FInstance Is Nothing Then
            FInstance = New SmartLicenseReader
        End If
        Return FInstance
    End Function

    ''' <summary>
    ''' Private, so Instance is the only way to get an object.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Copies values once. Later changes in the SLR reader are not seen until this runs again.
    ''' AcLicenseModuleHID, ProductExpiryDate, ProductIsExpired, SmartBizModuleName,
    ''' ProductCountryName and the ICenter flags are not copied here. They keep whatever their own
    ''' setters last stored, or their defaults.
    ''' </summary>
    Public Sub RefreshData(ByVal LicenseReader As SLR.SmartLicenseReader)
        ' If LicenseReader is Nothing, reading ProductIsActivate throws before any field is
        ' assigned, so the old snapshot stays whole. If a later getter throws instead, the fields
        ' already assigned hold new values and the rest keep the previous refresh's values.
        With LicenseReader
            FProductIsActivate = .ProductIsActivate
            FProductRegisteredToCompanyName = .ProductRegisteredToCompanyName
            FProductRegisteredToCompanyROC = .ProductRegisteredToCompanyROC
            FProductSerialKey = .ProductSerialKey

            ' DateTime is a structure, so each date is copied by value. Later changes to the
            ' reader's dates cannot reach these fields.
            FProductActivationDate = .ProductActivationDate
            FProductLicenseType = .ProductLicenseType
            ' Stored as given with no range check, so a count of 0 or a negative count from the
            ' reader is kept unchanged.
            FProductLicenseUserCount = .ProductLicenseUserCount
            ' The block flag and its from-date are copied as separate values. Nothing here
            ' compares ProductBlockFromDate with the current date, so a flag of True with a future
            ' date is stored as is.
            FProductIsBlock = .ProductIsBlock
            ' VB names are case-insensitive, so this is the FProductBlockFromDate field.
            fProductBlockFromDate = .ProductBlockFromDate
            FProductBlockMessage = .ProductBlockMessage

            ' CoverIsSubscribe is copied like any other value, and the cover dates and counts
            ' below are stored even when it is False.
            FCoverIsSubscribe = .CoverIsSubscribe
            ' The SLR property is named CoverProductSerialKey but lands in CoverSerialKey.
            FCoverSerialKey = .CoverProductSerialKey

            FCoverActivationDate = .CoverActivationDate
            FCoverExpiryDate = .CoverExpiryDate

            ' Stored as a plain number, not recomputed from CoverExpiryDate. It goes stale as days
            ' pass until the next refresh.
            FCoverDaysToExpire = .CoverDaysToExpire
            ' getProgramCommand sends this value to the updater, so it reads 0 if no refresh has
            ' happened yet.
            FCoverYearVersion = .CoverYearVersion

            ' Service-provider strings are assigned with no trimming or null checks, so Nothing or
            ' an empty string from the reader is stored as is.
            FServiceProviderName = .ServiceProviderName
            FServiceProviderContactPerson = .ServiceProviderContactPerson
            FServiceProviderTelephone = .ServiceProviderTelephone
            FServiceProviderFax = .ServiceProviderFax
            FServiceProviderEmail = .ServiceProviderEmail
            FServiceProviderWebSite = .ServiceProviderWebSite

            FEldeNixWebSite = .EldeNixWebSite

            ' These two flags are the only integration flags refreshed here. Setting either one
            ' through its property lasts only until this method runs again.
            FPOS_CCTV_Integration = .POS_CCTV_Integration
            FPOS_INCard_Integration = .POS_INCard_Integration

        End With
    End Sub


    Private FAcLicenseModuleHID As String

    Private FProductIsActivate As Boolean
    Private FProductRegisteredToCompanyName As String

    Private FProductRegisteredToCompanyROC As String

    Private FProductSerialKey As String


    Private FProductActivationDate As DateTime
    Private FProductLicenseType As String

    Private FProductLicenseUserCount As Integer
    Private FProductIsBlock As Boolean

    Private FProductBlockFromDate As DateTime

    Private FProductBlockMessage As String
    ''' <summary>
    ''' FProductExpiryDate and FProductIsExpired are independent fields. Setting one never updates
    ''' the other, and neither is checked against the current date, so a past expiry date can sit
    ''' beside False.
    ''' </summary>
    Private FProductExpiryDate As DateTime
    Private FProductIsExpired As Boolean


    Private FServiceProviderName As String

    Private FServiceProviderContactPerson As String

    Private FServiceProviderTelephone As String

    Private FServiceProviderFax As String

    Private FServiceProviderEmail As String

    Private FServiceProviderWebSite As String

    Private FEldeNixWebSite As String

    ''' <summary>
    ''' Cover fields are all overwritten together by RefreshData.
    ''' </summary>
    Private FCoverIsSubscribe As Boolean
    Private FCoverSerialKey As String
    Private FCoverActivationDate As DateTime
    Private FCoverExpiryDate As DateTime
    ''' <summary>
    ''' The setters keep no link between this field and FCoverExpiryDate. Moving the expiry date 30
    ''' days later through CoverExpiryDate leaves this count at its old value until RefreshData
    ''' copies a new one.
    ''' </summary>
    Private FCoverDaysToExpire As Integer
    Private FCoverYearVersion As Integer

    Private FSmartBizModuleName As String


    ''' <summary>
    ''' None of these are set by RefreshData. Only their setters change them.
    ''' </summary>
    Private FProductCountryName As String
    Private FICenter_Allow_Business_Intelligence As Boolean
    Private FICenter_Allow_Promotion As Boolean
    ''' <summary>
    ''' RefreshData overwrites this field and FPOS_INCard_Integration from the reader.
    ''' FProductCountryName and the two ICenter flags change only through their setters.
    ''' </summary>
    Private FPOS_CCTV_Integration As Boolean
    Private FPOS_INCard_Integration As Boolean

    ''' <summary>
    ''' Only this setter changes the value, so it persists across every RefreshData and reads
    ''' Nothing until it is first assigned.
    ''' </summary>
    Public Property AcLicenseModuleHID() As String
        Get
            Return FAcLicenseModuleHID
        End Get
        Set(ByVal Value As String)
            FAcLicenseModuleHID = Value
        End Set
    End Property

    ''' <summary>
    ''' Like the other refreshed properties, the getter returns the stored copy and the setter
    ''' overrides it in place. Any value set this way is replaced the next time RefreshData runs.
    ''' </summary>
    Public Property ProductIsActivate() As Boolean
        Get
            Return FProductIsActivate
        End Get
        Set(ByVal Value As Boolean)
            FProductIsActivate = Value
        End Set
    End Property

    Public Property ProductRegisteredToCompanyName() As String
        Get
            Return FProductRegisteredToCompanyName
        End Get
        Set(ByVal Value As String)
            FProductRegisteredToCompanyName = Value
        End Set
    End Property

    Public Property ProductRegisteredToCompanyROC() As String
        Get
            Return FProductRegisteredToCompanyROC
        End Get
        Set(ByVal Value As String)
            FProductRegisteredToCompanyROC = Value
        End Set
    End Property

    Public Property ProductSerialKey() As String
        Get
            Return FProductSerialKey
        End Get
        Set(ByVal Value As String)
            FProductSerialKey = Value
        End Set
    End Property

    Public Property ProductActivationDate() As DateTime
        Get
            Return FProductActivationDate
        End Get
        Set(ByVal Value As DateTime)
            FProductActivationDate = Value
        End Set
    End Property

    Public Property ProductLicenseType() As String
        Get
            Return FProductLicenseType
        End Get
        Set(ByVal Value As String)
            FProductLicenseType = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the count copied from the reader, or 0 before the first refresh. Callers cannot tell
    ''' that default 0 apart from a reader that reported zero users.
    ''' </summary>
    Public Property ProductLicenseUserCount() As Integer
        Get
            Return FProductLicenseUserCount
        End Get
        Set(ByVal Value As Integer)
            FProductLicenseUserCount = Value
        End Set
    End Property


    Public Property ProductIsBlock() As Boolean
        Get
            Return FProductIsBlock
        End Get
        Set(ByVal Value As Boolean)
            FProductIsBlock = Value
        End Set
    End Property

    Public Property ProductBlockFromDate() As DateTime
        Get
            Return FProductBlockFromDate
        End Get
        Set(ByVal Value As DateTime)
            FProductBlockFromDate = Value
        End Set
    End Property

    Public Property ProductBlockMessage() As String
        Get
            Return FProductBlockMessage
        End Get
        Set(ByVal Value As String)
            FProductBlockMessage = Value
        End Set
    End Property
    ''' <summary>
    ''' Stays DateTime.MinValue unless something calls this setter, because RefreshData does not
    ''' copy it.
    ''' </summary>
    Public Property ProductExpiryDate() As DateTime
        Get
            Return FProductExpiryDate
        End Get
        Set(ByVal Value As DateTime)
            FProductExpiryDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Reports only what the setter last stored, False by default, whatever ProductExpiryDate
    ''' holds.
    ''' </summary>
    Public Property ProductIsExpired() As Boolean
        Get
            Return FProductIsExpired
        End Get
        Set(ByVal Value As Boolean)
            FProductIsExpired = Value
        End Set
    End Property


    Public Property ServiceProviderName() As String
        Get
            Return FServiceProviderName
        End Get
        Set(ByVal Value As String)
            FServiceProviderName = Value
        End Set
    End Property

    Public Property ServiceProviderContactPerson() As String
        Get
            Return FServiceProviderContactPerson
        End Get
        Set(ByVal Value As String)
            FServiceProviderContactPerson = Value
        End Set
    End Property

    Public Property ServiceProviderTelephone() As String
        Get
            Return FServiceProviderTelephone
        End Get
        Set(ByVal Value As String)
            FServiceProviderTelephone = Value
        End Set
    End Property


    Public Property ServiceProviderFax() As String
        Get
            Return FServiceProviderFax
        End Get
        Set(ByVal Value As String)
            FServiceProviderFax = Value
        End Set
    End Property


    Public Property ServiceProviderEmail() As String
        Get
            Return FServiceProviderEmail
        End Get
        Set(ByVal Value As String)
            FServiceProviderEmail = Value
        End Set
    End Property

    Public Property ServiceProviderWebSite() As String
        Get
            Return FServiceProviderWebSite
        End Get
        Set(ByVal Value As String)
            FServiceProviderWebSite = Value
        End Set
    End Property

    Public Property EldeNixWebSite() As String
        Get
            Return FEldeNixWebSite
        End Get
        Set(ByVal Value As String)
            FEldeNixWebSite = Value
        End Set
    End Property

    '  Cover 

    Public Property CoverIsSubscribe() As Boolean
        Get
            Return FCoverIsSubscribe
        End Get
        Set(ByVal Value As Boolean)
            FCoverIsSubscribe = Value
        End Set
    End Property


    ''' <summary>
    ''' A value written here is replaced on the next refresh by the reader's CoverProductSerialKey.
    ''' </summary>
    Public Property CoverSerialKey() As String
        Get
            Return FCoverSerialKey
        End Get
        Set(ByVal Value As String)
            FCoverSerialKey = Value
        End Set
    End Property


    Public Property CoverActivationDate() As DateTime
        Get
            Return FCoverActivationDate
        End Get
        Set(ByVal Value As DateTime)
            FCoverActivationDate = Value
        End Set
    End Property

    Public Property CoverExpiryDate() As DateTime
        Get
            Return FCoverExpiryDate
        End Get
        Set(ByVal Value As DateTime)
            FCoverExpiryDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this does not change CoverExpiryDate, so the two can disagree until the next refresh
    ''' copies both.
    ''' </summary>
    Public Property CoverDaysToExpire() As Integer
        Get
            Return FCoverDaysToExpire
        End Get
        Set(ByVal Value As Integer)
            FCoverDaysToExpire = Value
        End Set
    End Property

    Public Property CoverYearVersion() As Integer
        Get
            Return FCoverYearVersion
        End Get
        Set(ByVal Value As Integer)
            FCoverYearVersion = Value
        End Set
    End Property

  
    ''' <summary>
    ''' Changed only here. RefreshData leaves it untouched, so it keeps its value across refreshes.
    ''' </summary>
    Public Property SmartBizModuleName() As String
        Get
            Return FSmartBizModuleName
        End Get
        Set(ByVal Value As String)
            FSmartBizModuleName = Value
        End Set
    End Property

    Public Property ProductCountryName() As String
        Get
            Return FProductCountryName
        End Get
        Set(ByVal Value As String)
            FProductCountryName = Value
        End Set
    End Property


    ''' <summary>
    ''' Unlike the POS flags, both ICenter flags keep their set value through any number of
    ''' refreshes and read False until they are set.
    ''' </summary>
    Public Property ICenter_Allow_Business_Intelligence() As Boolean
        Get
            Return FICenter_Allow_Business_Intelligence
        End Get
        Set(ByVal Value As Boolean)
            FICenter_Allow_Business_Intelligence = Value
        End Set
    End Property

    Public Property ICenter_Allow_Promotion() As Boolean
        Get
            Return FICenter_Allow_Promotion
        End Get
        Set(ByVal Value As Boolean)
            FICenter_Allow_Promotion = Value
        End Set
    End Property

    ''' <summary>
    ''' A value set here holds only until the next RefreshData, which copies the reader's
    ''' POS_CCTV_Integration over it.
    ''' </summary>
    Public Property POS_CCTV_Integration() As Boolean
        Get
            Return FPOS_CCTV_Integration
        End Get
        Set(ByVal Value As Boolean)
            FPOS_CCTV_Integration = Value
        End Set
    End Property

    ''' <summary>
    ''' The same rule applies as for POS_CCTV_Integration: the next refresh overwrites this with the
    ''' reader's flag.
    ''' </summary>
    Public Property POS_INCard_Integration() As Boolean
        Get
            Return FPOS_INCard_Integration
        End Get
        Set(ByVal value As Boolean)
            FPOS_INCard_Integration = value

        End Set
    End Property


End Class
