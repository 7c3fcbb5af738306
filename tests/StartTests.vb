Imports System.Reflection

''' <summary>The program's start (the application framework, Load, the tray) and Save settings.</summary>
Public Class StartTests
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    Private Const ConnectionText As String = "Data Source=127.0.0.1,1;Initial Catalog=POS;User ID=sa;Password=sa"

    Private Shared Sub UseNewWorkingFolder()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "zenrotro-start-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "ConnStr.Dat"), ConnectionText)
        Environment.CurrentDirectory = folder
    End Sub

    <Fact>
    Public Sub StartCreatesTheMainFormLoadsSettingsAndHidesToTheTray()
        UseNewWorkingFolder()
        Ui.Run(Sub()
                   Dim settings = Global.ZenroTro.My.MySettings.Default
                   settings.DownloadStock = True
                   settings.DownloadCustomer = False
                   settings.DownloadMember = True
                   settings.Interval = 7
                   settings.AutoStart = False
                   Ui.CloseMainForm()

                   Dim app As New Global.ZenroTro.My.MyApplication()
                   app.GetType().GetMethod("OnCreateMainForm", Flags).Invoke(app, Nothing)
                   Dim form As ZenroTro.frmMain = Ui.MainForm()
                   Assert.Same(form, app.GetType().GetProperty("MainForm", Flags).GetValue(app, Nothing))

                   form.Show()
                   Ui.Pump()
                   Assert.False(form.Visible)
                   Assert.Contains("Version 2014.2 Build 0007", form.lblmain.Text)
                   Assert.True(form.chkStock.Checked)
                   Assert.False(form.chkCustomer.Checked)
                   Assert.True(form.chkMember.Checked)
                   Assert.Equal(7D, form.txtInterval.Value)
                   Assert.Equal(ConnectionText, form.sConnStr)
                   Assert.Equal(0, form.iRockey)
                   Assert.False(CBool(GetType(ZenroTro.frmMain).GetMethod("CheckOneEz", Flags).Invoke(form, Nothing)))

                   Ui.Click(form.ShowToolStripMenuItem)
                   Assert.True(form.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CloseSavesTheSettingsAndTheNextStartReadsThemBack()
        UseNewWorkingFolder()
        Ui.Run(Sub()
                   Global.ZenroTro.My.MySettings.Default.AutoStart = False
                   Ui.CloseMainForm()
                   Dim form As ZenroTro.frmMain = Ui.MainForm()
                   form.Show()
                   Ui.Pump()
                   form.chkStock.Checked = False
                   form.chkCustomer.Checked = True
                   form.chkMember.Checked = False
                   form.chkDownloadAll.Checked = True
                   form.chkICenter.Checked = True
                   form.txtInterval.Value = 3.5D
                   Ui.Click(form.btnClose)
                   Assert.False(form.Visible)

                   Global.ZenroTro.My.MySettings.Default.Reload()
                   Assert.True(Global.ZenroTro.My.MySettings.Default.DownloadAll)
                   Assert.Equal(3.5D, Global.ZenroTro.My.MySettings.Default.Interval)

                   Ui.CloseMainForm()
                   form = Ui.MainForm()
                   form.Show()
                   Ui.Pump()
                   Assert.False(form.chkStock.Checked)
                   Assert.True(form.chkCustomer.Checked)
                   Assert.False(form.chkMember.Checked)
                   Assert.True(form.chkDownloadAll.Checked)
                   Assert.True(form.chkICenter.Checked)
                   Assert.Equal(3.5D, form.txtInterval.Value)

                   form.chkICenter.Checked = False
                   form.chkDownloadAll.Checked = False
                   Ui.Click(form.btnClose)
               End Sub)
    End Sub
End Class
