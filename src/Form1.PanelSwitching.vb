Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>
    ''' The ten panels stand at the same place; the left bar shows one at a time and leaves only
    ''' its own button checked. The check buttons inside a panel do the same with its group boxes.
    ''' Switching only shows and hides, so nothing is written.
    ''' </summary>
    Private Sub ShowPanel(ByVal button As KryptonCheckButton, ByVal panel As Panel)
        Dim buttons() As KryptonCheckButton = {b1, b2, b3, b4, b5, b6, b7, b8, b9, b0}
        Dim panels() As Panel = {PerfPanel, SysPanel, ServicesPanel, VisPanel, IntBoost, IntExp, MozFirefox, WMP, OneClickT, Panel1}
        For i As Integer = 0 To buttons.Length - 1
            buttons(i).Checked = buttons(i) Is button
            panels(i).Visible = panels(i) Is panel
        Next
    End Sub

    Private Sub ShowTab(ByVal button As KryptonCheckButton, ByVal ParamArray groups() As GroupBox)
        For Each control As Control In button.Parent.Controls
            If TypeOf control Is KryptonCheckButton Then
                DirectCast(control, KryptonCheckButton).Checked = control Is button
            ElseIf TypeOf control Is GroupBox Then
                control.Visible = Array.IndexOf(groups, control) >= 0
            End If
        Next
    End Sub

    Private Sub Form1_Load() Handles MyBase.Load
        ShowPanel(b0, Panel1)
        ShowTab(PerfBut1, GroupBox2)
        ShowTab(KryptonCheckButton2, GroupBox36, GroupBox16, GroupBox6)
        ShowTab(KryptonCheckButton6, GroupBox19)
        ShowTab(KryptonCheckButton7, GroupBox17)
    End Sub

    Private Sub b1_Click() Handles b1.Click
        ShowPanel(b1, PerfPanel)
    End Sub

    Private Sub b2_Click() Handles b2.Click
        ShowPanel(b2, SysPanel)
    End Sub

    Private Sub b3_Click() Handles b3.Click
        ShowPanel(b3, ServicesPanel)
    End Sub

    Private Sub b4_Click() Handles b4.Click
        ShowPanel(b4, VisPanel)
    End Sub

    Private Sub b5_Click() Handles b5.Click
        ShowPanel(b5, IntBoost)
    End Sub

    Private Sub b6_Click() Handles b6.Click
        ShowPanel(b6, IntExp)
    End Sub

    Private Sub b7_Click() Handles b7.Click
        ShowPanel(b7, MozFirefox)
    End Sub

    Private Sub b8_Click() Handles b8.Click
        ShowPanel(b8, WMP)
    End Sub

    Private Sub b9_Click() Handles b9.Click
        ShowPanel(b9, OneClickT)
    End Sub

    Private Sub b0_Click() Handles b0.Click
        ShowPanel(b0, Panel1)
    End Sub

    Private Sub PerfBut1_Click() Handles PerfBut1.Click
        ShowTab(PerfBut1, GroupBox2)
    End Sub

    Private Sub PerfBut2_Click() Handles PerfBut2.Click
        ShowTab(PerfBut2, GroupBox4, GroupBox15)
    End Sub

    Private Sub KryptonCheckButton2_Click() Handles KryptonCheckButton2.Click
        ShowTab(KryptonCheckButton2, GroupBox36, GroupBox16, GroupBox6)
    End Sub

    Private Sub KryptonCheckButton3_Click() Handles KryptonCheckButton3.Click
        ShowTab(KryptonCheckButton3, GroupBox21)
    End Sub

    Private Sub KryptonCheckButton1_Click() Handles KryptonCheckButton1.Click
        ShowTab(KryptonCheckButton1, GroupBox13, GroupBox14)
    End Sub

    Private Sub KryptonCheckButton6_Click() Handles KryptonCheckButton6.Click
        ShowTab(KryptonCheckButton6, GroupBox19)
    End Sub

    Private Sub KryptonCheckButton4_Click() Handles KryptonCheckButton4.Click
        ShowTab(KryptonCheckButton4, GroupBox18)
    End Sub

    Private Sub KryptonCheckButton7_Click() Handles KryptonCheckButton7.Click
        ShowTab(KryptonCheckButton7, GroupBox17)
    End Sub

    Private Sub KryptonCheckButton5_Click() Handles KryptonCheckButton5.Click
        ShowTab(KryptonCheckButton5, GroupBox5, GroupBox3)
    End Sub

End Class
