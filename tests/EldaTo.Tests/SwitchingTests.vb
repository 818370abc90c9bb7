''' <summary>
''' Drives the left-bar check boxes and the tab buttons by clicks and checks which panels and group
''' boxes become visible. Application.DoEvents runs after the clicks so pending window messages are
''' handled before the assertions. The first test also checks that exactly one left-bar box stays
''' checked and that clicking the checked one again keeps it checked. The second checks that a panel
''' opens on its first tab.
''' </summary>
Public Class SwitchingTests
    Inherits FormTest

    <Test>
    Public Sub LeftBarAndTabsShowExactlyTheirGroups()
        Dim leftBar() As CheckBox = {Form.b0, Form.b1, Form.b2, Form.b3, Form.b4, Form.b5, Form.b6, Form.b7, Form.b8, Form.b9}
        Assert.IsTrue(Form.Panel1.Visible)
        Assert.IsFalse(Form.PerfPanel.Visible)

        Click(Form.b2)
        Click(Form.KryptonCheckButton1)
        Application.DoEvents()
        Assert.AreEqual(1, leftBar.Count(Function(b) b.Checked))
        Assert.IsTrue(Form.b2.Checked)
        Assert.IsTrue(Form.SysPanel.Visible)
        Assert.IsFalse(Form.Panel1.Visible)
        ' Only visible group boxes are kept, and they are compared as a set, so their order in
        ' Controls does not matter.
        Dim shown = Form.SysPanel.Controls.OfType(Of GroupBox)().Where(Function(g) g.Visible).Select(Function(g) g.Name)
        CollectionAssert.AreEquivalent({"GroupBox13", "GroupBox14"}, shown)
        Assert.IsTrue(Form.KryptonCheckButton1.Checked)
        Assert.IsFalse(Form.KryptonCheckButton2.Checked)

        ' Clicking the checked button again leaves it checked.
        Click(Form.b2)
        Assert.IsTrue(Form.b2.Checked)
        Assert.IsTrue(Form.SysPanel.Visible)
    End Sub

    <Test>
    Public Sub StartShowsTheFirstTabOfEachPanel()
        Click(Form.b1)
        Application.DoEvents()
        Dim shown = Form.PerfPanel.Controls.OfType(Of GroupBox)().Where(Function(g) g.Visible).Select(Function(g) g.Name)
        CollectionAssert.AreEquivalent({"GroupBox2"}, shown)
        Assert.IsTrue(Form.PerfBut1.Checked)
    End Sub
End Class
