Imports System.Threading

''' <summary>
''' The program's forms live on one WinForms thread, as in the running program: VB's default form
''' instance (frmMain, read by StdFunc and SmartUpdaterInfo) belongs to the thread that made it.
''' Every test runs its steps on that thread.
''' </summary>
Public NotInheritable Class Ui
    Private Shared ReadOnly Gate As New Object
    Private Shared Marshaller As Control

    Private Shared Sub StartThread()
        Dim ready As New ManualResetEvent(False)
        Dim made As Control = Nothing
        Dim t As New Thread(Sub()
                                made = New Control()
                                made.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        Marshaller = made
    End Sub

    ''' <summary>Runs the steps on the UI thread and rethrows what they throw.</summary>
    Public Shared Sub Run(ByVal steps As Action)
        SyncLock Gate
            If Marshaller Is Nothing Then StartThread()
        End SyncLock
        Dim failure As Exception = Nothing
        Marshaller.Invoke(New MethodInvoker(Sub()
                                                Try
                                                    steps()
                                                Catch ex As Exception
                                                    failure = ex
                                                End Try
                                            End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the message loop run so posted events (Shown, timers) arrive.</summary>
    Public Shared Sub Pump(Optional ByVal milliseconds As Integer = 200)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Clicks a control as the user does: its Click event with its own handlers.</summary>
    Public Shared Sub Click(ByVal target As Object)
        target.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>The program's own default frmMain, as the application framework creates it.</summary>
    Public Shared Function MainForm() As ZenroTro.frmMain
        Return Global.ZenroTro.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>Disposes the default frmMain, so the next use makes and loads a new one: a restart.</summary>
    Public Shared Sub CloseMainForm()
        Global.ZenroTro.My.MyProject.Forms.frmMain = Nothing
    End Sub
End Class
