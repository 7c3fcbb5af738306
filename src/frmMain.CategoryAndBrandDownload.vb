' Pulls category and brand rows from a remote Data Abstract service into the POSMisc dataset, then
' writes them into the local SQL Server tables AcCat and AcBrand through the shared connection
' conn. Each routine builds an EditDate filter from dCategoryDate or dBrandDate and uses it unless
' chkDownloadAll is ticked, in which case every remote row is fetched. Rows are applied one at a
' time, and conn is opened and closed around each statement, so conn must be closed when either
' routine starts. Progress and errors are written to lstLog, and neither routine lets an exception
' escape.
Imports System.Data.SqlClient
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Schema
Imports RemObjects.DataAbstract.Expressions


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Upserts categories: a code that already exists only has its Description rewritten, while a
    ''' new code is inserted with all audit columns copied from the remote row.
    ''' </summary>
    Private Sub UpdateCategoryData()
        Try
            Dim dateExp As Expressions.WhereExpression
            Dim strSQL As String = ""
            Dim icnt As Integer = 0
            Dim irec As Integer
            Dim cmd As SqlCommand
            ' GreaterOrEqual means rows whose EditDate equals the cutoff exactly are fetched
            ' again.
            dateExp = New Expressions.BinaryExpression(New Expressions.FieldExpression("EditDate"), New Expressions.ConstantExpression(dCategoryDate, DataType.DateTime), BinaryOperator.GreaterOrEqual)

            lstLog.Items.Add("Download Category Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Fill appends to the table, so the rows from an earlier run are cleared first;
            ' otherwise they would be applied again.
            POSMisc.AcCat.Clear()
            If chkDownloadAll.Checked Then
                remoteDataAdapter.Fill(POSMisc, New String() {"AcCat"})
            Else
                Try
                    ' A failed filtered fill is only logged, and the routine carries on with
                    ' whatever rows the table holds.
                    remoteDataAdapter.Fill(POSMisc, New String() {"AcCat"}, New Expressions.WhereExpression() {dateExp})
                Catch ex As Exception
                    lstLog.Items.Add(ex.Message & Now.ToLongTimeString)
                End Try
            End If

            Dim tmpflag As String
            irec = POSMisc.Tables("AcCat").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & irec.ToString)
            lstLog.Items.Add("Updating Stock Category Record..." & Now.ToLongTimeString)
            Me.Refresh()
            ' With zero rows the orphan cleanup below is skipped as well.
            If irec > 0 Then
                For Each eachRow As DataRow In POSMisc.Tables("AcCat").Rows
                    icnt = icnt + 1
                    ' Costs one lookup per row; any result above zero takes the update path.
                    If StdFunc.stIsExist("AcCat", "Code", eachRow("Code").ToString) > 0 Then
                        strSQL = "Update AcCat Set Description = @Description Where Code = @code"
                        cmd = New SqlCommand(strSQL, conn)
                        cmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                        cmd.Parameters("@Description").Value = eachRow("Description").ToString()
                        cmd.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                        cmd.Parameters("@code").Value = eachRow("Code").ToString()
                        conn.Open()
                        Try
                            cmd.ExecuteNonQuery()
                        Finally
                            conn.Close()
                        End Try
                        tmpflag = ""
                    Else
                        strSQL = " Insert Into AcCat(code, Description,CreateDate,CreateBy,EditDate,EditBy)"
                        strSQL = strSQL & "Values(@code, @Description,@CreateDate,@CreateBy,@EditDate,@EditBy)"
                        cmd = New SqlCommand(strSQL, conn)
                        cmd.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                        cmd.Parameters("@code").Value = eachRow("Code").ToString()
                        cmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                        cmd.Parameters("@Description").Value = eachRow("Description").ToString()
                        cmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                        ' CDate on a DBNull value throws, and the outer Catch then ends the loop,
                        ' so the remaining rows are not written.
                        cmd.Parameters("@CreateDate").Value = CDate(eachRow("CreateDate"))
                        cmd.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                        cmd.Parameters("@CreateBy").Value = eachRow("CreateBy").ToString()
                        cmd.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                        cmd.Parameters("@EditDate").Value = CDate(eachRow("EditDate"))
                        cmd.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                        cmd.Parameters("@EditBy").Value = eachRow("EditBy").ToString()

                        conn.Open()
                        Try
                            cmd.ExecuteNonQuery()
                        Finally
                            conn.Close()
                        End Try
                    End If
                    Me.Refresh()
                Next
                ' Runs once after the loop and removes every category, including ones just
                ' inserted, whose code is not used as a Category in AcStkAll. Under SQL NOT IN
                ' rules, a single NULL Category makes the condition match nothing, so no row is
                ' deleted.
                ExecuteSQLStmt("Delete from Accat where code not in (Select Distinct(Category) from AcStkAll)")
                lstLog.Items.Add("Update Stock Category Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Update Category " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces brands instead of updating them: a full download truncates AcBrand and inserts
    ''' every row, and an incremental one deletes each code and re-inserts it.
    ''' </summary>
    Private Sub UpdateBrandData()
        Try

            Dim dateExp As Expressions.WhereExpression
            Dim strSQL1 As String = ""
            Dim strSQL As String = ""
            Dim icnt As Integer = 0
            Dim irec As Integer
            Dim cmd As SqlCommand

            dateExp = New Expressions.BinaryExpression(New Expressions.FieldExpression("EditDate"), New Expressions.ConstantExpression(dBrandDate, DataType.DateTime), BinaryOperator.GreaterOrEqual)

            lstLog.Items.Add("Download Brand Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            POSMisc.AcBrand.Clear()
            If chkDownloadAll.Checked Then
                remoteDataAdapter.Fill(POSMisc, New String() {"AcBrand"})
                ' The truncate runs only after Fill has succeeded, so a failed download leaves the
                ' existing brands in place.
                ExecuteSQLStmt("Truncate Table AcBrand")
            Else
                remoteDataAdapter.Fill(POSMisc, New String() {"AcBrand"}, New Expressions.WhereExpression() {dateExp})
            End If
            irec = POSMisc.Tables("AcBrand").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & irec.ToString)
            lstLog.Items.Add("Updating Stock Brand Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If irec > 0 Then
                For Each eachRow As DataRow In POSMisc.Tables("AcBrand").Rows
                    icnt = icnt + 1
                    ' tran stays Nothing in full mode, so the insert then runs without a
                    ' transaction.
                    Dim tran As SqlTransaction = Nothing
                    Try
                        If Not chkDownloadAll.Checked Then
                            strSQL = "Delete From AcBrand Where code = @Code"
                            Dim cmddelete As SqlCommand
                            cmddelete = New SqlCommand(strSQL, conn)
                            cmddelete.Parameters.Add(New SqlParameter("@Code", SqlDbType.VarChar, 10))
                            cmddelete.Parameters("@Code").Value = eachRow("Code").ToString
                            cmddelete.Connection.Open()
                            ' The delete and the insert share this transaction, so a code is never
                            ' left removed without its replacement row.
                            tran = cmddelete.Connection.BeginTransaction()
                            cmddelete.Transaction = tran
                            cmddelete.ExecuteNonQuery()
                        End If
                        ' strSQL1 is appended to rather than assigned. It is reset only after a
                        ' successful insert, and any failure leaves the loop through the outer
                        ' Catch, so each command holds exactly one INSERT.
                        strSQL1 = strSQL1 & " Insert Into AcBrand(code, Description,CreateBy,CreateDate,EditBy,EditDate)"
                        strSQL1 = strSQL1 & " VALUES(@code, @Description,@CreateBy,@CreateDate,@EditBy,@EditDate)"
                        cmd = New SqlCommand(strSQL1, conn)

                        cmd.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                        cmd.Parameters("@code").Value = eachRow("Code").ToString
                        cmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                        cmd.Parameters("@Description").Value = eachRow("Description").ToString

                        cmd.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                        cmd.Parameters("@CreateBy").Value = eachRow("CreateBy").ToString
                        cmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                        ' Unlike the category path, a null date is sent as DBNull instead of
                        ' throwing.
                        cmd.Parameters("@CreateDate").Value = If(IsDBNull(eachRow("CreateDate")), CObj(DBNull.Value), CDate(eachRow("CreateDate")))

                        cmd.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                        cmd.Parameters("@EditBy").Value = eachRow("EditBy").ToString
                        cmd.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                        cmd.Parameters("@EditDate").Value = If(IsDBNull(eachRow("EditDate")), CObj(DBNull.Value), CDate(eachRow("EditDate")))
                        Me.Refresh()
                        ' In incremental mode the delete has already opened conn, and opening it
                        ' again would throw.
                        If tran Is Nothing Then cmd.Connection.Open()
                        cmd.Transaction = tran
                        cmd.ExecuteNonQuery()
                        ' Commit is reached only after both statements have succeeded.
                        If tran IsNot Nothing Then tran.Commit()
                        strSQL1 = ""
                    Finally
                        ' Closing with an uncommitted transaction rolls it back. The exception
                        ' then travels on to the outer Catch, which stops the remaining rows, but
                        ' earlier rows stay committed.
                        conn.Close()
                    End Try
                Next
                lstLog.Items.Add("Update Stock Brand Completed..." & Now.ToLongTimeString)
            End If
        Catch ex As Exception
            ' Brands written before the failure remain in AcBrand. After a full download that had
            ' already truncated the table, it is left partly filled.
            lstLog.Items.Add("Error Update Stock Brand Data " & ex.Message)
        End Try
    End Sub

End Class
