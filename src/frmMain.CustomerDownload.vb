' Brings the local AcCard customer table in line with the server's POSCustomer data through the
' remote data adapter, then removes the cards the server lists as deleted. UpdateCardData chooses
' a full or an incremental download from chkDownloadAll and fills POSCustomer with the matching
' filter. It then writes each downloaded row into AcCard with one parameterised insert per row. It
' depends on form state shared with the rest of frmMain: the dCardDate cutoff, the connection
' conn, remoteDataAdapter, and the POSCustomer and POSMisc datasets. Progress and errors are
' reported only to lstLog and lblProcess, never to the caller.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports RemObjects.DataAbstract.Expressions
Imports RemObjects.DataAbstract.Schema
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Function"

    ''' <summary>
    ''' Runs the whole card refresh inside one Try block with no transaction. Each delete and insert
    ''' is committed as soon as it runs, so an exception stops the loop and leaves the rows already
    ''' handled in place, with only a log line to show what happened.
    ''' </summary>
    Private Sub UpdateCardData()
        Dim sSQL As String
        ' Holds the per-row delete statement. It stays empty in full-download mode, and that empty
        ' value is what skips the per-row delete there.
        Dim sDeleteCardSQL As String = ""
        ' Counts the rows handled so far for the progress label. As a local Integer it starts at
        ' 0, so the first row makes it 1.
        Dim d As Integer
        Dim i As Integer
        Dim mySQLCmd As SqlCommand
        Dim CardRow As System.Data.DataRow
        Dim MemberPointRow As System.Data.DataRow

        Dim bExpr As WhereExpression
        Dim bExprDelete As WhereExpression
        Try
            sSQL = ""
            sDeleteCardSQL = ""
            ' Full-download filter. Read from the nesting, it is ((Type <> 'S' And Active = 'Y')
            ' And IsMember = 'N') Or Code = 'CASH', so the CASH card is fetched whatever its type,
            ' active flag or member flag.
            bExpr = New BinaryExpression(New BinaryExpression(New BinaryExpression(New BinaryExpression(New FieldExpression("Type"), New ConstantExpression("S", DataType.String), BinaryOperator.NotEqual), New BinaryExpression(New FieldExpression("Active"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), BinaryOperator.And), New BinaryExpression(New FieldExpression("IsMember"), New ConstantExpression("N", DataType.String), BinaryOperator.Equal), BinaryOperator.And), New BinaryExpression(New FieldExpression("Code"), New ConstantExpression("CASH", DataType.String), BinaryOperator.Equal), BinaryOperator.Or)
            ' Incremental filter with the same conditions plus (EditDate >= dCardDate Or
            ' PosUpdateDate >= dCardDate). Code = 'CASH' is again the outermost Or, so the CASH
            ' card is downloaded on every incremental run even when it has not changed.
            bExprDelete = New BinaryExpression(New BinaryExpression(New BinaryExpression(New BinaryExpression(New BinaryExpression(New BinaryExpression(New FieldExpression("EditDate"), New ConstantExpression(dCardDate, DataType.DateTime), BinaryOperator.GreaterOrEqual), New BinaryExpression(New FieldExpression("PosUpdateDate"), New ConstantExpression(dCardDate, DataType.DateTime), BinaryOperator.GreaterOrEqual), BinaryOperator.Or), New BinaryExpression(New FieldExpression("Active"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), BinaryOperator.And), New BinaryExpression(New FieldExpression("Type"), New ConstantExpression("S", DataType.String), BinaryOperator.NotEqual), BinaryOperator.And), New BinaryExpression(New FieldExpression("IsMember"), New ConstantExpression("N", DataType.String), BinaryOperator.Equal), BinaryOperator.And), New BinaryExpression(New FieldExpression("Code"), New ConstantExpression("CASH", DataType.String), BinaryOperator.Equal), BinaryOperator.Or)
            lstLog.Items.Add("Download Customer Record from Server..." & Now.ToLongTimeString) : Me.Refresh()
            ' Clearing first keeps rows left over from an earlier call from being inserted a
            ' second time.
            POSCustomer.Clear()
            If Me.chkDownloadAll.Checked = True Then
                ' Fill takes parallel arrays of table names and filters, so the single
                ' WhereExpression applies to the POSCustomer table.
                remoteDataAdapter.Fill(POSCustomer, New String() {"POSCustomer"}, New WhereExpression() {bExpr})
                ' The table is truncated only after the fill has returned, so a failing download
                ' jumps to the Catch with the local cards still intact. A failure later in the
                ' loop, however, leaves AcCard holding only the rows inserted before it.
                Me.ExecuteSQLStmt("Truncate Table AcCard")
            Else
                remoteDataAdapter.Fill(POSCustomer, New String() {"POSCustomer"}, New WhereExpression() {bExprDelete})
            End If

            ' i is the number of rows to write and the total shown in the progress text. When it
            ' is 0, the loop and its completion message are both skipped.
            i = POSCustomer.Tables("PosCustomer").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & i.ToString())
            lstLog.Items.Add("Updating Customer Record..." & Now.ToLongTimeString) : Me.Refresh()
            If i > 0 Then
                For Each CardRow In POSCustomer.Tables("PosCustomer").Rows
                    d = d + 1
                    If Me.chkDownloadAll.Checked = False Then
                        ' In incremental mode each card is deleted locally before it is
                        ' re-inserted, so a card already in AcCard is replaced rather than
                        ' duplicated. A card that is new to this store simply finds nothing to
                        ' delete.
                        sDeleteCardSQL = "Delete From Accard Where code = " & stQuotedStr(CardRow("Code").ToString)
                    End If

                    If sDeleteCardSQL <> "" Then
                        Me.ExecuteSQLStmt(sDeleteCardSQL)
                        sDeleteCardSQL = ""
                    End If

                    ' sSQL is reset to "" after every execution, so the appended text always forms
                    ' exactly one Insert for the current row; without that reset the next row's
                    ' command would repeat this row's Insert.
                    sSQL = sSQL & " Insert Into AcCard(Code,Name,Address1,Address2,Address3,Address4,Area,Tel1,Tel2,"
                    sSQL = sSQL & "Fax,Email,Race,DOB,Occupation,MaritalStatus,IncomeCode,"
                    sSQL = sSQL & "CreateBy,CreateDate,EditBy,EditDate,SalesPerson,Gender,Name1,"
                    sSQL = sSQL & "HandPhone,Contact1,Contact2,AllowExceed,IsMember,ICNo,MemberNo,"
                    sSQL = sSQL & "PointMethod,PriceCode,CustomerDiscount1,CustomerDiscount2,CustomerDiscount3,"
                    sSQL = sSQL & "CustomerDiscount4,CardGroup,CustomerTermID,JoinDate,ExpireDate,MarriageDate,PointBal1,PointBal2,Notes,Active,IsNew,IsSync,sIsGST,GSTCode,Currency)"
                    sSQL = sSQL & " VALUES(@Code,@Name,@Address1,@Address2,@Address3,@Address4,@Area,@Tel1,@Tel2,"
                    sSQL = sSQL & "@Fax,@Email,@Race,@DOB,@Occupation,@MaritalStatus,@IncomeCode,"
                    sSQL = sSQL & "@CreateBy,@CreateDate,@EditBy,@EditDate,@SalesPerson,@Gender,@Name1,"
                    sSQL = sSQL & "@HandPhone,@Contact1,@Contact2,@AllowExceed,@IsMember,@ICNo,@MemberNo,"
                    sSQL = sSQL & "@PointMethod,@PriceCode,@CustomerDiscount1,@CustomerDiscount2,@CustomerDiscount3,"
                    sSQL = sSQL & "@CustomerDiscount4,@CardGroup,@CustomerTermID,@JoinDate,@ExpireDate,@MarriageDate,@PointBal1,@PointBal2,@Notes,@Active,@IsNew,@IsSync,@sIsGST,@GSTCode,@Currency)"
                    ' A fresh command is built for every row, so no parameter carries over from
                    ' the previous card. Values are read from CardRow by column name, and string
                    ' columns go through ToString, which turns a DBNull into an empty string
                    ' rather than a database NULL.
                    mySQLCmd = New SqlCommand(sSQL, conn)
                    mySQLCmd.Parameters.Add(New SqlParameter("@Code", SqlDbType.VarChar, 20))
                    mySQLCmd.Parameters("@Code").Value = CardRow("Code").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Name", SqlDbType.VarChar, 100))
                    mySQLCmd.Parameters("@Name").Value = CardRow("Name").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Address1", SqlDbType.VarChar, 50))
                    mySQLCmd.Parameters("@Address1").Value = CardRow("Address1").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Address2", SqlDbType.VarChar, 50))
                    mySQLCmd.Parameters("@Address2").Value = CardRow("Address2").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Address3", SqlDbType.VarChar, 50))
                    mySQLCmd.Parameters("@Address3").Value = CardRow("Address3").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Address4", SqlDbType.VarChar, 50))
                    mySQLCmd.Parameters("@Address4").Value = CardRow("Address4").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Area", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@Area").Value = CardRow("Area").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Tel1", SqlDbType.VarChar, 20))
                    mySQLCmd.Parameters("@Tel1").Value = CardRow("Tel1").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Tel2", SqlDbType.VarChar, 20))
                    mySQLCmd.Parameters("@Tel2").Value = CardRow("Tel2").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Fax", SqlDbType.VarChar, 20))
                    mySQLCmd.Parameters("@Fax").Value = CardRow("Fax").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Email", SqlDbType.VarChar, 50))
                    mySQLCmd.Parameters("@Email").Value = CardRow("Email").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Race", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@Race").Value = CardRow("Race").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@DOB", SqlDbType.DateTime, 4))
                    ' CDate throws on a DBNull value, so an empty date is passed on as DBNull.
                    ' CDec and CDbl below are handled the same way.
                    mySQLCmd.Parameters("@DOB").Value = If(IsDBNull(CardRow("DOB")), DBNull.Value, CObj(CDate(CardRow("DOB"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@Occupation", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@Occupation").Value = CardRow("Occupation").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@MaritalStatus", SqlDbType.VarChar, 1))
                    mySQLCmd.Parameters("@MaritalStatus").Value = CardRow("MaritalStatus").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@IncomeCode", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@IncomeCode").Value = CardRow("IncomeCode").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@CreateBy").Value = CardRow("CreateBy").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    mySQLCmd.Parameters("@CreateDate").Value = If(IsDBNull(CardRow("CreateDate")), DBNull.Value, CObj(CDate(CardRow("CreateDate"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@EditBy").Value = CardRow("EditBy").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    mySQLCmd.Parameters("@EditDate").Value = If(IsDBNull(CardRow("EditDate")), DBNull.Value, CObj(CDate(CardRow("EditDate"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@SalesPerson", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@SalesPerson").Value = CardRow("SalesPerson").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Gender", SqlDbType.VarChar, 1))
                    mySQLCmd.Parameters("@Gender").Value = CardRow("Gender").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Name1", SqlDbType.VarChar, 100))
                    mySQLCmd.Parameters("@Name1").Value = CardRow("Name1").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@HandPhone", SqlDbType.VarChar, 20))
                    mySQLCmd.Parameters("@HandPhone").Value = CardRow("HandPhone").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Contact1", SqlDbType.VarChar, 50))
                    mySQLCmd.Parameters("@Contact1").Value = CardRow("Contact1").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Contact2", SqlDbType.VarChar, 50))
                    mySQLCmd.Parameters("@Contact2").Value = CardRow("Contact2").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@AllowExceed", SqlDbType.VarChar, 1))
                    mySQLCmd.Parameters("@AllowExceed").Value = CardRow("AllowExceed").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@IsMember", SqlDbType.VarChar, 1))
                    mySQLCmd.Parameters("@IsMember").Value = CardRow("IsMember").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@ICNo", SqlDbType.VarChar, 20))
                    mySQLCmd.Parameters("@ICNo").Value = CardRow("ICNo").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@MemberNo", SqlDbType.VarChar, 20))
                    mySQLCmd.Parameters("@MemberNo").Value = CardRow("MemberNo").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@PointMethod", SqlDbType.VarChar, 1))
                    mySQLCmd.Parameters("@PointMethod").Value = CardRow("PointMethod").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@PriceCode", SqlDbType.Int, 8))
                    ' Goes through ToString first, so a DBNull PriceCode would become "" and CInt
                    ' would throw; it is passed on as DBNull instead, like a null date.
                    mySQLCmd.Parameters("@PriceCode").Value = If(IsDBNull(CardRow("PriceCode")), DBNull.Value, CObj(CInt(CardRow("PriceCode").ToString)))
                    mySQLCmd.Parameters.Add(New SqlParameter("@CustomerDiscount1", SqlDbType.Money, 9))
                    mySQLCmd.Parameters("@CustomerDiscount1").Value = If(IsDBNull(CardRow("CustomerDiscount1")), DBNull.Value, CObj(CDec(CardRow("CustomerDiscount1"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@CustomerDiscount2", SqlDbType.Money, 9))
                    mySQLCmd.Parameters("@CustomerDiscount2").Value = If(IsDBNull(CardRow("CustomerDiscount2")), DBNull.Value, CObj(CDec(CardRow("CustomerDiscount2"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@CustomerDiscount3", SqlDbType.Money, 9))
                    mySQLCmd.Parameters("@CustomerDiscount3").Value = If(IsDBNull(CardRow("CustomerDiscount3")), DBNull.Value, CObj(CDec(CardRow("CustomerDiscount3"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@CustomerDiscount4", SqlDbType.Money, 9))
                    mySQLCmd.Parameters("@CustomerDiscount4").Value = If(IsDBNull(CardRow("CustomerDiscount4")), DBNull.Value, CObj(CDec(CardRow("CustomerDiscount4"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@CardGroup", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@CardGroup").Value = CardRow("CardGroup").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@CustomerTermID", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@CustomerTermID").Value = CardRow("CustomerTermID").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@JoinDate", SqlDbType.DateTime, 4))
                    mySQLCmd.Parameters("@JoinDate").Value = If(IsDBNull(CardRow("JoinDate")), DBNull.Value, CObj(CDate(CardRow("JoinDate"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@ExpireDate", SqlDbType.DateTime, 4))
                    mySQLCmd.Parameters("@ExpireDate").Value = If(IsDBNull(CardRow("ExpireDate")), DBNull.Value, CObj(CDate(CardRow("ExpireDate"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@MarriageDate", SqlDbType.DateTime, 4))
                    mySQLCmd.Parameters("@MarriageDate").Value = If(IsDBNull(CardRow("MarriageDate")), DBNull.Value, CObj(CDate(CardRow("MarriageDate"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@PointBal1", SqlDbType.Float, 6))
                    mySQLCmd.Parameters("@PointBal1").Value = If(IsDBNull(CardRow("PointBal1")), DBNull.Value, CObj(CDbl(CardRow("PointBal1"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@PointBal2", SqlDbType.Float, 6))
                    mySQLCmd.Parameters("@PointBal2").Value = If(IsDBNull(CardRow("PointBal2")), DBNull.Value, CObj(CDbl(CardRow("PointBal2"))))
                    mySQLCmd.Parameters.Add(New SqlParameter("@Notes", SqlDbType.Text))
                    mySQLCmd.Parameters("@Notes").Value = CardRow("Notes").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Active", SqlDbType.NVarChar, 10))
                    mySQLCmd.Parameters("@Active").Value = CardRow("Active").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@IsNew", SqlDbType.NVarChar, 1))
                    ' IsNew and IsSync are fixed values rather than copies from the server row, so
                    ' every downloaded card is stored with IsNew = 'N' and IsSync = 'Y' whatever
                    ' the server holds.
                    mySQLCmd.Parameters("@IsNew").Value = "N"
                    mySQLCmd.Parameters.Add(New SqlParameter("@IsSync", SqlDbType.NVarChar, 1))
                    mySQLCmd.Parameters("@IsSync").Value = "Y"
                    mySQLCmd.Parameters.Add(New SqlParameter("@sIsGst", SqlDbType.NVarChar, 1))
                    mySQLCmd.Parameters("@sIsGst").Value = CardRow("sIsGst").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@GSTCode", SqlDbType.NVarChar, 30))
                    mySQLCmd.Parameters("@GSTCode").Value = CardRow("GstCode").ToString
                    mySQLCmd.Parameters.Add(New SqlParameter("@Currency", SqlDbType.VarChar, 10))
                    mySQLCmd.Parameters("@Currency").Value = CardRow("Currency").ToString


                    ' Updates the label only on every 1000th row, so the form repaints at most
                    ' once per thousand inserts. With 2500 rows it shows 1000 and 2000 but never
                    ' the final count; the completion log line reports the end instead.
                    If d Mod 1000 = 0 Then
                        lblProcess.Text = "Process Record " & d.ToString & " of " & i.ToString : Me.Refresh()
                    End If
                    ' The connection is opened and closed around each single insert. The Finally
                    ' closes it even when ExecuteNonQuery throws, before the exception reaches the
                    ' outer Catch and ends the loop.
                    conn.Open()
                    Try
                        mySQLCmd.ExecuteNonQuery()
                    Finally
                        conn.Close()
                    End Try

                    sSQL = ""

                Next
                lstLog.Items.Add("Update Customer Record Completed..." & Now.ToLongTimeString) : Me.Refresh()
            End If

            ' The delete pass runs only on incremental runs, because a full download has already
            ' rebuilt AcCard entirely from the server rows.
            If Me.chkDownloadAll.Checked = False Then
                ' The variable is reused for a different filter: AcTempMember rows whose
                ' DeleteDate is strictly after dCardDate. This differs from the >= used for edits,
                ' so a deletion stamped exactly at the cutoff is not picked up here.
                bExprDelete = New BinaryExpression(New FieldExpression("DeleteDate"), New ConstantExpression(dCardDate, DataType.DateTime), BinaryOperator.Greater)
                ' Cleared before the fill so that the row count and the deletes cover only this
                ' run's result.
                Me.POSMisc.AcTempMember.Clear()
                remoteDataAdapter.Fill(POSMisc, New String() {"AcTempMember"}, New WhereExpression() {bExprDelete})
                i = POSMisc.Tables("AcTempMember").Rows.Count
                If i > 0 Then
                    For Each MemberPointRow In POSMisc.Tables("AcTempMember").Rows
                        ' Each listed code is removed from AcCard. A code that is not present
                        ' locally makes the delete affect no rows, and the loop carries on.
                        sSQL = "Delete From Accard Where code = " & stQuotedStr(MemberPointRow("Code").ToString)
                        Me.ExecuteSQLStmt(sSQL)
                        sSQL = ""
                    Next
                End If
            End If

        Catch ex As Exception
            ' The exception is logged and not rethrown, so a caller cannot tell a failed refresh
            ' from a successful one except through the text in lstLog.
            lstLog.Items.Add("Error Update Card File " & ex.Message)
        End Try

    End Sub

#End Region


End Class
