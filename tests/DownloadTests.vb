''' <summary>The Download job in normal mode (DLFromLANTALIA off): btnDownload against both stand-ins.</summary>
Public Class DownloadTests
    ''' <summary>
    ''' Default for every Date column that a Put call leaves out, so local and head-office rows
    ''' share this edit date unless a test sets one. Edited.AddDays(5) therefore marks a server row
    ''' as newer than the local copy, and earlier dates mark it as older.
    ''' </summary>
    Private Shared ReadOnly Edited As New Date(2024, 3, 10, 9, 30, 0)

    ''' <summary>Inserts a row; columns not given get a plain value of their type (text "", number 0, date Edited).</summary>
    Private Shared Sub Put(ByVal connection As String, ByVal table As String, ByVal ParamArray pairs As Object())
        ' Case-insensitive, so a name such as "stockid" or "Description" matches the table's
        ' column whatever its case. A name given twice keeps the later value, and an odd-length
        ' pair list fails on pairs(i + 1).
        Dim given As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            given(CStr(pairs(i))) = pairs(i + 1)
        Next
        Dim names As New List(Of String), values As New List(Of Object)
        ' "Where 1 = 0" returns no rows but still the full column list, so the insert names every
        ' column of the table and leaves none to a database default.
        For Each c As DataColumn In Site.Query(connection, "Select * From " & table & " Where 1 = 0").Columns
            names.Add(c.ColumnName)
            ' A given value wins over the defaults, including DBNull.Value, which is how the tests
            ' store a null date or code.
            If given.ContainsKey(c.ColumnName) Then
                values.Add(given(c.ColumnName))
            ElseIf c.DataType Is GetType(String) Then
                values.Add("")
            ElseIf c.DataType Is GetType(Date) Then
                values.Add(Edited)
            Else
                ' Any column type other than String or Date gets 0, numeric or not.
                values.Add(0)
            End If
        Next
        ' Placeholders are numbered by column position, @p0 for the first column and so on,
        ' matching the order of values; the table and column names are spliced into the SQL text.
        Site.Execute(connection, "Insert Into " & table & " (" & String.Join(", ", names) & ") Values (" & _
                     String.Join(", ", names.Select(Function(n, i) "@p" & i)) & ")", values.ToArray())
    End Sub

    ''' <summary>
    ''' Returns the first cell of the first row, or Nothing when the query finds no row. A null cell
    ''' comes back as DBNull, not Nothing.
    ''' </summary>
    Private Shared Function Value(ByVal connection As String, ByVal sql As String, ByVal ParamArray values As Object()) As Object
        Dim dt As DataTable = Site.Query(connection, sql, values)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    ''' <summary>Ticks Stock, Customer, Member and Menu (Download All as given) and clicks Download; returns the form.</summary>
    Private Shared Function Download(ByVal form As ZenroTro.frmMain, ByVal all As Boolean) As ZenroTro.frmMain
        ' Every box and the click are set inside one Ui.Run call. chkICenter off selects normal
        ' mode, and with all False the job runs incrementally rather than as Download All.
        Ui.Run(Sub()
                   form.chkICenter.Checked = False
                   form.chkStock.Checked = True
                   form.chkCustomer.Checked = True
                   form.chkMember.Checked = True
                   form.chkMenu.Checked = True
                   form.chkDownloadAll.Checked = all
                   Ui.Click(form.btnDownload)
               End Sub)
        ' Returning the same form lets a test click Download again in the same session, as the
        ' incremental-then-Download-All test does.
        Return form
    End Function

    Private Shared Function Log(ByVal form As ZenroTro.frmMain) As String
        Dim text As String = ""
        ' The log lines are also read through Ui.Run and joined with line feeds, so a Contains
        ' check may match text on any line.
        Ui.Run(Sub() text = String.Join(vbLf, form.lstLog.Items.Cast(Of Object)().Select(Function(o) o.ToString())))
        Return text
    End Function

    <Fact>
    Public Sub DownloadBringsHeadOfficeRowsIntoTheLocalTables()
        ' Site supplies the head-office (Hq) and counter (Pos) connections and starts the program;
        ' Using disposes it at the end of each test.
        Using s As New Site()
            ' A full item for counter 01 whose category, group and brand codes match the code rows
            ' below, so each lookup table has a row to bring down.
            Put(s.Hq, "POSStockAll", "stockid", "A100", "barcode", "955100", "uom", "PCS", "Description", "Kopi O", "PosPrice", 3.5D, _
                "Category", "DRK", "Grp", "BEV", "Brand", "NES", "Counter", "01", "Active", "Y", "sIsGstItem", "Y", "IsBaseUom", "Y")
            ' This item belongs to counter 02; the one-row count asserted below expects it not to
            ' come down.
            Put(s.Hq, "POSStockAll", "stockid", "X900", "barcode", "999", "uom", "PCS", "Counter", "02")
            Put(s.Hq, "AcCat", "Code", "DRK", "Description", "Drinks")
            Put(s.Hq, "AcGroup", "Code", "BEV", "Description", "Beverage")
            Put(s.Hq, "AcBrand", "Code", "NES", "Description", "Nestle")
            Put(s.Hq, "POSCustomer", "Code", "C001", "Name", "Tan Ah Kow", "Type", "C", "Active", "Y", "IsMember", "N", "CardGroup", "GOLD")
            Put(s.Hq, "POSCustomer", "Code", "M001", "Name", "Lim Mei", "Type", "M", "Active", "Y", "IsMember", "Y")
            ' Cards of people with no marriage or birth date on record.
            Put(s.Hq, "POSCustomer", "Code", "C002", "Name", "Single", "Type", "C", "Active", "Y", "IsMember", "N", "MarriageDate", DBNull.Value, "DOB", DBNull.Value)
            ' M002 also has a null PriceCode. The assertions expect its null DOB, like C002's null
            ' MarriageDate, to arrive as null rather than as a default date.
            Put(s.Hq, "POSCustomer", "Code", "M002", "Name", "Single member", "Type", "M", "Active", "Y", "IsMember", "Y", "MarriageDate", DBNull.Value, "DOB", DBNull.Value, "PriceCode", DBNull.Value)
            Put(s.Hq, "AcCardGroup", "Code", "GOLD", "Description", "Gold card")
            Put(s.Hq, "AcArea", "Code", "KL", "Description", "Kuala Lumpur")
            Put(s.Hq, "AcRace", "Code", "CH", "Description", "Chinese")
            Put(s.Hq, "AcPersonal", "Code", "S01", "Name", "Siti", "Active", "Y", "IsSupervisor", "Y", "MaxDiscPercD", 10D)
            ' TranId 7 is expected in the local SysModuleUser table, under the column name TranID.
            Put(s.Hq, "AcPosSysModuleUser", "TranId", 7, "UserCode", "S01")
            Put(s.Hq, "AcSM", "Code", "SP1", "Name", "Ravi", "Commission", 2.5, "Active", "Y")
            Put(s.Hq, "AcGstTax", "AcGstTaxCode", "SR", "AcGstTaxDesc", "Standard rated", "GSTTax", 6D)
            Put(s.Hq, "AcPosMenu", "Code", "MAIN", "Description", "Main menu")
            Put(s.Hq, "AcPosItemMenu", "Barcode", "955100", "Menu", "MAIN", "Category", "DRK", "Page", 1, "Position", 3)
            Put(s.Hq, "AcStkCt", "Code", "01", "CounterPrefix", "K1")
            ' Columns are renamed on the way down: Card1 lands in Card1Account, Card1Desc lands in
            ' Card1, and sIsGST "Y" turns on IsGSTEnable in sysSetting.
            Put(s.Hq, "AcDefAcc", "Card1", "VISA-AC", "Card1Desc", "Visa", "Currency", "MYR", "GSTEffectiveDate", New Date(2015, 4, 1), "sIsGST", "Y")
            Put(s.Hq, "AcGHLCardType", "GHLCardTypeID", "V", "GHLCardTypeDesc", "Visa", "CardAccount", "VISA-AC")
            ' The discount runs from yesterday to tomorrow, so today falls inside it. It is
            ' expected in AcDrataZoPromoCardGroup, and C001, whose card group is GOLD, is expected
            ' to be marked IsCardGroupDisc "Y".
            Put(s.Hq, "AcCardGroupDisc", "CardGrpID", "GOLD", "DiscountType", "P", "Discount", 5D, "DiscFrom", Today.AddDays(-1), "DiscTo", Today.AddDays(1))
            ' The local copy of A100 has an old description and a picture path. After the run the
            ' description should be the server's, while the picture path should stay.
            Put(s.Pos, "AcStkAll", "Code", "A100", "Uom", "PCS", "BarCode", "955100", "Description", "Old", "PicturePath", "pic\a100.jpg")
            Put(s.Pos, "AcStkAll", "Code", "OLD1", "Uom", "PCS", "BarCode", "111")
            ' OLD1 exists only locally and is listed in AcTempStk with a delete date one day after
            ' Edited; the one-row count below expects it to be removed.
            Put(s.Hq, "AcTempStk", "Code", "OLD1", "DeleteDate", Edited.AddDays(1))
            ' A new, unsynced card created at the counter; the run is expected to upload it to the
            ' head-office AcCard table.
            Put(s.Pos, "AcCard", "Code", "N001", "Name", "New at counter", "IsNew", "Y", "IsSync", "N")

            ' all = False runs the job in incremental mode on a freshly started program.
            Dim form = Download(s.StartProgram(), False)
            Dim text As String = Log(form)
            ' The log texts must match exactly, including the double space in "Update
            ' Cashier/Supervisor Completed".
            For Each stepText In {"Download Stock Item", "Update Stock Group Completed", "Update Stock Category Completed", "Update Stock Brand Completed", _
                                  "Upload Customer Record", "Update Customer Record Completed", "Update Member Record Completed", "Update Card File Related Table Completed", _
                                  "Update Counter Record Completed", "Update  Cashier/Supervisor Completed", "Update Sales Person Completed", "Update Default Setting Completed", _
                                  "Download Data Completed", "Update Stock AcGstTax Completed", "Update Fast Menu Completed", "Update Card Group Discount Completed"}
                Assert.Contains(stepText, text)
            Next
            ' A single line containing Error anywhere in the log fails the test.
            Assert.DoesNotContain("Error", text)
            Ui.Run(Sub() Assert.Equal("Online - Evaluation", form.lblLicense.Text))

            Dim item As DataRow = Site.Query(s.Pos, "Select * From AcStkAll Where Code = 'A100'").Rows(0)
            ' sIsGstItem from the server is expected in the local sIsGST column, and the local
            ' PicturePath is expected to survive the update.
            Assert.Equal({"Kopi O", "955100", "DRK", "BEV", "NES", "Y", "Y", "pic\a100.jpg"}, _
                         {item("Description"), item("BarCode"), item("Category"), item("Grp"), item("Brand"), item("sIsGST"), item("IsBaseUom"), item("PicturePath")})
            ' CDec makes the comparison decimal to decimal, whatever numeric type the column
            ' returns.
            Assert.Equal(3.5D, CDec(item("POSPrice")))
            ' Only A100 should remain: X900 belongs to counter 02, and OLD1 was listed for
            ' deletion.
            Assert.Equal(1, Site.Query(s.Pos, "Select Code From AcStkAll").Rows.Count)
            Assert.Equal("Drinks", Value(s.Pos, "Select Description From AcCat Where Code = 'DRK'"))
            Assert.Equal("Beverage", Value(s.Pos, "Select Description From AcGroup Where Code = 'BEV'"))
            Assert.Equal("Nestle", Value(s.Pos, "Select Description From AcBrand Where Code = 'NES'"))
            Assert.Equal("Tan Ah Kow", Value(s.Pos, "Select Name From AcCard Where Code = 'C001'"))
            Assert.Equal("Y", Value(s.Pos, "Select IsMember From AcCard Where Code = 'M001'"))
            ' The MarriageDate Is Null filter makes the lookup return Nothing, and the test fail,
            ' if the null date was replaced by a value.
            Assert.Equal("Single", Value(s.Pos, "Select Name From AcCard Where Code = 'C002' And MarriageDate Is Null"))
            Assert.Equal("Single member", Value(s.Pos, "Select Name From AcCard Where Code = 'M002' And DOB Is Null"))
            Assert.Equal("Y", Value(s.Pos, "Select IsCardGroupDisc From AcCard Where Code = 'C001'"))
            Assert.Equal(5D, CDec(Value(s.Pos, "Select Discount From AcDrataZoPromoCardGroup Where CardGroup = 'GOLD'")))
            ' This one reads s.Hq, checking the upload direction for the counter's new card.
            Assert.Equal("New at counter", Value(s.Hq, "Select Name From AcCard Where Code = 'N001'"))
            Assert.Equal("Gold card", Value(s.Pos, "Select Description From AcCardGroup Where Code = 'GOLD'"))
            Assert.Equal("Kuala Lumpur", Value(s.Pos, "Select Description From AcArea Where Code = 'KL'"))
            Assert.Equal("Chinese", Value(s.Pos, "Select Description From AcRace Where Code = 'CH'"))
            Assert.Equal("Siti", Value(s.Pos, "Select Name From AcPersonal Where Code = 'S01' And IsSupervisor = 'Y'"))
            ' AcPosSysModuleUser on the server is expected in SysModuleUser locally.
            Assert.Equal(7, CInt(Value(s.Pos, "Select TranID From SysModuleUser Where UserCode = 'S01'")))
            Assert.Equal(2.5, CDbl(Value(s.Pos, "Select Commission From AcSM Where Code = 'SP1'")))
            ' K1 comes from the server's AcStkCt row with code 01, the same counter code that the
            ' downloaded items carry.
            Assert.Equal("K1", Value(s.Pos, "Select CounterPrefix From SysTerminalSetting"))
            Dim defacc As DataRow = Site.Query(s.Pos, "Select * From AcDefacc").Rows(0)
            Assert.Equal({"VISA-AC", "Visa", "MYR"}, {defacc("Card1Account"), defacc("Card1"), defacc("Currency")})
            Assert.Equal("Y", Value(s.Pos, "Select IsGSTEnable From sysSetting"))
            Assert.Equal("VISA-AC", Value(s.Pos, "Select CardAccount From AcGHLCardType Where GHLCardTypeID = 'V'"))
            Assert.Equal(6D, CDec(Value(s.Pos, "Select GSTTax From AcGstTax Where AcGstTaxCode = 'SR'")))
            Assert.Equal("Main menu", Value(s.Pos, "Select Description From AcPosMenu Where Code = 'MAIN'"))
            Assert.Equal(3, CInt(Value(s.Pos, "Select Position From AcPosItemMenu Where Barcode = '955100'")))
        End Using
    End Sub

    <Fact>
    Public Sub IncrementalTakesOnlyRowsEditedSinceTheLocalCutoffAndDownloadAllTakesEverything()
        Using s As New Site()
            ' This date is earlier than Edited, the default edit date of the local rows, so server
            ' rows dated with it count as older than the local copy.
            Dim before As New Date(2024, 1, 1)
            ' The local A100 keeps the default EditDate Edited, which serves as the local cutoff
            ' that the server's A100 is measured against.
            Put(s.Pos, "AcStkAll", "Code", "A100", "Uom", "PCS", "Description", "Old A")
            ' LOC1 exists only locally. Incremental mode keeps it, and Download All drops it,
            ' which gives the two-row count below.
            Put(s.Pos, "AcStkAll", "Code", "LOC1", "Uom", "PCS", "Description", "Local only")
            ' A100 has no PWP date and no tax: Download All still takes it and every row after it.
            Put(s.Hq, "POSStockAll", "stockid", "A100", "uom", "PCS", "Description", "HQ A", "Counter", "01", "sIsGstItem", "N", "EditDate", before, "PosUpdateDate", before, _
                "PwpDate", DBNull.Value, "Tax", DBNull.Value)
            ' B200's EditDate is five days after Edited, so incremental mode takes it even though
            ' the counter has no copy.
            Put(s.Hq, "POSStockAll", "stockid", "B200", "uom", "PCS", "Description", "HQ B", "Counter", "01", "sIsGstItem", "N", "EditDate", Edited.AddDays(5))
            ' Each code table has its own cutoff: races were edited locally on the item date, areas long before.
            Put(s.Pos, "AcRace", "Code", "CH", "Description", "Old race")
            ' The local area row is dated 2020, while the local race row keeps Edited. The
            ' server's KL area (2022) is therefore newer, and the server's CH race (before) is
            ' older.
            Put(s.Pos, "AcArea", "Code", "KL", "Description", "Old area", "EditDate", New Date(2020, 1, 1))
            Put(s.Hq, "AcRace", "Code", "CH", "Description", "HQ race", "EditDate", before)
            Put(s.Hq, "AcArea", "Code", "KL", "Description", "HQ area", "EditDate", New Date(2022, 6, 1))
            ' PJ keeps the default EditDate Edited, which is newer than the local 2020 area date.
            Put(s.Hq, "AcArea", "Code", "PJ", "Description", "Petaling")
            ' A changed brand with no create date comes down, in both modes.
            Put(s.Pos, "AcBrand", "Code", "NES", "Description", "Nestle")
            ' Its EditDate is five days after the local Edited and its CreateDate is null; the new
            ' description is expected after both runs.
            Put(s.Hq, "AcBrand", "Code", "NES", "Description", "Nestle SA", "CreateDate", DBNull.Value, "EditDate", Edited.AddDays(5))

            ' On the first, incremental run, A100 and the race keep their local text because their
            ' server dates are older.
            Dim form = Download(s.StartProgram(), False)
            Assert.Equal("Old A", Value(s.Pos, "Select Description From AcStkAll Where Code = 'A100'"))
            Assert.Equal("HQ B", Value(s.Pos, "Select Description From AcStkAll Where Code = 'B200'"))
            Assert.Equal("Local only", Value(s.Pos, "Select Description From AcStkAll Where Code = 'LOC1'"))
            Assert.Equal("Old race", Value(s.Pos, "Select Description From AcRace Where Code = 'CH'"))
            Assert.Equal("HQ area", Value(s.Pos, "Select Description From AcArea Where Code = 'KL'"))
            Assert.Equal("Nestle SA", Value(s.Pos, "Select Description From AcBrand Where Code = 'NES'"))

            ' Download All in the same session: the server's rows replace the local tables, and a
            ' code deleted on the server since the first run stays gone.
            Site.Execute(s.Hq, "Delete From AcArea Where Code = @p0", "PJ")
            ' Download All reuses the same form. PJ was just deleted on the server, so the area
            ' table must end with KL only, while A100 and the race now take the server's text.
            Download(form, True)
            Assert.Equal("HQ A", Value(s.Pos, "Select Description From AcStkAll Where Code = 'A100'"))
            ' The two rows are A100 and B200; LOC1 is gone.
            Assert.Equal(2, Site.Query(s.Pos, "Select Code From AcStkAll").Rows.Count)
            Assert.Equal("Nestle SA", Value(s.Pos, "Select Description From AcBrand Where Code = 'NES'"))
            Assert.Equal("HQ race", Value(s.Pos, "Select Description From AcRace Where Code = 'CH'"))
            Assert.Equal("KL", Value(s.Pos, "Select Code From AcArea"))
            Assert.Equal(1, Site.Query(s.Pos, "Select Code From AcArea").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AnIncompatibleServerOrNoServerStopsTheRunAndLeavesLocalDataAlone()
        ' The Site is built with this version string, and the program is expected to ask for an
        ' upgrade to it.
        Using s As New Site("2099.1 Build 0001")
            Put(s.Pos, "AcStkAll", "Code", "A100", "Uom", "PCS", "Description", "Local A")
            Put(s.Hq, "POSStockAll", "stockid", "A100", "uom", "PCS", "Description", "HQ A", "Counter", "01", "sIsGstItem", "N")
            ' A server staff row; after both failed runs the local AcPersonal table is expected to
            ' still be empty.
            Put(s.Hq, "AcPersonal", "Code", "S01", "Name", "Siti")

            ' Download All against the incompatible server must stop before any stock step and
            ' leave the status at Idle.
            Dim form = Download(s.StartProgram(), True)
            Ui.Run(Sub()
                       Assert.Contains("Please upgrade to version 2099.1 Build 0001", form.lblVersionCompatibleStatus.Text)
                       Assert.Equal("Idle", form.lblStatus.Text)
                   End Sub)
            Assert.DoesNotContain("Download Stock Item", Log(form))

            ' Nothing listens on port 1.
            Site.Execute(s.Pos, "Update sysSetting Set DownPort = @p0", "1")
            ' The same form is now pointed at port 1 through the DownPort setting. The run must
            ' report the socket failure and still download nothing.
            Download(form, True)
            Assert.Contains("Cannot connect to DRATAZO Server Socket.", Log(form))
            Assert.DoesNotContain("Download Stock Item", Log(form))

            ' Local data is left untouched: A100 keeps its local description.
            Assert.Equal("Local A", Value(s.Pos, "Select Description From AcStkAll Where Code = 'A100'"))
            Assert.Equal(0, Site.Query(s.Pos, "Select Code From AcPersonal").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub StaffAndCounterComeDownWhenNoBoxIsTickedOnTheFirstRunOfASession()
        Using s As New Site()
            ' The server holds only a counter row and a staff row.
            Put(s.Hq, "AcStkCt", "Code", "01", "CounterPrefix", "K1")
            Put(s.Hq, "AcPersonal", "Code", "S01", "Name", "Siti", "Active", "Y")
            Dim form = s.StartProgram()
            Ui.Run(Sub()
                       form.chkICenter.Checked = False
                       ' Every box, Download All included, is cleared. Counter and staff data are
                       ' still expected to come down on this first run of a session.
                       For Each box In {form.chkStock, form.chkCustomer, form.chkMember, form.chkMenu, form.chkDownloadAll}
                           box.Checked = False
                       Next
                       Ui.Click(form.btnDownload)
                   End Sub)
            Assert.DoesNotContain("Error", Log(form))
            Assert.Equal("K1", Value(s.Pos, "Select CounterPrefix From SysTerminalSetting"))
            Assert.Equal("Siti", Value(s.Pos, "Select Name From AcPersonal Where Code = 'S01'"))
        End Using
    End Sub
End Class
