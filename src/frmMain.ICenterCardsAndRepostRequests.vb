' Copies customer card records from a remote Data Abstract server into the local SQL Server AcCard
' table, and applies server-side resend requests to local sales. UpdateSmartICenterCardData fills
' the shared POSTCC and POSMisc datasets through remoteDataAdapter, then writes each row locally
' through the form's conn connection and ExecuteSQLStmt, logging progress to lstLog.
' UpdateiCenterRequestRepostSales marks local AcCSM rows for resending, then removes the matching
' server request through ExecServerSQLCommand. GetUpdateiCenterRequest copies server sync settings
' into form-level fields. The methods rely on form state such as sDownCounter, dCardDate and two
' checkboxes, and each catches its own exceptions into the log instead of raising them.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Directory
Imports System.IO.Path

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Brings AcCard in line with the server's TCPOSCustomer table in one of two modes chosen by
    ''' chkDownloadAll. Full mode fetches every active customer, truncates AcCard and inserts each
    ''' row. Incremental mode fetches active rows changed since dCardDate, replaces each by code,
    ''' then removes codes the server deleted after dCardDate. When chkICenter is checked, both
    ''' modes then delete cards the server marks inactive for this counter.
    ''' </summary>
    Private Sub UpdateSmartICenterCardData()
        Try
            Dim sSQL As String = ""
            Dim sSQLDelete As String = ""
            Dim iCount As Integer
            Dim iCounter As Integer

            ' stcAK starts as the full-mode filter and is reassigned further down to the counter
            ' validation filter, so its value depends on how far the method has run.
            Dim stcAK As RemObjects.DataAbstract.Expressions.WhereExpression
            Dim stcCD As RemObjects.DataAbstract.Expressions.WhereExpression

            stcAK = New RemObjects.DataAbstract.Expressions.BinaryExpression(
            New RemObjects.DataAbstract.Expressions.FieldExpression("Active"),
            New RemObjects.DataAbstract.Expressions.ConstantExpression("Y", RemObjects.DataAbstract.Schema.DataType.String),
            RemObjects.DataAbstract.Expressions.BinaryOperator.Equal)

            ' The incremental filter is (EditDate >= dCardDate Or PosUpdateDate >= dCardDate) And
            ' Active = 'Y'. A row edited before dCardDate but POS-updated after it still
            ' qualifies. An inactive row edited after dCardDate does not, so the insert loop never
            ' sees it.
            stcCD = New RemObjects.DataAbstract.Expressions.BinaryExpression(
            New RemObjects.DataAbstract.Expressions.BinaryExpression(
            New RemObjects.DataAbstract.Expressions.BinaryExpression(
            New RemObjects.DataAbstract.Expressions.FieldExpression("EditDate"),
            New RemObjects.DataAbstract.Expressions.ConstantExpression(dCardDate, RemObjects.DataAbstract.Schema.DataType.DateTime),
            RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual),
            New RemObjects.DataAbstract.Expressions.BinaryExpression(
            New RemObjects.DataAbstract.Expressions.FieldExpression("PosUpdateDate"),
            New RemObjects.DataAbstract.Expressions.ConstantExpression(dCardDate, RemObjects.DataAbstract.Schema.DataType.DateTime),
            RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual),
            RemObjects.DataAbstract.Expressions.BinaryOperator.Or),
            New RemObjects.DataAbstract.Expressions.BinaryExpression(
            New RemObjects.DataAbstract.Expressions.FieldExpression("Active"),
            New RemObjects.DataAbstract.Expressions.ConstantExpression("Y", RemObjects.DataAbstract.Schema.DataType.String),
            RemObjects.DataAbstract.Expressions.BinaryOperator.Equal),
            RemObjects.DataAbstract.Expressions.BinaryOperator.And)

            lstLog.Items.Add("Download Customer Record from Server..." & Now.ToLongTimeString)
            ' Refresh repaints the form so the new log line shows while the long download blocks
            ' the UI thread.
            Me.Refresh()
            ' Clearing before Fill leaves the table holding only this run's rows, so rows from an
            ' earlier run are not inserted a second time.
            Me.POSTCC.TCPOSCustomer.Clear()
            If chkDownloadAll.Checked = True Then
                remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCPOSCustomer"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {stcAK})
                ' The truncate runs only after Fill has returned. If the download throws, the
                ' outer catch skips it and AcCard keeps its previous contents.
                ExecuteSQLStmt("Truncate Table AcCard")
            Else
                remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCPOSCustomer"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {stcCD})
            End If
            ' iCount drives both the progress text and the decision to skip the insert loop when
            ' nothing was downloaded.
            iCount = Me.POSTCC.Tables("TCPOSCustomer").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iCount.ToString)
            lstLog.Items.Add("Updating Customer Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iCount > 0 Then
                For Each dr As DataRow In Me.POSTCC.Tables("TCPOSCustomer").Rows
                    iCounter += 1
                    If chkDownloadAll.Checked = False Then
                        ' In incremental mode the local row with the same code is deleted first,
                        ' so the following insert replaces it instead of adding a duplicate. In
                        ' full mode the table is already empty and sSQLDelete stays blank.
                        sSQLDelete = "Delete From Accard Where code = " & stQuotedStr(dr("Code").ToString)
                    End If
                    If sSQLDelete <> "" Then
                        ExecuteSQLStmt(sSQLDelete)
                        sSQLDelete = ""
                    End If
                    ' sSQL is built up with &= and only reset to empty after the row is written.
                    ' That reset keeps the next row's command from holding two INSERT statements.
                    sSQL &= " Insert Into AcCard(Code,Name,Address1,Address2,Address3,Address4,Area,Tel1,Tel2,"
                    sSQL &= "Fax,Email,Race,DOB,Occupation,MaritalStatus,IncomeCode,"
                    sSQL &= "CreateBy,CreateDate,EditBy,EditDate,SalesPerson,Gender,Name1,"
                    sSQL &= "HandPhone,Contact1,Contact2,AllowExceed,IsMember,ICNo,MemberNo,"
                    sSQL &= "PointMethod,PriceCode,CustomerDiscount1,CustomerDiscount2,CustomerDiscount3,"
                    sSQL &= "CustomerDiscount4,CardGroup,CustomerTermID,JoinDate,ExpireDate,MarriageDate,PointBal1,PointBal2,Notes,Active)"
                    sSQL &= " VALUES(@Code,@Name,@Address1,@Address2,@Address3,@Address4,@Area,@Tel1,@Tel2,"
                    sSQL &= "@Fax,@Email,@Race,@DOB,@Occupation,@MaritalStatus,@IncomeCode,"
                    sSQL &= "@CreateBy,@CreateDate,@EditBy,@EditDate,@SalesPerson,@Gender,@Name1,"
                    sSQL &= "@HandPhone,@Contact1,@Contact2,@AllowExceed,@IsMember,@ICNo,@MemberNo,"
                    sSQL &= "@PointMethod,@PriceCode,@CustomerDiscount1,@CustomerDiscount2,@CustomerDiscount3,"
                    sSQL &= "@CustomerDiscount4,@CardGroup,@CustomerTermID,@JoinDate,@ExpireDate,@MarriageDate,@PointBal1,@PointBal2,@Notes,@Active)"
                    ' A new command is built for each row on the shared conn. Text columns below
                    ' go through ToString, so a DBNull there is stored as an empty string, not as
                    ' a database null as with the date and numeric columns.
                    Dim cmm As New SqlCommand(sSQL, conn)
                    cmm.Parameters.Add(New SqlParameter("@Code", SqlDbType.VarChar, 20))
                    cmm.Parameters("@Code").Value = dr("Code").ToString
                    cmm.Parameters.Add(New SqlParameter("@Name", SqlDbType.VarChar, 100))
                    cmm.Parameters("@Name").Value = dr("Name").ToString
                    cmm.Parameters.Add(New SqlParameter("@Address1", SqlDbType.VarChar, 50))
                    cmm.Parameters("@Address1").Value = dr("Address1").ToString
                    cmm.Parameters.Add(New SqlParameter("@Address2", SqlDbType.VarChar, 50))
                    cmm.Parameters("@Address2").Value = dr("Address2").ToString
                    cmm.Parameters.Add(New SqlParameter("@Address3", SqlDbType.VarChar, 50))
                    cmm.Parameters("@Address3").Value = dr("Address3").ToString
                    cmm.Parameters.Add(New SqlParameter("@Address4", SqlDbType.VarChar, 50))
                    cmm.Parameters("@Address4").Value = dr("Address4").ToString
                    cmm.Parameters.Add(New SqlParameter("@Area", SqlDbType.VarChar, 10))
                    cmm.Parameters("@Area").Value = dr("Area").ToString
                    cmm.Parameters.Add(New SqlParameter("@Tel1", SqlDbType.VarChar, 20))
                    cmm.Parameters("@Tel1").Value = dr("Tel1").ToString
                    cmm.Parameters.Add(New SqlParameter("@Tel2", SqlDbType.VarChar, 20))
                    cmm.Parameters("@Tel2").Value = dr("Tel2").ToString
                    cmm.Parameters.Add(New SqlParameter("@Fax", SqlDbType.VarChar, 20))
                    cmm.Parameters("@Fax").Value = dr("Fax").ToString
                    cmm.Parameters.Add(New SqlParameter("@Email", SqlDbType.VarChar, 50))
                    cmm.Parameters("@Email").Value = dr("Email").ToString
                    cmm.Parameters.Add(New SqlParameter("@Race", SqlDbType.VarChar, 10))
                    cmm.Parameters("@Race").Value = dr("Race").ToString
                    cmm.Parameters.Add(New SqlParameter("@DOB", SqlDbType.DateTime, 4))
                    ' A DBNull is passed on as a database null. CDate, CDec, CDbl and CInt still
                    ' throw on an empty string, and one such row stops every remaining insert, the
                    ' deletion pass and the counter validation.
                    cmm.Parameters("@DOB").Value = If(IsDBNull(dr("DOB")), CObj(DBNull.Value), CDate(dr("DOB")))
                    cmm.Parameters.Add(New SqlParameter("@Occupation", SqlDbType.VarChar, 10))
                    cmm.Parameters("@Occupation").Value = dr("Occupation").ToString
                    cmm.Parameters.Add(New SqlParameter("@MaritalStatus", SqlDbType.VarChar, 1))
                    cmm.Parameters("@MaritalStatus").Value = dr("MaritalStatus").ToString
                    cmm.Parameters.Add(New SqlParameter("@IncomeCode", SqlDbType.VarChar, 10))
                    cmm.Parameters("@IncomeCode").Value = dr("IncomeCode").ToString
                    cmm.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    cmm.Parameters("@CreateBy").Value = dr("CreateBy").ToString
                    cmm.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    cmm.Parameters("@CreateDate").Value = If(IsDBNull(dr("CreateDate")), CObj(DBNull.Value), CDate(dr("CreateDate")))
                    cmm.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    cmm.Parameters("@EditBy").Value = dr("EditBy").ToString
                    cmm.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    cmm.Parameters("@EditDate").Value = If(IsDBNull(dr("EditDate")), CObj(DBNull.Value), CDate(dr("EditDate")))
                    cmm.Parameters.Add(New SqlParameter("@SalesPerson", SqlDbType.VarChar, 10))
                    cmm.Parameters("@SalesPerson").Value = dr("SalesPerson").ToString
                    cmm.Parameters.Add(New SqlParameter("@Gender", SqlDbType.VarChar, 1))
                    cmm.Parameters("@Gender").Value = dr("Gender").ToString
                    cmm.Parameters.Add(New SqlParameter("@Name1", SqlDbType.VarChar, 100))
                    cmm.Parameters("@Name1").Value = dr("Name1").ToString
                    cmm.Parameters.Add(New SqlParameter("@HandPhone", SqlDbType.VarChar, 20))
                    cmm.Parameters("@HandPhone").Value = dr("HandPhone").ToString
                    cmm.Parameters.Add(New SqlParameter("@Contact1", SqlDbType.VarChar, 50))
                    cmm.Parameters("@Contact1").Value = dr("Contact1").ToString
                    cmm.Parameters.Add(New SqlParameter("@Contact2", SqlDbType.VarChar, 50))
                    cmm.Parameters("@Contact2").Value = dr("Contact2").ToString
                    cmm.Parameters.Add(New SqlParameter("@AllowExceed", SqlDbType.VarChar, 1))
                    cmm.Parameters("@AllowExceed").Value = dr("AllowExceed").ToString
                    cmm.Parameters.Add(New SqlParameter("@IsMember", SqlDbType.VarChar, 1))
                    cmm.Parameters("@IsMember").Value = dr("IsMember").ToString
                    cmm.Parameters.Add(New SqlParameter("@ICNo", SqlDbType.VarChar, 20))
                    cmm.Parameters("@ICNo").Value = dr("ICNo").ToString
                    cmm.Parameters.Add(New SqlParameter("@MemberNo", SqlDbType.VarChar, 20))
                    cmm.Parameters("@MemberNo").Value = dr("MemberNo").ToString
                    cmm.Parameters.Add(New SqlParameter("@PointMethod", SqlDbType.VarChar, 1))
                    cmm.Parameters("@PointMethod").Value = dr("PointMethod").ToString
                    cmm.Parameters.Add(New SqlParameter("@PriceCode", SqlDbType.Int, 8))
                    ' PriceCode is converted from its string form with CInt, so the server value
                    ' must be text that VB can parse as an integer.
                    cmm.Parameters("@PriceCode").Value = If(IsDBNull(dr("PriceCode")), CObj(DBNull.Value), CInt(dr("PriceCode").ToString))
                    ' Money parameters are given Decimal values from CDec, and the Float point
                    ' balances below are given Double values from CDbl.
                    cmm.Parameters.Add(New SqlParameter("@CustomerDiscount1", SqlDbType.Money, 9))
                    cmm.Parameters("@CustomerDiscount1").Value = If(IsDBNull(dr("CustomerDiscount1")), CObj(DBNull.Value), CDec(dr("CustomerDiscount1")))
                    cmm.Parameters.Add(New SqlParameter("@CustomerDiscount2", SqlDbType.Money, 9))
                    cmm.Parameters("@CustomerDiscount2").Value = If(IsDBNull(dr("CustomerDiscount2")), CObj(DBNull.Value), CDec(dr("CustomerDiscount2")))
                    cmm.Parameters.Add(New SqlParameter("@CustomerDiscount3", SqlDbType.Money, 9))
                    cmm.Parameters("@CustomerDiscount3").Value = If(IsDBNull(dr("CustomerDiscount3")), CObj(DBNull.Value), CDec(dr("CustomerDiscount3")))
                    cmm.Parameters.Add(New SqlParameter("@CustomerDiscount4", SqlDbType.Money, 9))
                    cmm.Parameters("@CustomerDiscount4").Value = If(IsDBNull(dr("CustomerDiscount4")), CObj(DBNull.Value), CDec(dr("CustomerDiscount4")))
                    cmm.Parameters.Add(New SqlParameter("@CardGroup", SqlDbType.VarChar, 10))
                    cmm.Parameters("@CardGroup").Value = dr("CardGroup").ToString
                    cmm.Parameters.Add(New SqlParameter("@CustomerTermID", SqlDbType.VarChar, 10))
                    cmm.Parameters("@CustomerTermID").Value = dr("CustomerTermID").ToString
                    cmm.Parameters.Add(New SqlParameter("@JoinDate", SqlDbType.DateTime, 4))
                    cmm.Parameters("@JoinDate").Value = If(IsDBNull(dr("JoinDate")), CObj(DBNull.Value), CDate(dr("JoinDate")))
                    cmm.Parameters.Add(New SqlParameter("@ExpireDate", SqlDbType.DateTime, 4))
                    cmm.Parameters("@ExpireDate").Value = If(IsDBNull(dr("ExpireDate")), CObj(DBNull.Value), CDate(dr("ExpireDate")))
                    cmm.Parameters.Add(New SqlParameter("@MarriageDate", SqlDbType.DateTime, 4))
                    cmm.Parameters("@MarriageDate").Value = If(IsDBNull(dr("MarriageDate")), CObj(DBNull.Value), CDate(dr("MarriageDate")))
                    cmm.Parameters.Add(New SqlParameter("@PointBal1", SqlDbType.Float, 6))
                    cmm.Parameters("@PointBal1").Value = If(IsDBNull(dr("PointBal1")), CObj(DBNull.Value), CDbl(dr("PointBal1")))
                    cmm.Parameters.Add(New SqlParameter("@PointBal2", SqlDbType.Float, 6))
                    cmm.Parameters("@PointBal2").Value = If(IsDBNull(dr("PointBal2")), CObj(DBNull.Value), CDbl(dr("PointBal2")))
                    ' Notes uses the Text type without a size, so its length is not cut by the
                    ' parameter.
                    cmm.Parameters.Add(New SqlParameter("@Notes", SqlDbType.Text))
                    cmm.Parameters("@Notes").Value = dr("Notes").ToString
                    cmm.Parameters.Add(New SqlParameter("@Active", SqlDbType.NVarChar, 10))
                    cmm.Parameters("@Active").Value = dr("Active").ToString
                    ' Progress is shown only every 1000 rows. With 2500 rows the label reads 1000
                    ' of 2500, then 2000 of 2500, and the last 500 rows pass without an update.
                    If iCounter Mod 1000 = 0 Then
                        lblProcess.Text = "Process Record " & iCounter.ToString & " of " & iCount.ToString
                        Me.Refresh()
                    End If
                    ' The connection is opened and closed around each single insert. Finally
                    ' closes it even when ExecuteNonQuery throws, and that exception then ends the
                    ' method through the outer catch.
                    conn.Open()
                    Try
                        cmm.ExecuteNonQuery()
                    Finally
                        conn.Close()
                    End Try
                    sSQL = ""
                Next
                lstLog.Items.Add("Update Customer Record Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If
            ' The deletion pass runs only in incremental mode, because full mode rebuilt AcCard
            ' from active rows alone.
            If chkDownloadAll.Checked = False Then
                ' stcCD is reused with DeleteDate > dCardDate. This comparison is strict, unlike
                ' the >= used for edits, so a deletion stamped exactly at dCardDate is not
                ' fetched.
                stcCD = New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.FieldExpression("DeleteDate"),
                New RemObjects.DataAbstract.Expressions.ConstantExpression(dCardDate, RemObjects.DataAbstract.Schema.DataType.DateTime),
                RemObjects.DataAbstract.Expressions.BinaryOperator.Greater)
                Me.POSMisc.AcTempMember.Clear()
                ' AcTempMember rows supply the codes to remove. Only their Code column is read.
                remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcTempMember"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {stcCD})
                iCount = Me.POSMisc.Tables("AcTempMember").Rows.Count
                If iCount > 0 Then
                    For Each dr As DataRow In Me.POSMisc.Tables("AcTempMember").Rows
                        ' The code is embedded as a quoted literal through stQuotedStr rather than
                        ' passed as a parameter.
                        sSQL = "Delete From Accard Where code = " & stQuotedStr(dr("Code").ToString)
                        ExecuteSQLStmt(sSQL)
                        sSQL = ""
                    Next
                End If
            End If
            ' Counter validation removes cards that the server lists as inactive for this counter,
            ' in either download mode.
            If chkICenter.Checked = True Then

                ' stcAK now means Active = 'N' And Counter = sDownCounter, which selects only the
                ' rows belonging to this POS counter.
                stcAK = New RemObjects.DataAbstract.Expressions.BinaryExpression(
                New RemObjects.DataAbstract.Expressions.BinaryExpression(
                New RemObjects.DataAbstract.Expressions.FieldExpression("Active"),
                New RemObjects.DataAbstract.Expressions.ConstantExpression("N", RemObjects.DataAbstract.Schema.DataType.String),
                RemObjects.DataAbstract.Expressions.BinaryOperator.Equal),
                New RemObjects.DataAbstract.Expressions.BinaryExpression(
                New RemObjects.DataAbstract.Expressions.FieldExpression("Counter"),
                New RemObjects.DataAbstract.Expressions.ConstantExpression(sDownCounter, RemObjects.DataAbstract.Schema.DataType.String),
                RemObjects.DataAbstract.Expressions.BinaryOperator.Equal),
                RemObjects.DataAbstract.Expressions.BinaryOperator.And)

                lstLog.Items.Add("Counter Customer/Member Validation..." & Now.ToLongTimeString)
                Me.Refresh()
                Me.POSTCC.TCAcCardCounter.Clear()
                Dim dr As DataRow
                ' This inner Try logs its own failure without the "Error Update Card File" prefix.
                ' Because it is the last step, the result matches the outer catch except for the
                ' message.
                Try
                    remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCAcCardCounter"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {stcAK})
                    If Me.POSTCC.TCAcCardCounter.Count > 0 Then
                        For Each dr In Me.POSTCC.Tables("TCAcCardCounter").Rows
                            ' TCAcCardCounter identifies the card by CardID, not by a Code column
                            ' as the other tables do.
                            ExecuteSQLStmt("Delete From AcCard Where Code = " & stQuotedStr(dr("CardID").ToString))
                        Next
                    End If
                Catch ex As Exception
                    lstLog.Items.Add(ex.Message & Now.ToLongTimeString)
                End Try
            End If

        Catch ex As Exception
            ' Every statement above runs on its own with no transaction. A failure partway through
            ' leaves earlier truncates, deletes and inserts in place, and the remaining rows for
            ' the next run.
            lstLog.Items.Add("Error Update Card File " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches this counter's resend requests from TCSalesConfirmRequestRepost. For each request it
    ''' flags the local AcCSM sales of that terminal and date range for resending, then removes the
    ''' request on the server so it is not applied again.
    ''' </summary>
    Private Sub UpdateiCenterRequestRepostSales()
        Try
            Dim stcBT As RemObjects.DataAbstract.Expressions.WhereExpression
            Dim iCount As Integer
            Dim iCounter As Integer

            iCounter = 0
            stcBT = New RemObjects.DataAbstract.Expressions.BinaryExpression(
            New RemObjects.DataAbstract.Expressions.FieldExpression("Counter"),
            New RemObjects.DataAbstract.Expressions.ConstantExpression(sDownCounter, RemObjects.DataAbstract.Schema.DataType.String),
            RemObjects.DataAbstract.Expressions.BinaryOperator.Equal)

            lstLog.Items.Add("Checking Confirmation Sales..." & Now.ToLongTimeString)
            Me.Refresh()
            Me.POSTCC.TCSalesConfirmRequestRepost.Clear()
            ' stcBT limits the fetch to requests whose Counter equals sDownCounter.
            remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCSalesConfirmRequestRepost"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {stcBT})
            iCount = Me.POSTCC.Tables("TCSalesConfirmRequestRepost").Rows.Count
            Me.Refresh()
            If iCount > 0 Then
                Dim dr As DataRow
                For Each dr In Me.POSTCC.TCSalesConfirmRequestRepost.Rows
                    ' The local update runs before the server request is deleted. If the update
                    ' fails, the request stays on the server for the next run, and the remaining
                    ' rows are skipped by the catch.
                    ' Between includes both DateFrom and DateTo. IsSync = 'N' with ReSync = 'Y'
                    ' marks the sales to be sent again.
                    ExecuteSQLStmt("Update AcCSM Set IsSync='N' , ReSync='Y' Where Terminal=" & stQuotedStr(dr("Terminal").ToString) & _
                                   " And DocumentDate Between " & stSqlDateTime(CDate(dr("DateFrom"))) & " And " & stSqlDateTime(CDate(dr("DateTo"))))
                    ' The server delete matches on counter and terminal only, not on the date
                    ' range. If one terminal has two requests, the first pass removes both on the
                    ' server. Both rows are still in the local dataset, though, so both ranges are
                    ' still flagged.
                    ExecServerSQLCommand("Delete From AcConfirmSalesRequestReSync Where Counter=" & stQuotedStr(sDownCounter) & " And Terminal=" & stQuotedStr(dr("Terminal").ToString))
                Next
                ' The completion line is logged only when at least one request was found, so a run
                ' with no requests leaves just the checking line.
                lstLog.Items.Add("Checking Confirmation Sales Completed..." & Now.ToLongTimeString)
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Checking Confirmation Sales." & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole TCSysSyncPOSSetting table with no filter and copies POSUploadSM and
    ''' POSUploadUser into the form fields sICenterUploadSM and sICenterUploadUser. When no rows
    ''' come back, or the fetch fails, the fields keep the values they had before the call.
    ''' </summary>
    Private Sub GetUpdateiCenterRequest()
        Try
            Dim stcBT As RemObjects.DataAbstract.Expressions.WhereExpression
            Dim iCount As Integer
            Dim iCounter As Integer

            iCounter = 0

            stcBT = New RemObjects.DataAbstract.Expressions.BinaryExpression(
            New RemObjects.DataAbstract.Expressions.FieldExpression("Counter"),
            New RemObjects.DataAbstract.Expressions.ConstantExpression(sDownCounter, RemObjects.DataAbstract.Schema.DataType.String),
            RemObjects.DataAbstract.Expressions.BinaryOperator.Equal)

            Me.Refresh()
            Me.POSTCC.TCSysSyncPOSSetting.Clear()
            ' Unlike the other fetches here, Fill is called without a where expression, so every
            ' setting row is downloaded.
            remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCSysSyncPOSSetting"})
            iCount = Me.POSTCC.Tables("TCSysSyncPOSSetting").Rows.Count
            Me.Refresh()
            If iCount > 0 Then
                Dim dr As DataRow
                For Each dr In Me.POSTCC.TCSysSyncPOSSetting.Rows
                    ' Each row overwrites the same two fields, so with several rows the values
                    ' from the last row in the table remain.
                    sICenterUploadSM = dr("POSUploadSM").ToString
                    sICenterUploadUser = dr("POSUploadUser").ToString
                Next
            End If
        Catch ex As Exception
            ' The failure is only logged, and callers see the fields unchanged from their earlier
            ' values.
            lstLog.Items.Add("Error Get Permission From Smart-iCenter." & ex.Message)
        End Try
    End Sub

End Class
