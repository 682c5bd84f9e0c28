Imports Microsoft.Win32

''' <summary>Job 1: the start through the trial gate and the login to the main window, and exit.</summary>
<TestFixture>
Public Class StartTests

    <SetUp>
    Public Sub SetUp()
        ' Runs before each test, so each test starts from the same reset point.
        Ui.Reset()
    End Sub

    <Test>
    Public Sub StartShowsTheTrialGateThenLoginThenTheMainWindow()
        ' This is the VB default instance of Form2, so any code that refers to Form2 through
        ' My.Forms reaches this same window.
        Dim gate As gp.Form2 = Global.My.MyProject.Forms.Form2
        gate.Show()
        Ui.Pump()
        ' The trial must be running here, so the gate reports days remaining; an expired or future
        ' stored start date would fail this check instead.
        Assert.That(gate.TrialText.Text, Does.Contain("days remaining"))

        gate.unregbutton.PerformClick()
        Ui.Pump()
        Dim login As gp.LOGIN = Ui.Open(Of gp.LOGIN)()
        Assert.That(login, [Is].Not.Null, "Continue Unregistered opens the login")

        ' With no doctor yet, the main window asks for one first and opens the doctor master.
        Dim noDoctor As Boolean = CInt(Db.Scalar("select count(*) from DoctMast")) = 0
        ' The flag stays False unless the handler runs, and it is compared with noDoctor, so the
        ' test holds both with an empty DoctMast table, where the dialog must appear, and with a
        ' filled one, where it must not.
        Dim doctorMasterOpened As Boolean
        ' The handler closes the doctor master at once, so the login path goes on to the main
        ' window without waiting on it.
        Ui.OnDialog(Of gp.frmdoctormaster)(Sub(f)
                                               doctorMasterOpened = True
                                               f.Close()
                                           End Sub)
        login.txtuser.Text = "admin"
        login.txtpsw.Text = "admin"
        login.btnlogin.PerformClick()
        Ui.Pump()
        Dim main As gp.MDIMain = Ui.Open(Of gp.MDIMain)()
        Assert.That(main, [Is].Not.Null, "the right password opens the main window")
        Assert.That(main.lbluname.Text, [Is].EqualTo("admin"))
        Assert.That(doctorMasterOpened, [Is].EqualTo(noDoctor))

        ' The queued No is the answer to the exit prompt the menu item raises; the program must
        ' show a message mentioning exit and stay visible.
        Ui.Answer(DialogResult.No)
        main.ExitToolStripMenuItem.PerformClick()
        Ui.Pump()
        Assert.That(Ui.Messages, Has.Some.Contains("exit"))
        Assert.That(main.Visible, [Is].True, "answering No keeps the program open")
    End Sub

    <Test>
    Public Sub LoginRefusesAWrongPasswordAndAPasswordInAnotherCase()
        ' Each password gets a fresh LOGIN window; "ADMIN" differs from the accepted password only
        ' in case, so it shows the comparison is case-sensitive.
        For Each password As String In {"wrong", "ADMIN"}
            Dim login As New gp.LOGIN
            login.Show()
            login.txtuser.Text = "admin"
            login.txtpsw.Text = password
            login.btnlogin.PerformClick()
            Ui.Pump()
            ' The password is the failure message, so a failing run names the case that let the
            ' main window open.
            Assert.That(Ui.Open(Of gp.MDIMain)(), [Is].Null, password)
            Assert.That(Ui.Messages.Last(), Does.Contain("Please Check Username or Password"))
            login.Close()
        Next
    End Sub

    <Test>
    Public Sub TrialGateLocksContinueOnceTheTrialIsOverOrTheClockWasSetBack()
        ' Case 0 puts the start 40 days back, past the trial; case 1 puts it 3 days ahead, as if
        ' the clock had been set back, and has no fixed text to check, hence the empty entry.
        Dim startDates() As Date = {Today.AddDays(-40), Today.AddDays(3)}
        Dim texts() As String = {"Your trial has expired!", ""}
        For i As Integer = 0 To 1
            Dim gate As New gp.Form2
            ' Writing under HKEY_LOCAL_MACHINE needs write access to that hive.
            Using key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\gpplus")
                ' The start date as the gate itself stores it, under the names it reads back.
                key.SetValue("UserSettings", gate.Encrypt(CStr(startDates(i).Day)))
                key.SetValue("operatingsystem", gate.Encrypt(CStr(startDates(i).Month)))
                key.SetValue("GUID", gate.Encrypt(CStr(startDates(i).Year)))
                key.SetValue("Enable", "")
            End Using
            Try
                gate.Show()
                Ui.Pump()
                Assert.That(gate.unregbutton.Enabled, [Is].False, startDates(i).ToString())
                Assert.That(gate.InTrial, [Is].False)
                If texts(i) <> "" Then Assert.That(gate.TrialText.Text, [Is].EqualTo(texts(i)))
                gate.Close()
            Finally
                ' The key is removed even when an assertion fails, so the next case and later
                ' tests start with no stored date; False suppresses the error if it is already
                ' gone.
                Registry.LocalMachine.DeleteSubKeyTree("Software\gpplus", False)
            End Try
        Next
    End Sub

    <Test>
    Public Sub RegisteringStoresTheIssuedValuesAndEndsTheProgram()
        Dim gate As gp.Form2 = Global.My.MyProject.Forms.Form2
        ' BeginInvoke queues the click until the handler returns, so the dialog is fully shown
        ' before unlock is pressed.
        Ui.OnDialog(Of gp.Form2)(Sub(f) f.BeginInvoke(New MethodInvoker(AddressOf f.unlockbutton.PerformClick)))
        Ui.OnDialog(Of gp.FormRegisterPassword)(Sub(f)
                                                    f.txtuserid.Text = "USER0123456789ABCDEF"
                                                    f.txtkey.Text = "KEY-1"
                                                    f.txtcompid.Text = "COMP-1"
                                                    f.BeginInvoke(New MethodInvoker(AddressOf f.btnregister.PerformClick))
                                                End Sub)
        ' The gate runs in a message loop that ends with its window, as the program's does; a loop still
        ' running after 20 seconds is ended here (its window gone, through the loop's spare window).
        Dim program As New ApplicationContext(gate)
        Dim hung As Boolean = False
        Dim guard As New Timer With {.Interval = 20000}
        ' The timer ticks on this thread inside Application.Run; MainForm is cleared before
        ' ExitThread so the context stops tracking the gate.
        AddHandler guard.Tick, Sub()
                                   hung = True
                                   program.MainForm = Nothing
                                   program.ExitThread()
                               End Sub
        guard.Start()
        Try
            ' Returns when the gate's window closes or the guard ends the loop.
            Application.Run(program)
            Assert.That(Ui.Messages, Has.Member("Registration details saved. Start the program again to complete the registration."))
            Assert.That(hung, [Is].False, "the program ends")
            Assert.That(Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Assembly Is GetType(gp.Form2).Assembly), [Is].Empty, "no window of the program is left open")
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\gpplus")
                ' The entered user ID, key and computer ID are expected under USERID, LOCALPATH
                ' and CompID, in that order.
                Assert.That({key.GetValue("USERID"), key.GetValue("LOCALPATH"), key.GetValue("CompID")}, [Is].EqualTo({"USER0123456789ABCDEF", "KEY-1", "COMP-1"}))
            End Using
        Finally
            ' Disposing stops the guard from ticking in a later test; only the three values are
            ' removed, and the key is kept.
            guard.Dispose()
            Using key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\gpplus")
                For Each name As String In {"USERID", "LOCALPATH", "CompID"}
                    key.DeleteValue(name, False)
                Next
            End Using
        End Try
    End Sub
End Class
