' Pulls five code tables (card group, income, occupation, race and area) from a remote Data
' Abstract server into the POSMisc dataset, then writes them into the local SQL Server database
' through conn. Each table goes through the same steps. An EditDate filter is built from that
' table's own cutoff date and the dataset table is cleared. It is then filled either fully, in
' which case the local table is truncated, or incrementally. Finally each downloaded row is
' written with a delete by code (incremental mode only) followed by a parameterized insert.
' chkDownloadAll picks the mode for all five tables at once, and progress lines go to lstLog.
Imports System.Data.SqlClient
Imports System.Net.Sockets
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Update Online Date Time "
    ''' <summary>
    ''' Runs the five table syncs in a fixed order inside a single Try. A failure in any table
    ''' therefore skips every table after it. Rows already written by earlier tables or earlier
    ''' iterations stay written, because no transaction wraps the work.
    ''' </summary>
    Private Sub UpdateAcCardRelateTable()
        Try
            ' Rebuilt before each table with that table's cutoff date. It only takes effect when
            ' chkDownloadAll is unchecked.
            Dim WhereC As RemObjects.DataAbstract.Expressions.WhereExpression
            Dim xrowCount As Integer = 0
            ' xSQL holds the per-row delete text and xSQLP the insert text. Both are reset to
            ' empty at the start of every table section.
            Dim xSQL As String
            Dim xrowTotal As Integer = 0
            Dim xSQLP As String

            ' A new command is built for every row and runs on conn. This method opens and closes
            ' conn around each insert, so conn must be closed when the method starts or the first
            ' Open throws.
            Dim adUpdate As SqlCommand
            Dim ActColdr, ActCoIn, ActCoOc, ActCoRa, ActCoAr As DataRow

            'Download Card Group Code Record
            xrowCount = 0 : xSQL = "" : xSQLP = ""
            ' Server-side filter EditDate >= dCardGroupDate. Because the comparison includes
            ' equality, a row edited exactly at the cutoff comes down again on the next run. The
            ' delete-then-insert below makes re-applying it harmless.
            WhereC = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                            New RemObjects.DataAbstract.Expressions.FieldExpression("EditDate"), _
                            New RemObjects.DataAbstract.Expressions.ConstantExpression(dCardGroupDate, _
                            RemObjects.DataAbstract.Schema.DataType.DateTime), _
                            RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual)
            lstLog.Items.Add("Download Card Group Code Record from Server..." & Now.ToLongTimeString)
            ' Forces the log list to repaint, since the form's message loop is blocked for the
            ' whole sync.
            Me.Refresh()
            ' Fill adds to whatever the dataset table already holds. Clearing it first keeps the
            ' row count and the loop limited to this download.
            POSMisc.AcCardGroup.Clear()
            ' Full mode fetches every row, then empties the local table. The truncate runs only
            ' after Fill returns, so a failed download leaves the local table as it was.
            If chkDownloadAll.Checked = True Then
                remoteDataAdapter.Fill(POSMisc, New String() {"AcCardGroup"})
                ExecuteSQLStmt("Truncate Table AcCardGroup")
            Else
                ' Incremental mode keeps the local rows and pulls only rows changed on or after
                ' the cutoff.
                remoteDataAdapter.Fill(POSMisc, New String() {"AcCardGroup"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {WhereC})
            End If
            xrowTotal = POSMisc.Tables("AcCardGroup").Rows.Count
            lstLog.Items.Add("Total Card Group Code Record downloaded and to be update :" & xrowTotal.ToString)
            lstLog.Items.Add("Updating Card Group code Record..." & Now.ToLongTimeString)
            Me.Refresh()
            ' With zero rows the loop and its completion message are skipped, but the method still
            ' moves on to the next table.
            If xrowTotal > 0 Then
                For Each ActColdr In POSMisc.Tables("AcCardGroup").Rows
                    xrowCount += 1
                    ' Only incremental mode deletes. In full mode the table was just truncated, so
                    ' xSQL stays empty and the delete below is skipped. Example: a server row with
                    ' Code A1 replaces any local A1 row. If there is none, the delete removes
                    ' nothing and the insert adds it, so the pair acts as an upsert keyed on code.
                    If chkDownloadAll.Checked = False Then
                        ' The code is spliced into the SQL text through stQuotedStr, whereas the
                        ' insert below binds its values as parameters.
                        xSQL = "Delete From AcCardGroup Where code = " & stQuotedStr(ActColdr("Code").ToString)
                    End If
                    If xSQL <> "" Then
                        ExecuteSQLStmt(xSQL)
                        xSQL = ""
                    End If

                    ' Appended with += onto an empty string. The reset at the end of each
                    ' iteration is what keeps this to one statement. Without it, the second row's
                    ' command would carry two INSERTs bound to the same parameters and would
                    ' insert that row twice.
                    xSQLP += " Insert Into AcCardGroup(code, Description,CreateDate,CreateBy,EditDate,EditBy)"
                    xSQLP += " VALUES(@code, @Description,@CreateDate,@CreateBy,@EditDate,@EditBy)"
                    adUpdate = New SqlCommand(xSQLP, conn)

                    ' A string longer than the declared size (10, or 100 for the description) is
                    ' cut to that size by the parameter before it is sent.
                    adUpdate.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                    ' A DBNull field becomes an empty string through ToString, so null codes,
                    ' descriptions and user names are stored as empty text rather than NULL.
                    adUpdate.Parameters("@code").Value = ActColdr("Code").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                    adUpdate.Parameters("@Description").Value = ActColdr("Description").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    ' CDate throws on DBNull or a non-date value. The exception lands in the
                    ' Catch, which abandons this row, the rest of this table and every later
                    ' table.
                    adUpdate.Parameters("@CreateDate").Value = CDate(ActColdr("CreateDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@CreateBy").Value = ActColdr("CreateBy").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    adUpdate.Parameters("@EditDate").Value = CDate(ActColdr("EditDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@EditBy").Value = ActColdr("EditBy").ToString
                    ' Opened for each row and closed right after. If ExecuteNonQuery throws, this
                    ' Close is skipped and the Catch closes conn instead.
                    conn.Open()
                    adUpdate.ExecuteNonQuery()
                    conn.Close()

                    ' Reset so the next row starts from a fresh single statement.
                    xSQLP = ""
                Next
                lstLog.Items.Add("Update Card Group Code Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If

            'Download Income Code
            xrowCount = 0 : xSQL = "" : xSQLP = ""
            ' Same steps as the card group section, filtered on dIncomeDate, with the same
            ' inclusive comparison.
            WhereC = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                            New RemObjects.DataAbstract.Expressions.FieldExpression("EditDate"), _
                            New RemObjects.DataAbstract.Expressions.ConstantExpression(dIncomeDate, _
                            RemObjects.DataAbstract.Schema.DataType.DateTime), _
                            RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual)
            lstLog.Items.Add("Download Income Code Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Cleared for the same reason as the card group table: Fill would otherwise append to
            ' rows left from an earlier run.
            POSMisc.AcIncome.Clear()
            If chkDownloadAll.Checked = True Then
                remoteDataAdapter.Fill(POSMisc, New String() {"AcIncome"})
                ' Truncated only after the full fill succeeds.
                ExecuteSQLStmt("Truncate Table AcIncome")
            Else
                remoteDataAdapter.Fill(POSMisc, New String() {"AcIncome"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {WhereC})
            End If
            xrowTotal = POSMisc.Tables("AcIncome").Rows.Count
            lstLog.Items.Add("Total Income Code Record downloaded and to be update :" & xrowTotal.ToString)
            lstLog.Items.Add("Updating Income code Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If xrowTotal > 0 Then
                For Each ActCoIn In POSMisc.Tables("AcIncome").Rows
                    xrowCount += 1
                    If chkDownloadAll.Checked = False Then
                        ' Incremental mode only; a code absent locally makes this delete a no-op
                        ' before the insert.
                        xSQL = "Delete From AcIncome Where code = " & stQuotedStr(ActCoIn("Code").ToString)
                    End If
                    If xSQL <> "" Then
                        ExecuteSQLStmt(xSQL)
                        xSQL = ""
                    End If

                    ' Reset to empty at the end of the loop, so each command holds exactly one
                    ' INSERT.
                    xSQLP += " Insert Into AcIncome(code, Description,CreateDate,CreateBy,EditDate,EditBy)"
                    xSQLP += " VALUES(@code, @Description,@CreateDate,@CreateBy,@EditDate,@EditBy)"
                    adUpdate = New SqlCommand(xSQLP, conn)

                    adUpdate.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@code").Value = ActCoIn("Code").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                    adUpdate.Parameters("@Description").Value = ActCoIn("Description").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    ' Null or invalid dates throw here and end the whole sync through the Catch.
                    adUpdate.Parameters("@CreateDate").Value = CDate(ActCoIn("CreateDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@CreateBy").Value = ActCoIn("CreateBy").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    adUpdate.Parameters("@EditDate").Value = CDate(ActCoIn("EditDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@EditBy").Value = ActCoIn("EditBy").ToString
                    ' Open and close bracket a single insert, leaving conn closed for the next row
                    ' and the next table.
                    conn.Open()
                    adUpdate.ExecuteNonQuery()
                    conn.Close()

                    xSQLP = ""
                Next
                lstLog.Items.Add("Update Income Code Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If

            'Download Occupation Code Record
            xrowCount = 0 : xSQL = "" : xSQLP = ""
            ' Same steps again, filtered on dOccupationDate.
            WhereC = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                            New RemObjects.DataAbstract.Expressions.FieldExpression("EditDate"), _
                            New RemObjects.DataAbstract.Expressions.ConstantExpression(dOccupationDate, _
                            RemObjects.DataAbstract.Schema.DataType.DateTime), _
                            RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual)
            lstLog.Items.Add("Download Occupation Code Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Clearing first keeps xrowTotal equal to the rows returned by this fill alone.
            POSMisc.AcOccupation.Clear()
            If chkDownloadAll.Checked = True Then
                remoteDataAdapter.Fill(POSMisc, New String() {"AcOccupation"})
                ' Runs after the full fill, so a failed download does not empty the local
                ' occupation table.
                ExecuteSQLStmt("Truncate Table AcOccupation")
            Else
                remoteDataAdapter.Fill(POSMisc, New String() {"AcOccupation"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {WhereC})
            End If
            xrowTotal = POSMisc.Tables("AcOccupation").Rows.Count
            lstLog.Items.Add("Total Occupation Code Record downloaded and to be update :" & xrowTotal.ToString)
            lstLog.Items.Add("Updating Occupation code Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If xrowTotal > 0 Then
                For Each ActCoOc In POSMisc.Tables("AcOccupation").Rows
                    xrowCount += 1
                    If chkDownloadAll.Checked = False Then
                        ' Delete-then-insert per code; skipped in full mode because xSQL stays
                        ' empty.
                        xSQL = "Delete From AcOccupation Where code = " & stQuotedStr(ActCoOc("Code").ToString)
                    End If
                    If xSQL <> "" Then
                        ExecuteSQLStmt(xSQL)
                        xSQL = ""
                    End If

                    ' Single INSERT per command because xSQLP is emptied after each row.
                    xSQLP += " Insert Into AcOccupation(code, Description,CreateDate,CreateBy,EditDate,EditBy)"
                    xSQLP += " VALUES(@code, @Description,@CreateDate,@CreateBy,@EditDate,@EditBy)"
                    adUpdate = New SqlCommand(xSQLP, conn)

                    adUpdate.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@code").Value = ActCoOc("Code").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                    adUpdate.Parameters("@Description").Value = ActCoOc("Description").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    adUpdate.Parameters("@CreateDate").Value = CDate(ActCoOc("CreateDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@CreateBy").Value = ActCoOc("CreateBy").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    adUpdate.Parameters("@EditDate").Value = CDate(ActCoOc("EditDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@EditBy").Value = ActCoOc("EditBy").ToString
                    ' conn must be closed here, which the Close after the previous insert
                    ' guarantees.
                    conn.Open()
                    adUpdate.ExecuteNonQuery()
                    conn.Close()

                    xSQLP = ""
                Next
                lstLog.Items.Add("Update Occupation Code Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If

            'Download Race Code Record
            xrowCount = 0 : xSQL = "" : xSQLP = ""
            ' Same steps again, filtered on dRaceDate.
            WhereC = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                            New RemObjects.DataAbstract.Expressions.FieldExpression("EditDate"), _
                            New RemObjects.DataAbstract.Expressions.ConstantExpression(dRaceDate, _
                            RemObjects.DataAbstract.Schema.DataType.DateTime), _
                            RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual)
            lstLog.Items.Add("Download Race Code Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Clears rows left in the dataset table before this fill.
            POSMisc.AcRace.Clear()
            If chkDownloadAll.Checked = True Then
                remoteDataAdapter.Fill(POSMisc, New String() {"AcRace"})
                ' Local race codes are removed only once the full download has arrived.
                ExecuteSQLStmt("Truncate Table AcRace")
            Else
                remoteDataAdapter.Fill(POSMisc, New String() {"AcRace"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {WhereC})
            End If
            xrowTotal = POSMisc.Tables("AcRace").Rows.Count
            lstLog.Items.Add("Total Race Code Record downloaded and to be update :" & xrowTotal.ToString)
            lstLog.Items.Add("Updating Race code Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If xrowTotal > 0 Then
                For Each ActCoRa In POSMisc.Tables("AcRace").Rows
                    xrowCount += 1
                    If chkDownloadAll.Checked = False Then
                        ' Replaces the local row with the same code when running incrementally.
                        xSQL = "Delete From AcRace Where code = " & stQuotedStr(ActCoRa("Code").ToString)
                    End If
                    If xSQL <> "" Then
                        ExecuteSQLStmt(xSQL)
                        xSQL = ""
                    End If

                    ' Emptied after each row so only one INSERT is sent.
                    xSQLP += " Insert Into AcRace(code, Description,CreateDate,CreateBy,EditDate,EditBy)"
                    xSQLP += " VALUES(@code, @Description,@CreateDate,@CreateBy,@EditDate,@EditBy)"
                    adUpdate = New SqlCommand(xSQLP, conn)

                    adUpdate.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@code").Value = ActCoRa("Code").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                    adUpdate.Parameters("@Description").Value = ActCoRa("Description").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    ' CDate throws for missing dates, which stops this table and the area table.
                    adUpdate.Parameters("@CreateDate").Value = CDate(ActCoRa("CreateDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@CreateBy").Value = ActCoRa("CreateBy").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    adUpdate.Parameters("@EditDate").Value = CDate(ActCoRa("EditDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@EditBy").Value = ActCoRa("EditBy").ToString
                    ' Per-row open and close, as in the earlier sections.
                    conn.Open()
                    adUpdate.ExecuteNonQuery()
                    conn.Close()

                    xSQLP = ""
                Next
                lstLog.Items.Add("Update Race Code Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If

            'Download Area Code Record
            xrowCount = 0 : xSQL = "" : xSQLP = ""
            ' Last section, filtered on dAreaDate. It runs only if the four earlier tables
            ' finished without an exception.
            WhereC = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                            New RemObjects.DataAbstract.Expressions.FieldExpression("EditDate"), _
                            New RemObjects.DataAbstract.Expressions.ConstantExpression(dAreaDate, _
                            RemObjects.DataAbstract.Schema.DataType.DateTime), _
                            RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual)
            lstLog.Items.Add("Download Area Code Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Cleared so the loop sees only this download's rows.
            POSMisc.AcArea.Clear()
            If chkDownloadAll.Checked = True Then
                remoteDataAdapter.Fill(POSMisc, New String() {"AcArea"})
                ' Truncate follows a successful full fill, as for the other tables.
                ExecuteSQLStmt("Truncate Table AcArea")
            Else
                remoteDataAdapter.Fill(POSMisc, New String() {"AcArea"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {WhereC})
            End If
            xrowTotal = POSMisc.Tables("AcArea").Rows.Count
            lstLog.Items.Add("Total Area Code Record downloaded and to be update :" & xrowTotal.ToString)
            lstLog.Items.Add("Updating Area code Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If xrowTotal > 0 Then
                For Each ActCoAr In POSMisc.Tables("AcArea").Rows
                    xrowCount += 1
                    If chkDownloadAll.Checked = False Then
                        ' Incremental upsert by code; skipped in full mode.
                        xSQL = "Delete From AcArea Where code = " & stQuotedStr(ActCoAr("Code").ToString)
                    End If
                    If xSQL <> "" Then
                        ExecuteSQLStmt(xSQL)
                        xSQL = ""
                    End If

                    ' One INSERT per command, thanks to the reset at the end of the loop.
                    xSQLP += " Insert Into AcArea(code, Description,CreateDate,CreateBy,EditDate,EditBy)"
                    xSQLP += " VALUES(@code, @Description,@CreateDate,@CreateBy,@EditDate,@EditBy)"
                    adUpdate = New SqlCommand(xSQLP, conn)

                    adUpdate.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@code").Value = ActCoAr("Code").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                    adUpdate.Parameters("@Description").Value = ActCoAr("Description").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    adUpdate.Parameters("@CreateDate").Value = CDate(ActCoAr("CreateDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@CreateBy").Value = ActCoAr("CreateBy").ToString
                    adUpdate.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    adUpdate.Parameters("@EditDate").Value = CDate(ActCoAr("EditDate"))
                    adUpdate.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    adUpdate.Parameters("@EditBy").Value = ActCoAr("EditBy").ToString
                    ' Opened and closed around this single insert.
                    conn.Open()
                    adUpdate.ExecuteNonQuery()
                    conn.Close()

                    xSQLP = ""
                Next
                lstLog.Items.Add("Update Area Code Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If
            ' Reached only when all five sections complete without an exception.
            lstLog.Items.Add("Update Card File Related Table Completed..." & Now.ToLongTimeString)

        Catch ex As Exception
            ' Only the message is logged; the exception is not rethrown, so callers see no failure
            ' beyond the log entry.
            lstLog.Items.Add("Error Update Card File Related Table Data " & ex.Message)
            ' Close does nothing on an already-closed SqlConnection. This covers a failure both
            ' inside and outside an open insert and lets the next run Open conn again.
            conn.Close()
        End Try
    End Sub
#End Region

End Class
