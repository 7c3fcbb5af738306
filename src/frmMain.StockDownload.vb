' Pulls stock item records for one counter (sDownCounter) from the remote Data Abstract service
' into the local AcStkAll table, then refreshes group, category and brand data. UpdateStockData
' runs every step in order. First it keeps picture paths in AcStkPicPath, then fills the
' PosStockAll dataset either completely or only with rows changed since dStockDate, then inserts
' each row with a parameterized command, then puts the picture paths back. When chkICenter is
' checked it also keeps a barcode-to-first-modifier-group map and removes inactive items. In
' incremental mode it removes items listed as deleted. It relies on form state shared with other
' members: conn, sConnStr, remoteDataAdapter, the PosStockAll, POSTCC and POSMisc datasets, the
' two check boxes and lstLog for all progress and error messages.
Imports System.Data.SqlClient

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Private Function and Procedure "
    ''' <summary>
    ''' Chooses between two modes by chkDownloadAll. A full download replaces the whole local
    ''' AcStkAll with the counter's remote items. An incremental download replaces only items edited
    ''' or POS-updated on or after dStockDate and deletes items removed since then. Most failures
    ''' are written to lstLog rather than thrown. The group, category and brand refreshes at the end
    ''' run in both cases.
    ''' </summary>
    Private Sub UpdateStockData()
        ' vEntry counts the rows inserted so far and drives the progress label. vCode holds the
        ' Stockid of the row being processed, so the outer catch can name the item that failed; it
        ' stays blank if the failure happens before the loop.
        Dim vEntry As Integer
        Dim vCode As String = ""

        Try
            Dim vWhere As RemObjects.DataAbstract.Expressions.WhereExpression
            Dim vWhere1 As RemObjects.DataAbstract.Expressions.WhereExpression
            Dim vSql As String
            Dim vTotal As Integer
            Dim vSqlWhere As String
            Dim vIsFromICenter As String

            ' The same Y or N flag is written into IsFromICenter of every row inserted in this
            ' run.
            If chkICenter.Checked = True Then
                vIsFromICenter = "Y"
            Else
                vIsFromICenter = "N"
            End If

            vSql = ""
            vSqlWhere = ""
            ' Filter for a full download: every remote item whose Counter equals sDownCounter.
            vWhere = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                        New RemObjects.DataAbstract.Expressions.FieldExpression("Counter"), _
                        New RemObjects.DataAbstract.Expressions.ConstantExpression(sDownCounter, RemObjects.DataAbstract.Schema.DataType.String), _
                        RemObjects.DataAbstract.Expressions.BinaryOperator.Equal)


            ' Filter for an incremental download: (EditDate >= dStockDate OR PosUpdateDate >=
            ' dStockDate) AND Counter = sDownCounter. An item edited before dStockDate but
            ' POS-updated on or after it still qualifies, because either date is enough.
            vWhere1 = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                        New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                            New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                                New RemObjects.DataAbstract.Expressions.FieldExpression("EditDate"), _
                                    New RemObjects.DataAbstract.Expressions.ConstantExpression(dStockDate, RemObjects.DataAbstract.Schema.DataType.DateTime), _
                                    RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual), _
                            New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                                New RemObjects.DataAbstract.Expressions.FieldExpression("PosUpdateDate"), _
                                    New RemObjects.DataAbstract.Expressions.ConstantExpression(dStockDate, RemObjects.DataAbstract.Schema.DataType.DateTime), _
                                    RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual), _
                                RemObjects.DataAbstract.Expressions.BinaryOperator.[Or]), _
                                New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                                    New RemObjects.DataAbstract.Expressions.FieldExpression("Counter"), _
                                    New RemObjects.DataAbstract.Expressions.ConstantExpression(sDownCounter, RemObjects.DataAbstract.Schema.DataType.String), _
                                    RemObjects.DataAbstract.Expressions.BinaryOperator.Equal), _
                                        RemObjects.DataAbstract.Expressions.BinaryOperator.[And])



            ' Refresh forces the log to repaint, since this method runs its long loop without
            ' handing control back to the form.
            lstLog.Items.Add("Download Stock Item from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' PosStockAll is cleared before any fill, so the row count and the insert loop below
            ' see only rows from this run.
            Me.PosStockAll.Clear()


            'Insert into AcStkPicPath Barcode and PicturePath
            ExecuteSQLStmt("Insert into AcStkPicPath Select Barcode,PicturePath from AcStkall " + _
                            "With(NOLOCK) Where Not Exists(Select * from AcStkPicPath " + _
                            "where acStkAll.barcode = acStkPicPAth.barcode)")

            'Update AcStkPicPath from AcStkAll to get the right Barcode and picturepath
            ExecuteSQLStmt("Update AcStkPicPath Set picturepath = " + _
            "(Select Top 1 PicturePath from AcStkAll Where " + _
            "AcStkAll.Barcode = AcStkPicPath.barcode)")

            'Update AcStkAll from AcStkPicpath to correct the PicturePath (one item can has more than 1 same Barcode)
            ExecuteSQLStmt("Update AcStkAll Set picturepath = " + _
            "(Select Top 1 PicturePath from AcStkPicPath Where " + _
            "AcStkPicPath.Barcode = AcStkall.barcode) Where " + _
            "Exists (Select AcStkPicPath.PicturePath From " + _
            "AcStkPicPath Where AcStkPicPath.Barcode = " + _
            "AcStkAll.Barcode)")


            ' In a full download the remote fill comes before the truncate. If the fill throws,
            ' the catch skips the truncate and the existing local items stay. Picture paths were
            ' copied into AcStkPicPath above, so they survive the truncate and are written back
            ' after the inserts.
            If chkDownloadAll.Checked = True Then
                Try
                    remoteDataAdapter.Fill(Me.PosStockAll, New String() {"POSStockAll"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {vWhere})
                    ' Because the table is emptied here, the per-row delete in the loop is skipped
                    ' in this mode; the inserts cannot collide with old rows.
                    ExecuteSQLStmt("Truncate Table AcStkAll")
                Catch ex As Exception
                    lstLog.Items.Add(ex.Message & Now.ToLongTimeString)
                End Try
            Else
                Dim vSqlBadEditDate As String
                Dim vMsg As String

                ' Before an incremental download, local items whose EditDate lies after the
                ' database server's current time (GetDate) are listed. They are only reported, not
                ' changed; the log tells the user to correct the item and run a full download.
                vSqlBadEditDate = "Select Code,Barcode,EditDate From AcStkAll WITH(NOLOCK) Where EditDate > (Select GetDate())"

                Dim vAdapterBadEditDate As SqlDataAdapter = Nothing
                Dim vDtsBadEditDate As DataSet
                Dim i As Integer

                vDtsBadEditDate = New DataSet
                Try
                    ' This check uses its own adapter on sConnStr and does not use the shared
                    ' conn.
                    vAdapterBadEditDate = New SqlDataAdapter(vSqlBadEditDate, sConnStr)
                    vAdapterBadEditDate.Fill(vDtsBadEditDate, "tbEditDate")

                    ' Each bad item adds two log lines, a warning with barcode, code and edit
                    ' date, then the advice line.
                    If vDtsBadEditDate.Tables("tbEditDate").Rows.Count > 0 Then
                        For i = 0 To vDtsBadEditDate.Tables("tbEditDate").Rows.Count - 1
                            vMsg = "WARNING : Barcode - " + vDtsBadEditDate.Tables("tbEditDate").Rows(i).Item("Barcode").ToString() + _
                                " Stock - " + vDtsBadEditDate.Tables("tbEditDate").Rows(i).Item("Code").ToString() + _
                                " Have Invalid Edit Date - " + vDtsBadEditDate.Tables("tbEditDate").Rows(i).Item("EditDate").ToString()

                            Me.lstLog.Items.Add(vMsg + System.Environment.NewLine)
                            Me.lstLog.Items.Add("---Please Edit Item in Backend System and Download All again. " + System.Environment.NewLine)
                        Next
                    End If

                Catch exSql As SqlException
                    ' Only SqlException is handled here, and the failing query text is shown in
                    ' txtErrorDetail. Any other exception goes to the outer catch and ends the
                    ' whole update.
                    Me.lstLog.Items.Add(exSql.Message)
                    Me.txtErrorDetail.Text = vSqlBadEditDate
                End Try

                vAdapterBadEditDate.Dispose()
                vDtsBadEditDate.Dispose()

                Try
                    ' The incremental fill adds nothing to a cleared table, so no truncate is
                    ' needed. Existing local copies of these items are removed one by one inside
                    ' the loop.
                    remoteDataAdapter.Fill(Me.PosStockAll, New String() {"POSStockAll"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {vWhere1})
                Catch ex As Exception
                    lstLog.Items.Add(ex.Message & Now.ToLongTimeString)
                End Try
            End If


            ' If the fill failed and was logged, this count reflects only what reached the cleared
            ' table, normally zero, and the insert loop is skipped.
            vTotal = Me.PosStockAll.Tables("PosStockAll").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & vTotal.ToString)

            lstLog.Items.Add("Updating Stock Item Record..." & Now.ToLongTimeString)
            Me.Refresh()

            If vTotal > 0 Then
                ' Each remote row becomes one local insert, after an optional delete of its old
                ' copy. Any exception in the loop (conversion, insert, delete) reaches the outer
                ' catch. That stops the remaining rows and the steps after the loop, so rows
                ' already inserted stay while later ones are missing.
                For Each PosStockAll1_row As DataRow In Me.PosStockAll.Tables("PosStockAll").Rows
                    vEntry = vEntry + 1

                    vCode = PosStockAll1_row("Stockid").ToString

                    ' In incremental mode the existing local row with the same Code and Uom is
                    ' deleted first, so the insert replaces it instead of adding a duplicate.
                    ' Other UOM rows of the same code are left alone.
                    If chkDownloadAll.Checked = False Then
                        vSqlWhere = "Delete From AcStkall Where Code = " + stQuotedStr(PosStockAll1_row("Stockid").ToString) + _
                                    " And Uom=" + stQuotedStr(PosStockAll1_row("Uom").ToString)
                    End If

                    ' vSqlWhere is reset after running, so in a full download, where it is never
                    ' set, no delete runs.
                    If vSqlWhere <> "" Then
                        ExecuteSQLStmt(vSqlWhere)
                        vSqlWhere = ""
                    End If

                    ' vSql is built by appending, so it must be reset to empty after each execute
                    ' (see below). Otherwise the next row's command would hold two INSERT
                    ' statements.
                    vSql = vSql + " Insert Into AcStkAll(code, barcode, uom, Description, PosPrice,Description1, Category, Cost,"
                    vSql = vSql + "Price1, Price2, Price3, Price4, Price5, BalanceQty, Notes, Grp, Brand, Colour,"
                    vSql = vSql + "Sizes, ISBN, Pwp, PwpDate, PwpEndDate,DiscQty, Discount,chPriceExc,EditDate,"
                    vSql = vSql + "MinimumPrice, PosPoints, PosRedeemPoints, PosPwpAmount, PosPwpPrice, PosIsFreeOne,"
                    vSql = vSql + "PromoPrice, PromoStaTime, PromoEndTime, StkStaDate, FreeStaDate,FreeEndDate, MixId, MixStaDate,"
                    vSql = vSql + "MixEndDate, MixNoOfItem, MixDiscount,IsBaseUom,Tax,ArticleNo,DiscQtyIsvalue,Active,IsFromICenter,NextModifierGroup,"
                    vSql = vSql + "IsFreeDiffItem, FreeDiffItemStaDate, FreeDiffItemEndDate, GiveFreeDiffItemStaDate, GiveFreeDiffItemEndDate,"
                    vSql = vSql + "RangeDiscStaDate, RangeDiscEndDate, IsRangeDisc,BaseUom,Operator,Conversion_Rate,UOMPrice,sIsGSTCom,sIsGST,AcGstTaxCodeSupply,IsOpenNotes)"

                    vSql = vSql + " VALUES(@code,@barcode,@uom,@Description,@PosPrice,@Description1,@Category,@Cost,"
                    vSql = vSql + "@Price1,@Price2,@Price3,@Price4,@Price5,@BalanceQty,@Notes,@Grp,@Brand,@Colour,"
                    vSql = vSql + "@Sizes,@ISBN,@Pwp,@PwpDate,@PwpEndDate,@DiscQty,@Discount,@chPriceExc,@EditDate,"
                    vSql = vSql + "@MinimumPrice,@PosPoints,@PosRedeemPoints,@PosPwpAmount,@PosPwpPrice,@PosIsFreeOne,"
                    vSql = vSql + "@PromoPrice,@PromoStaTime,@PromoEndTime,@StkStaDate,@FreeStaDate,@FreeEndDate,@MixId,@MixStaDate,"
                    vSql = vSql + "@MixEndDate,@MixNoOfItem,@MixDiscount,@IsBaseUom,@Tax,@ArticleNo,@DiscQtyIsvalue,@Active,@IsFromICenter,@NextModifierGroup,"
                    vSql = vSql + "@IsFreeDiffItem, @FreeDiffItemStaDate, @FreeDiffItemEndDate, @GiveFreeDiffItemStaDate, @GiveFreeDiffItemEndDate,"
                    vSql = vSql + "@RangeDiscStaDate, @RangeDiscEndDate, @IsRangeDisc,@BaseUom,@Operator,@Conversion_Rate,@UomPrice,@sIsGstCom,@sIsGST,@AcGstTaxCodeSupply,@IsOpenNotes)"


                    ' A DBNull is passed on as a database null. CDec, CDbl, CDate, CInt and CChar
                    ' still throw on a value they cannot convert; the outer catch then stops the
                    ' whole loop and logs vCode as the failing item.
                    Dim sqlComm As New SqlCommand(vSql, conn)
                    ' The remote column Stockid goes into the local code column. A few other
                    ' columns are renamed the same way below: MixNoItem to MixNoOfItem, IsValue to
                    ' DiscQtyIsvalue, sIsGSTItem to sIsGST.
                    sqlComm.Parameters.Add(New SqlParameter("@code", System.Data.SqlDbType.VarChar, 20))
                    sqlComm.Parameters("@code").Value = PosStockAll1_row("Stockid").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@barcode", System.Data.SqlDbType.VarChar, 20))
                    ' Text columns are read with ToString, so a DBNull in the remote row is stored
                    ' as an empty string, not as a database null.
                    sqlComm.Parameters("@barcode").Value = PosStockAll1_row("Barcode").ToString

                    sqlComm.Parameters.Add(New SqlParameter("@uom", System.Data.SqlDbType.VarChar, 5))
                    sqlComm.Parameters("@uom").Value = PosStockAll1_row("Uom").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 100))
                    sqlComm.Parameters("@Description").Value = PosStockAll1_row("Description").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@PosPrice", System.Data.SqlDbType.Money, 9))
                    ' Numeric and date columns keep DBNull as a database null. Any other value is
                    ' converted with CDec, CDbl, CDate or CInt before it is assigned.
                    sqlComm.Parameters("@PosPrice").Value = If(IsDBNull(PosStockAll1_row("PosPrice")), CObj(DBNull.Value), CDec(PosStockAll1_row("PosPrice")))
                    sqlComm.Parameters.Add(New SqlParameter("@Description1", System.Data.SqlDbType.NVarChar, 100))
                    sqlComm.Parameters("@Description1").Value = PosStockAll1_row("Description1").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Category", System.Data.SqlDbType.VarChar, 10))
                    sqlComm.Parameters("@Category").Value = PosStockAll1_row("Category").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Cost", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@Cost").Value = If(IsDBNull(PosStockAll1_row("Cost")), CObj(DBNull.Value), CDec(PosStockAll1_row("Cost")))
                    sqlComm.Parameters.Add(New SqlParameter("@Price1", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@Price1").Value = If(IsDBNull(PosStockAll1_row("Price1")), CObj(DBNull.Value), CDec(PosStockAll1_row("Price1")))
                    sqlComm.Parameters.Add(New SqlParameter("@Price2", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@Price2").Value = If(IsDBNull(PosStockAll1_row("Price2")), CObj(DBNull.Value), CDec(PosStockAll1_row("Price2")))
                    sqlComm.Parameters.Add(New SqlParameter("@Price3", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@Price3").Value = If(IsDBNull(PosStockAll1_row("Price3")), CObj(DBNull.Value), CDec(PosStockAll1_row("Price3")))
                    sqlComm.Parameters.Add(New SqlParameter("@Price4", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@Price4").Value = If(IsDBNull(PosStockAll1_row("Price4")), CObj(DBNull.Value), CDec(PosStockAll1_row("Price4")))
                    sqlComm.Parameters.Add(New SqlParameter("@Price5", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@Price5").Value = If(IsDBNull(PosStockAll1_row("Price5")), CObj(DBNull.Value), CDec(PosStockAll1_row("Price5")))
                    sqlComm.Parameters.Add(New SqlParameter("@BalanceQty", System.Data.SqlDbType.Float, 6))
                    sqlComm.Parameters("@BalanceQty").Value = If(IsDBNull(PosStockAll1_row("BalanceQty")), CObj(DBNull.Value), CDbl(PosStockAll1_row("BalanceQty")))
                    sqlComm.Parameters.Add(New SqlParameter("@Notes", System.Data.SqlDbType.Text))
                    sqlComm.Parameters("@Notes").Value = PosStockAll1_row("Notes").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Grp", System.Data.SqlDbType.VarChar, 10))
                    sqlComm.Parameters("@Grp").Value = PosStockAll1_row("Grp").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Brand", System.Data.SqlDbType.VarChar, 10))
                    sqlComm.Parameters("@Brand").Value = PosStockAll1_row("Brand").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Colour", System.Data.SqlDbType.VarChar, 10))
                    sqlComm.Parameters("@Colour").Value = PosStockAll1_row("Colour").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Sizes", System.Data.SqlDbType.VarChar, 10))
                    sqlComm.Parameters("@Sizes").Value = PosStockAll1_row("Sizes").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@ISBN", System.Data.SqlDbType.NVarChar, 30))
                    sqlComm.Parameters("@ISBN").Value = PosStockAll1_row("ISBN").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Pwp", System.Data.SqlDbType.VarChar, 1))
                    sqlComm.Parameters("@Pwp").Value = PosStockAll1_row("Pwp").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@PwpDate", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@PwpDate").Value = If(IsDBNull(PosStockAll1_row("PwpDate")), CObj(DBNull.Value), CDate(PosStockAll1_row("PwpDate")))
                    sqlComm.Parameters.Add(New SqlParameter("@PwpEndDate", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@PwpEndDate").Value = If(IsDBNull(PosStockAll1_row("PwpEndDate")), CObj(DBNull.Value), CDate(PosStockAll1_row("PwpEndDate")))
                    sqlComm.Parameters.Add(New SqlParameter("@DiscQty", System.Data.SqlDbType.Float, 6))
                    sqlComm.Parameters("@DiscQty").Value = If(IsDBNull(PosStockAll1_row("DiscQty")), CObj(DBNull.Value), CDbl(PosStockAll1_row("DiscQty")))
                    sqlComm.Parameters.Add(New SqlParameter("@Discount", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@Discount").Value = If(IsDBNull(PosStockAll1_row("Discount")), CObj(DBNull.Value), CDec(PosStockAll1_row("Discount")))
                    sqlComm.Parameters.Add(New SqlParameter("@chPriceExc", System.Data.SqlDbType.VarChar, 1))
                    sqlComm.Parameters("@chPriceExc").Value = PosStockAll1_row("chPriceExc").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@EditDate", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@EditDate").Value = If(IsDBNull(PosStockAll1_row("EditDate")), CObj(DBNull.Value), CDate(PosStockAll1_row("EditDate")))
                    sqlComm.Parameters.Add(New SqlParameter("@MinimumPrice", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@MinimumPrice").Value = If(IsDBNull(PosStockAll1_row("MinimumPrice")), CObj(DBNull.Value), CDec(PosStockAll1_row("MinimumPrice")))
                    sqlComm.Parameters.Add(New SqlParameter("@PosPoints", System.Data.SqlDbType.Float, 6))
                    sqlComm.Parameters("@PosPoints").Value = If(IsDBNull(PosStockAll1_row("PosPoints")), CObj(DBNull.Value), CDbl(PosStockAll1_row("PosPoints")))
                    sqlComm.Parameters.Add(New SqlParameter("@PosRedeemPoints", System.Data.SqlDbType.Float, 6))
                    sqlComm.Parameters("@PosRedeemPoints").Value = If(IsDBNull(PosStockAll1_row("PosRedeemPoints")), CObj(DBNull.Value), CDbl(PosStockAll1_row("PosRedeemPoints")))
                    sqlComm.Parameters.Add(New SqlParameter("@PosPwpAmount", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@PosPwpAmount").Value = If(IsDBNull(PosStockAll1_row("PosPwpAmount")), CObj(DBNull.Value), CDec(PosStockAll1_row("PosPwpAmount")))
                    sqlComm.Parameters.Add(New SqlParameter("@PosPwpPrice", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@PosPwpPrice").Value = If(IsDBNull(PosStockAll1_row("PosPwpPrice")), CObj(DBNull.Value), CDec(PosStockAll1_row("PosPwpPrice")))
                    sqlComm.Parameters.Add(New SqlParameter("@PosIsFreeOne", System.Data.SqlDbType.VarChar, 1))
                    sqlComm.Parameters("@PosIsFreeOne").Value = PosStockAll1_row("PosIsFreeOne").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@PromoPrice", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@PromoPrice").Value = If(IsDBNull(PosStockAll1_row("PromoPrice")), CObj(DBNull.Value), CDec(PosStockAll1_row("PromoPrice")))
                    sqlComm.Parameters.Add(New SqlParameter("@PromoStaTime", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@PromoStaTime").Value = If(IsDBNull(PosStockAll1_row("PromoStaTime")), CObj(DBNull.Value), CDate(PosStockAll1_row("PromoStaTime")))
                    sqlComm.Parameters.Add(New SqlParameter("@PromoEndTime", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@PromoEndTime").Value = If(IsDBNull(PosStockAll1_row("PromoEndTime")), CObj(DBNull.Value), CDate(PosStockAll1_row("PromoEndTime")))
                    sqlComm.Parameters.Add(New SqlParameter("@StkStaDate", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@StkStaDate").Value = If(IsDBNull(PosStockAll1_row("StkStaDate")), CObj(DBNull.Value), CDate(PosStockAll1_row("StkStaDate")))
                    sqlComm.Parameters.Add(New SqlParameter("@FreeStaDate", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@FreeStaDate").Value = If(IsDBNull(PosStockAll1_row("FreeStaDate")), CObj(DBNull.Value), CDate(PosStockAll1_row("FreeStaDate")))
                    sqlComm.Parameters.Add(New SqlParameter("@FreeEndDate", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@FreeEndDate").Value = If(IsDBNull(PosStockAll1_row("FreeEndDate")), CObj(DBNull.Value), CDate(PosStockAll1_row("FreeEndDate")))
                    sqlComm.Parameters.Add(New SqlParameter("@MixId", System.Data.SqlDbType.VarChar, 20))
                    sqlComm.Parameters("@MixId").Value = PosStockAll1_row("MixId").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@MixStaDate", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@MixStaDate").Value = If(IsDBNull(PosStockAll1_row("MixStaDate")), CObj(DBNull.Value), CDate(PosStockAll1_row("MixStaDate")))
                    sqlComm.Parameters.Add(New SqlParameter("@MixEndDate", System.Data.SqlDbType.DateTime, 4))
                    sqlComm.Parameters("@MixEndDate").Value = If(IsDBNull(PosStockAll1_row("MixEndDate")), CObj(DBNull.Value), CDate(PosStockAll1_row("MixEndDate")))
                    sqlComm.Parameters.Add(New SqlParameter("@MixNoOfItem", System.Data.SqlDbType.Int, 8))
                    ' The remote field is MixNoItem while the local parameter is MixNoOfItem.
                    ' Renaming either side must keep this pairing.
                    sqlComm.Parameters("@MixNoOfItem").Value = If(IsDBNull(PosStockAll1_row("MixNoItem")), CObj(DBNull.Value), CInt(PosStockAll1_row("MixNoItem")))
                    sqlComm.Parameters.Add(New SqlParameter("@MixDiscount", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@MixDiscount").Value = If(IsDBNull(PosStockAll1_row("MixDiscount")), CObj(DBNull.Value), CDec(PosStockAll1_row("MixDiscount")))
                    sqlComm.Parameters.Add(New SqlParameter("@IsBaseUom", System.Data.SqlDbType.VarChar, 1))
                    sqlComm.Parameters("@IsBaseUom").Value = PosStockAll1_row("IsBaseUom").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 5))
                    sqlComm.Parameters("@Tax").Value = If(IsDBNull(PosStockAll1_row("Tax")), CObj(DBNull.Value), CDec(PosStockAll1_row("Tax")))
                    sqlComm.Parameters.Add(New SqlParameter("@ArticleNo", System.Data.SqlDbType.VarChar, 20))
                    sqlComm.Parameters("@ArticleNo").Value = PosStockAll1_row("ArticleNo").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@DiscQtyIsvalue", System.Data.SqlDbType.VarChar, 1))
                    ' The local DiscQtyIsvalue column is filled from the remote IsValue field.
                    sqlComm.Parameters("@DiscQtyIsvalue").Value = PosStockAll1_row("IsValue").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Active", System.Data.SqlDbType.NVarChar, 1))
                    sqlComm.Parameters("@Active").Value = PosStockAll1_row("Active").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@IsFromICenter", System.Data.SqlDbType.VarChar, 1))
                    ' Comes from the check box, not from the remote row, so every item in one run
                    ' gets the same value.
                    sqlComm.Parameters("@IsFromICenter").Value = vIsFromICenter
                    sqlComm.Parameters.Add(New SqlParameter("@NextModifierGroup", System.Data.SqlDbType.VarChar, 50))
                    sqlComm.Parameters("@NextModifierGroup").Value = PosStockAll1_row("NextModifierGroup").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@IsFreeDiffItem", System.Data.SqlDbType.VarChar, 50))
                    ' The free-different-item and range-discount columns are never taken from the
                    ' remote row. Every insert writes the flags as N and the six dates as the same
                    ' fixed date value.
                    sqlComm.Parameters("@IsFreeDiffItem").Value = "N"
                    sqlComm.Parameters.Add(New SqlParameter("@FreeDiffItemStaDate", System.Data.SqlDbType.VarChar, 50))
                    sqlComm.Parameters("@FreeDiffItemStaDate").Value = CDate("1899-01-01 00:00:00.000")
                    sqlComm.Parameters.Add(New SqlParameter("@FreeDiffItemEndDate", System.Data.SqlDbType.VarChar, 50))
                    sqlComm.Parameters("@FreeDiffItemEndDate").Value = CDate("1899-01-01 00:00:00.000")
                    sqlComm.Parameters.Add(New SqlParameter("@GiveFreeDiffItemStaDate", System.Data.SqlDbType.VarChar, 50))
                    sqlComm.Parameters("@GiveFreeDiffItemStaDate").Value = CDate("1899-01-01 00:00:00.000")
                    sqlComm.Parameters.Add(New SqlParameter("@GiveFreeDiffItemEndDate", System.Data.SqlDbType.VarChar, 50))
                    sqlComm.Parameters("@GiveFreeDiffItemEndDate").Value = CDate("1899-01-01 00:00:00.000")
                    sqlComm.Parameters.Add(New SqlParameter("@RangeDiscStaDate", System.Data.SqlDbType.VarChar, 50))
                    sqlComm.Parameters("@RangeDiscStaDate").Value = CDate("1899-01-01 00:00:00.000")
                    sqlComm.Parameters.Add(New SqlParameter("@RangeDiscEndDate", System.Data.SqlDbType.VarChar, 50))
                    sqlComm.Parameters("@RangeDiscEndDate").Value = CDate("1899-01-01 00:00:00.000")
                    sqlComm.Parameters.Add(New SqlParameter("@IsRangeDisc", System.Data.SqlDbType.VarChar, 50))
                    sqlComm.Parameters("@IsRangeDisc").Value = "N"
                    sqlComm.Parameters.Add(New SqlParameter("@BaseUom", System.Data.SqlDbType.VarChar, 5))
                    sqlComm.Parameters("@BaseUom").Value = PosStockAll1_row("BaseUom").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Operator", System.Data.SqlDbType.VarChar, 1))
                    sqlComm.Parameters("@Operator").Value = PosStockAll1_row("Operator").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@Conversion_Rate", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@Conversion_Rate").Value = If(IsDBNull(PosStockAll1_row("Conversion_Rate")), CObj(DBNull.Value), CDec(PosStockAll1_row("Conversion_Rate")))
                    sqlComm.Parameters.Add(New SqlParameter("@UOMPrice", System.Data.SqlDbType.Money, 9))
                    sqlComm.Parameters("@UOMPrice").Value = If(IsDBNull(PosStockAll1_row("UOMPrice")), CObj(DBNull.Value), CDec(PosStockAll1_row("UOMPrice")))
                    sqlComm.Parameters.Add(New SqlParameter("@sIsGSTCom", System.Data.SqlDbType.NChar, 1))
                    ' Unlike the other text columns this value is passed as the raw object, so a
                    ' DBNull here stays a database null instead of becoming an empty string.
                    sqlComm.Parameters("@sIsGSTCom").Value = PosStockAll1_row("sIsGSTCom")
                    sqlComm.Parameters.Add(New SqlParameter("@sIsGST", System.Data.SqlDbType.NChar, 1))
                    ' CChar keeps only the first character of the remote value. For example, a
                    ' value "YES" would be stored as "Y".
                    sqlComm.Parameters("@sIsGST").Value = If(IsDBNull(PosStockAll1_row("sIsGSTItem")), CObj(DBNull.Value), CChar(PosStockAll1_row("sIsGSTItem")))
                    sqlComm.Parameters.Add(New SqlParameter("@AcGstTaxCodeSupply", System.Data.SqlDbType.VarChar, 10))
                    sqlComm.Parameters("@AcGstTaxCodeSupply").Value = PosStockAll1_row("AcGstTaxCodeSupply").ToString
                    sqlComm.Parameters.Add(New SqlParameter("@IsOpenNotes", System.Data.SqlDbType.VarChar, 1))
                    sqlComm.Parameters("@IsOpenNotes").Value = PosStockAll1_row("IsOpenNotes").ToString

                    ' The label is updated on every thousandth row only. With vTotal = 2500 it
                    ' shows 1000 of 2500 and 2000 of 2500, and the final count appears only in the
                    ' completion log.
                    If vEntry Mod 1000 = 0 Then
                        lblProcess.Text = "Process Record " & vEntry.ToString & " of " & vTotal.ToString
                        Me.Refresh()
                    End If

                    ' The shared conn is opened and closed around each insert. Finally closes it
                    ' even when ExecuteNonQuery throws, and that exception then reaches the outer
                    ' catch.
                    conn.Open()
                    Try
                        sqlComm.ExecuteNonQuery()
                    Finally
                        conn.Close()
                    End Try
                    ' Cleared so the next row starts a fresh INSERT statement.
                    vSql = ""

                    '20080919
                    If chkICenter.Checked = True Then
                        ' Only rows with a non-empty NextModifierGroup are recorded.
                        ' Delete-then-insert keeps at most one AcStkAllFirstModGrp row per
                        ' barcode, and the last row processed for a barcode wins. The final update
                        ' of this method copies these values back into AcStkAll.
                        If PosStockAll1_row("NextModifierGroup").ToString <> "" Then
                            ExecuteSQLStmt("Delete From AcStkAllFirstModGrp Where Barcode=" + stQuotedStr(PosStockAll1_row("Barcode").ToString))
                            ExecuteSQLStmt("Insert Into AcStkAllFirstModGrp(Barcode, FirstModifierGroup) " + _
                                                    " VALUES(" + stQuotedStr(PosStockAll1_row("Barcode").ToString) + ", " + _
                                            stQuotedStr(PosStockAll1_row("NextModifierGroup").ToString) + ")")
                        End If
                    End If
                Next

                'Update AcStkAll from AcStkpicpath to correct the PicturePath(It is because, update will overwrite the existing photo)
                ExecuteSQLStmt("Update AcStkAll Set picturepath = (Select Top 1 PicturePath from AcStkPicPath Where " + _
                                "AcStkPicPath.Barcode = AcStkall.barcode)")

                ' Logged only when at least one row was downloaded, since it sits inside the
                ' vTotal > 0 branch.
                lstLog.Items.Add("Update Stock Item Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If

            ''Added on 15-4-2011, delete inactive items (for LANTALIA Counter)
            If chkICenter.Checked = True Then
                ' vWhere is reused for a different query: TCAcStkBal rows with Active = 'N' AND
                ' Counter = sDownCounter. Every local row with a matching Code is then deleted,
                ' whatever its UOM.
                vWhere = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                    New RemObjects.DataAbstract.Expressions.FieldExpression("Active"), _
                        New RemObjects.DataAbstract.Expressions.ConstantExpression("N", RemObjects.DataAbstract.Schema.DataType.String), _
                        RemObjects.DataAbstract.Expressions.BinaryOperator.Equal), _
                    New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                        New RemObjects.DataAbstract.Expressions.FieldExpression("Counter"), _
                        New RemObjects.DataAbstract.Expressions.ConstantExpression(sDownCounter, RemObjects.DataAbstract.Schema.DataType.String), _
                        RemObjects.DataAbstract.Expressions.BinaryOperator.Equal), _
                            RemObjects.DataAbstract.Expressions.BinaryOperator.[And])

                lstLog.Items.Add("Counter Stock Validation..." & Now.ToLongTimeString)
                Me.Refresh()

                ' Cleared before the fill so codes from an earlier run are not deleted again.
                Me.POSTCC.TCAcStkBal.Clear()

                Try
                    remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCAcStkBal"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {vWhere})
                    ' Errors in this step are caught and logged here, so the deleted-item step and
                    ' the modifier-group update still run.
                    If Me.POSTCC.TCAcStkBal.Count > 0 Then
                        For Each POSTCCTCAcStkBallrow As DataRow In Me.POSTCC.Tables("TCAcStkBal").Rows
                            ExecuteSQLStmt("Delete From AcStkAll Where Code = " + stQuotedStr(POSTCCTCAcStkBallrow("Code").ToString))
                        Next
                    End If

                Catch ex As Exception
                    lstLog.Items.Add(ex.Message & Now.ToLongTimeString)
                End Try
            End If

            ' Incremental mode only: AcTempStk rows with DeleteDate on or after dStockDate name
            ' items to remove locally. A full download needs no such step, because it rebuilds the
            ' table.
            If chkDownloadAll.Checked = False Then
                vWhere1 = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                        New RemObjects.DataAbstract.Expressions.FieldExpression("DeleteDate"), _
                            New RemObjects.DataAbstract.Expressions.ConstantExpression(dStockDate, RemObjects.DataAbstract.Schema.DataType.DateTime), _
                            RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual)

                Me.POSMisc.AcTempStk.Clear()
                ' This fill has no inner try. A failure here goes to the outer catch and skips the
                ' NextModifierGroup update below.
                remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcTempStk"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {vWhere1})

                ' vTotal is reused here for the deleted-item count, which replaces the download
                ' count.
                vTotal = Me.POSMisc.Tables("AcTempStk").Rows.Count

                If vTotal > 0 Then
                    For Each AcTempStk_row As DataRow In Me.POSMisc.Tables("AcTempStk").Rows
                        ' The delete matches on code alone, so every UOM row of a deleted item is
                        ' removed.
                        vSqlWhere = "Delete From AcStkAll Where code = " + stQuotedStr(AcTempStk_row("Code").ToString)

                        ExecuteSQLStmt(vSqlWhere)
                        vSqlWhere = ""
                    Next
                End If
            End If


            'Need to update next modifier group for all item
            ExecuteSQLStmt("Update AcStkAll Set NextModifierGroup =" + _
                            "(Select FirstModifierGroup From AcStkAllFirstModGrp With(NoLock) Where " + _
                            "Barcode=AcStkAll.Barcode)")

        Catch exp As Exception
            ' The second line names the Stockid of the last row the loop started. That row is the
            ' failing one only when the error came from inside the loop.
            lstLog.Items.Add("Error Update Stock Item " & exp.Message)
            lstLog.Items.Add("Error Stock Item : " & vCode)
        End Try

        ' These refreshes run after the Try, so they happen even when the stock update failed. LANTALIA
        ' group data is used only when chkICenter is checked.
        If chkICenter.Checked = True Then
            UpdateGroupDataLANTALIA()
        Else
            UpdateGroupData()
        End If
        ' Category and brand data are refreshed after whichever group refresh ran above, in both
        ' modes.
        UpdateCategoryData()

        UpdateBrandData()
    End Sub
#End Region
End Class
