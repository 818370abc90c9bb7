''' <summary>The Internet Booster, Internet Explorer, Firefox and Media Player panels, through the shown window.</summary>
Public Class InternetHandlerTests
    Inherits FormTest

    ''' <summary>
    ''' Both keys are read with MachineValue, the same helper the other test classes use with keys
    ''' they set under HKEY_LOCAL_MACHINE. The TCP values are read from this key, and the receive
    ''' window from the AFD key below.
    ''' </summary>
    Private Const Tcpip As String = "SYSTEM\CurrentControlSet\Services\Tcpip\Parameters"
    Private Const Afd As String = "SYSTEM\CurrentControlSet\Services\AFD\Parameters"

    ''' <summary>Opens the speed dialog with KryptonButton11, picks the speed and presses OK.</summary>
    Private Sub ChooseSpeed(ByVal speed As Integer)
        ' The timer is started before the click. The dialog is answered from the Tick, which runs
        ' on the UI message loop while the click is still being handled, so the test needs no
        ' second thread.
        Dim answer As New Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    ' The timer is stopped first so the dialog is answered once. A
                                    ' later tick would set the track bar and press OK again.
                                    answer.Stop()
                                    EldaTo.My.MyProject.Forms.Dialog1.TrackBar1.Value = speed
                                    Click(EldaTo.My.MyProject.Forms.Dialog1.KryptonButton1)
                                End Sub
        answer.Start()
        Click(Form.KryptonButton11)
    End Sub

    <Test>
    Public Sub InternetBoosterTakesTheWindowSizeOfTheChosenSpeed()
        ' At speed 1024 TextBox9 must read 64240. Apply writes that number as TcpWindowSize only
        ' after kryptoncheckbox23 is checked.
        ChooseSpeed(1024)
        Assert.AreEqual("64240", Form.TextBox9.Text)
        Form.kryptoncheckbox23.Checked = True
        Click(Form.KryptonButton2)
        Assert.AreEqual(64240, MachineValue(Tcpip, "TcpWindowSize"))
        ' A speed between two listed steps takes the window of the lower step.
        ChooseSpeed(500)
        Assert.AreEqual("24820", Form.TextBox9.Text)
    End Sub

    <Test>
    Public Sub ApplyWritesOnlyTheCheckedBoxesAndTheChosenConnectionKind()
        Form.kryptoncheckbox26.Checked = True
        Form.kryptoncheckbox97.Checked = True
        Click(Form.KryptonButton2)
        ' Only kryptoncheckbox26 and kryptoncheckbox97 are checked. So SackOpts is written, while
        ' EnablePMTUDiscovery and DefaultReceiveWindow must still be absent after Apply.
        Assert.AreEqual(1, MachineValue(Tcpip, "SackOpts"))
        Assert.IsNull(MachineValue(Tcpip, "EnablePMTUDiscovery"))
        Assert.IsNull(MachineValue(Afd, "DefaultReceiveWindow"))
        ' Choosing connection kind 2 and applying again adds DefaultReceiveWindow = 65536 under
        ' the AFD key.
        Form.ComboBox7.SelectedIndex = 2
        Click(Form.KryptonButton2)
        Assert.AreEqual(65536, MachineValue(Afd, "DefaultReceiveWindow"))
    End Sub

    <Test>
    Public Sub InternetExplorerPanel()
        ' These controls write as soon as they change, with no Apply click. The connection count
        ' is stored as text under both MaxConnectionsPerServer and MaxConnectionsPer1_0Server.
        Form.kryptoncheckbox56.Checked = True
        Assert.AreEqual(1, UserValue("Software\Microsoft\Internet Explorer\Main", "AlwaysShowMenus"))
        Form.NumericUpDown4.Value = 10
        Assert.AreEqual("10", UserValue("Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPerServer"))
        Assert.AreEqual("10", UserValue("Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPer1_0Server"))
    End Sub

    <Test>
    Public Sub FirefoxApplyAndUndoTouchOnlyTheirOwnLines()
        ' The profile folder is built under the roaming application data folder. It is removed in
        ' Finally even when an assertion fails.
        Dim profile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Mozilla", "Firefox", "Profiles", "test.default")
        Directory.CreateDirectory(profile)
        Dim userJs As String = Path.Combine(profile, "user.js")
        ' This line is already in user.js. Apply must keep it at the start of the file, and undo
        ' must leave exactly this line behind.
        Dim own As String = "user_pref(""browser.startup.homepage"", ""about:blank"");" & vbLf
        File.WriteAllText(userJs, own)
        Try
            Click(Form.KryptonButton3)
            Assert.AreEqual(own, File.ReadAllText(userJs), "no choice writes nothing")

            ' Two applies with different choices run in a row. After choice 3 the file must hold a
            ' paint delay of 1000 and no delay of 0, so the later choice has replaced the earlier
            ' one rather than adding to it.
            Form.ComboBox9.SelectedIndex = 0
            Click(Form.KryptonButton3)
            Form.ComboBox9.SelectedIndex = 3
            Click(Form.KryptonButton3)
            Dim applied As String = File.ReadAllText(userJs)
            StringAssert.StartsWith(own, applied)
            StringAssert.Contains("""nglayout.initialpaint.delay"", 1000", applied)
            StringAssert.DoesNotContain("""nglayout.initialpaint.delay"", 0", applied)

            ' Undo has to strip every line the two applies added and keep the file's own line byte
            ' for byte.
            Click(Form.KryptonButton9)
            Assert.AreEqual(own, File.ReadAllText(userJs))
        Finally
            Directory.Delete(profile, True)
        End Try
    End Sub

    <Test>
    Public Sub MediaPlayerPanel()
        ' Unchecking writes 0 to DisableAutoUpdate rather than deleting the value.
        Form.kryptoncheckbox65.Checked = True
        Assert.AreEqual(1, MachineValue("SOFTWARE\Policies\Microsoft\WindowsMediaPlayer", "DisableAutoUpdate"))
        Form.kryptoncheckbox65.Checked = False
        Assert.AreEqual(0, MachineValue("SOFTWARE\Policies\Microsoft\WindowsMediaPlayer", "DisableAutoUpdate"))
    End Sub
End Class
