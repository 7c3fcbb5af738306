' Two sync routines move data between the remote Data Abstract service, which fills the POSTCC
' dataset through remoteDataAdapter, and the local SQL Server database. UpdateiCenterSalesConfirm
' takes a pending sales-confirmation document for counter sDownCounter and totals completed local
' sales per terminal over the document's date range. It then updates or inserts one server row per
' terminal and finally asks the server to recalculate the document. UpdateStkMultiBarcode replaces
' the local AcStkMultiBarcode table with the server's rows for the same counter. Both routines
' report progress to lstLog and log any exception instead of rethrowing it.
Imports System.Math
Imports System.Drawing.Printing
Imports System.Data.Odbc
Imports RemObjects.SDK
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Schema
Imports RemObjects.DataAbstract.Expressions
Imports System.Xml.Serialization
Imports System.Data.SqlClient

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Only row 0 of the fetched confirmation documents is handled, so any other matching documents
    ''' wait for later calls. Any exception ends the routine, is logged, and is not rethrown.
    ''' </summary>
    Private Sub UpdateiCenterSalesConfirm()
        Dim i As Integer
        Dim dBinExp1 As BinaryExpression
        Dim dBinExp2 As BinaryExpression
        Try
            i = 0
            ' Selects confirmation documents that are active, belong to this counter, are not yet
            ' checked (DrataZoSalesCheck = 'N') and are not marked as synced to the backend.
            dBinExp1 = New BinaryExpression( _
                New BinaryExpression( _
                    New BinaryExpression( _
                        New BinaryExpression( _
                            New FieldExpression("Active"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), _
                        New BinaryExpression( _
                            New FieldExpression("Counter"), New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal), _
                        BinaryOperator.And), _
                    New BinaryExpression( _
                        New FieldExpression("DrataZoSalesCheck"), New ConstantExpression("N", DataType.String), BinaryOperator.Equal), _
                    BinaryOperator.And), _
                New BinaryExpression( _
                    New FieldExpression("IsSyncBackend"), New ConstantExpression("Y", DataType.String), BinaryOperator.NotEqual), _
                BinaryOperator.And)

            lstLog.Items.Add("Checking Confirmation Sales..." & Now.ToLongTimeString())
            Me.Refresh()
            ' Fill adds rows to the table, so it is cleared first to keep rows from a previous
            ' call out of the count and out of row 0.
            Me.POSTCC.TCSalesConfirm.Clear()
            Me.remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCSalesConfirm"}, dBinExp1)
            ' A count of zero means no pending document, and the routine does nothing more.
            i = Me.POSTCC.Tables("TCSalesConfirm").Rows.Count
            Me.Refresh()
            If i > 0 Then
                ' BETWEEN includes both ends, and the query returns one row per terminal. For
                ' example, completed sales of 10.00 and 5.50 on one terminal give a single row
                ' with TotalAmount 15.50.
                Dim sSQL As String = "Select Terminal, Sum(NetAmount) As TotalAmount From AcCSM Where Status ='C' And DocumentTime Between " _
                                        & "@DateFrom" & " And " _
                                        & "@DateTo" & " Group By Terminal"
                Dim sDocNo As String = Me.POSTCC.Tables("TCSalesConfirm").Rows(0).Item("DocumentNo").ToString()


                Dim dsSalesContTerminal As New DataSet
                ' The query runs against the local database named by sConnStr. Its date bounds
                ' come from DateFrom and DateTo of the chosen document, and CDate throws on a
                ' value it cannot convert, which ends the routine through the outer Catch.
                Dim damt As New SqlClient.SqlDataAdapter(sSQL, sConnStr)
                damt.SelectCommand.Parameters.Add("@DateFrom", SqlDbType.DateTime).Value = CDate(Me.POSTCC.Tables("TCSalesConfirm").Rows(0).Item("DateFrom"))
                damt.SelectCommand.Parameters.Add("@DateTo", SqlDbType.DateTime).Value = CDate(Me.POSTCC.Tables("TCSalesConfirm").Rows(0).Item("DateTo"))
                damt.Fill(dsSalesContTerminal, "tbSalesConfirm")
                damt.Dispose()

                For Each rVoucher As DataRow In dsSalesContTerminal.Tables("tbSalesConfirm").Rows
                    ' Looks on the server for an existing row for this document, counter and
                    ' terminal, which decides between update and insert.
                    dBinExp2 = New BinaryExpression( _
                                   New BinaryExpression( _
                                    New BinaryExpression( _
                                        New FieldExpression("DocumentNo"), New ConstantExpression(Me.POSTCC.Tables("TCSalesConfirm").Rows(0).Item("DocumentNo").ToString(), DataType.String), BinaryOperator.Equal), _
                                    New BinaryExpression( _
                                        New FieldExpression("Counter"), New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal), _
                                    BinaryOperator.And), _
                                        New BinaryExpression( _
                                    New FieldExpression("Terminal"), New ConstantExpression(rVoucher("Terminal").ToString, DataType.String), BinaryOperator.Equal), _
                                    BinaryOperator.And)


                    Me.POSTCC.TCSalesConfirmTerminal.Clear()
                    Me.remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCSalesConfirmTerminal"}, dBinExp2)

                    ' An existing row gets its check flag set and its sales total overwritten with
                    ' the local total. With no existing row, an insert happens only when the local
                    ' total is non-zero, so a terminal totalling 0 gets no new row.
                    If Me.POSTCC.TCSalesConfirmTerminal.Count > 0 Then
                        ExecServerSQLCommand("Update AcConfirmSalesTerminal Set DrataZoSalesCheck='Y', DrataZoTotalSales=" & CDec(rVoucher("TotalAmount")) & _
                                            " Where DocumentNo=" & stQuotedStr(Me.POSTCC.Tables("TCSalesConfirm").Rows(0).Item("DocumentNo").ToString()) & _
                                            " And Counter=" & stQuotedStr(sDownCounter) & " And Terminal=" & stQuotedStr(rVoucher("Terminal").ToString))

                    ElseIf CDbl(rVoucher("TotalAmount")) <> 0.0 Then
                        ' The new row stores the local total, starts ICenterTotalSales at 0 and is
                        ' marked as already checked.
                        RemoteCommand1.Execute("Insert_ICenter-AcConfirmSalesTerminal", _
                             New String() {"DocumentNo", "Counter", "Terminal", "DrataZoTotalSales", "ICenterTotalSales", "DrataZoSalesCheck"}, _
                            New Object() {Me.POSTCC.Tables("TCSalesConfirm").Rows(0).Item("DocumentNo").ToString(), _
                                            sDownCounter, _
                                            rVoucher("Terminal").ToString, _
                                            rVoucher("TotalAmount"), _
                                            0, _
                                            "Y"})

                    End If

                Next
                dsSalesContTerminal.Dispose()
                ' The stored procedure runs once for the document and counter after every terminal
                ' is handled. It also runs when the local query returned no terminals.
                ExecServerSQLCommand("EXEC dbo.pfReCalConfirmSales " & stQuotedStr(Me.POSTCC.Tables("TCSalesConfirm").Rows(0).Item("DocumentNo").ToString()) & " , " & stQuotedStr(sDownCounter))

                lstLog.Items.Add("Checking Confirmation Sales Completed..." & Now.ToLongTimeString())
            End If

        Catch ex As Exception
            lstLog.Items.Add("Error Checking Confirmation Sales." & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the local multi-barcode table and refills it one row at a time from the server's rows
    ''' for this counter.
    ''' </summary>
    Private Sub UpdateStkMultiBarcode()
        Dim sSQL As String = ""
        Dim dBinExp3 As BinaryExpression
        Dim dBinExp1, dBinExp10 As BinaryExpression
        Dim iCount As Integer = 0
        Dim sSalesNo As String = ""
        Try
            dBinExp1 = New BinaryExpression( _
                New BinaryExpression( _
                    New BinaryExpression( _
                        New FieldExpression("Active"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), _
                        New BinaryExpression( _
                            New FieldExpression("Counter"), New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal), _
                        BinaryOperator.And), _
                    New BinaryExpression( _
                                 New FieldExpression("EditDate"), New ConstantExpression(dPersonalDate, DataType.DateTime), BinaryOperator.GreaterOrEqual), _
                        BinaryOperator.And)

            dBinExp10 = New BinaryExpression( _
                            New BinaryExpression( _
                                New FieldExpression("Active"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), _
                                New BinaryExpression( _
                                    New FieldExpression("Counter"), New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal), _
                                BinaryOperator.And)

            ' Only this counter-only filter is passed to Fill, so the download ignores Active and
            ' EditDate.
            dBinExp3 = New BinaryExpression( _
                        New FieldExpression("Counter"), New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal)


            lstLog.Items.Add("Download Multi Barcode from Server..." & Date.Now.ToLongTimeString())
            Me.Refresh()
            Me.POSTCC.TCAcStkMultiBarcode.Clear()
            Me.remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCAcStkMultiBarcode"}, dBinExp3)
            ' The truncate runs after the download succeeds but before the row count is checked.
            ' If Fill throws, the catch skips the truncate and the local table keeps its rows. If
            ' the download returns no rows, the local table is left empty.
            ExecuteSQLStmt("Truncate Table AcStkMultiBarcode")
            Dim iMultiBarcode As Integer = Me.POSTCC.Tables("TCAcStkMultiBarcode").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iMultiBarcode.ToString)


            lstLog.Items.Add("Updating Multi Barcode Record..." & Date.Now.ToLongTimeString())
            Me.Refresh()

            If iMultiBarcode > 0 Then
                For Each rMegaBar As DataRow In Me.POSTCC.Tables("TCAcStkMultiBarcode").Rows
                    iCount += 1

                    'Step1 : Update new Multi Barcode first
                    sSQL = sSQL & " Insert Into AcStkMultiBarcode(StockID,Uom,Barcode)"
                    sSQL = sSQL & " VALUES(@StockID,@Uom,@Barcode)"

                    ' Each row gets its own command on the shared connection, with typed
                    ' parameters instead of the row values placed into the SQL text.
                    Dim cMw As New SqlClient.SqlCommand(sSQL, conn)
                    ' The declared sizes are 20 characters for StockID, 5 for Uom and 20 for
                    ' Barcode.
                    cMw.Parameters.Add(New SqlParameter("@StockID", SqlDbType.VarChar, 20))
                    cMw.Parameters("@StockID").Value = rMegaBar("StockID").ToString
                    cMw.Parameters.Add(New SqlParameter("@Uom", SqlDbType.VarChar, 5))
                    cMw.Parameters("@Uom").Value = rMegaBar("Uom").ToString
                    cMw.Parameters.Add(New SqlParameter("@Barcode", SqlDbType.VarChar, 20))
                    cMw.Parameters("@Barcode").Value = rMegaBar("Barcode").ToString

                    ' The connection is opened for each row and closed in Finally, so a failed
                    ' insert does not leave it open. The exception still reaches the outer Catch
                    ' and stops the loop, and rows inserted before it remain in the table.
                    cMw.Connection.Open()
                    Try
                        cMw.ExecuteNonQuery()
                    Finally
                        cMw.Connection.Close()
                    End Try
                    ' sSQL is built by appending, so it must be reset here. Without the reset, the
                    ' second row's command would hold two INSERT statements and insert the same
                    ' values twice.
                    sSQL = ""
                Next
                lstLog.Items.Add("Update Multi Barcode Completed..." & Date.Now.ToLongTimeString())
            End If


        Catch ex As Exception
            ' A failure here does not undo the truncate or the inserts already done.
            lstLog.Items.Add("Error Update Multi Barcode Data " & ex.Message)
        End Try
    End Sub

End Class
