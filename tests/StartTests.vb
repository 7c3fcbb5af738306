Imports System.Reflection
Imports System.Threading

''' <summary>
''' The program's start (the application framework, Load, the tray) and Save settings, run as the
''' program runs: ZenroTro.exe's own Main in an application domain of its own, whose configuration
''' is the program's ZenroTro.exe.config (built from src/app.config), so its user settings are read
''' and saved where the started program keeps them.
''' </summary>
Public Class StartTests
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    Private Const ConnectionText As String = "Data Source=127.0.0.1,1;Initial Catalog=POS;User ID=sa;Password=sa"

    ''' <summary>
    ''' Starts ZenroTro.exe in a new working folder holding ConnStr.Dat, runs one of this class's step
    ''' methods with its main form on its UI thread, then chooses Terminate in the tray menu, which must
    ''' end the program.
    ''' </summary>
    Private Shared Sub RunProgram(ByVal steps As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "zenrotro-start-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "ConnStr.Dat"), ConnectionText)
        Environment.CurrentDirectory = folder

        Dim bin As String = Path.GetDirectoryName(New Uri(GetType(StartTests).Assembly.CodeBase).LocalPath)
        Dim setup As New AppDomainSetup()
        setup.ApplicationBase = bin
        setup.ConfigurationFile = Path.Combine(bin, "ZenroTro.exe.config")
        Dim domain As AppDomain = AppDomain.CreateDomain("ZenroTro.exe", Nothing, setup)
        Dim main As New Thread(Sub() domain.ExecuteAssembly(Path.Combine(bin, "ZenroTro.exe")))
        main.SetApartmentState(ApartmentState.STA)
        main.IsBackground = True
        main.Start()
        CType(domain.CreateInstanceAndUnwrap(GetType(InProgram).Assembly.FullName, GetType(InProgram).FullName), InProgram).Run(steps)
        Assert.True(main.Join(20000), "Terminate did not end the program")
    End Sub

    Public Class InProgram
        Inherits MarshalByRefObject

        ''' <summary>Runs in the program's domain; what the steps throw comes back as its text.</summary>
        Public Sub Run(ByVal steps As String)
            For i As Integer = 1 To 400
                If Application.OpenForms.Count > 0 Then Exit For
                Thread.Sleep(50)
            Next
            Dim form As ZenroTro.frmMain = CType(Application.OpenForms(0), ZenroTro.frmMain)
            ' The clock's first tick: the program's message loop runs, past Load.
            Dim ticked As New ManualResetEvent(False)
            AddHandler form.Timer1.Tick, Sub() ticked.Set()
            ticked.WaitOne(20000)
            Dim run As Action(Of ZenroTro.frmMain) = CType([Delegate].CreateDelegate(GetType(Action(Of ZenroTro.frmMain)), GetType(StartTests).GetMethod(steps)), Action(Of ZenroTro.frmMain))
            Dim failure As String = Nothing
            form.Invoke(New MethodInvoker(Sub()
                                              Try
                                                  Ui.Pump()
                                                  run(form)
                                              Catch ex As Exception
                                                  failure = ex.ToString
                                              Finally
                                                  Ui.Click(form.TerminateToolStripMenuItem)
                                              End Try
                                          End Sub))
            If failure IsNot Nothing Then Throw New Exception(failure)
        End Sub
    End Class

    <Fact>
    Public Sub StartCreatesTheMainFormReadsConnStrAndHidesToTheTray()
        RunProgram("StartSteps")
    End Sub

    Public Shared Sub StartSteps(ByVal form As ZenroTro.frmMain)
        Assert.Same(form, Global.ZenroTro.My.MyProject.Forms.frmMain)
        Assert.False(form.Visible)
        Assert.Contains("Version 2014.2 Build 0007", form.lblmain.Text)
        Assert.Equal(ConnectionText, form.sConnStr)
        Assert.Equal(0, form.iRockey)
        Assert.False(CBool(GetType(ZenroTro.frmMain).GetMethod("CheckOneEz", Flags).Invoke(form, Nothing)))

        Ui.Click(form.ShowToolStripMenuItem)
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub CloseSavesTheSettingsAndTheNextStartReadsThemBack()
        RunProgram("SaveSteps")
        RunProgram("ReadBackSteps")
    End Sub

    Public Shared Sub SaveSteps(ByVal form As ZenroTro.frmMain)
        form.chkStock.Checked = False
        form.chkCustomer.Checked = True
        form.chkMember.Checked = False
        form.chkDownloadAll.Checked = True
        form.chkICenter.Checked = True
        form.txtInterval.Value = 3.5D
        Ui.Click(form.btnClose)
        Assert.False(form.Visible)
    End Sub

    Public Shared Sub ReadBackSteps(ByVal form As ZenroTro.frmMain)
        Assert.False(form.chkStock.Checked)
        Assert.True(form.chkCustomer.Checked)
        Assert.False(form.chkMember.Checked)
        Assert.True(form.chkDownloadAll.Checked)
        Assert.True(form.chkICenter.Checked)
        Assert.Equal(3.5D, form.txtInterval.Value)
    End Sub
End Class
