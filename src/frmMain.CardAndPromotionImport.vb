#Region " Imports "

Imports System.IO
Imports System.Data.SqlClient
Imports System.Net.Sockets

Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Linq
Imports System.Globalization


#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Replaces the local AcCard table with the cards in AcCard.xml, taking the column list from
    ''' the first line of AcCardCol.xml. Any error is caught once and logged with its message. This
    ''' includes a missing column or a failed insert. Rows inserted before the error stay in the
    ''' table, and the remaining rows are skipped for this run.
    ''' </summary>
    Private Sub ImportCardData()
        Dim strFieldArr() As String       'store file column name
        Dim dtCustomer As New DataTable
        Dim iCount As Integer = 0
        Dim iTotRecord As Integer
        Dim iField As Integer
        Dim srData1 As StreamReader = Nothing
        Dim srCol As StreamReader = Nothing
        Dim strFld As String = ""
        Dim drCustomer As DataRow

        Try

            ' Both files must exist. And evaluates both checks. If either file is absent, the
            ' method logs and returns before touching the database, so the existing cards stay.
            If Not (StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcCard.xml") And StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcCardCol.xml")) Then
                lstLog.Items.Add("Card File Not Found...")
                Exit Sub
            End If

            srData1 = New StreamReader(Me.txtImportDir.Text & "\AcCard.xml")
            srCol = New StreamReader(Me.txtImportDir.Text & "\AcCardCol.xml")

            strFld = ""
            ' Only the first line of the column file is read. An empty column file makes ReadLine
            ' return Nothing, and calling ToString on it throws; the Catch logs that.
            strFld = srCol.ReadLine.ToString

            dtCustomer.TableName = "AcCard"
            ' Splits on the pipe character, so a line "Code|Name|DOB" gives three columns. A
            ' repeated name makes Columns.Add throw, which ends the import before any table
            ' change.
            strFieldArr = strFld.Split("|")

            For iField = 0 To strFieldArr.GetUpperBound(0)
                ' A column added by name alone is a string column. Every value read from the XML
                ' therefore arrives as text, including the dates and numbers later passed to the
                ' insert.
                dtCustomer.Columns.Add(strFieldArr(iField))
            Next

            ' The whole file is loaded into memory here, before the local table is emptied. A
            ' parse error at this point leaves AcCard untouched.
            dtCustomer.ReadXml(srData1)

            ' Closed here so the files are released before the long insert loop. The Finally
            ' closes them again, which does nothing for a StreamReader that is already closed.
            srData1.Close()
            srCol.Close()

            lstLog.Items.Add("Importing Customer Record..." & Now.ToLongTimeString)

            Refresh()
            ' Empties AcCard before inserting, so from here on the table holds only what the loop
            ' below manages to insert. An XML file with no rows therefore leaves AcCard empty.
            ExecuteSQLStmt("Truncate Table AcCard")

            iTotRecord = dtCustomer.Rows.Count()
            lstLog.Items.Add("Total Item to be update :" & iTotRecord.ToString)
            lstLog.Items.Add("Updating Customer Record..." & Now.ToLongTimeString)

            Me.Refresh()

            If iTotRecord > 0 Then
                ' Points the adapter at the shared conn, so its inserts go through the form's
                ' connection.
                Me.AcCardTableAdapter.Connection = conn

                For Each drCustomer In dtCustomer.Rows
                    iCount = iCount + 1

                    ' Arguments are matched by position to the adapter's Insert signature. Three
                    ' are fixed values rather than file values: an empty string after Email, "N"
                    ' after AllowExceed, and "Y" last. Values passed without ToString, such as
                    ' DOB, PriceCode and the point balances, go as the text read from the XML, or
                    ' as DBNull when the element was missing. A column named here but absent from
                    ' the column file makes the row lookup throw.
                    AcCardTableAdapter.Insert(drCustomer("Code").ToString, _
                                              drCustomer("Name").ToString, _
                                              drCustomer("Address1").ToString, _
                                              drCustomer("Address2").ToString, _
                                              drCustomer("Address3").ToString, _
                                              drCustomer("Address4").ToString, _
                                              drCustomer("Area").ToString, _
                                              drCustomer("Tel1").ToString, _
                                              drCustomer("Tel2").ToString, _
                                              drCustomer("Fax").ToString, _
                                              drCustomer("Email").ToString, _
                                              "", _
                                              drCustomer("Race").ToString, _
                                              drCustomer("DOB"), _
                                              drCustomer("Occupation").ToString, _
                                              drCustomer("MaritalStatus").ToString, _
                                              drCustomer("IncomeCode").ToString, _
                                              drCustomer("CreateBy").ToString, _
                                              drCustomer("CreateDate"), _
                                              drCustomer("EditBy").ToString, _
                                              drCustomer("EditDate"), _
                                              drCustomer("SalesPerson").ToString, _
                                              drCustomer("Gender").ToString, _
                                              drCustomer("Name1").ToString, _
                                              drCustomer("HandPhone").ToString, _
                                              drCustomer("Contact1").ToString, _
                                              drCustomer("Contact2").ToString, _
                                              drCustomer("AllowExceed").ToString, _
                                              "N", _
                                              drCustomer("IsMember").ToString, _
                                              drCustomer("ICNo").ToString, _
                                              drCustomer("MemberNo").ToString, _
                                              drCustomer("PointMethod").ToString, _
                                              drCustomer("PriceCode"), _
                                              drCustomer("CustomerDiscount1"), _
                                              drCustomer("CustomerDiscount2"), _
                                              drCustomer("CustomerDiscount3"), _
                                              drCustomer("CustomerDiscount4"), _
                                              drCustomer("CardGroup").ToString, _
                                              drCustomer("CustomerTermId").ToString, _
                                              drCustomer("JoinDate"), _
                                              drCustomer("ExpireDate"), _
                                              drCustomer("MarriageDate"), _
                                              drCustomer("PointBal1"), _
                                              drCustomer("PointBal2"), _
                                              drCustomer("Notes").ToString, _
                                              "Y")

                    ' Progress is shown only every 1000 rows. For 2500 rows the label reads 1000
                    ' and then 2000 of 2500, and the last partial block never appears before the
                    ' completion line is logged.
                    If iCount Mod 1000 = 0 Then
                        lblProcess.Text = "Process Record " & iCount.ToString & " of " & iTotRecord.ToString
                        Me.Refresh()
                    End If

                Next

                lstLog.Items.Add("Update Customer Record Completed..." & Now.ToLongTimeString)

                Me.Refresh()
            End If

        Catch ex As Exception
            ' Only the exception message is logged, not the full ex.ToString text that the upload
            ' methods write.
            lstLog.Items.Add("Error Update Card File " & ex.Message)
        Finally
            ' Covers exits through the Catch, where the readers may still be open. The Nothing
            ' checks skip readers that were never created, as on the file-not-found path.
            If srData1 IsNot Nothing Then srData1.Close()
            If srCol IsNot Nothing Then srCol.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds promotion prices on AcStkAll from the stock promotion XML pair. First every item's
    ''' promo price, discount and promo start and end times are reset. Then each file row sets those
    ''' values on its own item, so items absent from the file end with no promotion.
    ''' </summary>
    Private Sub ImportStockPromotion()
        Dim strFieldArr() As String       'store file column name
        Dim iCount As Integer = 0
        Dim iTotRecord As Integer
        Dim iField As Integer
        Dim srData1 As StreamReader = Nothing
        Dim srCol As StreamReader = Nothing
        Dim strFld As String = ""
        Dim strSQL As String = ""
        Dim dtPromo As DataTable
        Dim drPromo As DataRow
        Try
            dtPromo = New DataTable
            ' When either file is missing, the method returns before the reset, so current
            ' promotions stay as they are.
            If Not (StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoStockPromo.xml") And StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoStockPromoCol.xml")) Then
                lstLog.Items.Add("Stock Promotion File Not Found...")
                Exit Sub
            End If

            srData1 = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoStockPromo.xml")
            srCol = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoStockPromoCol.xml")

            strFld = ""
            strFld = srCol.ReadLine.ToString

            dtPromo.TableName = "AcDrataZoPromoStockPromo"
            strFieldArr = strFld.Split("|")

            For iField = 0 To strFieldArr.GetUpperBound(0)
                dtPromo.Columns.Add(strFieldArr(iField))
            Next

            dtPromo.ReadXml(srData1)

            srData1.Close()
            srCol.Close()

            lstLog.Items.Add("Importing Stock Promotion Record..." & Now.ToLongTimeString)
            Refresh()

            ' Resets every item, including the Discount column that ImportDiscountQty also writes.
            ' If this method runs after that one, it clears the quantity discounts that method
            ' set. The reset time is the same 1899-01-01 literal the card upload uses for a
            ' missing DOB.
            ExecuteSQLStmt("Update AcStkAll Set PromoPrice = 0, Discount=0,PromoStaTime='1899-01-01 00:00:00.000',PromoEndTime='1899-01-01 00:00:00.000'")

            iTotRecord = dtPromo.Rows.Count()
            lstLog.Items.Add("Total Item to be update :" & iTotRecord.ToString)
            lstLog.Items.Add("Updating Stock Promotion Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iTotRecord > 0 Then

                For Each drPromo In dtPromo.Rows
                    iCount = iCount + 1

                    ' CDate parses the XML text with the current culture. A date that culture
                    ' can't read, or an empty one, throws and stops the loop at that row. Items
                    ' already updated keep their new values, and the rest stay reset.
                    strSQL = " Update AcStkAll Set PromoStaTime = " & stSqlDateTime(CDate(drPromo("DateStart"))) & ",PromoEndTime = " & stSqlDateTime(CDate(drPromo("DateEnd"))) & ","
                    ' PromoPrice is sent as quoted text, leaving the conversion to SQL Server. The
                    ' other promotion imports pass their numbers through stSqlNumeric instead.
                    strSQL = strSQL & " PromoPrice = " & stQuotedStr(drPromo("PromoPrice").ToString)
                    ' Items are matched on Code and Uom together, so a promotion for one unit of
                    ' measure leaves that item's other units reset. A row with no matching item
                    ' updates nothing.
                    strSQL = strSQL & " WHERE Code = " & stQuotedStr(drPromo("StockID").ToString) & " AND Uom = " & stQuotedStr(drPromo("Uom").ToString)

                    ExecuteSQLStmt(strSQL)
                    ' Unlike the card import, the label and form are refreshed on every row.
                    lblProcess.Text = "Process Record " & iCount.ToString & " of " & iTotRecord.ToString
                    Me.Refresh()
                Next

                lstLog.Items.Add("Update Stock Promotion Completed..." & Now.ToLongTimeString)

            End If

        Catch ex As Exception
            lstLog.Items.Add("Error Update Stock Promotion Data " & ex.Message)
        Finally
            If srData1 IsNot Nothing Then srData1.Close()
            If srCol IsNot Nothing Then srCol.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Marks purchase-with-purchase items. Every item's PWP flag is set to 'N'. Then each row of
    ''' the PWP XML sets PWP to 'Y', with its dates, price and amount, on the item matching its Code
    ''' and Uom.
    ''' </summary>
    Private Sub ImportPWPPromotion()
        Dim strFieldArr() As String       'store file column name
        Dim iCount As Integer = 0
        Dim iTotRecord As Integer
        Dim iField As Integer
        Dim srData1 As StreamReader = Nothing
        Dim srCol As StreamReader = Nothing
        Dim strFld As String = ""
        Dim strSQL As String = ""
        Dim dtPurchaseWith As DataTable
        Dim drPWP As DataRow
        Try
            dtPurchaseWith = New DataTable
            If Not (StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoPWP.xml") And StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoPWPCol.xml")) Then
                lstLog.Items.Add("Purchase With Purchase Promotion File Not Found...")
                Exit Sub
            End If

            srData1 = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoPWP.xml")
            srCol = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoPWPCol.xml")

            strFld = ""
            strFld = srCol.ReadLine.ToString

            dtPurchaseWith.TableName = "AcDrataZoPromoPWP"
            strFieldArr = strFld.Split("|")

            For iField = 0 To strFieldArr.GetUpperBound(0)
                dtPurchaseWith.Columns.Add(strFieldArr(iField))
            Next

            dtPurchaseWith.ReadXml(srData1)

            srData1.Close()
            srCol.Close()

            lstLog.Items.Add("Importing Purchase With Purchase Promotion Record..." & Now.ToLongTimeString)
            Refresh()

            ' Only the flag is reset. PwpDate, PwpEndDate, PosPwpPrice and PosPwpAmount keep their
            ' old values on items that leave the promotion.
            ExecuteSQLStmt("Update AcStkAll Set PWP = 'N'")

            iTotRecord = dtPurchaseWith.Rows.Count()
            lstLog.Items.Add("Total Item to be update :" & iTotRecord.ToString)
            lstLog.Items.Add("Updating Purchase With Purchase Promotion Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iTotRecord > 0 Then

                For Each drPWP In dtPurchaseWith.Rows
                    iCount = iCount + 1

                    ' Price and amount go through stSqlNumeric. A PWPPrice of "12.50" is written
                    ' as the bare number 12.50, while text that isn't a number is quoted.
                    strSQL = "Update AcStkAll Set PWP='Y',PwpDate=" & stSqlDateTime(CDate(drPWP("DateStart"))) & ",PwpEndDate=" & stSqlDateTime(CDate(drPWP("DateEnd"))) & ",PosPwpPrice=" & stSqlNumeric(drPWP("PWPPrice")) & " ,PosPwpAmount=" & stSqlNumeric(drPWP("PWPAmount")) & " WHERE Code=" & stQuotedStr(drPWP("StockID").ToString) & " AND Uom=" & stQuotedStr(drPWP("UOM").ToString)
                    ExecuteSQLStmt(strSQL)
                    lblProcess.Text = "Process Record " & iCount.ToString & " of " & iTotRecord.ToString
                    Me.Refresh()
                Next

                lstLog.Items.Add("Update Purchase With Purchase Promotion Completed..." & Now.ToLongTimeString)

            End If

        Catch ex As Exception
            lstLog.Items.Add("Error Update Purchase With Purchase Promotion Data " & ex.Message)
        Finally
            If srData1 IsNot Nothing Then srData1.Close()
            If srCol IsNot Nothing Then srCol.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same reset-then-set pattern for mix and match. MixId is set to 'N' on every item.
    ''' Then each file row sets it to 'Y', with dates, discount and item count, for its Code and
    ''' Uom.
    ''' </summary>
    Private Sub ImportMixnMatch()
        Dim strFieldArr() As String       'store file column name
        Dim iCount As Integer = 0
        Dim iTotRecord As Integer
        Dim iField As Integer
        Dim srData1 As StreamReader = Nothing
        Dim srCol As StreamReader = Nothing
        Dim strFld As String = ""
        Dim strSQL As String = ""
        Dim dtMixnMatch As DataTable
        Dim drMixnMatch As DataRow
        Try
            dtMixnMatch = New DataTable
            If Not (StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoMixNMatch.xml") And StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoMixNMatchCol.xml")) Then
                lstLog.Items.Add("Purchase With Purchase Promotion File Not Found...")
                Exit Sub
            End If

            srData1 = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoMixNMatch.xml")
            srCol = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoMixNMatchCol.xml")

            strFld = ""
            strFld = srCol.ReadLine.ToString

            dtMixnMatch.TableName = "AcDrataZoPromoMixNMatch"
            strFieldArr = strFld.Split("|")

            For iField = 0 To strFieldArr.GetUpperBound(0)
                dtMixnMatch.Columns.Add(strFieldArr(iField))
            Next

            dtMixnMatch.ReadXml(srData1)

            srData1.Close()
            srCol.Close()

            lstLog.Items.Add("Importing Mix and Match Promotion Record..." & Now.ToLongTimeString)
            Refresh()

            ' MixId is used here as a 'Y'/'N' flag. The other Mix columns keep their old values on
            ' items that drop out of the promotion.
            ExecuteSQLStmt("Update AcStkAll Set MixId = 'N'")

            iTotRecord = dtMixnMatch.Rows.Count()
            lstLog.Items.Add("Total Item to be update :" & iTotRecord.ToString)
            lstLog.Items.Add("Updating Mix and Match Promotion Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iTotRecord > 0 Then

                For Each drMixnMatch In dtMixnMatch.Rows
                    iCount = iCount + 1

                    ' The row's Discount is written to MixDiscount and MixQty to MixNoOfItem, both
                    ' through stSqlNumeric, so a decimal point stays a point whatever the
                    ' machine's culture.
                    strSQL = "Update AcStkAll Set MixId='Y',MixStaDate=" & stSqlDateTime(CDate(drMixnMatch("DateStart"))) & ",MixEndDate=" & stSqlDateTime(CDate(drMixnMatch("DateEnd"))) & ",MixDiscount=" & stSqlNumeric(drMixnMatch("Discount")) & " ,MixNoOfItem=" & stSqlNumeric(drMixnMatch("MixQty")) & " WHERE Code=" & stQuotedStr(drMixnMatch("StockID").ToString) & " AND Uom=" & stQuotedStr(drMixnMatch("UOM").ToString)
                    ExecuteSQLStmt(strSQL)

                    lblProcess.Text = "Process Record " & iCount.ToString & " of " & iTotRecord.ToString
                    Me.Refresh()
                Next

                lstLog.Items.Add("Update Mix and Match Promotion Completed..." & Now.ToLongTimeString)

            End If

        Catch ex As Exception
            lstLog.Items.Add("Error Update Mix and Match Promotion Data " & ex.Message)
        Finally
            If srData1 IsNot Nothing Then srData1.Close()
            If srCol IsNot Nothing Then srCol.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Clears POSIsFreeOne on every item, then sets it to 'Y' with start and end dates for each
    ''' Code and Uom listed in the file. The file supplies only dates here, no quantities or prices.
    ''' </summary>
    Private Sub ImportBuyNFreeN()
        Dim strFieldArr() As String       'store file column name
        Dim iCount As Integer = 0
        Dim iTotRecord As Integer
        Dim iField As Integer
        Dim srData1 As StreamReader = Nothing
        Dim srCol As StreamReader = Nothing
        Dim strFld As String = ""
        Dim strSQL As String = ""
        Dim dtBuyNFreeN As DataTable
        Dim drBuyNFreeN As DataRow
        Try
            dtBuyNFreeN = New DataTable
            If Not (StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoBuyNFreeN.xml") And StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoBuyNFreeNCol.xml")) Then
                lstLog.Items.Add("Buy 1 Free 1 Promotion File Not Found...")
                Exit Sub
            End If

            srData1 = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoBuyNFreeN.xml")
            srCol = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoBuyNFreeNCol.xml")

            strFld = ""
            strFld = srCol.ReadLine.ToString

            dtBuyNFreeN.TableName = "AcDrataZoPromoBuyNFreeN"
            strFieldArr = strFld.Split("|")

            For iField = 0 To strFieldArr.GetUpperBound(0)
                dtBuyNFreeN.Columns.Add(strFieldArr(iField))
            Next

            dtBuyNFreeN.ReadXml(srData1)

            srData1.Close()
            srCol.Close()

            lstLog.Items.Add("Importing Buy 1 Free 1 Promotion Record..." & Now.ToLongTimeString)
            Refresh()

            ' The reset clears only the flag. FreeStaDate and FreeEndDate stay on items that no
            ' longer have the promotion.
            ExecuteSQLStmt("Update AcStkAll Set POSIsFreeOne = 'N'")

            iTotRecord = dtBuyNFreeN.Rows.Count()
            lstLog.Items.Add("Total Item to be update :" & iTotRecord.ToString)
            lstLog.Items.Add("Updating Buy 1 Free 1 Promotion Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iTotRecord > 0 Then

                For Each drBuyNFreeN In dtBuyNFreeN.Rows
                    iCount = iCount + 1

                    ' An empty DateStart or DateEnd makes CDate throw. That ends the loop and
                    ' leaves the later rows unapplied, while their items stay at 'N'.
                    strSQL = "Update AcStkAll Set POSIsFreeOne='Y',FreeStaDate=" & stSqlDateTime(CDate(drBuyNFreeN("DateStart"))) & ",FreeEndDate=" & stSqlDateTime(CDate(drBuyNFreeN("DateEnd"))) & " WHERE Code=" & stQuotedStr(drBuyNFreeN("StockID").ToString) & " AND Uom=" & stQuotedStr(drBuyNFreeN("UOM").ToString)
                    ExecuteSQLStmt(strSQL)
                    lblProcess.Text = "Process Record " & iCount.ToString & " of " & iTotRecord.ToString
                    Me.Refresh()
                Next

                lstLog.Items.Add("Update Buy 1 Free 1 Promotion Completed..." & Now.ToLongTimeString)

            End If

        Catch ex As Exception
            lstLog.Items.Add("Error Update Buy 1 Free 1 Promotion Data " & ex.Message)
        Finally
            If srData1 IsNot Nothing Then srData1.Close()
            If srCol IsNot Nothing Then srCol.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Sets quantity discounts. DiscQty and Discount are zeroed on every item. Then each row writes
    ''' BuyFixedQty into DiscQty and FixedQtyDiscount into Discount for its Code and Uom.
    ''' </summary>
    Private Sub ImportDiscountQty()
        Dim strFieldArr() As String       'store file column name
        Dim iCount As Integer = 0
        Dim iTotRecord As Integer
        Dim iField As Integer
        Dim srData1 As StreamReader = Nothing
        Dim srCol As StreamReader = Nothing
        Dim strFld As String = ""
        Dim strSQL As String = ""
        Dim dtDiscQty As DataTable
        Dim drDiscQty As DataRow
        Try
            dtDiscQty = New DataTable
            If Not (StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoDiscountQty.xml") And StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoDiscountQtyCol.xml")) Then
                lstLog.Items.Add("Discount Quantity Promotion File Not Found...")
                Exit Sub
            End If

            srData1 = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoDiscountQty.xml")
            srCol = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoDiscountQtyCol.xml")

            strFld = ""
            strFld = srCol.ReadLine.ToString

            dtDiscQty.TableName = "AcDrataZoPromoDiscountQty"
            strFieldArr = strFld.Split("|")

            For iField = 0 To strFieldArr.GetUpperBound(0)
                dtDiscQty.Columns.Add(strFieldArr(iField))
            Next

            dtDiscQty.ReadXml(srData1)

            srData1.Close()
            srCol.Close()

            lstLog.Items.Add("Importing Discount Quantity Promotion Record..." & Now.ToLongTimeString)
            Refresh()

            ' Zeroes Discount, the same column ImportStockPromotion resets. Running that method
            ' afterwards erases the values this one writes.
            ExecuteSQLStmt("Update AcStkAll Set DiscQty = 0, Discount=0")

            iTotRecord = dtDiscQty.Rows.Count()
            lstLog.Items.Add("Total Item to be update :" & iTotRecord.ToString)
            lstLog.Items.Add("Updating Discount Quantity Promotion Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iTotRecord > 0 Then

                For Each drDiscQty In dtDiscQty.Rows
                    iCount = iCount + 1

                    ' For example, a row with BuyFixedQty "3" and FixedQtyDiscount "10" builds
                    ' "Set DiscQty=3,Discount=10", followed by the quoted StockID and UOM in the
                    ' WHERE clause.
                    strSQL = "Update AcStkAll Set DiscQty=" & stSqlNumeric(drDiscQty("BuyFixedQty")) & ",Discount=" & stSqlNumeric(drDiscQty("FixedQtyDiscount")) & " WHERE Code=" & stQuotedStr(drDiscQty("StockID").ToString) & " AND Uom=" & stQuotedStr(drDiscQty("UOM").ToString)
                    ExecuteSQLStmt(strSQL)

                    lblProcess.Text = "Process Record " & iCount.ToString & " of " & iTotRecord.ToString
                    Me.Refresh()
                Next

                lstLog.Items.Add("Update Discount Quantity Promotion Completed..." & Now.ToLongTimeString)

            End If

        Catch ex As Exception
            lstLog.Items.Add("Error Discount Quantity Promotion Data " & ex.Message)
        Finally
            If srData1 IsNot Nothing Then srData1.Close()
            If srCol IsNot Nothing Then srCol.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the card group discount table from the card group XML and flags matching cards.
    ''' AcDrataZoPromoCardGroup is emptied and every card's IsCardGroupDisc is set to 'N'. Then each
    ''' file row is inserted, and cards in its CardGroup are set to 'Y'.
    ''' </summary>
    Private Sub ImportCardGroupDiscount()
        Dim strFieldArr() As String       'store file column name
        Dim iCount As Integer = 0
        Dim iTotRecord As Integer
        Dim iField As Integer
        Dim srData1 As StreamReader = Nothing
        Dim srCol As StreamReader = Nothing
        Dim strFld As String = ""
        Dim strSQL As String = ""
        Dim oSqlCmd As SqlClient.SqlCommand
        Dim dtCardGroup As DataTable
        Dim drCardGroup As DataRow
        Try
            dtCardGroup = New DataTable
            If Not (StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoCardGroup.xml") And StdFunc.IsFileExist(Me.txtImportDir.Text & "\AcDrataZoPromoCardGroupCol.xml")) Then
                lstLog.Items.Add("Buy Card Group Promotion File Not Found...")
                Exit Sub
            End If

            srData1 = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoCardGroup.xml")
            srCol = New StreamReader(Me.txtImportDir.Text & "\AcDrataZoPromoCardGroupCol.xml")

            strFld = ""
            strFld = srCol.ReadLine.ToString

            dtCardGroup.TableName = "AcDrataZoPromoCardGroup"
            strFieldArr = strFld.Split("|")

            For iField = 0 To strFieldArr.GetUpperBound(0)
                dtCardGroup.Columns.Add(strFieldArr(iField))
            Next

            dtCardGroup.ReadXml(srData1)

            srData1.Close()
            srCol.Close()

            lstLog.Items.Add("Importing Card Group Promotion Record..." & Now.ToLongTimeString)
            Refresh()

            ' Both resets run before any insert. A failure partway through leaves the table with
            ' only the earlier rows, and only their cards flagged.
            ExecuteSQLStmt("Truncate Table AcDrataZoPromoCardGroup")
            ExecuteSQLStmt("Update AcCard Set IsCardGroupDisc='N'")

            iTotRecord = dtCardGroup.Rows.Count()
            lstLog.Items.Add("Total Item to be update :" & iTotRecord.ToString)
            lstLog.Items.Add("Updating Card Group Promotion Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iTotRecord > 0 Then

                For Each drCardGroup In dtCardGroup.Rows
                    iCount = iCount + 1
                    ' Values are bound as parameters rather than joined into the SQL text, so
                    ' quotes in the file's values need no escaping.
                    strSQL = " Insert Into AcDrataZoPromoCardGroup(CardGroup, DiscountType, DiscountTypeDesc, Discount, StartDate, EndDate, StartTime, EndTime) "
                    strSQL = strSQL & " VALUES(@CardGroup, @DiscountType, @DiscountTypeDesc, @Discount, @StartDate, @EndDate, @StartTime, @EndTime)"
                    oSqlCmd = New SqlClient.SqlCommand(strSQL, conn)
                    ' A VarChar parameter of size 10 sends at most 10 characters, so a longer
                    ' value from the file is cut to its first 10.
                    oSqlCmd.Parameters.Add(New SqlClient.SqlParameter("@CardGroup", SqlDbType.VarChar, 10))
                    oSqlCmd.Parameters("@CardGroup").Value = drCardGroup("CardGroup").ToString

                    oSqlCmd.Parameters.Add(New SqlClient.SqlParameter("@DiscountType", SqlDbType.VarChar, 10))
                    oSqlCmd.Parameters("@DiscountType").Value = drCardGroup("DiscountType").ToString

                    oSqlCmd.Parameters.Add(New SqlClient.SqlParameter("@DiscountTypeDesc", SqlDbType.VarChar, 10))
                    oSqlCmd.Parameters("@DiscountTypeDesc").Value = drCardGroup("DiscountTypeDesc").ToString

                    oSqlCmd.Parameters.Add(New SqlClient.SqlParameter("@Discount", SqlDbType.Decimal, 5))
                    ' CDec and CDate parse the XML text with the current culture. An empty or
                    ' unreadable value throws and stops the loop at this row.
                    oSqlCmd.Parameters("@Discount").Value = CDec(drCardGroup("Discount"))

                    oSqlCmd.Parameters.Add(New SqlClient.SqlParameter("@StartDate", SqlDbType.DateTime, 4))
                    oSqlCmd.Parameters("@StartDate").Value = CDate(drCardGroup("DateStart"))

                    oSqlCmd.Parameters.Add(New SqlClient.SqlParameter("@EndDate", SqlDbType.DateTime, 4))
                    oSqlCmd.Parameters("@EndDate").Value = CDate(drCardGroup("DateEnd"))

                    oSqlCmd.Parameters.Add(New SqlClient.SqlParameter("@StartTime", SqlDbType.DateTime, 4))
                    oSqlCmd.Parameters("@StartTime").Value = CDate(drCardGroup("TimeStart"))

                    oSqlCmd.Parameters.Add(New SqlClient.SqlParameter("@EndTime", SqlDbType.DateTime, 4))
                    oSqlCmd.Parameters("@EndTime").Value = CDate(drCardGroup("TimeEnd"))

                    ' The shared conn is opened only if it is closed, and it is left open
                    ' afterwards. The update below and later rows reuse it without reopening.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    oSqlCmd.ExecuteNonQuery()
                    ' Flags every card in this row's group. A group that appears in several rows
                    ' is simply flagged again.
                    oSqlCmd = New SqlClient.SqlCommand("Update AcCard Set IsCardGroupDisc='Y' Where CardGroup=@CardGroup", conn)
                    oSqlCmd.Parameters.AddWithValue("@CardGroup", drCardGroup("CardGroup").ToString)
                    oSqlCmd.ExecuteNonQuery()

                    lblProcess.Text = "Process Record " & iCount.ToString & " of " & iTotRecord.ToString
                    Me.Refresh()
                Next

                lstLog.Items.Add("Update Card Group Promotion Completed..." & Now.ToLongTimeString)

            End If

        Catch ex As Exception
            lstLog.Items.Add("Error Update Card Group Promotion Data " & ex.Message)
        Finally
            If srData1 IsNot Nothing Then srData1.Close()
            If srCol IsNot Nothing Then srCol.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Turns a value into SQL text. If its text parses as a decimal under the invariant culture, it
    ''' is written back in invariant form; otherwise it goes to stQuotedStr. With
    ''' NumberStyles.Number, "1,234.50" becomes 1234.50 and "-5" stays -5, while "abc" is quoted. A
    ''' DBNull gives empty text, which fails to parse and so comes back quoted.
    ''' </summary>
    Private Function stSqlNumeric(ByVal oValue As Object) As String
        Dim decValue As Decimal
        If Decimal.TryParse(oValue.ToString, NumberStyles.Number, CultureInfo.InvariantCulture, decValue) Then
            Return decValue.ToString(CultureInfo.InvariantCulture)
        End If
        Return stQuotedStr(oValue.ToString)
    End Function

End Class
