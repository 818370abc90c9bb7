''' <summary>The handlers of the Performance, System and Visual panels, through the shown window.</summary>
Public Class PanelHandlerTests
    Inherits FormTest

    ''' <summary>
    ''' MemoryManagement, Cdfs and Winlogon are read under HKEY_LOCAL_MACHINE. WindowMetrics is read
    ''' under HKEY_CURRENT_USER.
    ''' </summary>
    Private Const MemoryManagement As String = "SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"
    Private Const Cdfs As String = "SYSTEM\CurrentControlSet\Control\FileSystem\CDFS"
    Private Const Winlogon As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon"
    Private Const WindowMetrics As String = "Control Panel\Desktop\WindowMetrics"

    <Test>
    Public Sub PerformancePanel()
        ' Selecting the radio button writes Win32PrioritySeparation at once, with no Apply click.
        Form.kryptonradiobutton3.Checked = True
        Assert.AreEqual(38, MachineValue("SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation"))
        ' Cache preset 2 puts 256 into TextBox2, and the same number is written as
        ' SecondLevelDataCache.
        Form.ComboBox1.SelectedIndex = 2
        Assert.AreEqual("256", Form.TextBox2.Text)
        Assert.AreEqual(256, MachineValue(MemoryManagement, "SecondLevelDataCache"))
        Form.ComboBox3.SelectedIndex = 2
        Assert.AreEqual(16384, MachineValue(Cdfs, "Prefetch"))
        ' Typed text is stored as a number, as the integer comparison shows.
        Form.TextBox4.Text = "4096"
        Assert.AreEqual(4096, MachineValue(Cdfs, "CacheSize"))
    End Sub

    <Test>
    Public Sub SystemPanel()
        ' The beep box writes the strings no and yes. The quick reboot value, by contrast, is
        ' deleted on unchecking instead of being given a default.
        Form.kryptoncheckbox14.Checked = True
        Assert.AreEqual("no", UserValue("Control Panel\Sound", "Beep"))
        Form.kryptoncheckbox14.Checked = False
        Assert.AreEqual("yes", UserValue("Control Panel\Sound", "Beep"))
        Form.NumericUpDown6.Value = 16
        ' The worker thread count is stored as the string 16, not as a number.
        Assert.AreEqual("16", MachineValue("SYSTEM\CurrentControlSet\Control\Session Manager\Executive", "AdditionalCriticalWorkerThreads"))
        Form.kryptoncheckbox12.Checked = True
        Assert.AreEqual("1", MachineValue(Winlogon, "EnableQuickReboot"))
        Form.kryptoncheckbox12.Checked = False
        Assert.IsNull(MachineValue(Winlogon, "EnableQuickReboot"))
    End Sub

    <Test>
    Public Sub VisualPanel()
        Form.kryptoncheckbox102.Checked = True
        Assert.AreEqual(1, UserValue("Control Panel\Desktop", "PaintDesktopVersion"))
        ' A negative spacing is accepted and stored as text.
        Form.NumericUpDown11.Value = -1125
        Assert.AreEqual("-1125", UserValue(WindowMetrics, "IconVerticalSpacing"))
        ' Checking the auto-logon box enables its text boxes. Their values reach Winlogon only
        ' when KryptonButton1 is clicked.
        Form.kryptoncheckbox112.Checked = True
        Assert.IsTrue(Form.TextBox5.Enabled)
        Form.TextBox5.Text = "alice"
        Form.TextBox6.Text = "secret"
        Form.TextBox10.Text = "HOMEPC"
        Click(Form.KryptonButton1)
        Assert.AreEqual("1", MachineValue(Winlogon, "AutoAdminLogon"))
        Assert.AreEqual("alice", MachineValue(Winlogon, "DefaultUserName"))
        Assert.AreEqual("HOMEPC", MachineValue(Winlogon, "DefaultDomainName"))
        Form.kryptoncheckbox112.Checked = False
        ' Unchecking alone sets AutoAdminLogon to the string 0, with no click.
        Assert.AreEqual("0", MachineValue(Winlogon, "AutoAdminLogon"))
    End Sub

    <Test>
    Public Sub RadioPairActsOnlyForTheButtonNowChecked()
        Form.kryptonradiobutton5.Checked = True
        Assert.AreEqual(1, MachineValue(MemoryManagement, "LargeSystemCache"))
        Form.kryptonradiobutton4.Checked = True
        Assert.AreEqual(0, MachineValue(MemoryManagement, "LargeSystemCache"))
        ' The button that goes unchecked raises CheckedChanged too, and must write nothing.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & MemoryManagement, "LargeSystemCache", 7)
        ' The value 7 was set just before, so if the unchecking event wrote anything the value
        ' would change.
        Form.kryptonradiobutton4.Checked = False
        Assert.AreEqual(7, MachineValue(MemoryManagement, "LargeSystemCache"))
    End Sub

    <Test>
    Public Sub BoxValueIsWrittenOnlyWhileItsCheckBoxIsChecked()
        ' The value 30 is set first. That shows whether the spin box writes while
        ' kryptoncheckbox109 is still clear.
        Registry.SetValue("HKEY_CURRENT_USER\" & WindowMetrics, "Shell Icon Size", "30")
        Form.NumericUpDown5.Value = 48
        Assert.AreEqual("30", UserValue(WindowMetrics, "Shell Icon Size"))
        Form.kryptoncheckbox109.Checked = True
        Assert.AreEqual("48", UserValue(WindowMetrics, "Shell Icon Size"))
        Form.NumericUpDown5.Value = 40
        Assert.AreEqual("40", UserValue(WindowMetrics, "Shell Icon Size"))
        ' Unchecking disables the spin box and writes 32, whatever value it last showed.
        Form.kryptoncheckbox109.Checked = False
        Assert.IsFalse(Form.NumericUpDown5.Enabled)
        Assert.AreEqual("32", UserValue(WindowMetrics, "Shell Icon Size"))
    End Sub

    <Test>
    Public Sub EmptyBoxesWriteZero()
        ' With kryptoncheckbox17 checked, emptying a text box writes 0 instead of skipping the
        ' write. The same holds for TextBox3 and Prefetch.
        Form.kryptoncheckbox17.Checked = True
        Form.TextBox2.Text = "512"
        Assert.AreEqual(512, MachineValue(MemoryManagement, "SecondLevelDataCache"))
        Form.TextBox2.Text = ""
        Assert.AreEqual(0, MachineValue(MemoryManagement, "SecondLevelDataCache"))
        Form.TextBox3.Text = ""
        Assert.AreEqual(0, MachineValue(Cdfs, "Prefetch"))
    End Sub
End Class
