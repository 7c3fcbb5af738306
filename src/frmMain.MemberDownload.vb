' Downloads member card records from a remote data service into the local AcCard SQL Server table
' and keeps that table in step with the server. UpdateCardDataMember picks a full or incremental
' filter from chkDownloadAll, fills POSCustomer through remoteDataAdapter, then writes each
' returned row into AcCard with its own parameterized insert. It calls DeleteCardByCode first
' whenever existing local rows must be replaced. In incremental mode it then fetches AcTempMember
' rows deleted since dCardDate and removes those codes locally. Both methods share the form's
' conn, opening and closing it around each statement, so it must be closed between calls.
Imports System.Data.SqlClient
Imports System.IO
Imports POSClientConstruct.clsConstruct
Imports RemObjects.DataAbstract
Imports SLR.SLRUtility
Imports RemObjects.DataAbstract.Schema
Imports RemObjects.DataAbstract.Expressions

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each SQL statement commits on its own with no enclosing transaction. If any step throws, the
    ''' Catch at the end logs the message and the remaining rows are skipped, while rows already
    ''' deleted or inserted stay as they are.
    ''' </summary>
    Private Sub UpdateCardDataMember()
        Dim ADOQuery As String = ""
        Dim ADOUpdate As String = ""
        Dim x As Integer
        Dim dRow As DataRow
        Dim ctr As Integer
        Dim wExpr1, wExpr2 As WhereExpression

        Try
            ' Filter for a full download: ((Type <> 'S' And Active = 'Y') And IsMember = 'Y') Or
            ' Code = 'CASH'. The Or is outermost, so the CASH card comes down whatever its type or
            ' flags. For example, a card with Type 'C' and Active 'N' is excluded, while CASH with
            ' Type 'S' is included.
            wExpr1 = New BinaryExpression( _
                           New BinaryExpression( _
                           New BinaryExpression( _
                           New BinaryExpression(New FieldExpression("Type"), New ConstantExpression("S", DataType.String), BinaryOperator.NotEqual), _
                           New BinaryExpression(New FieldExpression("Active"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), _
                           BinaryOperator.[And]), _
                           New BinaryExpression(New FieldExpression("IsMember"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), _
                           BinaryOperator.[And]), _
                           New BinaryExpression(New FieldExpression("Code"), New ConstantExpression("CASH", DataType.String), BinaryOperator.Equal), _
                           BinaryOperator.[Or])

            ' Filter for an incremental download. It is the same as the full filter plus (EditDate
            ' >= dCardDate Or PosUpdateDate >= dCardDate) inside the And chain. A card qualifies
            ' when either date is on or after dCardDate, so a card touched only on the POS side
            ' still comes down. The comparison is inclusive, so a card stamped exactly at
            ' dCardDate is fetched again next time.
            wExpr2 = New BinaryExpression( _
                               New BinaryExpression( _
                                New BinaryExpression( _
                                New BinaryExpression( _
                                New BinaryExpression( _
                                New BinaryExpression(New FieldExpression("EditDate"), New ConstantExpression(dCardDate, DataType.DateTime), BinaryOperator.GreaterOrEqual), _
                                New BinaryExpression(New FieldExpression("PosUpdateDate"), New ConstantExpression(dCardDate, DataType.DateTime), BinaryOperator.GreaterOrEqual), _
                                BinaryOperator.[Or]), _
                                New BinaryExpression(New FieldExpression("Active"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), _
                                BinaryOperator.[And]), _
                                New BinaryExpression(New FieldExpression("Type"), New ConstantExpression("S", DataType.String), BinaryOperator.NotEqual), _
                                BinaryOperator.[And]), _
                                New BinaryExpression(New FieldExpression("IsMember"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), _
                                BinaryOperator.[And]), _
                                New BinaryExpression(New FieldExpression("Code"), New ConstantExpression("CASH", DataType.String), BinaryOperator.Equal), _
                                BinaryOperator.[Or])

            ' Refresh repaints the form so the log line shows before the blocking fetch starts.
            lstLog.Items.Add("Download Member Record from Server..." & Now.ToLongTimeString)
            Refresh()

            ' Clearing first means the row count and the loop below see only this fetch, not rows
            ' left from an earlier run.
            POSCustomer.Clear()
            ' Only a full download with chkCustomer unchecked empties AcCard. With chkCustomer
            ' checked, existing cards stay; CASH is removed here and each downloaded card by Code below.
            If chkDownloadAll.Checked And chkCustomer.CheckState = CheckState.Unchecked Then
                Call ExecuteSQLStmt("Truncate Table AcCard")
            End If

            If chkDownloadAll.Checked Then
                ' The CASH delete is only queued here and runs after the Fill succeeds. If the
                ' fetch throws, the local CASH card is left in place. After a truncate it simply
                ' deletes nothing.
                ADOQuery = "Delete From Accard Where code = 'CASH'"
            End If

            If chkDownloadAll.Checked Then
                ' Fill loads the server rows matching the chosen filter into the POSCustomer table
                ' of the POSCustomer dataset. That table is read back below as "PosCustomer".
                remoteDataAdapter.Fill(Me.POSCustomer, New String() {"POSCustomer"}, New WhereExpression() {wExpr1})
            Else
                remoteDataAdapter.Fill(Me.POSCustomer, New String() {"POSCustomer"}, New WhereExpression() {wExpr2})
            End If

            ' Runs the queued CASH delete, if any. The CASH row from the download is then inserted
            ' again by the loop.
            If ADOQuery <> "" Then
                Call ExecuteSQLStmt(ADOQuery)
                ADOQuery = ""
            End If

            ' x serves both the log line and the "of x" total in the progress label.
            x = POSCustomer.Tables("PosCustomer").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & x.ToString)

            lstLog.Items.Add("Updating Member Record..." & Now.ToLongTimeString)
            Refresh()


            ' In full mode with chkCustomer unchecked no per-row delete happens. The loop relies on
            ' the truncate above to make room for each insert.
            If x > 0 Then
                For Each dRow In POSCustomer.Tables("PosCustomer").Rows
                    ' ctr is the 1-based position of the current row and drives the progress
                    ' label.
                    ctr += 1
                    ' In incremental mode, or in full mode with chkCustomer checked, each downloaded
                    ' card is deleted by Code and then
                    ' inserted. Together the two steps act as an update, or as a plain insert when
                    ' the card is new locally.
                    If chkDownloadAll.Checked = False OrElse chkCustomer.CheckState <> CheckState.Unchecked Then
                        ' Deleting by Code removes every local row with that code, so duplicates
                        ' collapse into the single row inserted next.
                        DeleteCardByCode(dRow.Item("Code").ToString)
                    End If

                    ' ADOUpdate is appended to rather than assigned, so it must be empty at the
                    ' start of each row. The reset at the end of the loop keeps each command to
                    ' one insert. The column list and the VALUES list must match position by
                    ' position, and each placeholder needs a parameter added below.
                    ADOUpdate = ADOUpdate & " Insert Into AcCard(Code,Name,Address1,Address2,Address3,Address4,Area,Tel1,Tel2,"
                    ADOUpdate = ADOUpdate & "Fax,Email,Race,DOB,Occupation,MaritalStatus,IncomeCode,"
                    ADOUpdate = ADOUpdate & "CreateBy,CreateDate,EditBy,EditDate,SalesPerson,Gender,Name1,"
                    ADOUpdate = ADOUpdate & "HandPhone,Contact1,Contact2,AllowExceed,IsMember,ICNo,MemberNo,"
                    ADOUpdate = ADOUpdate & "PointMethod,PriceCode,CustomerDiscount1,CustomerDiscount2,CustomerDiscount3,"
                    ADOUpdate = ADOUpdate & "CustomerDiscount4,CardGroup,CustomerTermID,JoinDate,ExpireDate,MarriageDate,PointBal1,PointBal2,Notes,Active,IsNew,IsSync,sIsGST,GSTCode,Currency)"
                    ADOUpdate = ADOUpdate & " VALUES(@Code,@Name,@Address1,@Address2,@Address3,@Address4,@Area,@Tel1,@Tel2,"
                    ADOUpdate = ADOUpdate & "@Fax,@Email,@Race,@DOB,@Occupation,@MaritalStatus,@IncomeCode,"
                    ADOUpdate = ADOUpdate & "@CreateBy,@CreateDate,@EditBy,@EditDate,@SalesPerson,@Gender,@Name1,"
                    ADOUpdate = ADOUpdate & "@HandPhone,@Contact1,@Contact2,@AllowExceed,@IsMember,@ICNo,@MemberNo,"
                    ADOUpdate = ADOUpdate & "@PointMethod,@PriceCode,@CustomerDiscount1,@CustomerDiscount2,@CustomerDiscount3,"
                    ADOUpdate = ADOUpdate & "@CustomerDiscount4,@CardGroup,@CustomerTermID,@JoinDate,@ExpireDate,@MarriageDate,@PointBal1,@PointBal2,@Notes,@Active,@IsNew,@IsSync,@sIsGST,@GSTCode,@Currency)"

                    ' A new command is built per row against the shared conn, and its parameters
                    ' are added one by one in the same order as the column list.
                    Dim cmd As New SqlCommand(ADOUpdate, conn)
                    cmd.Parameters.Add(New SqlParameter("@Code", SqlDbType.VarChar, 20))
                    ' String columns go through ToString, so a DBNull from the server is stored as
                    ' an empty string rather than a database null.
                    cmd.Parameters("@Code").Value = dRow.Item("Code").ToString
                    cmd.Parameters.Add(New SqlParameter("@Name", SqlDbType.VarChar, 100))
                    cmd.Parameters("@Name").Value = dRow.Item("Name").ToString
                    cmd.Parameters.Add(New SqlParameter("@Address1", SqlDbType.VarChar, 50))
                    cmd.Parameters("@Address1").Value = dRow.Item("Address1").ToString
                    cmd.Parameters.Add(New SqlParameter("@Address2", SqlDbType.VarChar, 50))
                    cmd.Parameters("@Address2").Value = dRow.Item("Address2").ToString
                    cmd.Parameters.Add(New SqlParameter("@Address3", SqlDbType.VarChar, 50))
                    cmd.Parameters("@Address3").Value = dRow.Item("Address3").ToString
                    cmd.Parameters.Add(New SqlParameter("@Address4", SqlDbType.VarChar, 50))
                    cmd.Parameters("@Address4").Value = dRow.Item("Address4").ToString
                    cmd.Parameters.Add(New SqlParameter("@Area", SqlDbType.VarChar, 10))
                    cmd.Parameters("@Area").Value = dRow.Item("Area").ToString
                    cmd.Parameters.Add(New SqlParameter("@Tel1", SqlDbType.VarChar, 20))
                    cmd.Parameters("@Tel1").Value = dRow.Item("Tel1").ToString
                    cmd.Parameters.Add(New SqlParameter("@Tel2", SqlDbType.VarChar, 20))
                    cmd.Parameters("@Tel2").Value = dRow.Item("Tel2").ToString
                    cmd.Parameters.Add(New SqlParameter("@Fax", SqlDbType.VarChar, 20))
                    cmd.Parameters("@Fax").Value = dRow.Item("Fax").ToString
                    cmd.Parameters.Add(New SqlParameter("@Email", SqlDbType.VarChar, 50))
                    cmd.Parameters("@Email").Value = dRow.Item("Email").ToString
                    cmd.Parameters.Add(New SqlParameter("@Race", SqlDbType.VarChar, 10))
                    cmd.Parameters("@Race").Value = dRow.Item("Race").ToString
                    cmd.Parameters.Add(New SqlParameter("@DOB", SqlDbType.DateTime, 4))
                    ' A DBNull in this or any other date, money or float column is passed on as a
                    ' database null.
                    cmd.Parameters("@DOB").Value = If(IsDBNull(dRow.Item("DOB")), DBNull.Value, CObj(CType(dRow.Item("DOB"), Date)))
                    cmd.Parameters.Add(New SqlParameter("@Occupation", SqlDbType.VarChar, 10))
                    cmd.Parameters("@Occupation").Value = dRow.Item("Occupation").ToString
                    cmd.Parameters.Add(New SqlParameter("@MaritalStatus", SqlDbType.VarChar, 1))
                    cmd.Parameters("@MaritalStatus").Value = dRow.Item("MaritalStatus").ToString
                    cmd.Parameters.Add(New SqlParameter("@IncomeCode", SqlDbType.VarChar, 10))
                    cmd.Parameters("@IncomeCode").Value = dRow.Item("IncomeCode").ToString
                    cmd.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    cmd.Parameters("@CreateBy").Value = dRow.Item("CreateBy").ToString
                    cmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@CreateDate").Value = If(IsDBNull(dRow.Item("CreateDate")), DBNull.Value, CObj(CType(dRow.Item("CreateDate"), Date)))
                    cmd.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    cmd.Parameters("@EditBy").Value = dRow.Item("EditBy").ToString
                    cmd.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@EditDate").Value = If(IsDBNull(dRow.Item("EditDate")), DBNull.Value, CObj(CType(dRow.Item("EditDate"), Date)))
                    cmd.Parameters.Add(New SqlParameter("@SalesPerson", SqlDbType.VarChar, 10))
                    cmd.Parameters("@SalesPerson").Value = dRow.Item("SalesPerson").ToString
                    cmd.Parameters.Add(New SqlParameter("@Gender", SqlDbType.VarChar, 1))
                    cmd.Parameters("@Gender").Value = dRow.Item("Gender").ToString
                    cmd.Parameters.Add(New SqlParameter("@Name1", SqlDbType.VarChar, 100))
                    cmd.Parameters("@Name1").Value = dRow.Item("Name1").ToString
                    cmd.Parameters.Add(New SqlParameter("@HandPhone", SqlDbType.VarChar, 20))
                    cmd.Parameters("@HandPhone").Value = dRow.Item("HandPhone").ToString
                    cmd.Parameters.Add(New SqlParameter("@Contact1", SqlDbType.VarChar, 50))
                    cmd.Parameters("@Contact1").Value = dRow.Item("Contact1").ToString
                    cmd.Parameters.Add(New SqlParameter("@Contact2", SqlDbType.VarChar, 50))
                    cmd.Parameters("@Contact2").Value = dRow.Item("Contact2").ToString
                    cmd.Parameters.Add(New SqlParameter("@AllowExceed", SqlDbType.VarChar, 1))
                    cmd.Parameters("@AllowExceed").Value = dRow.Item("AllowExceed").ToString
                    cmd.Parameters.Add(New SqlParameter("@IsMember", SqlDbType.VarChar, 1))
                    cmd.Parameters("@IsMember").Value = dRow.Item("IsMember").ToString
                    cmd.Parameters.Add(New SqlParameter("@ICNo", SqlDbType.VarChar, 20))
                    cmd.Parameters("@ICNo").Value = dRow.Item("ICNo").ToString
                    cmd.Parameters.Add(New SqlParameter("@MemberNo", SqlDbType.VarChar, 20))
                    cmd.Parameters("@MemberNo").Value = dRow.Item("MemberNo").ToString
                    cmd.Parameters.Add(New SqlParameter("@PointMethod", SqlDbType.VarChar, 1))
                    cmd.Parameters("@PointMethod").Value = dRow.Item("PointMethod").ToString
                    ' PriceCode is typed Int, so the value must convert to Integer before it
                    ' reaches the server.
                    cmd.Parameters.Add(New SqlParameter("@PriceCode", SqlDbType.Int, 8))
                    ' PriceCode goes through its string form, so an empty or non-numeric value
                    ' throws here; a DBNull is passed on as a database null.
                    cmd.Parameters("@PriceCode").Value = If(IsDBNull(dRow.Item("PriceCode")), DBNull.Value, CObj(CType(dRow.Item("PriceCode").ToString, Integer)))
                    cmd.Parameters.Add(New SqlParameter("@CustomerDiscount1", SqlDbType.Money, 9))
                    cmd.Parameters("@CustomerDiscount1").Value = If(IsDBNull(dRow.Item("CustomerDiscount1")), DBNull.Value, CObj(CType(dRow.Item("CustomerDiscount1"), Decimal)))
                    cmd.Parameters.Add(New SqlParameter("@CustomerDiscount2", SqlDbType.Money, 9))
                    cmd.Parameters("@CustomerDiscount2").Value = If(IsDBNull(dRow.Item("CustomerDiscount2")), DBNull.Value, CObj(CType(dRow.Item("CustomerDiscount2"), Decimal)))
                    cmd.Parameters.Add(New SqlParameter("@CustomerDiscount3", SqlDbType.Money, 9))
                    cmd.Parameters("@CustomerDiscount3").Value = If(IsDBNull(dRow.Item("CustomerDiscount3")), DBNull.Value, CObj(CType(dRow.Item("CustomerDiscount3"), Decimal)))
                    cmd.Parameters.Add(New SqlParameter("@CustomerDiscount4", SqlDbType.Money, 9))
                    cmd.Parameters("@CustomerDiscount4").Value = If(IsDBNull(dRow.Item("CustomerDiscount4")), DBNull.Value, CObj(CType(dRow.Item("CustomerDiscount4"), Decimal)))
                    cmd.Parameters.Add(New SqlParameter("@CardGroup", SqlDbType.VarChar, 10))
                    cmd.Parameters("@CardGroup").Value = dRow.Item("CardGroup").ToString
                    cmd.Parameters.Add(New SqlParameter("@CustomerTermID", SqlDbType.VarChar, 10))
                    cmd.Parameters("@CustomerTermID").Value = dRow.Item("CustomerTermID").ToString
                    cmd.Parameters.Add(New SqlParameter("@JoinDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@JoinDate").Value = If(IsDBNull(dRow.Item("JoinDate")), DBNull.Value, CObj(CType(dRow.Item("JoinDate"), Date)))
                    cmd.Parameters.Add(New SqlParameter("@ExpireDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@ExpireDate").Value = If(IsDBNull(dRow.Item("ExpireDate")), DBNull.Value, CObj(CType(dRow.Item("ExpireDate"), Date)))
                    cmd.Parameters.Add(New SqlParameter("@MarriageDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@MarriageDate").Value = If(IsDBNull(dRow.Item("MarriageDate")), DBNull.Value, CObj(CType(dRow.Item("MarriageDate"), Date)))
                    cmd.Parameters.Add(New SqlParameter("@PointBal1", SqlDbType.Float, 6))
                    cmd.Parameters("@PointBal1").Value = If(IsDBNull(dRow.Item("PointBal1")), DBNull.Value, CObj(CType(dRow.Item("PointBal1"), Double)))
                    cmd.Parameters.Add(New SqlParameter("@PointBal2", SqlDbType.Float, 6))
                    cmd.Parameters("@PointBal2").Value = If(IsDBNull(dRow.Item("PointBal2")), DBNull.Value, CObj(CType(dRow.Item("PointBal2"), Double)))
                    cmd.Parameters.Add(New SqlParameter("@Notes", SqlDbType.Text))
                    cmd.Parameters("@Notes").Value = dRow.Item("Notes").ToString
                    cmd.Parameters.Add(New SqlParameter("@Active", SqlDbType.NVarChar, 10))
                    cmd.Parameters("@Active").Value = dRow.Item("Active").ToString
                    cmd.Parameters.Add(New SqlParameter("@IsNew", SqlDbType.NVarChar, 1))
                    ' IsNew and IsSync are constants, not server values: every downloaded card is
                    ' stored as not new and already synced.
                    cmd.Parameters("@IsNew").Value = "N"
                    cmd.Parameters.Add(New SqlParameter("@IsSync", SqlDbType.NVarChar, 1))
                    cmd.Parameters("@IsSync").Value = "Y"
                    cmd.Parameters.Add(New SqlParameter("@sIsGst", SqlDbType.NVarChar, 1))
                    ' The value comes from the row's sIsGst column and fills the sIsGST column of
                    ' the insert.
                    cmd.Parameters("@sIsGst").Value = dRow.Item("sIsGst").ToString
                    cmd.Parameters.Add(New SqlParameter("@GSTCode", SqlDbType.NVarChar, 30))
                    cmd.Parameters("@GSTCode").Value = dRow.Item("GstCode").ToString
                    cmd.Parameters.Add(New SqlParameter("@Currency", SqlDbType.VarChar, 10))
                    cmd.Parameters("@Currency").Value = dRow.Item("Currency").ToString

                    ' The label updates only on every thousandth row. With x = 2500 it shows 1000
                    ' and then 2000 of 2500, and the last 500 rows pass without a label update.
                    If ctr Mod 1000 = 0 Then
                        lblProcess.Text = "Process Record " & ctr.ToString & " of " & x.ToString
                        Me.Refresh()
                    End If


                    ' conn is opened per row and closed in Finally, so a failed insert still
                    ' leaves it closed for later Open calls. If the insert fails after
                    ' DeleteCardByCode ran for that row, the card is missing locally until a later
                    ' download inserts it again.
                    conn.Open()
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        conn.Close()
                    End Try

                    ' Resetting here is what keeps the next row's command from carrying this row's
                    ' insert text as well.
                    ADOUpdate = ""
                Next
                ' This completion line is logged only when at least one row was downloaded.
                lstLog.Items.Add("Update Member Record Completed..." & Now.ToLongTimeString)
                Refresh()
            End If
            ' Server-side deletions are applied only in incremental mode, and wExpr2 is reused as
            ' the deletion filter. The test is strictly Greater, unlike the GreaterOrEqual used
            ' for edits, so a deletion stamped exactly at dCardDate is not fetched.
            If chkDownloadAll.Checked = False Then
                wExpr2 = New BinaryExpression( _
                             New FieldExpression("DeleteDate"), _
                             New ConstantExpression(dCardDate, DataType.DateTime), _
                             BinaryOperator.Greater)

                ' Clearing AcTempMember keeps codes from an earlier run from being deleted a
                ' second time.
                POSMisc.AcTempMember.Clear()
                ' AcTempMember is filled into POSMisc; only its Code column is read below.
                remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcTempMember"}, New WhereExpression() {wExpr2})

                x = POSMisc.Tables("AcTempMember").Rows.Count
                If x > 0 Then
                    For Each dRow In POSMisc.Tables("AcTempMember").Rows
                        ' A code with no local AcCard row makes the delete affect nothing; it does
                        ' not raise an error.
                        DeleteCardByCode(dRow.Item("Code").ToString)
                    Next
                End If
            End If


        Catch exp As Exception
            ' Only the message is logged; the exception is not rethrown, so the caller carries on
            ' as if the method returned normally.
            lstLog.Items.Add("Error Update Card File " & exp.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes every AcCard row whose code equals sCode. The value is passed as a parameter, so
    ''' quotes in a code need no escaping. SqlConnection.Open throws if the connection is already
    ''' open, so conn must be closed when this is called; both callers meet that by closing it after
    ''' each statement.
    ''' </summary>
    Private Sub DeleteCardByCode(ByVal sCode As String)
        Dim cmd As New SqlCommand("Delete From Accard Where code = @Code", conn)
        cmd.Parameters.Add(New SqlParameter("@Code", SqlDbType.VarChar, 20))
        cmd.Parameters("@Code").Value = sCode

        conn.Open()

        ' The number of rows affected is ignored, so deleting a code that is not present is not an
        ' error.
        cmd.ExecuteNonQuery()

        ' Closing here returns conn to the closed state the next Open in either method expects.
        conn.Close()
    End Sub

End Class
