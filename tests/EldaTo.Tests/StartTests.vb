''' <summary>
''' Checks that the main window is shown with its title and that two sample controls sit in their
''' expected containers. It also checks that each of the ten listed panels holds at least one
''' control.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Test>
    Public Sub StartShowsTheWindowWithItsPanels()
        Assert.IsTrue(Form.Visible)
        Assert.AreEqual("Gartalin XP Tweak", Form.Text)
        Assert.IsTrue(Form.KryptonHeaderGroup1.Panel.Controls.Contains(Form.b1))
        Assert.AreEqual("Performance Tweaks", Form.b1.Text)
        Assert.IsTrue(Form.GroupBox2.Controls.Contains(Form.kryptoncheckbox10))
        ' The panel's Name is passed as the message, so a failure names the empty panel.
        For Each panel As Control In New Control() {Form.PerfPanel, Form.SysPanel, Form.ServicesPanel, Form.VisPanel, Form.IntBoost, Form.IntExp, Form.MozFirefox, Form.WMP, Form.OneClickT, Form.Panel1}
            Assert.Greater(panel.Controls.Count, 0, panel.Name)
        Next
    End Sub
End Class
