Imports System.Data.SqlClient
Imports RemObjects.DataAbstract.Expressions
Imports RemObjects.DataAbstract.Schema

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Repost Cash Sales"
    ''' <summary>
    ''' Reposts the counter's completed cash sales from dtpStartDate to dtpEndDate (whole days) that
    ''' the server lacks. PosCSMissingA holds the local sales, PosCSMissingB the server's uploaded
    ''' sales of the counter. Each local sale not in B is flagged IsSync 'N', ReSync 'Y' as a repost
    ''' request does, and UploadCashSales then sends it.
    ''' </summary>
    Private Sub btnRepostCS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepostCS.Click
        Try
            If CheckOneEz() Then Exit Sub

            lblStatus.Text = "Reposting..."
            GetValue()

            ' The same host, licence and version checks as Upload.
            clientChannel.TargetUrl = "Http://" & sUpHost & ":" & sUpPort & "/bin"
            If CheckLicense(sUpHost) = False Then Exit Sub
            If Not IsVersionCompatible() Then Exit Sub

            Dim dFrom As Date = dtpStartDate.Value.Date
            Dim iCount As Integer = 0

            lstLog.Items.Add("Checking Missing Cash Sales..." & Now.ToLongTimeString)
            Me.Refresh()
            PosCSMissing1.PosCSMissingA.Clear()
            PosCSMissing1.PosCSMissingB.Clear()
            Using adapt As New SqlDataAdapter("Select DocumentNo, Counter, DocumentDate From AcCSM Where Status = 'C' And Counter = @Counter And DocumentDate >= @From And DocumentDate < @To", sConnStr)
                adapt.SelectCommand.Parameters.AddWithValue("@Counter", sUpCounter)
                adapt.SelectCommand.Parameters.AddWithValue("@From", dFrom)
                adapt.SelectCommand.Parameters.AddWithValue("@To", dtpEndDate.Value.Date.AddDays(1))
                adapt.Fill(PosCSMissing1.PosCSMissingA)
            End Using
            ' A server row carries the DocumentDate of its local sale, so the start date is enough here.
            remoteDataAdapter.Fill(PosCSMissing1, New String() {"PosCSMissingB"}, New WhereExpression() {New BinaryExpression( _
                New BinaryExpression(New FieldExpression("Counter"), New ConstantExpression(sUpCounter, DataType.String), BinaryOperator.Equal), _
                New BinaryExpression(New FieldExpression("DocumentDate"), New ConstantExpression(dFrom, DataType.DateTime), BinaryOperator.GreaterOrEqual), _
                BinaryOperator.And)})

            For Each dr As ZenroTro.PosCSMissing.PosCSMissingARow In PosCSMissing1.PosCSMissingA.Rows
                If PosCSMissing1.PosCSMissingB.FindByDocumentNo(dr.DocumentNo) Is Nothing Then
                    ExecuteSQLParams("Update AcCSM Set IsSync = @p0, ReSync = @p1 Where DocumentNo = @p2", "N", "Y", dr.DocumentNo)
                    lstLog.Items.Add("Repost Cash Sales No = " & dr.DocumentNo)
                    iCount += 1
                End If
            Next

            If iCount = 0 Then
                lstLog.Items.Add("No Missing Cash Sales Found..." & Now.ToLongTimeString)
            Else
                UploadCashSales()
                lstLog.Items.Add("Repost Cash Sales Completed, " & iCount & " Sales..." & Now.ToLongTimeString)
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Reposting Cash Sales. " & ex.Message)
        Finally
            lblStatus.Text = "Idle"
        End Try
    End Sub
#End Region

End Class
