Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes what the counter has not yet sent to head office (cash sales with their lines, cash
    ''' in/out, closed cash counts, new salespeople) to the folder in txtExportDir, each table as
    ''' &lt;T&gt;.xml with &lt;T&gt;Col.xml, the format the import reads. The rows are not marked as
    ''' sent, so a later upload still sends them.
    ''' </summary>
    Private Sub btnExportData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExportData.Click
        If CheckOneEz() = True Then
            Exit Sub
        End If

        Try
            ' Under Mono, MONO_IOMAP=all maps "\" when ExportTable opens its files, but not here.
            Directory.CreateDirectory(txtExportDir.Text.Replace("\"c, Path.DirectorySeparatorChar))
            lstLog.Items.Add("Exporting Transaction..." & Now.ToLongTimeString)
            Me.Refresh()
            ExportTable(SelectAcCSM & " Where Status = 'C' and isSync = 'N' Order By DocumentDate", "AcCSM")
            ExportTable(SelectAcCSD & " Where DocumentNo In (Select DocumentNo From AcCSM Where Status = 'C' and isSync = 'N')", "AcCSD")
            ExportTable("select * from AcCshinOut Where isSync = 'N'", "AcCshInOut")
            ExportTable("select * from AcCshCnt Where isClosed = 'Y' and isSync = 'N'", "AcCshCnt")
            ExportTable("select * from Acsm Where isNew = 'Y'", "AcSM")
            lstLog.Items.Add("Export Transaction Completed..." & Now.ToLongTimeString)
            MsgBox("Successful Export Data...", MsgBoxStyle.OkOnly, "Export")
        Catch ex As Exception
            lstLog.Items.Add(ex.Message)
            MsgBox("Error During Export Data...", MsgBoxStyle.OkOnly, "Error Exporting...")
        End Try
    End Sub

    Private Sub btnLookupImportDir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLookupImportDir.Click
        FolderBrowserDialog.Description = "Import File"
        FolderBrowserDialog.SelectedPath = txtImportDir.Text
        If FolderBrowserDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            txtImportDir.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    Private Sub btnLookupExportDir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLookupExportDir.Click
        FolderBrowserDialog.Description = "Export File"
        FolderBrowserDialog.SelectedPath = txtExportDir.Text
        If FolderBrowserDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            txtExportDir.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

End Class
