' Holds the application's license state as one shared object. InitLicenseInfo asks the SLR license
' reader about a series of license names in a fixed order. It stores an integer code for the first
' name found active, or 0 when none is. Every other property is derived from that code, first
' through LicenseType and then into display texts and feature flags. The same reader is kept for
' the activation and deactivation calls, so InitLicenseInfo has to run before either of them. It
' also hands that reader to the shared SmartLicenseReader instance.
Imports SLR

Public Class SmartLicenseInfo
    ''' <summary>
    ''' Backs Instance; it is created on the first request and reused afterwards.
    ''' </summary>
    Private Shared FInstance As SmartLicenseInfo

    Private FLicenseRockeyNumber As Integer  ' 0= Evaluation
    ''' <summary>
    ''' Raw license code. LicenseType maps 1 to 6 to a license type and maps any other value,
    ''' including 0 and negatives, to evaluation.
    ''' </summary>
    Property LicenseRockeyNumber() As Integer
        Get
            Return FLicenseRockeyNumber
        End Get
        Set(ByVal Value As Integer)
            FLicenseRockeyNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' True for any nonzero code. That includes a code outside 1 to 6, which LicenseType treats as
    ''' evaluation, so for such a code the two can disagree.
    ''' </summary>
    Public ReadOnly Property IsActivated() As Boolean
        Get
            Return LicenseRockeyNumber <> 0
        End Get
    End Property

    ''' <summary>
    ''' Status caption chosen by license type. Any unmatched type, evaluation included, reads as an
    ''' evaluation copy; the kiosk text carries a trailing space.
    ''' </summary>
    Public ReadOnly Property LicenseToDisplayText() As String
        Get
            Select Case Me.LicenseType
                Case SystemLicenseType.TouchNPOS_FNB
                    Return "Licensed(FnB)"
                Case SystemLicenseType.TouchNPOS_Kiosk
                    Return "Licensed(Kiosk) "
                Case SystemLicenseType.TouchNPOS_Retail
                    Return "Licensed(Retail)"
                Case SystemLicenseType.TouchNPOS_Full
                    Return "Licensed(Full)"
                Case SystemLicenseType.TouchNPOS_OneEz_Retail
                    Return "Licensed(Retail)"
                Case SystemLicenseType.TouchNPOS_OneFNB_FNB
                    Return "Licensed(FnB)"
                Case Else
                    Return "Evaluation Copy"
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Only the two One-series types get their own slogan; every other type, evaluation included,
    ''' shares the default one.
    ''' </summary>
    Public ReadOnly Property LicenseSloganDisplayText() As String
        Get
            Select Case Me.LicenseType
                Case SystemLicenseType.TouchNPOS_FNB
                    Return "Think Simple, Think Smart"
                Case SystemLicenseType.TouchNPOS_Kiosk
                    Return "Think Simple, Think Smart"
                Case SystemLicenseType.TouchNPOS_Retail
                    Return "Think Simple, Think Smart"
                Case SystemLicenseType.TouchNPOS_Full
                    Return "Think Simple, Think Smart"
                Case SystemLicenseType.TouchNPOS_OneEz_Retail
                    Return "Be Smart. Use OneEz."
                Case SystemLicenseType.TouchNPOS_OneFNB_FNB
                    Return "Be Smart. Use OneF&&B."
                Case Else
                    Return "Think Simple, Think Smart"
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Kiosk and the two One-series types have their own product names; FnB, retail, full and
    ''' evaluation all show the same default.
    ''' </summary>
    Public ReadOnly Property LicenseProductDisplayText() As String
        Get
            Select Case Me.LicenseType
                Case SystemLicenseType.TouchNPOS_FNB
                    Return "Smart Touch && Pos"
                Case SystemLicenseType.TouchNPOS_Kiosk
                    Return "Smart Kiosk"
                Case SystemLicenseType.TouchNPOS_Retail
                    Return "Smart Touch && Pos"
                Case SystemLicenseType.TouchNPOS_Full
                    Return "Smart Touch && Pos"
                Case SystemLicenseType.TouchNPOS_OneEz_Retail
                    Return "Smart OneEz"
                Case SystemLicenseType.TouchNPOS_OneFNB_FNB
                    Return "Smart OneF&&B"
                Case Else
                    Return "Smart Touch && Pos"
            End Select
        End Get
    End Property


    ''' <summary>
    ''' True only for codes 5 and 6, through LicenseType.
    ''' </summary>
    Public ReadOnly Property LicenseIsOneSeries() As Boolean
        Get
            Return LicenseType = SystemLicenseType.TouchNPOS_OneEz_Retail Or LicenseType = SystemLicenseType.TouchNPOS_OneFNB_FNB
        End Get
    End Property

    ''' <summary>
    ''' Time attendance is off exactly for the One-series licenses and on for every other type,
    ''' evaluation included.
    ''' </summary>
    Public ReadOnly Property LicenseIsTimeAttendanceActive() As Boolean
        Get
            Return Not LicenseIsOneSeries
        End Get
    End Property

    Enum SystemEvaluationLicenseType
        Full_Version = 0
        General_Retail = 1
        OneEZ = 2
        OneFNB = 3
    End Enum


    ''' <summary>
    ''' Each value equals the license code that LicenseType maps to it, with 0 as evaluation.
    ''' </summary>
    Enum SystemLicenseType
        TouchNPOS_FNB = 1
        TouchNPOS_Kiosk = 2
        TouchNPOS_Retail = 3
        TouchNPOS_Full = 4
        TouchNPOS_OneEz_Retail = 5
        TouchNPOS_OneFNB_FNB = 6
        TouchNPOS_Evaluation = 0
    End Enum

    ''' <summary>
    ''' Example: a code of 5 returns TouchNPOS_OneEz_Retail, while a code of 7 falls to Case Else
    ''' and returns evaluation.
    ''' </summary>
    Public ReadOnly Property LicenseType() As SystemLicenseType
        Get
            Select Case LicenseRockeyNumber
                Case 1
                    Return SystemLicenseType.TouchNPOS_FNB
                Case 2
                    Return SystemLicenseType.TouchNPOS_Kiosk
                Case 3
                    Return SystemLicenseType.TouchNPOS_Retail
                Case 4
                    Return SystemLicenseType.TouchNPOS_Full

                Case 5
                    Return SystemLicenseType.TouchNPOS_OneEz_Retail
                Case 6
                    Return SystemLicenseType.TouchNPOS_OneFNB_FNB
                Case Else
                    Return SystemLicenseType.TouchNPOS_Evaluation
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Lazily creates the shared instance on the first call. Every caller then gets the same
    ''' object, so the code set by InitLicenseInfo is visible to all of them.
    ''' </summary>
    Public Shared Function Instance() As SmartLicenseInfo
        If FInstance Is Nothing Then FInstance = New SmartLicenseInfo
        Return FInstance
    End Function

    ''' <summary>
    ''' Set only by InitLicenseInfo. ShowLicenseActivationScreen and DeactivateLicense call through
    ''' it, so they need InitLicenseInfo to have run first.
    ''' </summary>
    Private FSLRLicenseReader As SLR.SmartLicenseReader
    Public Sub InitLicenseInfo()
        FSLRLicenseReader = New SLR.SmartLicenseReader
        With FSLRLicenseReader
            ' Names are tried in this order and the first active one wins, so when several are
            ' active the earlier name decides the code. Each FindLicenseByName call retargets the
            ' same reader before ProductIsActivate is read.
            .FindLicenseByName("DRATAZO-Full")
            If .ProductIsActivate Then
                LicenseRockeyNumber = 1
            Else
                .FindLicenseByName("DRATAZO-Kiosk")
                If .ProductIsActivate Then
                    LicenseRockeyNumber = 2
                Else
                    .FindLicenseByName("DRATAZO-Retail")
                    If .ProductIsActivate Then
                        LicenseRockeyNumber = 3
                    Else
                        .FindLicenseByName("OneEz")
                        If .ProductIsActivate Then
                            LicenseRockeyNumber = 5
                        Else
                            .FindLicenseByName("OneFnb")
                            If .ProductIsActivate Then
                                LicenseRockeyNumber = 6
                            Else
                                ' No name was active, so the code falls back to evaluation.
                                LicenseRockeyNumber = 0
                            End If
                        End If
                    End If
                End If
            End If
        End With
        ' Passes this reader to the shared SmartLicenseReader instance.
        ' SmartUpdaterInfo.getProgramCommand later reads CoverYearVersion from that instance.
        SmartLicenseReader.Instance.RefreshData(FSLRLicenseReader)
    End Sub


    Public Sub ShowLicenseActivationScreen()
        FSLRLicenseReader.AgentRegisterLicense()

    End Sub

    ''' <summary>
    ''' Only the reader is called here and the stored code is left unchanged, so IsActivated keeps
    ''' its value until InitLicenseInfo runs again.
    ''' </summary>
    Public Sub DeactivateLicense()
        FSLRLicenseReader.AgentDeactivateLicense()
    End Sub
End Class
