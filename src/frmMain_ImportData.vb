' Replaces the stock item and stock group tables with records exported as XML into the folder
' named in txtImportDir. btnImport_Click runs a fixed chain of import routines and shows the
' success message only if none of them throws. Each routine shown here reads a column list from
' the first line of a companion "Col" file, builds a string-column DataTable from it, loads the
' data file with ReadXml, empties the target table and inserts every row through a table adapter
' bound to the form's conn. Progress goes to lstLog and lblProcess, with Me.Refresh so the form
' repaints during long loops.
Imports System.Data.SqlClient
Imports System.IO
Imports ZenroTro.StdFunc

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads AcStkAll.xml into a DataTable and rebuilds the AcStkAll table from it. Picture paths
    ''' are not in the file, so they are parked in AcStkPicPath before the table is emptied and
    ''' copied back after the inserts.
    ''' </summary>
    Private Sub ImportStockData()
        Dim RowAffect As Integer
        Dim ColumnNames() As String
        Dim InFile As IO.StreamReader = Nothing
        Dim InStru As IO.StreamReader = Nothing
        Try
            Dim RecCnt As Integer
            Dim StkTable As New DataTable
            RecCnt = 0

            ' Both files are needed. If either is missing, the method only logs and returns
            ' without throwing, so btnImport_Click carries on with the next import and the
            ' existing stock table is left as it was.
            If IsFileExist(txtImportDir.Text & "\AcStkAll.xml") And IsFileExist(txtImportDir.Text & "\AcStkAllCol.xml") Then
            Else
                lstLog.Items.Add("Stock Item File Not Found...")
                Exit Sub
            End If
            InFile = New IO.StreamReader(txtImportDir.Text & "\AcStkAll.xml")
            InStru = New IO.StreamReader(txtImportDir.Text & "\AcStkAllCol.xml")
            Dim StrLine As String
            Dim RowCount As Integer
            Dim IndCnt As Integer
            Dim RowFields As DataRow
            StrLine = ""

            ' Only the first line of the column file is used. For example, "StockID|Uom|BarCode"
            ' gives three columns. An empty file makes ReadLine return Nothing, and the ToString
            ' call then throws, which the Catch logs and rethrows.
            StrLine = InStru.ReadLine().ToString
            'dataset defintion
            StkTable.TableName = "AcStkAll"
            ' Columns added by name alone are String columns, so every value read from the XML
            ' arrives as text and is converted with CDec or CDate at insert time.
            ColumnNames = StrLine.Split("|")
            For IndCnt = 0 To ColumnNames.GetUpperBound(0)
                StkTable.Columns.Add(ColumnNames(IndCnt))
            Next
            ' The table name and columns must be set before this call, because ReadXml needs a
            ' defined schema to fill rows. A field absent from a record stays DBNull, which is why
            ' the Insert below tests IsDBNull.
            StkTable.ReadXml(InFile)
            InFile.Close()
            InStru.Close()

            lstLog.Items.Add("Importing Stock Item..." & Now.ToLongTimeString)
            Me.Refresh()

            ' These two statements must run before the Truncate. They first drop saved paths for
            ' barcodes now in AcStkAll, then save each current item's path that is not NULL and
            ' not equal to the stQuotedStr value. Without this step every picture path would be
            ' lost.
            ExecuteSQLStmt("Delete from AcStkPicPath Where Barcode In (Select Barcode from AcStkAll)")
            ExecuteSQLStmt("Insert into AcStkPicPath Select Barcode,PicturePath from AcStkall Where Not picturepath Is null and not Picturepath =" & stQuotedStr(""))

            ' The table is emptied even when the file holds no rows, so an empty export leaves
            ' AcStkAll empty and skips the path restore.
            ExecuteSQLStmt("Truncate Table AcStkAll")

            RowCount = StkTable.Rows.Count
            lstLog.Items.Add("Total Item to be update :" & RowCount.ToString)
            lstLog.Items.Add("Updating Stock Item Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If RowCount > 0 Then

                ' The adapter is pointed at the shared connection so the inserts use the same
                ' database as ExecuteSQLStmt.
                AcStkAllTableAdapter.Connection = conn
                For Each RowFields In StkTable.Rows

                    RecCnt = RecCnt + 1

                    ' The argument order must match the adapter's Insert parameters. A number or
                    ' date missing from the file is stored as NULL. A blank or unparsable one makes
                    ' CDec or CDate throw; the loop then stops, and the rows inserted so far stay.
                    AcStkAllTableAdapter.Insert(RowFields("StockID").ToString, RowFields("Uom").ToString, RowFields("IsBaseUom").ToString, RowFields("Uom").ToString, "M", 1, 0, RowFields("BarCode").ToString, If(IsDBNull(RowFields("POSPrice")), CType(Nothing, Decimal?), CDec(RowFields("POSPrice"))), RowFields("Description").ToString, _
                                      RowFields("Description1").ToString, RowFields("Category").ToString, If(IsDBNull(RowFields("Cost")), CType(Nothing, Decimal?), CDec(RowFields("Cost"))), If(IsDBNull(RowFields("Price1")), CType(Nothing, Decimal?), CDec(RowFields("Price1"))), If(IsDBNull(RowFields("Price2")), CType(Nothing, Decimal?), CDec(RowFields("Price2"))), If(IsDBNull(RowFields("Price3")), CType(Nothing, Decimal?), CDec(RowFields("Price3"))), If(IsDBNull(RowFields("Price4")), CType(Nothing, Decimal?), CDec(RowFields("Price4"))), If(IsDBNull(RowFields("Price5")), CType(Nothing, Decimal?), CDec(RowFields("Price5"))), 0, 0, 0, If(IsDBNull(RowFields("BalanceQty")), CType(Nothing, Decimal?), CDec(RowFields("BalanceQty"))), _
                                      RowFields("Notes").ToString, RowFields("Grp").ToString, RowFields("Brand").ToString, "", "", RowFields("Colour").ToString, RowFields("Sizes").ToString, _
                                      If(IsDBNull(RowFields("MinimumPrice")), CType(Nothing, Decimal?), CDec(RowFields("MinimumPrice"))), 0, 0, If(IsDBNull(RowFields("POSPoints")), CType(Nothing, Decimal?), CDec(RowFields("POSPoints"))), If(IsDBNull(RowFields("POSRedeemPoints")), CType(Nothing, Decimal?), CDec(RowFields("POSRedeemPoints"))), RowFields("ISBN").ToString, RowFields("Pwp").ToString, If(IsDBNull(RowFields("PwpDate")), CType(Nothing, Date?), CDate(RowFields("PwpDate"))), _
                                      0, 0, If(IsDBNull(RowFields("POSPwpAmount")), CType(Nothing, Decimal?), CDec(RowFields("POSPwpAmount"))), If(IsDBNull(RowFields("POSPwpPrice")), CType(Nothing, Decimal?), CDec(RowFields("POSPwpPrice"))), RowFields("MixID").ToString, If(IsDBNull(RowFields("DiscQty")), CType(Nothing, Decimal?), CDec(RowFields("DiscQty"))), If(IsDBNull(RowFields("Discount")), CType(Nothing, Decimal?), CDec(RowFields("Discount"))), _
                                      0, 0, "", RowFields("POSIsFreeOne").ToString, If(IsDBNull(RowFields("PromoPrice")), CType(Nothing, Decimal?), CDec(RowFields("PromoPrice"))), If(IsDBNull(RowFields("PromoStaTime")), CType(Nothing, Date?), CDate(RowFields("PromoStaTime"))), If(IsDBNull(RowFields("PromoEndTime")), CType(Nothing, Date?), CDate(RowFields("PromoEndTime"))), "N", "N", If(IsDBNull(RowFields("StkStaDate")), CType(Nothing, Date?), CDate(RowFields("StkStaDate"))), _
                                      If(IsDBNull(RowFields("PwpEndDate")), CType(Nothing, Date?), CDate(RowFields("PwpEndDate"))), If(IsDBNull(RowFields("FreeStaDate")), CType(Nothing, Date?), CDate(RowFields("FreeStaDate"))), If(IsDBNull(RowFields("FreeEndDate")), CType(Nothing, Date?), CDate(RowFields("FreeEndDate"))), RowFields("ChPriceExc").ToString, RowFields("Counter").ToString, If(IsDBNull(RowFields("EditDate")), CType(Nothing, Date?), CDate(RowFields("EditDate"))), If(IsDBNull(RowFields("MixStaDate")), CType(Nothing, Date?), CDate(RowFields("MixStaDate"))), _
                                      If(IsDBNull(RowFields("MixEndDate")), CType(Nothing, Date?), CDate(RowFields("MixEndDate"))), 0, If(IsDBNull(RowFields("MixDiscount")), CType(Nothing, Decimal?), CDec(RowFields("MixDiscount"))), "", If(IsDBNull(RowFields("Tax")), CType(Nothing, Decimal?), CDec(RowFields("Tax"))), RowFields("ArticleNo").ToString, "N", RowFields("Active").ToString, _
                                      RowFields("AcGstTaxCodeSupply").ToString, RowFields("IsOpenNotes").ToString, RowFields("sIsGSTCom").ToString, RowFields("sIsGSTItem").ToString)
                    ' The label refreshes only on records 1, 1001, 2001 and so on. For example,
                    ' 1001 Mod 1000 = 1, while 1000 Mod 1000 = 0. This keeps repaints from slowing
                    ' a large import.
                    If RecCnt Mod 1000 = 1 Then
                        lblProcess.Text = "Process Record " & RecCnt.ToString & " of " & RowCount.ToString
                        Me.Refresh()
                    End If
                Next
                ' Items whose barcode is not in AcStkPicPath get a NULL picture path. If
                ' AcStkPicPath holds one barcode twice, the first path found is taken. It only
                ' runs when the export had rows.
                ExecuteSQLStmt("Update AcStkAll Set picturepath = (Select Top 1 PicturePath from AcStkPicPath Where AcStkPicPath.Barcode = AcStkall.barcode)")

                lstLog.Items.Add("Import Stock Item Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Update Stock Item " & ex.Message)
            ' Rethrowing after logging lets btnImport_Click stop the chain and show its error
            ' message.
            Throw
        Finally
            ' The readers are closed on the normal path already. Disposing them here covers an
            ' exception thrown before those Close calls, and disposing a closed reader again has
            ' no effect.
            If InFile IsNot Nothing Then InFile.Dispose()
            If InStru IsNot Nothing Then InStru.Dispose()
        End Try
    End Sub


    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImport.Click
        If CheckOneEz() = True Then
            Exit Sub
        End If

        ' This folder is created if absent, but the imports read from txtImportDir.Text, not from
        ' this path.
        Dim dir As New DirectoryInfo("C:\EldeNix\TouchNPOS\Data\Import")
        If dir.Exists = False Then
            dir.Create()
        End If

        ' ImportStockData and ImportGroupData log their own errors and pass them on, so a failure
        ' in either stops the sequence before the success message.
        Try
            TabControl1.SelectTab(0)
            ' Order matters: each routine reads its own files, and the first one that throws skips
            ' all later ones. Routines whose files are missing return quietly, so the success
            ' message can appear even when some data was not imported.
            ImportStockData()
            ImportGroupData()
            ImportCategoryData()
            ImportCardData()
            ImportMiscData()
            ImportStockPromotion()
            ImportPWPPromotion()
            ImportBuyNFreeN()
            ImportCardGroupDiscount()
            ImportDiscountQty()
            MsgBox("Successful Import Data...", MsgBoxStyle.OkOnly, "Import")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            lstLog.Items.Add(ex.Message)
            MsgBox("Error During Import Data...", MsgBoxStyle.OkOnly, "Error Importing...")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the AcGroup table from AcGroup.xml, using the same column file and ReadXml steps as
    ''' the stock import.
    ''' </summary>
    Private Sub ImportGroupData()
        Dim RowAffect As Integer
        Dim ColumnNames() As String
        Dim InFile As IO.StreamReader = Nothing
        Dim InStru As IO.StreamReader = Nothing
        Try
            Dim RecCnt As Integer
            Dim GroupTable As New DataTable
            RecCnt = 0
            ' When either file is missing, the method logs and returns, leaving AcGroup untouched
            ' and letting the chain continue.
            If IsFileExist(txtImportDir.Text & "\AcGroup.xml") And IsFileExist(txtImportDir.Text & "\AcGroupCol.xml") Then
            Else
                lstLog.Items.Add("Group File Not Found...")
                Exit Sub
            End If

            InFile = New IO.StreamReader(txtImportDir.Text & "\AcGroup.xml")
            InStru = New IO.StreamReader(txtImportDir.Text & "\AcGroupCol.xml")
            Dim StrLine As String
            Dim RowCount As Integer
            Dim IndCnt As Integer
            Dim RowFields As DataRow
            StrLine = ""

            StrLine = InStru.ReadLine().ToString
            'dataset defintion
            GroupTable.TableName = "AcGroup"
            ColumnNames = StrLine.Split("|")
            For IndCnt = 0 To ColumnNames.GetUpperBound(0)
                GroupTable.Columns.Add(ColumnNames(IndCnt))
            Next
            GroupTable.ReadXml(InFile)
            InFile.Close()
            InStru.Close()

            lstLog.Items.Add("Importing Group Record..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Truncation happens before the row count is checked, so an export with no rows leaves
            ' AcGroup empty.
            ExecuteSQLStmt("Truncate Table AcGroup")

            RowCount = GroupTable.Rows.Count
            lstLog.Items.Add("Total Item to be update :" & RowCount.ToString)
            lstLog.Items.Add("Updating Stock Group Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If RowCount > 0 Then

                AcGroupTableAdapter.Connection = conn
                For Each RowFields In GroupTable.Rows

                    RecCnt = RecCnt + 1

                    ' Unlike the stock insert, nothing here is tested for DBNull. A missing or
                    ' blank CreateDate, EditDate, Points or PointAmount makes CDate or CDec throw,
                    ' which ends the loop and keeps only the groups inserted so far.
                    AcGroupTableAdapter.Insert(RowFields("Code").ToString, RowFields("Description").ToString, RowFields("CreateBy").ToString, CDate(RowFields("CreateDate")), _
                                               RowFields("EditBy").ToString, CDate(RowFields("EditDate")), CDec(RowFields("Points")), CDec(RowFields("PointAmount")))
                    ' The label and form refresh on every row, not every thousandth, which is
                    ' workable only because group files are small.
                    lblProcess.Text = "Process Record " & RecCnt.ToString & " of " & RowCount.ToString
                    Me.Refresh()

                Next
                lstLog.Items.Add("Update Stock Group Completed..." & Now.ToLongTimeString)
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Update Stock Group Data " & ex.Message)
            ' Rethrown so btnImport_Click skips the remaining imports and reports the error.
            Throw
        Finally
            If InFile IsNot Nothing Then InFile.Dispose()
            If InStru IsNot Nothing Then InStru.Dispose()
        End Try
    End Sub

End Class
