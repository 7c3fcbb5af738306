' A tray agent that pulls reference data from a download server and pushes sales to an upload
' server, on demand or on a timer. Load restores the saved options, reads the connection string
' from a file and creates the shared connection. Shown hides the form at once, and the tray icon
' or menu brings it back. Each download or upload run first calls GetValue to refresh the local
' cutoff dates and the host and port from sysSetting. It then points clientChannel at that host,
' checks licence and version, and runs steps chosen by the checkboxes. TimerAuto is stopped during
' a run and restarted in Finally.
Imports System.Data.SqlClient
Imports RemObjects.SDK

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Premise Default Value"
    ''' <summary>
    ''' Reads one row mixing scalar subqueries (latest EditDate per local table, plus the stamps in
    ''' SysItemUpdateDate) with the columns of sysSetting. Only row 0 is used. The results go into
    ''' the shared date and connection fields that the download steps compare against.
    ''' </summary>
    Private Sub GetValue()
        Dim adapter As SqlDataAdapter
        Dim dt As DataTable
        Dim sSQL As String
        Try

            sSQL = "select (Select max(EditDate) from AcStkAll) as StockDate, (Select Max(EditDate) from AcCard) as CardDate,"
            sSQL = sSQL & "(Select Max(EditDate) from AcCat) as CategoryDate, (Select Max(EditDate) from AcGroup ) as GroupDate,(Select Max(EditDate) from AcPersonal) as PersonalDate,(Select Max(EditDate) from AcSM) as SMDate,"
            sSQL = sSQL & "(Select POSMenu From SysItemUpdateDate) As MenuDate, (Select POSCatPosition From SysItemUpdateDate) As CatPositionDate, "
            sSQL = sSQL & "(Select POSItemPosition From SysItemUpdateDate) As ItemPositionDate,(Select TerminalMenu From SysItemUpdateDate) As TerminalMenuDate, "
            sSQL = sSQL & "(Select VoucherMaintenance From SysItemUpdateDate) As VoucherMaintenanceDate,"
            sSQL = sSQL & "(Select Max(EditDate) from AcArea) as AreaDate, (Select Max(EditDate) from AcRace ) as RaceDate,(Select Max(EditDate) from AcCardGroup) as CardGroupDate,"
            sSQL = sSQL & "(Select Max(EditDate) from AcIncome) as IncomeDate, (Select Max(EditDate) from AcOccupation ) as OccupationDate, (Select Max(EditDate) from AcBrand) as BrandDate, (Select Max(EditDate) from AcGstTax) as GstTaxDate,"
            sSQL = sSQL & "DownCounter,DownHost,DownPort,UpCounter,UpHost,UpPort, IsUploadModifier from sysSetting"

            ' The adapter opens and closes its own connection from sConnStr, so the shared conn is
            ' not touched here.
            adapter = New SqlDataAdapter(sSQL, sConnStr)
            dt = New DataTable
            adapter.Fill(dt)
            adapter.Dispose()

            ' With no sysSetting row nothing is assigned, so every field keeps whatever the
            ' previous run left.
            If dt.Rows.Count > 0 Then
                ' An empty or NULL maximum means the table has no rows. The cutoff then becomes
                ' fifty years back, so anything the server has counts as newer.
                If dt.Rows(0).Item("StockDate").ToString = "" Then
                    dStockDate = Now.AddYears(-50)
                Else
                    ' The table cutoffs are moved back one day so the next fetch overlaps the last
                    ' day already held. A latest edit at 10:00 gives a cutoff of 10:00 on the
                    ' previous day.
                    dStockDate = CDate(dt.Rows(0).Item("StockDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("CardDate").ToString = "" Then
                    dCardDate = Now.AddYears(-50)
                Else
                    dCardDate = CDate(dt.Rows(0).Item("CardDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("CategoryDate").ToString = "" Then
                    dCategoryDate = Now.AddYears(-50)
                Else
                    dCategoryDate = CDate(dt.Rows(0).Item("CategoryDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("GroupDate").ToString = "" Then
                    dGroupDate = Now.AddYears(-50)
                Else
                    dGroupDate = CDate(dt.Rows(0).Item("GroupDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("PersonalDate").ToString = "" Then
                    dPersonalDate = Now.AddYears(-50)
                Else
                    dPersonalDate = CDate(dt.Rows(0).Item("PersonalDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("SMDate").ToString = "" Then
                    dSMDate = Now.AddYears(-50)
                Else
                    dSMDate = CDate(dt.Rows(0).Item("SMDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("AreaDate").ToString = "" Then
                    dAreaDate = Now.AddYears(-50)
                Else
                    dAreaDate = CDate(dt.Rows(0).Item("AreaDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("RaceDate").ToString = "" Then
                    dRaceDate = Now.AddYears(-50)
                Else
                    dRaceDate = CDate(dt.Rows(0).Item("RaceDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("CardGroupDate").ToString = "" Then
                    dCardGroupDate = Now.AddYears(-50)
                Else
                    dCardGroupDate = CDate(dt.Rows(0).Item("CardGroupDate")).AddDays(-1)
                End If


                If dt.Rows(0).Item("IncomeDate").ToString = "" Then
                    dIncomeDate = Now.AddYears(-50)
                Else
                    dIncomeDate = CDate(dt.Rows(0).Item("IncomeDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("OccupationDate").ToString = "" Then
                    dOccupationDate = Now.AddYears(-50)
                Else
                    dOccupationDate = CDate(dt.Rows(0).Item("OccupationDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("BrandDate").ToString = "" Then
                    dBrandDate = Now.AddYears(-50)
                Else
                    dBrandDate = CDate(dt.Rows(0).Item("BrandDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("GstTaxDate").ToString = "" Then
                    dGstTaxDate = Now.AddYears(-50)
                Else
                    dGstTaxDate = CDate(dt.Rows(0).Item("GstTaxDate")).AddDays(-1)
                End If

                If dt.Rows(0).Item("MenuDate").ToString = "" Then
                    dPosMenu = Now.AddYears(-50)
                Else
                    ' The SysItemUpdateDate stamps are kept exact, not shifted, because
                    ' btnDownload compares them with the server's stamps using a strict less-than.
                    dPosMenu = CDate(dt.Rows(0).Item("MenuDate"))
                End If

                If dt.Rows(0).Item("CatPositionDate").ToString = "" Then
                    dPosCatPosition = Now.AddYears(-50)
                Else
                    dPosCatPosition = CDate(dt.Rows(0).Item("CatPositionDate"))
                End If

                If dt.Rows(0).Item("ItemPositionDate").ToString = "" Then
                    dPosItemPosition = Now.AddYears(-50)
                Else
                    dPosItemPosition = CDate(dt.Rows(0).Item("ItemPositionDate"))
                End If

                If dt.Rows(0).Item("TerminalMenuDate").ToString = "" Then
                    dPosTerminalMenu = Now.AddYears(-50)
                Else
                    dPosTerminalMenu = CDate(dt.Rows(0).Item("TerminalMenuDate"))
                End If

                If dt.Rows(0).Item("VoucherMaintenanceDate").ToString = "" Then
                    dVoucherDate = Now.AddYears(-50)
                Else
                    dVoucherDate = CDate(dt.Rows(0).Item("VoucherMaintenanceDate"))
                End If

                ' Hosts and ports stay strings and are pasted straight into the service URL by the
                ' click handlers.
                sDownCounter = dt.Rows(0).Item("DownCounter").ToString
                sDownHost = dt.Rows(0).Item("DownHost").ToString
                sDownPort = dt.Rows(0).Item("DownPort").ToString
                sUpCounter = dt.Rows(0).Item("UpCounter").ToString
                sUpHost = dt.Rows(0).Item("UpHost").ToString
                sUpPort = dt.Rows(0).Item("UpPort").ToString

                sIsUploadModifier = dt.Rows(0).Item("IsUploadModifier").ToString

                ' The status labels always show the download host, even when the caller is the
                ' upload run.
                lblServerIP.Text = sDownHost
                lblServerPort.Text = sDownPort
                lblServerConn.Text = "OK"
            End If
        Catch ex As Exception
            ' Any failure, such as a connection error or a CDate conversion, is only logged.
            ' Fields assigned before the failure keep their new values and later ones keep their
            ' old values, and the caller carries on with them.
            lstLog.Items.Add("Error Getting Default Value " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Convert String"

    ''' <summary>
    ''' Builds a quoted SQL date literal from its parts with no zero padding and no milliseconds.
    ''' For example, 9:05:07 becomes 9:5:7 inside the quotes.
    ''' </summary>
    Public Function stSqlDateTime(ByVal dDate As Date) As String

        stSqlDateTime = "'" & dDate.Year.ToString & "-" & dDate.Month.ToString & "-" & dDate.Day.ToString & " " & dDate.Hour.ToString & ":" & dDate.Minute.ToString & ":" & dDate.Second.ToString & "'"

    End Function

    ''' <summary>
    ''' Wraps text as a SQL string literal and doubles each embedded single quote, so it's becomes
    ''' 'it''s'. A Nothing argument throws at IndexOf.
    ''' </summary>
    Public Function stQuotedStr(ByVal sStr As String) As String

        If sStr.IndexOf("'") <> -1 Then

            stQuotedStr = "'" & Replace(sStr, "'", "''") & "'"

        Else

            stQuotedStr = "'" & sStr & "'"

        End If

    End Function

#End Region

#Region "Forms Action"

    Private Sub ShowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem.Click
        Me.Visible = True
    End Sub

    Private Sub TerminateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TerminateToolStripMenuItem.Click
        ' Runs the close handler first so the checkbox and interval settings are saved before the
        ' form closes.
        btnClose_Click(Nothing, Nothing)
        Me.Close()
    End Sub
#End Region

#Region "Forms Event"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The doubled ampersand shows as a single ampersand in the label instead of being read as
        ' a mnemonic marker.
        lblmain.Text = "Smart Touch && POS - Auto Agent" & vbNewLine & "Version " & SmartUpdaterInfo.Instance().ProgramVersion & " Build " & SmartUpdaterInfo.Instance().ProgramBuildNo


        nfiAutoAgent.Visible = True

        ' If assigning the stored interval throws, the default of 5 minutes is used instead.
        Try
            txtInterval.Value = My.Settings.Interval
        Catch
            txtInterval.Value = 5
        End Try

        chkAutoStart.Checked = My.Settings.AutoStart
        chkStock.Checked = My.Settings.DownloadStock
        chkCustomer.Checked = My.Settings.DownloadCustomer
        chkMember.Checked = My.Settings.DownloadMember

        sConnStr = GetFileContents("ConnStr.Dat")
        ' The shared connection the jobs' steps open and close, made here so that a step run
        ' before any ExecuteSQLStmt call finds it.
        conn = New SqlConnection(sConnStr)

        chkDownloadAll.Checked = My.Settings.DownloadAll
        chkICenter.Checked = My.Settings.DLFromLANTALIA

        dtpStartDate.Value = Today.Date
        dtpEndDate.Value = Today.Date

        ' The licence info must be initialised before its Rockey number is read on the next line.
        SmartLicenseInfo.Instance().InitLicenseInfo()
        iRockey = SmartLicenseInfo.Instance().LicenseRockeyNumber
    End Sub

    Private Sub nfiAutoAgent_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles nfiAutoAgent.DoubleClick
        Me.Visible = True
    End Sub

    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The form starts hidden, leaving only the tray icon visible.
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Closing only hides the window. The agent keeps running in the tray, and the options are
    ''' written back to the user settings.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Visible = False

        If chkAutoStart.Checked Then
            My.Settings.AutoStart = True
        Else
            My.Settings.AutoStart = False
        End If

        If chkStock.Checked Then
            My.Settings.DownloadStock = True
        Else
            My.Settings.DownloadStock = False
        End If

        If chkCustomer.Checked Then
            My.Settings.DownloadCustomer = True
        Else
            My.Settings.DownloadCustomer = False
        End If

        If chkMember.Checked Then
            My.Settings.DownloadMember = True
        Else
            My.Settings.DownloadMember = False
        End If

        My.Settings.Interval = txtInterval.Value

        If chkDownloadAll.Checked Then
            My.Settings.DownloadAll = True
        Else
            My.Settings.DownloadAll = False
        End If

        If chkICenter.Checked Then
            My.Settings.DLFromLANTALIA = True
        Else
            My.Settings.DLFromLANTALIA = False
        End If

        My.Settings.Save()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = "Time Now: " & Now.ToLongTimeString
    End Sub

    Private Sub chkAutoStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoStart.CheckedChanged
        If chkAutoStart.Checked Then
            TimerAuto.Enabled = True
            ' Minutes are converted to milliseconds, so 5 gives 300000. The label predicts the
            ' first tick from now.
            TimerAuto.Interval = (txtInterval.Value * 60) * 1000
            lblNextRun.Text = "Next Run : " & Now.AddSeconds(txtInterval.Value * 60).ToLongTimeString
        Else
            TimerAuto.Enabled = False
        End If
    End Sub

    Private Sub TimerAuto_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAuto.Tick
        ' The label is refreshed first so it shows the next tick even if this run fails.
        lblNextRun.Text = "Next Run : " & Now.AddSeconds(txtInterval.Value * 60).ToLongTimeString
        ' The checkbox may have been cleared since the timer started. In that case the timer is
        ' switched off instead of running.
        If chkAutoStart.Checked Then
            ' Download then upload run one after the other on the UI thread. An exception escaping
            ' the download skips the upload for this tick.
            btnDownload_Click(sender, e)
            btnUpload_Click(sender, e)
        Else
            TimerAuto.Enabled = False
        End If
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        ' This exit happens before the Try, so the timer is left as it was.
        If CheckOneEz() Then Exit Sub

        Try

            ' The countdown is stopped for the length of the run. The Finally block restarts it
            ' with the current interval, including after the Exit Sub lines below and after an
            ' exception, which is not caught here.
            TimerAuto.Enabled = False
            lstLog.Items.Clear()

            ' Refreshes the cutoff dates and server address before anything else uses them.
            GetValue()

            ' Built from whatever GetValue left. If GetValue failed, this is the address from the
            ' previous run.
            clientChannel.TargetUrl = "Http://" & sDownHost & ":" & sDownPort & "/bin"

            If CheckLicense(sDownHost) = False Then
                Exit Sub
            End If

            If Not IsVersionCompatible() Then
                Exit Sub
            End If

            lblStatus.Text = "Downloading..."

            If chkStock.Checked = True Then
                UpdateStockData()
                If chkICenter.Checked Then
                    UpdateStkMultiBarcode()
                End If
            End If

            If chkCustomer.Checked = True Then
                ' With both customer and member ticked in iCenter mode, the same three steps run
                ' twice.
                If chkICenter.Checked = True Then
                    UploadICenterAcCard()
                    UpdateSmartICenterCardData()
                    UpdateAcCardGroup()
                Else
                    UploadAcCard()
                    UpdateCardData()
                    UpdateAcCardRelateTable()
                End If

            End If

            If chkMember.Checked = True Then
                If chkICenter.Checked = True Then
                    UploadICenterAcCard()
                    UpdateSmartICenterCardData()
                    UpdateAcCardGroup()
                Else
                    UploadAcCard()
                    UpdateCardDataMember()
                    UpdateAcCardRelateTable()
                End If
            End If

            UpdateMiscData()

            UpdateAcGstTaxData()

            If chkICenter.Checked Then
                GetICenterUpdateItemDate()
                ' Both dates are formatted as fixed-width yyyyMMddHHmmss strings, so string order
                ' matches time order to the second. The update runs only when the server stamp is
                ' later.
                If Format(dModifierMenu, "yyyyMMddHHmmss") < Format(dICenterModifierMenu, "yyyyMMddHHmmss") Then
                    UpdateTerminalModifier()
                End If

                If Format(dItemModifier, "yyyyMMddHHmmss") < Format(dICenterItemModifier, "yyyyMMddHHmmss") Then
                    UpdateTerminalModifierItem()
                End If
            End If

            If chkMenu.Checked = True Then
                If chkICenter.Checked = True Then
                    ' A local stamp that was empty in GetValue is fifty years back, so the menu is
                    ' always fetched in that case.
                    If Format(dPosMenu, "yyyyMMddHHmmss") < Format(dICenterPosMenu, "yyyyMMddHHmmss") Then
                        UpdatePOSMenu()
                    End If

                    If Format(dPosCatPosition, "yyyyMMddHHmmss") < Format(dICenterPosCatPosition, "yyyyMMddHHmmss") Then
                        UpdateTerminalCategoryPosition()
                    End If

                    If Format(dPosItemPosition, "yyyyMMddHHmmss") < Format(dICenterPosItemPosition, "yyyyMMddHHmmss") Then
                        UpdateTerminalItemPosition()
                    End If

                    If Format(dPosTerminalMenu, "yyyyMMddHHmmss") < Format(dICenterTerminalMenu, "yyyyMMddHHmmss") Then
                        UpdateTerminalMenu()
                    End If
                Else
                    UpdateFastMenu()
                End If
            End If

            If chkICenter.Checked Then
                UpdateStockPromo()
                UpdatePWPDiscount()
                UpdateMixNMatchDiscount()
                UpdateBuyNFreeNDiscount()
                UpdateCardGroupDiscount()
                UpdateDiscountQty()
                UpdateFreeDiffItem()
                UpdateRangeDiscount()
                ' A direct Date comparison, so unlike the formatted comparisons above, differences
                ' below one second also count.
                If dVoucherDate < dICenterVoucherDate Then
                    UpdateVoucher()
                End If
            Else
                UpdateCardGroupDiscountFromSmartSQL()
            End If

        Finally
            TimerAuto.Enabled = True
            TimerAuto.Interval = (txtInterval.Value * 60) * 1000
            lblStatus.Text = "Idle"
        End Try
    End Sub

    ''' <summary>
    ''' CheckOneEz is inside the Try here, so an early exit still re-enables the timer, unlike in
    ''' btnDownload.
    ''' </summary>
    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Try
            If CheckOneEz() Then Exit Sub

            TimerAuto.Enabled = False
            lblStatus.Text = "Uploading..."

            GetValue()

            ' The upload server is addressed separately from the download server through the same
            ' channel object.
            clientChannel.TargetUrl = "Http://" & sUpHost & ":" & sUpPort & "/bin"

            If CheckLicense(sUpHost) = False Then Exit Sub

            If Not IsVersionCompatible() Then
                Exit Sub
            End If

            If chkICenter.Checked Then
                ' In iCenter mode, server repost requests are handled before CheckUploadSalesError
                ' and the sales uploads.
                UpdateiCenterRequestRepostSales()
                GetUpdateiCenterRequest()
            End If
            CheckUploadSalesError()

            If Not chkICenter.Checked Then
                UploadDeposit()
                UploadVoidDeposit()
            Else
                UpdateiCenterSalesConfirm()
                UploadVoucher()
                UploadAuditTrack()
                UploadAuditTrailMaster()
                UploadAuditTrailDetail()
            End If

            UploadCashSales()
            ' The full tax invoice step runs right before the rows are uploaded, on every run.
            CreateAcCSMFullTaxInvTable()
            UploadAcCSMFullTaxInv()
            UploadIncompleteCashSales()

            UploadAcPersonal()

            UploadMiscData()

            ' Card data is uploaded last, using the same iCenter or non-iCenter choice as the
            ' download side.
            If chkICenter.Checked Then
                UploadICenterAcCard()
            Else
                UploadAcCard()
            End If

        Finally
            ' Runs after every exit path, so the status always returns to Idle and the timer
            ' restarts.
            lblStatus.Text = "Idle"
            TimerAuto.Enabled = True
            TimerAuto.Interval = (txtInterval.Value * 60) * 1000
        End Try
    End Sub
#End Region


End Class
