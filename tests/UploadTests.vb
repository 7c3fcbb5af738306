''' <summary>
''' Upload (btnUpload) in normal and iCenter mode, the full-tax-invoice and incomplete-sale steps, and
''' the auto-run (TimerAuto): rows written to the local database reach the head-office stand-in's
''' tables and are marked synced locally.
''' </summary>
Public Class UploadTests
    ''' <summary>
    ''' One fixed timestamp for every document date and time, so assertions can compare exact
    ''' values, for example EditDate as Day plus one hour.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2024, 5, 2, 10, 30, 0)

    Private Shared Sub Sale(ByVal s As Site, ByVal docNo As String, ByVal status As String, ByVal terminal As String, _
                            Optional ByVal isSync As String = "N", Optional ByVal fullTaxInv As String = "N")
        Site.Execute(s.Pos, "Insert Into AcCSM (DocumentNo, CardID, DocumentDate, DocumentTime, Counter, Terminal, Cashier, " & _
                     "ShipAddress3, Amount, NetAmount, Cash, Card, Other, Discount, Tax, Tax1, Deposit, fGSTAmt, fGSTRate, fGSTAmtDep, Status, " & _
                     "ReceiptNo, CreateDate, EditDate, IsSync, IsGSTFullTaxInv) " & _
                     "Values (@p0, 'CASH', @p1, @p1, '01', @p2, 'C01', 'Block C', 30, 30, 30, 0, 0, 0, 0, 0, 0, 0, 0, 0, @p3, " & _
                     "@p0, @p1, @p4, @p5, @p6)", docNo, Day, terminal, status, Day.AddHours(1), isSync, fullTaxInv)
    End Sub

    ''' <summary>
    ''' Inserts one AcCSD line with quantity 2 and cost 1; the barcode is also the StockID, and the
    ''' price is also ItemAmount and ItemTotal.
    ''' </summary>
    Private Shared Sub Line(ByVal s As Site, ByVal docNo As String, ByVal itemNo As Integer, ByVal barcode As String, ByVal price As Decimal)
        Site.Execute(s.Pos, "Insert Into AcCSD (DocumentNo, ItemNo, StockID, Qty, Cost, Price, Discount, CreateDate, EditDate, " & _
                     "BarCode, UOM, UomQty, ItemAmount, ItemTotal, fGSTAmt, GSTPrice, GSTComAmt) " & _
                     "Values (@p0, @p1, @p2, 2, 1, @p3, 0, @p4, @p4, @p2, 'PCS', 1, @p3, @p3, 0, 0, 0)", docNo, itemNo, barcode, price, Day)
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row as text, or Nothing when no row matches, so a
    ''' missing row fails the assertion instead of throwing; a NULL column reads as an empty string.
    ''' </summary>
    Private Shared Function Value(ByVal connection As String, ByVal sql As String, ByVal ParamArray values As Object()) As String
        Dim t As DataTable = Site.Query(connection, sql, values)
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0)(0).ToString)
    End Function

    ''' <summary>
    ''' Counts returned rows rather than running COUNT, so callers pass Select * queries.
    ''' </summary>
    Private Shared Function Count(ByVal connection As String, ByVal sql As String, ByVal ParamArray values As Object()) As Integer
        Return Site.Query(connection, sql, values).Rows.Count
    End Function

    ''' <summary>
    ''' Each call restarts the program, so every upload runs in a new frmMain that has read the
    ''' current settings.
    ''' </summary>
    Private Shared Function Upload(ByVal s As Site, ByVal iCenter As Boolean) As String
        Dim log As String = Nothing
        Dim form As ZenroTro.frmMain = s.StartProgram()
        Ui.Run(Sub()
                   form.chkICenter.Checked = iCenter
                   ' The log is cleared before the click, so the returned text holds only this
                   ' upload's lines.
                   form.lstLog.Items.Clear()
                   Ui.Click(form.btnUpload)
                   log = String.Join(Environment.NewLine, form.lstLog.Items.Cast(Of Object).Select(Function(o) o.ToString))
                   ' The click runs the whole upload synchronously on the UI thread; a status back
                   ' at Idle shows it finished within the click.
                   Assert.Equal("Idle", form.lblStatus.Text)
               End Sub)
        Return log
    End Function

    <Fact>
    Public Sub NormalUploadSendsSalesDepositsCashAndNewRecordsAndMarksThemSynced()
        Using s As New Site()
            Sale(s, "CS001", "C", "T1")
            Line(s, "CS001", 1, "B100", 10D)
            Line(s, "CS001", 2, "B200", 20D)
            ' The server refuses a sale whose receipt number it already holds.
            Sale(s, "CS002", "C", "T1")
            Line(s, "CS002", 1, "B100", 10D)
            ' With the unique index and a row already holding receipt number CS002, the server
            ' rejects CS002's header, because Sale made CS002 its own receipt number.
            Site.Execute(s.Hq, "Create Unique Index UxReceipt On AcCSMPosUpload (ReceiptNo)")
            Site.Execute(s.Hq, "Insert Into AcCSMPosUpload (DocumentNo, ReceiptNo) Values ('CS000', 'CS002')")
            ' A held order with a deposit, and a voided deposit.
            Sale(s, "HS001", "H", "T1")
            Line(s, "HS001", 1, "B300", 40D)
            ' DP001 is the deposit for held sale HS001; DP002 is void and matched by VD001 in
            ' AcCSMVoidDeposit.
            Site.Execute(s.Pos, "Insert Into AcDeposit (DocumentNo, DocumentDate, Counter, MatchDocument, DocumentTime, Terminal, Cashier, " & _
                         "CardID, Amount, IsSync, IsVoid, TrxDate, Cash, Card, Other, CollectDate) Values " & _
                         "('DP001', @p0, '01', 'HS001', @p0, 'T1', 'C01', 'CASH', 10, 'N', 'N', @p0, 10, 0, 0, @p0), " & _
                         "('DP002', @p0, '01', 'VD001', @p0, 'T1', 'C01', 'CASH', 5, 'N', 'Y', @p0, 5, 0, 0, @p0)", Day)
            Site.Execute(s.Pos, "Insert Into AcCSMVoidDeposit (DocumentNo, MatchDocument, TrxDate, Remark, IsSync, Amount, Discount, Tax, " & _
                         "Tax1, Terminal, Counter, fGSTAmt, fGSTRate) Values ('VD001', 'DP002', @p0, 'cancelled', 'N', 5, 0, 0, 0, 'T1', '01', 0, 0)", Day)
            Site.Execute(s.Pos, "Insert Into AcCshInOut (DocumentNo, DocumentDate, DocumentTime, CashierId, Amount, CshInOut, Terminal, Counter, IsSync) " & _
                         "Values ('CI001', @p0, @p0, 'C01', 50, 'IN', 'T1', '01', 'N')", Day)
            Site.Execute(s.Pos, "Insert Into AcCshCnt (DocumentNo, DocumentTime, CashierId, Terminal, DocumentDate, CashIn, CashOut, TotalSales, " & _
                         "CentBalance, CountTotal, StartDateTime, EndDateTime, Counter, Type, IsClosed, IsVoid, IsSync) " & _
                         "Values ('CC001', @p0, 'C01', 'T1', @p0, 50, 0, 30, 0, 80, @p0, @p0, '01', 'X', 'Y', 'N', 'N')", Day)
            ' AcSM is marked by IsNew rather than IsSync; the assertion below expects the upload
            ' to reset it to N.
            Site.Execute(s.Pos, "Insert Into AcSM (Code, Name, CreateDate, EditDate, IsNew, Active) Values ('SM9', 'New Seller', @p0, @p0, 'Y', 'Y')", Day)
            Site.Execute(s.Pos, "Insert Into AcCard (Code, Name, IsNew, IsSync) Values ('C900', 'New Card', 'Y', 'N')")

            Dim log As String = Upload(s, False)

            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCSM Where DocumentNo = 'CS001'"))
            Assert.Equal(2, Count(s.Hq, "Select * From AcCSDPosUpload Where DocumentNo = 'CS001'"))
            ' Qty 2 comes from Line, so the HQ line keeps the local quantity.
            Assert.Equal("2", Value(s.Hq, "Select Cast(Qty As int) From AcCSDPosUpload Where DocumentNo = 'CS001' And ItemNo = 1"))
            Dim header As DataRow = Site.Query(s.Hq, "Select ShipAddress3, EditDate, Amount From AcCSMPosUpload Where DocumentNo = 'CS001'").Rows(0)
            Assert.Equal("Block C", header("ShipAddress3").ToString)
            ' EditDate is Day plus one hour as Sale wrote it, so the header is copied with its own
            ' edit date.
            Assert.Equal(Day.AddHours(1), CDate(header("EditDate")))
            Assert.Equal(30D, CDec(header("Amount")))

            ' The rejected sale stays unsynced, its error is logged, and none of its lines reach
            ' the server.
            Assert.Equal("N", Value(s.Pos, "Select IsSync From AcCSM Where DocumentNo = 'CS002'"))
            Assert.Contains("Upload Error on CashSales No = 'CS002'", log)
            Assert.Equal(0, Count(s.Hq, "Select * From AcCSDPosUpload Where DocumentNo = 'CS002'"))

            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcDeposit Where DocumentNo = 'DP001'"))
            ' The held sale goes to the temporary upload tables with DP001 as its matching deposit
            ' and IsDeposit set, and its one line carries Operator 'M'.
            Assert.Equal(1, Count(s.Hq, "Select * From AcCSTempMUpload Where DocumentNo = 'HS001' And MatchDocument = 'DP001' And IsDeposit = 'Y'"))
            Assert.Equal(1, Count(s.Hq, "Select * From AcCSTempDUpload Where DocumentNo = 'HS001'"))
            Assert.Equal("M", Value(s.Hq, "Select Operator From AcCSTempDUpload Where DocumentNo = 'HS001'"))
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCSMVoidDeposit Where DocumentNo = 'VD001'"))
            ' The voided deposit reaches the server as an AcCSTempMUpload row flagged IsVoid.
            Assert.Equal("Y", Value(s.Hq, "Select IsVoid From AcCSTempMUpload Where DocumentNo = 'VD001'"))

            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCshInOut Where DocumentNo = 'CI001'"))
            Assert.Equal("50", Value(s.Hq, "Select Cast(Amount As int) From AcCshInOut Where DocumentNo = 'CI001'"))
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCshCnt Where DocumentNo = 'CC001'"))
            Assert.Equal(1, Count(s.Hq, "Select * From AcCshCnt Where DocumentNo = 'CC001'"))
            Assert.Equal("N", Value(s.Pos, "Select IsNew From AcSM Where Code = 'SM9'"))
            Assert.Equal("New Seller", Value(s.Hq, "Select Name From AcSM Where Code = 'SM9'"))
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCard Where Code = 'C900'"))
            Assert.Equal("New Card", Value(s.Hq, "Select Name From AcCard Where Code = 'C900'"))
        End Using
    End Sub

    <Fact>
    Public Sub ICenterUploadConfirmsSalesSendsVouchersAndAuditTrailAndRepostsRequestedSales()
        Using s As New Site()
            Sale(s, "CS010", "C", "T1")
            Line(s, "CS010", 1, "B100", 30D)
            ' Already sent, but head office asks terminal T2 to send that day again.
            Sale(s, "RS001", "C", "T2", "Y")
            ' RS001 is already synced, but the repost request covers T2 from the day before Day to
            ' the day after, which includes RS001's date.
            Site.Execute(s.Hq, "Insert Into TCSalesConfirmRequestRepost (Counter, Terminal, DateFrom, DateTo) Values ('01', 'T2', @p0, @p1)", Day.AddDays(-1), Day.AddDays(1))
            Site.Execute(s.Hq, "Insert Into AcConfirmSalesRequestReSync (Counter, Terminal) Values ('01', 'T2')")
            ' An open confirmation: T2 already has a terminal row, T1 has none.
            Site.Execute(s.Hq, "Insert Into TCSalesConfirm (DocumentNo, Counter, DateFrom, DateTo, Active, DrataZoSalesCheck, IsSyncBackend) " & _
                         "Values ('SC1', '01', @p0, @p1, 'Y', 'N', 'N')", Day.AddDays(-1), Day.AddDays(1))
            Site.Execute(s.Hq, "Insert Into TCSalesConfirmTerminal (DocumentNo, Counter, Terminal) Values ('SC1', '01', 'T2')")
            Site.Execute(s.Hq, "Insert Into AcConfirmSalesTerminal (DocumentNo, Counter, Terminal, DrataZoTotalSales, DrataZoSalesCheck) Values ('SC1', '01', 'T2', 0, 'N')")
            Site.Execute(s.Pos, "Insert Into AcVoucherTrx (Terminal, ReceiptNo, ReceiptDocDate, VoucherNo, DocumentNo, CreateDate, IsSync) " & _
                         "Values ('T1', 'CS010', @p0, 'V-77', 'CS010', @p0, 'N')", Day)
            Site.Execute(s.Pos, "Insert Into AcAuditTrack (Terminal, DocumentDate, DocumentNo, ItemNo, Barcode, ModifyType, EditBy, EditDate, IsSync) " & _
                         "Values ('T1', @p0, 'CS010', 1, 'B100', 'PRICE', 'S01', @p0, 'N'), ('T1', @p0, 'CS011', 1, 'B100', 'QTY', 'S01', NULL, 'N')", Day)
            Site.Execute(s.Pos, "Insert Into AcAuditTrailM (DocumentType, DocumentNo, DocumentDate, DocumentTime, Terminal, AuditDate, UserCode, IsSync) " & _
                         "Values ('CS', 'AT1', @p0, @p0, 'T1', @p0, 'S01', 'N')", Day)
            ' The server already holds line 1 of AT0, so sending it again fails.
            Site.Execute(s.Hq, "Create Unique Index UxAuditLine On AcAuditTrailD (DocumentNo, ItemNo)")
            Site.Execute(s.Hq, "Insert Into AcAuditTrailD (DocumentNo, ItemNo) Values ('AT0', 1)")
            Site.Execute(s.Pos, "Insert Into AcAuditTrailD (DocumentNo, ItemNo, StockID, Qty, Barcode, DeleteType, CreateDate, UserCode, IsSync) " & _
                         "Values ('AT0', 1, 'STK1', 1, 'B100', 'VOID', @p0, 'S01', 'N'), ('AT1', 1, 'STK1', 2, 'B100', 'VOID', @p0, 'S01', 'N')", Day)

            Upload(s, True)

            ' The resync request rows are consumed, and RS001 is sent again with ReSync set.
            Assert.Equal(0, Count(s.Hq, "Select * From AcConfirmSalesRequestReSync"))
            Assert.Equal("Y", Value(s.Hq, "Select ReSync From AcCSMPosUpload Where DocumentNo = 'RS001'"))
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCSM Where DocumentNo = 'RS001'"))
            Assert.Equal(1, Count(s.Hq, "Select * From AcCSMPosUpload Where DocumentNo = 'CS010'"))
            ' T1 had no terminal row for SC1, so one is written to the ICenter table with T1's
            ' total of 30, CS010's amount.
            Assert.Equal("30", Value(s.Hq, "Select Cast(DrataZoTotalSales As int) From [ICenter-AcConfirmSalesTerminal] Where DocumentNo = 'SC1' And Terminal = 'T1'"))
            ' T2's existing row is updated to RS001's 30, with DrataZoSalesCheck set.
            Assert.Equal("Y", Value(s.Hq, "Select DrataZoSalesCheck From AcConfirmSalesTerminal Where DocumentNo = 'SC1' And Terminal = 'T2' And DrataZoTotalSales = 30"))
            ' The local voucher row was inserted without a counter; the server copy carries
            ' Counter '01'.
            Assert.Equal("CS010", Value(s.Hq, "Select ReceiptNo From AcVoucherTrx Where VoucherNo = 'V-77' And Counter = '01'"))
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcVoucherTrx Where VoucherNo = 'V-77'"))
            Assert.Equal("PRICE", Value(s.Hq, "Select ModifyType From AcAuditTrack Where DocumentNo = 'CS010' And ItemNo = 1"))
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcAuditTrack Where DocumentNo = 'CS010'"))
            ' CS011's audit track row has a NULL EditDate and is still marked synced.
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcAuditTrack Where DocumentNo = 'CS011'"))
            Assert.Equal("S01", Value(s.Hq, "Select UserCode From AcAuditTrailM Where DocumentNo = 'AT1'"))
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcAuditTrailM Where DocumentNo = 'AT1'"))
            Assert.Equal("VOID", Value(s.Hq, "Select DeleteType From AcAuditTrailD Where DocumentNo = 'AT1' And ItemNo = 1"))
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcAuditTrailD Where DocumentNo = 'AT1'"))
            ' AT0's line fails on the server's unique index and stays unsynced, while AT1's line
            ' in the same run goes through.
            Assert.Equal("N", Value(s.Pos, "Select IsSync From AcAuditTrailD Where DocumentNo = 'AT0'"))
        End Using
    End Sub

    <Fact>
    Public Sub FullTaxInvoicesAndIncompleteSalesGoUpOnceAndStaySynced()
        Using s As New Site()
            Sale(s, "FT001", "C", "T1", fullTaxInv:="Y")
            Line(s, "FT001", 1, "B100", 30D)
            Sale(s, "FT002", "C", "T1")
            Sale(s, "HS010", "H", "T1")
            Line(s, "HS010", 1, "B100", 10D)
            Line(s, "HS010", 2, "B200", 20D)

            ' The first upload creates the table the front end writes the buyer's details into.
            Upload(s, False)
            ' The first upload leaves the new table empty, so rows inserted next are seen only by
            ' the second upload.
            Assert.Equal(0, Count(s.Pos, "Select * From AcCSMFullTaxInv"))
            Site.Execute(s.Pos, "Insert Into AcCSMFullTaxInv (DocumentNo, Name, Address1, GSTRegNo, IsSync) Values " & _
                         "('FT001', 'Buyer Sdn Bhd', 'Jalan 1', 'GST-123', 'N'), ('FT002', 'Not Full Tax', 'Jalan 2', 'GST-9', 'N')")
            ' On the second upload FT001, flagged as a full tax invoice, sends its buyer row;
            ' FT002's header flag is N, so its row stays local and unsynced.
            Upload(s, False)

            Assert.Equal("GST-123", Value(s.Hq, "Select GSTRegNo From AcCSMFullTaxInv Where DocumentNo = 'FT001' And Name = 'Buyer Sdn Bhd'"))
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCSMFullTaxInv Where DocumentNo = 'FT001'"))
            Assert.Equal(0, Count(s.Hq, "Select * From AcCSMFullTaxInv Where DocumentNo = 'FT002'"))
            Assert.Equal("N", Value(s.Pos, "Select IsSync From AcCSMFullTaxInv Where DocumentNo = 'FT002'"))

            ' HS010 is sent by the first upload; after the second upload the server still holds
            ' exactly one header, worth Sale's 30, and two lines.
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCSM Where DocumentNo = 'HS010'"))
            Assert.Equal(1, Count(s.Hq, "Select * From AcCSTempMUpload Where DocumentNo = 'HS010' And Amount = 30"))
            Assert.Equal(2, Count(s.Hq, "Select * From AcCSTempDUpload Where DocumentNo = 'HS010'"))
            ' Held sales go only to the temporary upload tables, never to AcCSMPosUpload.
            Assert.Equal(0, Count(s.Hq, "Select * From AcCSMPosUpload Where DocumentNo = 'HS010'"))
        End Using
    End Sub

    <Fact>
    Public Sub IncompleteSaleTheServerRefusesStaysUnsyncedAndLeavesNoLines()
        Using s As New Site()
            Sale(s, "HS020", "H", "T1")
            Line(s, "HS020", 1, "B100", 10D)
            ' The unique index and an existing HS020 row make the server refuse HS020's header.
            Site.Execute(s.Hq, "Create Unique Index UxHeld On AcCSTempMUpload (DocumentNo)")
            Site.Execute(s.Hq, "Insert Into AcCSTempMUpload (DocumentNo, Remark) Values ('HS020', 'earlier')")

            Dim log As String = Upload(s, False)

            ' This message quotes no quotes around the number, unlike the cash-sale error.
            Assert.Contains("Upload Error on Incomplete CashSales No = HS020", log)
            Assert.Equal("N", Value(s.Pos, "Select IsSync From AcCSM Where DocumentNo = 'HS020'"))
            Assert.Equal(0, Count(s.Hq, "Select * From AcCSTempDUpload Where DocumentNo = 'HS020'"))
        End Using
    End Sub

    <Fact>
    Public Sub AnOlderDatabaseGetsTheMissingSaleColumnsAndItsSalesGoUp()
        Using s As New Site()
            Site.Execute(s.Pos, "Alter Table AcCSM Drop Column IsGSTFullTaxInv")
            ' A held sale on its own first: its lines need the added AcCSD columns as well.
            For Each sale As String() In {New String() {"OLD00", "H"}, New String() {"OLD01", "C"}}
                ' The second pass drops IsTradeIn again, which succeeds only if the first pass's
                ' upload added the column back.
                Site.Execute(s.Pos, "Alter Table AcCSD Drop Column IsTradeIn")
                ' Only a few columns are filled, as an older database would hold; the held sale
                ' OLD00 runs first, on its own.
                Site.Execute(s.Pos, "Insert Into AcCSM (DocumentNo, DocumentDate, Counter, Terminal, Amount, Deposit, Status, IsSync) " & _
                             "Values (@p1, @p0, '01', 'T1', 12, 0, @p2, 'N')", Day, sale(0), sale(1))
                Site.Execute(s.Pos, "Insert Into AcCSD (DocumentNo, ItemNo, StockID, Qty, Price, BarCode, UOM, UomQty) Values (@p0, 1, 'STK1', 1, 12, 'B100', 'PCS', 1)", sale(0))

                Upload(s, False)

                Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCSM Where DocumentNo = @p0", sale(0)))
            Next
            ' The added columns reach the server as N for a sale written before they existed.
            Assert.Equal("N", Value(s.Hq, "Select IsGSTFullTaxInv From AcCSMPosUpload Where DocumentNo = 'OLD01'"))
            Assert.Equal("N", Value(s.Hq, "Select IsTradeIn From AcCSDPosUpload Where DocumentNo = 'OLD01'"))
            Dim columns As DataTable = Site.Query(s.Pos, "Select Top 0 * From AcCSM")
            Upload(s, False)
            ' A further upload leaves AcCSM's column count unchanged, so columns already present
            ' are not added again.
            Assert.Equal(columns.Columns.Count, Site.Query(s.Pos, "Select Top 0 * From AcCSM").Columns.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AutoRunStartsWithTheSavedSettingsAndEachTickDownloadsThenUploads()
        Using s As New Site()
            Dim form As ZenroTro.frmMain = s.StartProgram()
            ' The first session saves auto-start and a 2.5-minute interval when btnClose is
            ' clicked; the next start has to read them back.
            Ui.Run(Sub()
                       form.chkICenter.Checked = False
                       form.txtInterval.Value = 2.5D
                       form.chkAutoStart.Checked = True
                       Ui.Click(form.btnClose)
                   End Sub)
            ' AR001 is written after the first session closes, so only the tick in the second
            ' session can send it.
            Sale(s, "AR001", "C", "T1")
            Line(s, "AR001", 1, "B100", 30D)

            form = s.StartProgram()
            Ui.Run(Sub()
                       Try
                           Dim timer As Timer = form.TimerAuto
                           Assert.True(timer.Enabled)
                           ' 2.5 minutes times 60000 ms gives 150000.
                           Assert.Equal(150000, timer.Interval)
                           form.lstLog.Items.Add("before the tick")
                           ' Calling OnTick through reflection raises Tick synchronously on the UI
                           ' thread without waiting for the interval.
                           timer.GetType().GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(timer, New Object() {EventArgs.Empty})
                           Dim log As List(Of String) = form.lstLog.Items.Cast(Of Object).Select(Function(o) o.ToString).ToList
                           ' The marker line is gone, so the tick clears the log before logging.
                           Assert.DoesNotContain("before the tick", log)
                           Dim download As Integer = log.FindIndex(Function(l) l.StartsWith("Download Cashier/Supervisor Record"))
                           Dim upload As Integer = log.FindIndex(Function(l) l.StartsWith("Update (E)Cash Sales"))
                           ' The range needs both entries present, with the download logged before
                           ' the upload.
                           Assert.InRange(download, 0, upload - 1)
                           Assert.StartsWith("Next Run : ", form.lblNextRun.Text)
                           Assert.True(timer.Enabled)

                           form.chkAutoStart.Checked = False
                           Assert.False(timer.Enabled)
                       Finally
                           ' Auto-start is turned off before closing, so the settings saved by
                           ' btnClose start later sessions without it.
                           form.chkAutoStart.Checked = False
                           Ui.Click(form.btnClose)
                       End Try
                   End Sub)
            ' AR001's sync flag comes from the upload the tick ran.
            Assert.Equal("Y", Value(s.Pos, "Select IsSync From AcCSM Where DocumentNo = 'AR001'"))
        End Using
    End Sub
End Class
