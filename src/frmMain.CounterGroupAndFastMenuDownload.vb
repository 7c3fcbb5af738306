' Copies reference data from a remote data service into the local SQL Server tables of a terminal:
' a counter prefix, stock groups, and the fast-menu layout tables. Each routine clears a typed
' dataset table, fills it through remoteDataAdapter (optionally filtered by a where expression),
' then writes the rows one at a time with parameterized SqlCommands on the shared conn, opening
' and closing it around every statement. Progress goes to lstLog and lblProcess. Each routine
' catches its own exceptions, closes conn and logs the message, so nothing propagates out. The
' group routines read chkDownloadAll to choose between a full replace and an incremental update.
#Region "Imports"
Option Explicit On
Imports System
Imports System.IO
Imports System.IO.Ports
Imports System.Net.Sockets
Imports VB = Microsoft.VisualBasic
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports RemObjects.SDK.StandardServices.Xml
Imports RemObjects.SDK
Imports RemObjects.DataAbstract.Expressions
Imports RemObjects.DataAbstract.Schema
#End Region
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches the AcStkCt rows whose Code equals sDownCounter and writes each row's CounterPrefix
    ''' into SysTerminalSetting. The whole POSTCC dataset is cleared first, so when chkDownloadAll
    ''' is checked nothing is fetched, the count is zero and no update runs.
    ''' </summary>
    Private Sub uploadAcStkCt()
        Try
            Dim sSQL As String = ""
            Dim xCount As Integer
            Dim sSQL2 As String = ""

            Dim expression As WhereExpression
            ' The match is a string equality on Code, so sDownCounter is converted with ToString
            ' before being sent to the server.
            expression = New BinaryExpression(New FieldExpression("Code"), New ConstantExpression(sDownCounter.ToString, DataType.String), BinaryOperator.Equal)

            lstLog.Items.Add("Download Counter Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            Me.POSTCC.Clear()

            If chkDownloadAll.Checked = False Then
                remoteDataAdapter.Fill(Me.POSTCC, New String() {"AcStkCt"}, New WhereExpression() {expression})
            End If

            Dim xTotal As Integer = Me.POSTCC.Tables("AcStkct").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" + xTotal.ToString)

            lstLog.Items.Add("Updating Counter Record..." + Now.ToLongTimeString)
            Me.Refresh()

            If xTotal > 0 Then
                ' The update has no WHERE clause, so every row of SysTerminalSetting gets the
                ' prefix. If several rows were downloaded, the last one processed decides the
                ' final value.
                For Each rowTon As DataRow In Me.POSTCC.Tables("AcStkCt").Rows
                    Dim command As SqlCommand
                    xCount = xCount + 1
                    sSQL = "Update SysTerminalSetting Set CounterPrefix=@CounterPrefix"
                    command = New SqlCommand(sSQL, conn)
                    command.Parameters.AddWithValue("@CounterPrefix", rowTon("CounterPrefix").ToString)
                    ' Progress is shown only at each 1000th row (1000, 2000, ...), so a download
                    ' of 999 rows never updates lblProcess.
                    If xCount Mod 1000 = 0 Then
                        lblProcess.Text = "Process Record " & xCount.ToString & " of " & xTotal.ToString
                        Me.Refresh()
                    End If
                    ' conn must be closed when this runs; Open on an already open connection
                    ' throws, and the catch below then logs the error and skips the remaining
                    ' rows.
                    conn.Open()
                    command.ExecuteNonQuery()
                    conn.Close()
                    sSQL = ""
                Next
                lstLog.Items.Add("Update Counter Record Completed..." + Now.ToLongTimeString)
                Me.Refresh()
            End If
        Catch ex As Exception
            ' Closing here returns conn to the closed state that the next routine's Open calls
            ' rely on. Any rows already updated stay changed, because no transaction wraps the
            ' loop.
            conn.Close()
            lstLog.Items.Add("Error Update Card File " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Brings the local AcGroup table in line with the server, including the Points and PointAmount
    ''' columns. In full mode every server row is fetched and the local table is truncated.
    ''' Otherwise only rows edited on or after dGroupDate are fetched, and each one replaces the
    ''' local row with the same code.
    ''' </summary>
    Private Sub UpdateGroupData()
        Try
            Dim sSQL As String = ""
            Dim xCount As Integer
            Dim sSQLDelete As String = ""

            xCount = 0

            Dim expression As WhereExpression
            ' The comparison is inclusive: with dGroupDate at 12:00, a group edited at exactly
            ' 12:00 is fetched again along with anything later.
            expression = New BinaryExpression(New FieldExpression("EditDate"), New ConstantExpression(dGroupDate, DataType.DateTime), BinaryOperator.GreaterOrEqual)

            lstLog.Items.Add("Download Group Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            Me.POSMisc.AcGroup.Clear()

            If chkDownloadAll.Checked = True Then
                remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcGroup"})
                ' The truncate runs only after the fill returns, so a failed download leaves the
                ' existing local groups in place. An exception during the inserts, however, leaves
                ' the table partly filled.
                ExecuteSQLStmt("Truncate Table AcGroup")
            Else
                remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcGroup"}, New WhereExpression() {expression})
            End If


            Dim xTotal As Integer = Me.POSMisc.Tables("AcGroup").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" + xTotal.ToString)

            lstLog.Items.Add("Updating Stock Group Record..." + Now.ToLongTimeString)
            Me.Refresh()

            If xTotal > 0 Then
                For Each rowTon As DataRow In Me.POSMisc.Tables("AcGroup").Rows
                    Dim command As SqlCommand
                    xCount = xCount + 1
                    ' In incremental mode, deleting by code and then inserting acts as an upsert.
                    ' In full mode the delete is skipped because the table was just truncated.
                    If chkDownloadAll.Checked = False Then
                        sSQLDelete = "Delete From AcGroup Where code = @Code"
                        Dim command1 As SqlCommand = New SqlCommand(sSQLDelete, conn)
                        command1.Parameters.Add(New SqlParameter("@Code", SqlDbType.VarChar, 20))
                        command1.Parameters("@Code").Value = rowTon("Code").ToString
                        command1.Connection.Open()
                        command1.ExecuteNonQuery()
                        command1.Connection.Close()
                    End If
                    ' sSQL is built by appending, so the reset at the end of the loop is what
                    ' limits each command to one insert. Without it, the second row's command text
                    ' would hold two insert statements.
                    sSQL = sSQL + " Insert Into AcGroup(code, Description,CreateDate,CreateBy,EditDate,EditBy,Points,PointAmount)"
                    sSQL = sSQL + " VALUES(@code, @Description,@CreateDate,@CreateBy,@EditDate,@EditBy,@Points,@PointAmount)"
                    command = New SqlCommand(sSQL, conn)
                    command.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 20))
                    command.Parameters("@code").Value = rowTon("Code").ToString

                    command.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 20))
                    command.Parameters("@Description").Value = rowTon("Description").ToString

                    ' CDate and CDec throw on a DBNull or unconvertible value. That aborts the
                    ' loop through the catch, and the rows inserted before it stay committed.
                    command.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    command.Parameters("@CreateDate").Value = CDate(rowTon("CreateDate"))

                    command.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 20))
                    command.Parameters("@CreateBy").Value = rowTon("CreateBy").ToString

                    command.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    command.Parameters("@EditDate").Value = CDate(rowTon("EditDate"))

                    command.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 20))
                    command.Parameters("@EditBy").Value = rowTon("EditBy").ToString

                    ' Points and PointAmount are written here but not in the TCAcGroup variant
                    ' below, so that variant leaves these columns to their local defaults.
                    command.Parameters.Add(New SqlParameter("@Points", SqlDbType.Decimal, 5))
                    command.Parameters("@Points").Value = CDec(rowTon("Points"))

                    command.Parameters.Add(New SqlParameter("@PointAmount", SqlDbType.Decimal, 5))
                    command.Parameters("@PointAmount").Value = CDec(rowTon("PointAmount"))

                    ' Repainting on every row keeps the form responsive during long downloads,
                    ' because the loop runs on the UI thread.
                    Me.Refresh()
                    command.Connection.Open()
                    command.ExecuteNonQuery()
                    command.Connection.Close()
                    sSQL = ""
                Next
                lstLog.Items.Add("Update Stock Group Completed..." + Now.ToLongTimeString)
            End If
        Catch ex As Exception
            conn.Close()
            lstLog.Items.Add("Error Update Stock Group Data " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as UpdateGroupData, but it reads the TCAcGroup table of POSTCC and inserts only
    ''' the six shared columns into the same local AcGroup table.
    ''' </summary>
    Private Sub UpdateGroupDataLANTALIA()
        Try
            Dim sSQL As String = ""
            Dim xCount As Integer
            Dim sSQLDelete As String = ""

            xCount = 0

            Dim expression As WhereExpression
            expression = New BinaryExpression(New FieldExpression("EditDate"), New ConstantExpression(dGroupDate, DataType.DateTime), BinaryOperator.GreaterOrEqual)

            lstLog.Items.Add("Download Group Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Only TCAcGroup is cleared, so other POSTCC tables filled earlier, such as AcStkCt,
            ' keep their rows.
            Me.POSTCC.TCAcGroup.Clear()

            If chkDownloadAll.Checked = True Then
                remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCAcGroup"})
                ' As in the other group routine, the local table is truncated only after the full
                ' download has succeeded.
                ExecuteSQLStmt("Truncate Table AcGroup")
            Else
                remoteDataAdapter.Fill(Me.POSTCC, New String() {"TCAcGroup"}, New WhereExpression() {expression})
            End If


            Dim xTotal As Integer = Me.POSTCC.Tables("TCAcGroup").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" + xTotal.ToString)

            lstLog.Items.Add("Updating Stock Group Record..." + Now.ToLongTimeString)
            Me.Refresh()

            If xTotal > 0 Then
                For Each rowTon As DataRow In Me.POSTCC.Tables("TCAcGroup").Rows
                    Dim command As SqlCommand
                    xCount = xCount + 1
                    ' Incremental rows replace local rows matched on code. A server row whose code
                    ' already exists locally ends up as a single row, not a duplicate.
                    If chkDownloadAll.Checked = False Then
                        sSQLDelete = "Delete From AcGroup Where code = @Code"
                        Dim command1 As SqlCommand = New SqlCommand(sSQLDelete, conn)
                        command1.Parameters.Add(New SqlParameter("@Code", SqlDbType.VarChar, 20))
                        command1.Parameters("@Code").Value = rowTon("Code").ToString
                        command1.Connection.Open()
                        command1.ExecuteNonQuery()
                        command1.Connection.Close()
                    End If
                    sSQL = sSQL + " Insert Into AcGroup(code, Description,CreateDate,CreateBy,EditDate,EditBy)"
                    sSQL = sSQL + " VALUES(@code, @Description,@CreateDate,@CreateBy,@EditDate,@EditBy)"
                    command = New SqlCommand(sSQL, conn)
                    command.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 20))
                    command.Parameters("@code").Value = rowTon("Code").ToString

                    command.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 20))
                    command.Parameters("@Description").Value = rowTon("Description").ToString

                    command.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    command.Parameters("@CreateDate").Value = CDate(rowTon("CreateDate"))

                    command.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 20))
                    command.Parameters("@CreateBy").Value = rowTon("CreateBy").ToString

                    command.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    command.Parameters("@EditDate").Value = CDate(rowTon("EditDate"))

                    command.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 20))
                    command.Parameters("@EditBy").Value = rowTon("EditBy").ToString

                    Me.Refresh()
                    command.Connection.Open()
                    command.ExecuteNonQuery()
                    command.Connection.Close()
                    ' This reset matters for the same reason as in UpdateGroupData: sSQL is
                    ' appended to at the start of each iteration.
                    sSQL = ""
                Next
                lstLog.Items.Add("Update Stock Group Completed..." + Now.ToLongTimeString)
            End If
        Catch ex As Exception
            conn.Close()
            lstLog.Items.Add("Error Update Stock Group Data " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes five local menu tables in fixed order: menus, category placements, item
    ''' placements, modifier groups and modifiers. Each one is a full replace that only happens when
    ''' the server returned at least one row, so an empty download leaves that local table
    ''' unchanged. An exception in any section skips every later section.
    ''' </summary>
    Private Sub UpdateFastMenu()
        Try
            Dim sSQL As String = ""

            lstLog.Items.Add("Download Fast Menu Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()

            Me.POSMisc.AcPosMenu.Clear()
            remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcPosMenu"})
            ' This guard keeps a server outage or an empty server table from wiping the local
            ' menu.
            If Me.POSMisc.Tables("AcPosMenu").Rows.Count > 0 Then
                ExecuteSQLStmt("Truncate Table AcPosMenu")
                For Each rowTon As DataRow In Me.POSMisc.Tables("AcPosMenu").Rows
                    Dim command As SqlCommand
                    sSQL = " Insert Into AcPosMenu(code, Description)"
                    sSQL = sSQL + " VALUES(@code, @Description)"
                    command = New SqlCommand(sSQL, conn)
                    command.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 50))
                    command.Parameters("@code").Value = rowTon("Code").ToString

                    command.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                    command.Parameters("@Description").Value = rowTon("Description").ToString

                    ' One open/execute/close per row keeps conn closed between statements, which
                    ' ExecuteSQLStmt and the other routines expect.
                    conn.Open()
                    command.ExecuteNonQuery()
                    conn.Close()
                    sSQL = ""
                Next
            End If

            sSQL = ""
            Me.POSMisc.AcPosCatMenu.Clear()

            remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcPosCatMenu"})

            ' Category placements are keyed by Menu, Page and Position. CInt throws on a null or
            ' non-numeric Page or Position, which ends the whole fast-menu update.
            If Me.POSMisc.Tables("AcPosCatMenu").Rows.Count > 0 Then
                ExecuteSQLStmt("Truncate Table AcPosCatMenu")
                For Each rowTon As DataRow In Me.POSMisc.Tables("AcPosCatMenu").Rows
                    Dim command As SqlCommand
                    sSQL = " Insert Into AcPosCatMenu(Menu,Page,Position,Category)"
                    sSQL = sSQL + " VALUES(@Menu,@Page,@Position,@Category)"
                    command = New SqlCommand(sSQL, conn)
                    command.Parameters.Add(New SqlParameter("@Menu", SqlDbType.VarChar, 30))
                    command.Parameters("@Menu").Value = rowTon("Menu").ToString

                    command.Parameters.Add(New SqlParameter("@Page", SqlDbType.Int, 8))
                    command.Parameters("@Page").Value = CInt(rowTon("Page"))

                    command.Parameters.Add(New SqlParameter("@Position", SqlDbType.Int, 8))
                    command.Parameters("@Position").Value = CInt(rowTon("Position"))

                    command.Parameters.Add(New SqlParameter("@Category", SqlDbType.VarChar, 10))
                    command.Parameters("@Category").Value = rowTon("Category").ToString

                    conn.Open()
                    command.ExecuteNonQuery()
                    conn.Close()
                    sSQL = ""
                Next
            End If

            sSQL = ""
            Me.POSMisc.AcPosItemMenu.Clear()
            remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcPosItemMenu"})
            ' Item placements tie a Barcode to a Menu, Category, Page and Position, using the same
            ' page and position numbering as the category rows above.
            If Me.POSMisc.Tables("AcPosItemMenu").Rows.Count > 0 Then
                ExecuteSQLStmt("Truncate Table AcPosItemMenu")
                For Each rowTon As DataRow In Me.POSMisc.Tables("AcPosItemMenu").Rows
                    Dim command As SqlCommand
                    sSQL = " Insert Into AcPosItemMenu(Barcode,Menu,Category,Page,Position)"
                    sSQL = sSQL + " VALUES(@Barcode,@Menu,@Category,@Page,@Position)"
                    command = New SqlCommand(sSQL, conn)
                    command.Parameters.Add(New SqlParameter("@Barcode", SqlDbType.VarChar, 20))
                    command.Parameters("@Barcode").Value = rowTon("Barcode").ToString

                    command.Parameters.Add(New SqlParameter("@Menu", SqlDbType.VarChar, 30))
                    command.Parameters("@Menu").Value = rowTon("Menu").ToString

                    command.Parameters.Add(New SqlParameter("@Category", SqlDbType.VarChar, 10))
                    command.Parameters("@Category").Value = rowTon("Category").ToString

                    command.Parameters.Add(New SqlParameter("@Page", SqlDbType.Int, 8))
                    command.Parameters("@Page").Value = CInt(rowTon("Page"))

                    command.Parameters.Add(New SqlParameter("@Position", SqlDbType.Int, 8))
                    command.Parameters("@Position").Value = CInt(rowTon("Position"))

                    conn.Open()
                    command.ExecuteNonQuery()
                    conn.Close()
                    sSQL = ""
                Next
            End If

            sSQL = ""
            Me.POSMisc.AcPosModifierGroup.Clear()
            remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcPosModifierGroup"})
            If Me.POSMisc.Tables("AcPosModifierGroup").Rows.Count > 0 Then
                ' The local table name differs from the dataset table name: AcPosModifierGroup
                ' rows are written to AcModifierGroup.
                ExecuteSQLStmt("Truncate Table AcModifierGroup")
                For Each rowTon As DataRow In Me.POSMisc.Tables("AcPosModifierGroup").Rows
                    Dim command As SqlCommand
                    sSQL = " Insert Into AcModifierGroup(Code)"
                    sSQL = sSQL + "Values (@Code)"
                    command = New SqlCommand(sSQL, conn)
                    command.Parameters.Add(New SqlParameter("@Code", SqlDbType.VarChar, 20))
                    command.Parameters("@Code").Value = rowTon("Code").ToString
                    conn.Open()
                    command.ExecuteNonQuery()
                    conn.Close()
                    sSQL = ""
                Next
            End If

            sSQL = ""
            Me.POSMisc.AcPosModifier.Clear()
            remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcPosModifier"})
            If Me.POSMisc.Tables("AcPosModifier").Rows.Count > 0 Then
                ' Likewise, AcPosModifier rows go to the local AcModifier table.
                ExecuteSQLStmt("Truncate Table AcModifier")
                For Each rowTon As DataRow In Me.POSMisc.Tables("AcPosModifier").Rows
                    Dim command As SqlCommand
                    sSQL = "Insert Into AcModifier(ModifierGroup,Modifier,IsStk,Barcode,Price)"
                    sSQL = sSQL + " VALUES(@ModifierGroup,@Modifier,@IsStk,@Barcode,@Price)"
                    command = New SqlCommand(sSQL, conn)
                    command.Parameters.Add(New SqlParameter("@ModifierGroup", SqlDbType.VarChar, 50))
                    command.Parameters("@ModifierGroup").Value = rowTon("ModifierGroup").ToString

                    command.Parameters.Add(New SqlParameter("@Modifier", SqlDbType.VarChar, 50))
                    command.Parameters("@Modifier").Value = rowTon("Modifier").ToString

                    ' IsStk is sent as a one-character string, taken from the downloaded value's
                    ' ToString.
                    command.Parameters.Add(New SqlParameter("@IsStk", SqlDbType.VarChar, 1))
                    command.Parameters("@IsStk").Value = rowTon("IsStk").ToString

                    command.Parameters.Add(New SqlParameter("@Barcode", SqlDbType.VarChar, 20))
                    command.Parameters("@Barcode").Value = rowTon("Barcode").ToString

                    command.Parameters.Add(New SqlParameter("@Price", SqlDbType.Decimal, 5))
                    ' Price is assigned as a string to a Decimal parameter, so SqlClient converts
                    ' it when the command executes. A value it cannot convert raises an exception
                    ' that the catch logs.
                    command.Parameters("@Price").Value = rowTon("Price").ToString

                    conn.Open()
                    command.ExecuteNonQuery()
                    conn.Close()

                    sSQL = ""
                Next
            End If

            ' This line is reached only when all five sections finish. A logged "Error Update Fast
            ' Menu Data" means the tables after the failing section were not refreshed.
            lstLog.Items.Add("Update Fast Menu Completed..." + Now.ToLongTimeString)
        Catch ex As Exception
            ' The catch can fire between Open and Close inside any section, so closing here keeps
            ' conn usable for whatever runs next.
            conn.Close()
            lstLog.Items.Add("Error Update Fast Menu Data " & ex.Message)
        End Try

    End Sub

End Class
