''' <summary>
''' Checks that check boxes, a combo box and a text box on the main window write their registry
''' values as soon as they change. Checking writes the tweak value and unchecking writes a default.
''' A form built again through StartPath and changed before Show must write nothing.
''' </summary>
Public Class SystemAndDiskMemoryHandlerTests
    Inherits FormTest

    Private Const Advanced As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"
    Private Const WindowsUpdate As String = "SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate\AU"
    Private Const UltraDmaController As String = "SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000"
    Private Const MemoryManagement As String = "SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"

    <Test>
    Public Sub CheckBoxWritesTheTweakAndUncheckingWritesTheDefault()
        Form.KryptonCheckBox132.Checked = True
        Assert.AreEqual(1, UserValue(Advanced, "FriendlyTree"))
        Form.KryptonCheckBox132.Checked = False
        Assert.AreEqual(0, UserValue(Advanced, "FriendlyTree"))
        Form.KryptonCheckBox133.Checked = True
        Assert.AreEqual(1, MachineValue(WindowsUpdate, "NoAutoRebootWithLoggedOnUsers"))
        Form.KryptonCheckBox133.Checked = False
        Assert.AreEqual(0, MachineValue(WindowsUpdate, "NoAutoRebootWithLoggedOnUsers"))
        ' Unchecking Ultra DMA on a machine without the controller's class key writes nothing.
        Form.kryptoncheckbox18.Checked = True
        ' The class key is deleted after checking, so the unchecking handler meets a missing key
        ' and must not create it again.
        Registry.LocalMachine.DeleteSubKeyTree(UltraDmaController)
        Form.kryptoncheckbox18.Checked = False
        Assert.IsNull(Registry.LocalMachine.OpenSubKey(UltraDmaController))
    End Sub

    <Test>
    Public Sub ChangesBeforeTheWindowIsShownWriteNothing()
        ' The shared form is replaced by a new one that is changed before it is shown. DoEvents
        ' after Show lets any late handler run before the assertion.
        Form.Dispose()
        Form = New StartPath().CreateMainForm()
        Form.kryptoncheckbox7.Checked = True
        Form.Show()
        Application.DoEvents()
        Assert.IsNull(MachineValue(MemoryManagement, "ClearPageFileAtShutdown"))
    End Sub

    <Test>
    Public Sub IoPagePresetTypedValueAndEmptyBox()
        ' Preset 1 also checks kryptoncheckbox10 and writes 16384. Preset 5 writes 0.
        Form.ComboBox2.SelectedIndex = 1
        Assert.IsTrue(Form.kryptoncheckbox10.Checked)
        Assert.AreEqual(16384, MachineValue(MemoryManagement, "IOPageLockLimit"))
        Form.ComboBox2.SelectedIndex = 5
        Assert.AreEqual(0, MachineValue(MemoryManagement, "IOPageLockLimit"))
        ' A typed whole number replaces the preset value.
        Form.TextBox1.Text = "12288"
        Assert.AreEqual(12288, MachineValue(MemoryManagement, "IOPageLockLimit"))
        ' Text that is no whole number writes nothing.
        Form.TextBox1.Text = "12a"
        Assert.AreEqual(12288, MachineValue(MemoryManagement, "IOPageLockLimit"))
    End Sub
End Class
