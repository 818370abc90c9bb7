Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits KryptonForm
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a new control to a field
    ''' moves its handlers to that control, and while a field is Nothing none of them run. Renaming
    ''' a field means renaming it in every Handles clause.
    ''' </summary>
    Friend WithEvents kryptoncheckbox6 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox3 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox5 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox4 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox9 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    ''' <summary>
    ''' Checking one option button unchecks the other in its group, so one click raises two change
    ''' events. A handler must test the sender's Checked state before applying anything.
    ''' </summary>
    Friend WithEvents kryptonradiobutton3 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents kryptonradiobutton2 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents kryptonradiobutton1 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Label31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox17 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    ''' <summary>
    ''' TextChanged fires on every keystroke, so a handler sees partial input, including an empty
    ''' string.
    ''' </summary>
    Friend WithEvents TextBox2 As TextBox
    ''' <summary>
    ''' SelectedIndex is -1 while no item is chosen, so handlers that index into a list must allow
    ''' for it.
    ''' </summary>
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents Label22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox98 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents kryptonradiobutton5 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents kryptonradiobutton4 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents Label14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Value is a Decimal kept between Minimum and Maximum. Setting it outside that range from code
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown6 As NumericUpDown
    Friend WithEvents Label17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents Label16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox2 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox93 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox91 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox92 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox89 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox87 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox88 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox90 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents kryptoncheckbox107 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox102 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox100 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox27 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox56 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox55 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox57 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents Label19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents Label27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents Label28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox58 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox60 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox7 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox86 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox99 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox97 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
End Class
