''' <summary>
''' Download in iCenter mode (setting DLFromLANTALIA, chkICenter): btnDownload against both stand-ins,
''' on rows the test writes to the head-office (HQ) and counter (POS) databases.
''' </summary>
Public Class ICenterDownloadTests

    ''' <summary>Inserts one row: column names and values in pairs.</summary>
    Private Shared Sub Put(ByVal connection As String, ByVal table As String, ByVal ParamArray pairs As Object())
        ' Unlike the Put in DownloadTests, only the named columns are inserted. Every other column
        ' takes whatever default the table gives, so rows here can leave dates and numbers unset.
        Dim names As New List(Of String), marks As New List(Of String), values As New List(Of Object)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            names.Add(CStr(pairs(i)))
            ' values.Count is read before the Add, so the marks run @p0, @p1 and so on, in step
            ' with the values.
            marks.Add("@p" & values.Count)
            values.Add(pairs(i + 1))
        Next
        Site.Execute(connection, "Insert Into " & table & " (" & String.Join(", ", names) & ") Values (" & String.Join(", ", marks) & ")", values.ToArray())
    End Sub

    ''' <summary>The first column of each row, as text, joined with "|".</summary>
    Private Shared Function Values(ByVal connection As String, ByVal sql As String, ByVal ParamArray args As Object()) As String
        ' A null cell gives an empty entry, and no rows give an empty string, so an expected ""
        ' cannot tell no row from a single null row.
        Dim found As New List(Of String)
        For Each r As DataRow In Site.Query(connection, sql, args).Rows
            ' Decimals print with at most four places and no trailing zeros in the invariant
            ' culture, so 2.25D gives "2.25", 7.5D gives "7.5" and 20 gives "20"; other types use
            ' the invariant culture's conversion.
            found.Add(If(IsDBNull(r(0)), "", If(TypeOf r(0) Is Decimal, CDec(r(0)).ToString("0.####", Globalization.CultureInfo.InvariantCulture),
                                                Convert.ToString(r(0), Globalization.CultureInfo.InvariantCulture))))
        Next
        Return String.Join("|", found)
    End Function

    ''' <summary>Starts the program, turns iCenter mode on as the saved setting does, ticks the boxes and clicks Download.</summary>
    Private Shared Function Download(ByVal s As Site, ByVal stock As Boolean, ByVal cards As Boolean, ByVal menu As Boolean) As String
        ' Each call starts a fresh program, so a test that downloads three times runs three
        ' sessions against the same databases.
        Dim form As ZenroTro.frmMain = s.StartProgram()
        Dim log As New List(Of String)
        Ui.Run(Sub()
                   ' Auto start is turned off, iCenter mode on and Download All off, so each call
                   ' is an incremental iCenter run; Member is never ticked.
                   form.chkAutoStart.Checked = False
                   form.chkICenter.Checked = True
                   form.chkDownloadAll.Checked = False
                   form.chkStock.Checked = stock
                   form.chkCustomer.Checked = cards
                   form.chkMember.Checked = False
                   form.chkMenu.Checked = menu
                   Ui.Click(form.btnDownload)
                   ' The log is read in the same Ui.Run call right after the click, with each line
                   ' turned into text.
                   For Each line As Object In form.lstLog.Items
                       log.Add(line.ToString())
                   Next
               End Sub)
        Return String.Join(vbLf, log)
    End Function

    Private Shared Sub PutHqItem(ByVal s As Site, ByVal code As String, ByVal barcode As String)
        ' Every date column of the item gets today's date.
        Dim t As Date = Date.Today
        ' This Put fills only the named columns, so the item names each column it needs: counter
        ' 01, modifier group MG1, price 5, and the category, group and brand codes.
        Put(s.Hq, "POSStockAll", "stockid", code, "barcode", barcode, "uom", "PCS", "Description", "Item " & code, "PosPrice", 5, "Description1", "", "Category", "C1", "Cost", 1,
            "Price1", 1, "Price2", 1, "Price3", 1, "Price4", 1, "Price5", 1, "BalanceQty", 0, "Notes", "", "Grp", "G1", "Brand", "BR", "Colour", "", "Sizes", "", "ISBN", "",
            "Pwp", "N", "PwpDate", t, "PwpEndDate", t, "DiscQty", 0, "Discount", 0, "chPriceExc", "N", "EditDate", t, "MinimumPrice", 0, "PosPoints", 0, "PosRedeemPoints", 0,
            "PosPwpAmount", 0, "PosPwpPrice", 0, "PosIsFreeOne", "N", "PromoPrice", 0, "PromoStaTime", t, "PromoEndTime", t, "StkStaDate", t, "FreeStaDate", t, "Counter", "01",
            "FreeEndDate", t, "MixId", "", "MixStaDate", t, "MixEndDate", t, "MixNoItem", 0, "MixDiscount", 0, "Tax", 0, "Active", "Y", "NextModifierGroup", "MG1", "IsValue", "N",
            "BaseUom", "PCS", "Operator", "*", "Conversion_Rate", 1, "UomPrice", 5, "sIsGstCom", "N", "sIsGstItem", "N", "AcGstTaxCodeSupply", "", "IsOpenNotes", "N",
            "IsBaseUom", "Y", "ArticleNo", "", "PosUpdateDate", t)
    End Sub

    <Fact>
    Public Sub DownloadBringsItemsCardsAndCounterCodesOfThisCounter()
        Using s As New Site()
            Dim t As Date = Date.Today
            PutHqItem(s, "S1", "B1")
            ' OLD is inactive for counter 01 on the server, so the local copy below is expected to
            ' be removed, leaving only S1 in AcStkAll.
            Put(s.Hq, "TCAcStkBal", "Code", "OLD", "Counter", "01", "Active", "N")
            Put(s.Pos, "AcStkAll", "Code", "OLD", "Uom", "PCS", "BarCode", "B9")
            ' S1 has two extra barcodes, but only B1X, the one for counter 01, is expected
            ' locally.
            Put(s.Hq, "TCAcStkMultiBarcode", "StockID", "S1", "Uom", "PCS", "Barcode", "B1X", "Counter", "01")
            Put(s.Hq, "TCAcStkMultiBarcode", "StockID", "S1", "Uom", "PCS", "Barcode", "B1Y", "Counter", "02")
            Put(s.Hq, "TCPOSCustomer", "Code", "C100", "Name", "Cust", "CreateDate", t, "EditDate", t, "DOB", t, "JoinDate", t, "ExpireDate", t, "MarriageDate", t,
                "CustomerDiscount1", 0, "CustomerDiscount2", 0, "CustomerDiscount3", 0, "CustomerDiscount4", 0, "PointBal1", 0, "PointBal2", 0, "PointMethod", 0, "PriceCode", 1,
                "CardGroup", "VIP", "Active", "Y")
            ' A card with no marriage, birth or other date, discount or balance on record but its last edit.
            Put(s.Hq, "TCPOSCustomer", "Code", "C101", "Name", "Single", "EditDate", t, "CardGroup", "VIP", "Active", "Y")
            ' GONE is inactive on the server for counter 01, so its local card is expected to be
            ' deleted, and AcCard should end with C100, C101 and NEW1.
            Put(s.Hq, "TCAcCardCounter", "CardID", "GONE", "Counter", "01", "Active", "N")
            Put(s.Pos, "AcCard", "Code", "GONE", "Name", "Gone", "IsNew", "N", "IsSync", "Y")
            ' A new, unsynced local card. It is expected in the server's ICenterAcCard table
            ' afterwards, with its local IsSync set to "Y".
            Put(s.Pos, "AcCard", "Code", "NEW1", "Name", "New", "IsNew", "Y", "IsSync", "N")
            Put(s.Hq, "AcCardGroup", "Code", "VIP", "Description", "Vip", "CreateDate", t, "EditDate", t)
            Put(s.Hq, "AcPersonal", "Code", "U1", "Name", "User", "CreateDate", t, "EditDate", t, "Active", "Y", "IsSupervisor", "N", "MaxDiscPercD", 0)
            ' U2 is inactive for counter 01, so the local U2 is expected to be removed, leaving
            ' only U1.
            Put(s.Hq, "TCAcPersonalCounter", "UserCode", "U2", "Counter", "01", "Active", "N")
            Put(s.Pos, "AcPersonal", "Code", "U2", "Name", "Old user")
            ' U1 has two module-user rows, but only TranID 7, the one for counter 01, is expected
            ' locally.
            Put(s.Hq, "TCPosSysModuleUser", "TranID", 7, "UserCode", "U1", "Active", "Y", "Counter", "01", "POSSyncModuleAccess", "Y")
            Put(s.Hq, "TCPosSysModuleUser", "TranID", 8, "UserCode", "U1", "Active", "Y", "Counter", "02", "POSSyncModuleAccess", "Y")
            Put(s.Hq, "AcSM", "Code", "SM1", "Name", "Sales", "Commission", 0, "CreateDate", t, "EditDate", t, "Active", "Y")
            ' SM2 is inactive for counter 01, so only SM1 should remain locally.
            Put(s.Hq, "TCAcSmCounter", "SalesPersonCode", "SM2", "Counter", "01", "Active", "N")
            Put(s.Pos, "AcSM", "Code", "SM2", "Name", "Old sales")
            ' TCSysSetting's Card1 is expected in the local AcDefacc.Card1Account column.
            Put(s.Hq, "TCSysSetting", "Card1", "VISA", "Card1Desc", "Visa")

            ' Stock and cards are ticked; menus are not.
            Dim log As String = Download(s, True, True, False)

            Assert.DoesNotContain("Error", log)
            ' Items brought down in iCenter mode are expected to be flagged IsFromICenter "Y".
            Assert.Equal("S1", Values(s.Pos, "Select Code From AcStkAll Where IsFromICenter = 'Y'"))
            Assert.Equal("S1", Values(s.Pos, "Select Code From AcStkAll"))
            Assert.Equal("B1X", Values(s.Pos, "Select Barcode From AcStkMultiBarcode"))
            Assert.Equal("MG1", Values(s.Pos, "Select NextModifierGroup From AcStkAll"))
            Assert.Equal("C100|C101|NEW1", Values(s.Pos, "Select Code From AcCard Order By Code"))
            Assert.Equal("Y", Values(s.Pos, "Select IsSync From AcCard Where Code = 'NEW1'"))
            Assert.Equal("NEW1", Values(s.Hq, "Select Code From ICenterAcCard"))
            Assert.Equal("VIP", Values(s.Pos, "Select Code From AcCardGroup"))
            Assert.Equal("U1", Values(s.Pos, "Select Code From AcPersonal"))
            Assert.Equal("7", Values(s.Pos, "Select TranID From SysModuleUser Where UserCode = 'U1'"))
            Assert.Equal("SM1", Values(s.Pos, "Select Code From AcSM"))
            Assert.Equal("VISA", Values(s.Pos, "Select Card1Account From AcDefacc"))
        End Using
    End Sub

    <Fact>
    Public Sub PromotionsOfTodayConfirmedAndActiveSetTheItemsAndCards()
        Using s As New Site()
            Dim t As Date = Date.Today
            For Each code As String In {"S1", "S2"}
                ' Both items start with stale promotion fields (Pwp "Y", MixID "OLD", DiscQty 9).
                ' The assertions can then show which fields were set from a valid promotion and
                ' which were reset.
                Put(s.Pos, "AcStkAll", "Code", code, "Uom", "PCS", "BarCode", code, "Pwp", "Y", "MixID", "OLD", "DiscQty", 9)
            Next
            ' K1 is in VIP with no flag. K2 is in STD with IsCardGroupDisc "Y", which is expected
            ' to be cleared because STD's promotion is unconfirmed.
            Put(s.Pos, "AcCard", "Code", "K1", "CardGroup", "VIP")
            Put(s.Pos, "AcCard", "Code", "K2", "CardGroup", "STD", "IsCardGroupDisc", "Y")
            ' Builds one promotion row that started three days ago and ends today when valid, or
            ' ended yesterday when not. Its start and end times are both today at midnight, for
            ' counter 01, with the given Confirmation flag and the extra pairs appended.
            Dim promo = Sub(table As String, code As String, valid As Boolean, confirmed As String, extra As Object())
                            Dim pairs As New List(Of Object)({"StockID", code, "UOM", "PCS", "DateStart", t.AddDays(-3), "DateEnd", If(valid, t, t.AddDays(-1)),
                                                             "TimeStart", t, "TimeEnd", t, "Counter", "01", "Confirmation", confirmed})
                            pairs.AddRange(extra)
                            Put(s.Hq, table, pairs.ToArray())
                        End Sub
            ' In each promotion table, S1 has a valid, confirmed row, while S2's row either ended
            ' yesterday or is unconfirmed, so only S1's values should reach AcStkAll.
            promo("TCAcDrataZoPromoPWP", "S1", True, "Y", {"PWPPrice", 2.25D, "PWPAmount", 20, "DocumentType", "PWP", "Active", "Y"})
            promo("TCAcDrataZoPromoPWP", "S2", False, "Y", {"PWPPrice", 3, "PWPAmount", 30, "DocumentType", "PWP", "Active", "Y"})
            promo("TCAcDrataZoPromoMixNMatch", "S1", True, "Y", {"MixID", "MX1", "MIxQty", 2, "Discount", 1, "DocumentType", "MIXNMATCH", "Active", "Y"})
            promo("TCAcDrataZoPromoMixNMatch", "S2", True, "N", {"MixID", "MX2", "MIxQty", 2, "Discount", 1, "DocumentType", "MIXNMATCH", "Active", "Y"})
            ' BuyFixedQty 3 and FixedQtyDiscount 1.5 are expected in S1's DiscQty and Discount
            ' columns.
            promo("TCAcDrataZoPromoDiscountQty", "S1", True, "Y", {"BuyFixedQty", 3, "FixedQtyDiscount", 1.5D, "DocumentType", "QTYDISC", "QtyDiscType", 4})
            promo("TCAcDrataZoPromoDiscountQty", "S2", False, "Y", {"BuyFixedQty", 4, "FixedQtyDiscount", 2, "DocumentType", "QTYDISC", "QtyDiscType", 4})
            promo("TCAcDrataZoStockPromo", "S1", True, "Y", {"PromoPrice", 4.5D, "DocumentType", "STKPROMO", "Active", "Y"})
            promo("TCAcDrataZoStockPromo", "S2", True, "N", {"PromoPrice", 1, "DocumentType", "STKPROMO", "Active", "Y"})
            ' VIP ends today and is confirmed, STD is unconfirmed, and GOLD ended yesterday, so
            ' only VIP's 7.5 percent row should reach AcDrataZoPromoCardGroup.
            For Each g As Object() In {New Object() {"VIP", t, "Y"}, New Object() {"STD", t, "N"}, New Object() {"GOLD", t.AddDays(-1), "Y"}}
                Put(s.Hq, "TCAcDrataZoPromoCardGroup", "CardGroup", g(0), "DiscountType", "P", "DiscountTypeDesc", "Percent", "Discount", 7.5D, "DateStart", t.AddDays(-3),
                    "DateEnd", g(1), "TimeStart", t, "TimeEnd", t.AddHours(23), "Counter", "01", "DocumentType", "CARDGROUP", "Confirmation", g(2), "Active", "Y")
            Next

            ' No box is ticked, yet the promotions are expected to come down anyway.
            Dim log As String = Download(s, False, False, False)

            Assert.DoesNotContain("Error", log)
            ' S2's stale "Y" is expected to reset to "N" because its only PWP row ended yesterday.
            Assert.Equal("Y|N", Values(s.Pos, "Select Pwp From AcStkAll Order By Code"))
            Assert.Equal("2.25", Values(s.Pos, "Select PosPwpPrice From AcStkAll Where Code = 'S1'"))
            Assert.Equal("20", Values(s.Pos, "Select PosPwpAmount From AcStkAll Where Code = 'S1'"))
            ' PwpEndDate should be today, the DateEnd of S1's valid row.
            Assert.Equal(t, CDate(Site.Query(s.Pos, "Select PwpEndDate From AcStkAll Where Code = 'S1'").Rows(0)(0)))
            ' S2's MixID is expected to become "N" because its mix row is unconfirmed.
            Assert.Equal("MX1|N", Values(s.Pos, "Select MixID From AcStkAll Order By Code"))
            Assert.Equal("3|0", Values(s.Pos, "Select DiscQty From AcStkAll Order By Code"))
            Assert.Equal("1.5", Values(s.Pos, "Select Discount From AcStkAll Where Code = 'S1'"))
            Assert.Equal("4.5|0", Values(s.Pos, "Select PromoPrice From AcStkAll Order By Code"))
            Assert.Equal("VIP", Values(s.Pos, "Select CardGroup From AcDrataZoPromoCardGroup"))
            Assert.Equal("7.5", Values(s.Pos, "Select Discount From AcDrataZoPromoCardGroup"))
            Assert.Equal("Percent", Values(s.Pos, "Select DiscountTypeDesc From AcDrataZoPromoCardGroup"))
            Assert.Equal("Y|N", Values(s.Pos, "Select IsCardGroupDisc From AcCard Order By Code"))
        End Using
    End Sub

    <Fact>
    Public Sub MenusAndVouchersComeDownOnlyWhenTheServerDateIsNewer()
        Using s As New Site()
            ' d has a time of day, so the test also checks that a date one second later counts as
            ' newer.
            Dim d As New Date(2024, 5, 1, 10, 30, 0)
            ' The local update dates of all five sections are set to d.
            Site.Execute(s.Pos, "Update SysItemUpdateDate Set POSMenu = @p0, POSCatPosition = @p0, POSItemPosition = @p0, TerminalMenu = @p0, VoucherMaintenance = @p0", d)
            ' The server dates start equal to the local ones, so no section is newer.
            Put(s.Hq, "TCSysItemUpdateDate", "POSMenu", d, "POSCatPosition", d, "POSItemPosition", d, "TerminalMenu", d, "VoucherMaintenance", d, "ModifierMenu", d, "ItemModifier", d)
            Put(s.Hq, "TCAcPosMenu", "Code", "M1", "Description", "Lunch")
            Put(s.Hq, "TCAcPosCatMenu", "Menu", "M1", "Page", 1, "Position", 2, "Category", "C1")
            Put(s.Hq, "TCAcPosItemMenu", "Barcode", "B1", "Menu", "M1", "Category", "C1", "Page", 1, "Position", 3)
            Put(s.Hq, "TCAcPosCounterMenu", "Counter", "01", "Terminal", "01", "Menu", "M1")
            Put(s.Hq, "TCAcVoucherMain", "DocumentNo", "V1", "VoucherNo", "VN1", "Amount", 10, "ExpiredDate", Date.Today.AddDays(30), "VoucherType", 1,
                "MasterActive", "Y", "DetailActive", "Y", "IsUse", "N")
            ' Gathers menu codes with descriptions, category and item positions, the terminal's
            ' menu and voucher numbers into one column; an empty result means none of them came
            ' down.
            Dim menus As String = "Select Code || ':' || Description From AcPosMenu Union All Select Category From AcPosCatMenu Union All " &
                                  "Select Barcode From AcPosItemMenu Union All Select Menu From SysTerminalSetting Union All Select VoucherNo From AcVoucherMain"

            ' With equal dates, nothing is expected to come down.
            Assert.DoesNotContain("Error", Download(s, False, False, True))
            Assert.Equal("", Values(s.Pos, menus))

            ' The server dates are now one second later than the local ones, so all five sections
            ' should come down and the local dates should move to the server's.
            Site.Execute(s.Hq, "Update TCSysItemUpdateDate Set POSMenu = @p0, POSCatPosition = @p0, POSItemPosition = @p0, TerminalMenu = @p0, VoucherMaintenance = @p0", d.AddSeconds(1))
            Assert.DoesNotContain("Error", Download(s, False, False, True))
            Assert.Equal("M1:Lunch|C1|B1|M1|VN1", Values(s.Pos, menus))
            Assert.Equal(d.AddSeconds(1), CDate(Site.Query(s.Pos, "Select POSMenu From SysItemUpdateDate").Rows(0)(0)))
            Assert.Equal(d.AddSeconds(1), CDate(Site.Query(s.Pos, "Select VoucherMaintenance From SysItemUpdateDate").Rows(0)(0)))

            ' A renamed menu replaces the local one when its date moves on.
            Site.Execute(s.Hq, "Update TCAcPosMenu Set Description = 'Dinner'")
            ' Only the POSMenu date moves on, to a day after d, which is newer than the d plus one
            ' second now stored locally.
            Site.Execute(s.Hq, "Update TCSysItemUpdateDate Set POSMenu = @p0", d.AddDays(1))
            Download(s, False, False, True)
            ' A single entry reading Dinner shows the local row was replaced; an added row would
            ' give "M1:Lunch|M1:Dinner".
            Assert.Equal("M1:Dinner", Values(s.Pos, "Select Code || ':' || Description From AcPosMenu"))
        End Using
    End Sub
End Class
