Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.kryptoncheckbox107.TabIndex = 6
        Me.kryptoncheckbox107.Values.Text = "Icon Cache Size:"
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(349, 164)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(84, 20)
        Me.Label55.TabIndex = 67
        Me.Label55.Values.Text = "Control Panel"
        Me.kryptoncheckbox109.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox109.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox109.Location = New System.Drawing.Point(33, 31)
        Me.kryptoncheckbox109.Name = "kryptoncheckbox109"
        Me.kryptoncheckbox109.Size = New System.Drawing.Size(74, 20)
        Me.kryptoncheckbox109.TabIndex = 2
        Me.kryptoncheckbox109.Values.Text = "Icon Size:"
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.PictureBox14)
        Me.Panel5.Controls.Add(Me.kryptonradiobutton6)
        Me.Panel5.Controls.Add(Me.PictureBox15)
        Me.Panel5.Controls.Add(Me.kryptonradiobutton7)
        Me.Panel5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(74, 176)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(174, 80)
        Me.Panel5.TabIndex = 66
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(7, 9)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 26
        Me.PictureBox14.TabStop = False
        Me.kryptonradiobutton6.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton6.Location = New System.Drawing.Point(43, 16)
        Me.kryptonradiobutton6.Name = "kryptonradiobutton6"
        Me.kryptonradiobutton6.Size = New System.Drawing.Size(118, 20)
        Me.kryptonradiobutton6.TabIndex = 23
        Me.kryptonradiobutton6.Values.Text = "Show Large Icons"
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(16, 55)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 27
        Me.PictureBox15.TabStop = False
        Me.kryptonradiobutton7.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton7.Location = New System.Drawing.Point(43, 52)
        Me.kryptonradiobutton7.Name = "kryptonradiobutton7"
        Me.kryptonradiobutton7.Size = New System.Drawing.Size(117, 20)
        Me.kryptonradiobutton7.TabIndex = 24
        Me.kryptonradiobutton7.Values.Text = "Show Small Icons"
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.kryptonradiobutton9)
        Me.Panel6.Controls.Add(Me.kryptonradiobutton8)
        Me.Panel6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.Location = New System.Drawing.Point(308, 176)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(174, 80)
        Me.Panel6.TabIndex = 68
        Me.kryptonradiobutton9.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton9.Location = New System.Drawing.Point(26, 14)
        Me.kryptonradiobutton9.Name = "kryptonradiobutton9"
        Me.kryptonradiobutton9.Size = New System.Drawing.Size(115, 20)
        Me.kryptonradiobutton9.TabIndex = 29
        Me.kryptonradiobutton9.Values.Text = "Display As A Link"
        Me.kryptonradiobutton8.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton8.Location = New System.Drawing.Point(26, 46)
        Me.kryptonradiobutton8.Name = "kryptonradiobutton8"
        Me.kryptonradiobutton8.Size = New System.Drawing.Size(125, 20)
        Me.kryptonradiobutton8.TabIndex = 28
        Me.kryptonradiobutton8.Values.Text = "Display As A Menu"
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.KryptonButton8)
        Me.GroupBox8.Controls.Add(Me.PictureBox7)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox8.Location = New System.Drawing.Point(6, 352)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(560, 60)
        Me.GroupBox8.TabIndex = 24
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "      Optimize Boot Files"
        Me.KryptonButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton8.Location = New System.Drawing.Point(412, 20)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(116, 30)
        Me.KryptonButton8.TabIndex = 17
        Me.KryptonButton8.Values.Image = CType(resources.GetObject("KryptonButton8.Values.Image"), System.Drawing.Image)
        Me.KryptonButton8.Values.Text = " Optimize Now"
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 16
        Me.PictureBox7.TabStop = False
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(290, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Values.Text = "Optimize Boot Files (can take from 5 to 15 minutes)"
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.KryptonButton5)
        Me.GroupBox10.Controls.Add(Me.PictureBox4)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox10.Location = New System.Drawing.Point(4, 98)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(562, 70)
        Me.GroupBox10.TabIndex = 21
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "      Disable WPA"
        Me.KryptonButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton5.Location = New System.Drawing.Point(414, 23)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(116, 30)
        Me.KryptonButton5.TabIndex = 14
        Me.KryptonButton5.Values.Image = CType(resources.GetObject("KryptonButton5.Values.Image"), System.Drawing.Image)
        Me.KryptonButton5.Values.Text = " Disable"
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(10, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 13
        Me.PictureBox4.TabStop = False
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(12, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(335, 36)
        Me.Label19.TabIndex = 11
        Me.Label19.Values.Text = "Click This Button To Disable Windows Product Activation. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended only if you have " & _
            "already activated your XP!)"
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.KryptonButton6)
        Me.GroupBox11.Controls.Add(Me.PictureBox5)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox11.Location = New System.Drawing.Point(5, 182)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(561, 70)
        Me.GroupBox11.TabIndex = 22
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "      Disable Zip"
        Me.KryptonButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton6.Location = New System.Drawing.Point(413, 24)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(116, 30)
        Me.KryptonButton6.TabIndex = 15
        Me.KryptonButton6.Values.Image = CType(resources.GetObject("KryptonButton6.Values.Image"), System.Drawing.Image)
        Me.KryptonButton6.Values.Text = " Disable"
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(9, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 14
        Me.PictureBox5.TabStop = False
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(12, 25)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(310, 36)
        Me.Label27.TabIndex = 11
        Me.Label27.Values.Text = "Click This Button To Disable Zip Folders. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended if Zip folders are too s" & _
            "low for your PC.)"
        Me.GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.KryptonButton7)
        Me.GroupBox12.Controls.Add(Me.PictureBox6)
        Me.GroupBox12.Controls.Add(Me.Label28)
        Me.GroupBox12.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox12.Location = New System.Drawing.Point(5, 266)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(561, 70)
        Me.GroupBox12.TabIndex = 23
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "      Unistall Windows MSN Messenger"
        Me.KryptonButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton7.Location = New System.Drawing.Point(413, 23)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(116, 30)
        Me.KryptonButton7.TabIndex = 16
        Me.KryptonButton7.Values.Image = CType(resources.GetObject("KryptonButton7.Values.Image"), System.Drawing.Image)
        Me.KryptonButton7.Values.Text = " Uninstall"
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(10, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox6.TabIndex = 15
        Me.PictureBox6.TabStop = False
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(12, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(251, 36)
        Me.Label28.TabIndex = 11
        Me.Label28.Values.Text = "Click This Button If You Want To Completely " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unistall MSN Messenger." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.KryptonButton4)
        Me.GroupBox9.Controls.Add(Me.PictureBox3)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox9.Location = New System.Drawing.Point(5, 15)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(561, 67)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "      Disable RWC"
        Me.KryptonButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton4.Location = New System.Drawing.Point(413, 22)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(116, 30)
        Me.KryptonButton4.TabIndex = 13
        Me.KryptonButton4.Values.Image = CType(resources.GetObject("KryptonButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonButton4.Values.Text = " Disable"
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(9, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 12
        Me.PictureBox3.TabStop = False
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(12, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(254, 36)
        Me.Label18.TabIndex = 11
        Me.Label18.Values.Text = "Click This Button To Disable The Registration " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wizard Control. (Recomended, Click)"
        Me.TabPage4.Controls.Add(Me.GroupBox25)
        Me.TabPage4.Controls.Add(Me.GroupBox27)
        Me.TabPage4.Controls.Add(Me.GroupBox40)
        Me.TabPage4.Controls.Add(Me.GroupBox41)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(460, 238)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "One-Click Tweaks"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.GroupBox25.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox25.Controls.Add(Me.Button10)
        Me.GroupBox25.Controls.Add(Me.Label39)
        Me.GroupBox25.Location = New System.Drawing.Point(3, 63)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(440, 52)
        Me.GroupBox25.TabIndex = 21
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Disable WPA"
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(354, 11)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(71, 36)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "  OK!"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(335, 36)
        Me.Label39.TabIndex = 11
        Me.Label39.Values.Text = "Click This Button To Disable WPA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended only if you have already act" & _
            "ivated your XP!)"
        Me.GroupBox27.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox27.Controls.Add(Me.Label40)
        Me.GroupBox27.Controls.Add(Me.Button15)
        Me.GroupBox27.Location = New System.Drawing.Point(3, 118)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(440, 52)
        Me.GroupBox27.TabIndex = 22
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Disable Zip"
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label40.Location = New System.Drawing.Point(12, 18)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(310, 36)
        Me.Label40.TabIndex = 11
        Me.Label40.Values.Text = "Click This Button To Disable Zip Folders. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended if Zip folders are too s" & _
            "low for your PC.)"
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(354, 11)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(71, 36)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "  OK!"
        Me.Button15.UseVisualStyleBackColor = True
        Me.GroupBox40.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox40.Controls.Add(Me.Label41)
        Me.GroupBox40.Controls.Add(Me.Button16)
        Me.GroupBox40.Location = New System.Drawing.Point(3, 174)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(440, 52)
        Me.GroupBox40.TabIndex = 23
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Unistall MSN"
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label41.Location = New System.Drawing.Point(12, 18)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(251, 36)
        Me.Label41.TabIndex = 11
        Me.Label41.Values.Text = "Click This Button If You Want To Completely " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unistall MSN Messenger." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.Location = New System.Drawing.Point(354, 12)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(71, 36)
        Me.Button16.TabIndex = 10
        Me.Button16.Text = "  OK!"
        Me.Button16.UseVisualStyleBackColor = True
        Me.GroupBox41.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox41.Controls.Add(Me.Label42)
        Me.GroupBox41.Controls.Add(Me.Button17)
        Me.GroupBox41.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(440, 52)
        Me.GroupBox41.TabIndex = 20
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Disable RGW"
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label42.Location = New System.Drawing.Point(12, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(254, 36)
        Me.Label42.TabIndex = 11
        Me.Label42.Values.Text = "Click This Button To Disable The Registration " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wizard Control. (Recomended, Click)"
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.Location = New System.Drawing.Point(354, 11)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(71, 36)
        Me.Button17.TabIndex = 10
        Me.Button17.Text = "  OK!"
        Me.Button17.UseVisualStyleBackColor = True
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(28, 414)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.TabIndex = 33
        Me.PictureBox9.TabStop = False
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(49, 415)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 20)
        Me.Label1.TabIndex = 32
        Me.Label1.Values.Text = "Auto Optimize For:"
        Me.ComboBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Dial-up modem (56 Kbps)", "ISDN", "DSL / Cable", "LAN / T1 or faster"})
        Me.ComboBox7.Location = New System.Drawing.Point(168, 414)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox7.Size = New System.Drawing.Size(341, 21)
        Me.ComboBox7.TabIndex = 31
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.KryptonButton2)
        Me.GroupBox7.Controls.Add(Me.PictureBox8)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox105)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox104)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox99)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox97)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox58)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox51)
        Me.GroupBox7.Controls.Add(Me.TextBox9)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox29)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox28)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox26)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox25)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox24)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox23)
        Me.GroupBox7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox7.Location = New System.Drawing.Point(9, 11)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(543, 380)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "       Internet Booster Settings"
        Me.KryptonButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton2.Location = New System.Drawing.Point(312, 338)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(207, 30)
        Me.KryptonButton2.TabIndex = 42
        Me.KryptonButton2.Values.Image = CType(resources.GetObject("KryptonButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonButton2.Values.Text = "Apply Internet Booster Tweaks"
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(10, 1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 41
        Me.PictureBox8.TabStop = False
        Me.kryptoncheckbox105.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox105.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox105.Location = New System.Drawing.Point(19, 347)
        Me.kryptoncheckbox105.Name = "kryptoncheckbox105"
        Me.kryptoncheckbox105.Size = New System.Drawing.Size(205, 20)
        Me.kryptoncheckbox105.TabIndex = 40
        Me.kryptoncheckbox105.Values.Text = "Optimize Host Resolution Priority "
        Me.kryptoncheckbox104.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox104.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox104.Location = New System.Drawing.Point(19, 318)
        Me.kryptoncheckbox104.Name = "kryptoncheckbox104"
        Me.kryptoncheckbox104.Size = New System.Drawing.Size(178, 20)
        Me.kryptoncheckbox104.TabIndex = 39
        Me.kryptoncheckbox104.Values.Text = "Optimize DNS Error Caching"
        Me.kryptoncheckbox99.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox99.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox99.Location = New System.Drawing.Point(19, 290)
        Me.kryptoncheckbox99.Name = "kryptoncheckbox99"
        Me.kryptoncheckbox99.Size = New System.Drawing.Size(160, 20)
        Me.kryptoncheckbox99.TabIndex = 36
        Me.kryptoncheckbox99.Values.Text = "Optimize Trasmit Worker"
        Me.kryptoncheckbox97.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox97.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox97.Location = New System.Drawing.Point(19, 262)
        Me.kryptoncheckbox97.Name = "kryptoncheckbox97"
        Me.kryptoncheckbox97.Size = New System.Drawing.Size(139, 20)
        Me.kryptoncheckbox97.TabIndex = 35
        Me.kryptoncheckbox97.Values.Text = "Optimize Buffer Sizes"
        Me.kryptoncheckbox58.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox58.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox58.Location = New System.Drawing.Point(19, 232)
        Me.kryptoncheckbox58.Name = "kryptoncheckbox58"
        Me.kryptoncheckbox58.Size = New System.Drawing.Size(163, 20)
        Me.kryptoncheckbox58.TabIndex = 34
        Me.kryptoncheckbox58.Values.Text = "Optimize Keep Alive Time"
        Me.kryptoncheckbox51.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox51.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox51.Location = New System.Drawing.Point(19, 119)
        Me.kryptoncheckbox51.Name = "kryptoncheckbox51"
        Me.kryptoncheckbox51.Size = New System.Drawing.Size(210, 20)
        Me.kryptoncheckbox51.TabIndex = 33
        Me.kryptoncheckbox51.Values.Text = "Disable MTU Black Hole Detection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(150, 33)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox9.Size = New System.Drawing.Size(62, 20)
        Me.TextBox9.TabIndex = 32
        Me.TextBox9.Text = "0"
        Me.kryptoncheckbox29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox29.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox29.Location = New System.Drawing.Point(19, 203)
        Me.kryptoncheckbox29.Name = "kryptoncheckbox29"
        Me.kryptoncheckbox29.Size = New System.Drawing.Size(225, 20)
        Me.kryptoncheckbox29.TabIndex = 5
        Me.kryptoncheckbox29.Values.Text = "Network Adapter Onboard Processor"
        Me.kryptoncheckbox28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox28.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox28.Location = New System.Drawing.Point(19, 175)
        Me.kryptoncheckbox28.Name = "kryptoncheckbox28"
        Me.kryptoncheckbox28.Size = New System.Drawing.Size(186, 20)
        Me.kryptoncheckbox28.TabIndex = 4
        Me.kryptoncheckbox28.Values.Text = "Optimize Max Duplicate ACKs"
        Me.kryptoncheckbox26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox26.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox26.Location = New System.Drawing.Point(19, 147)
        Me.kryptoncheckbox26.Name = "kryptoncheckbox26"
        Me.kryptoncheckbox26.Size = New System.Drawing.Size(216, 20)
        Me.kryptoncheckbox26.TabIndex = 3
        Me.kryptoncheckbox26.Values.Text = "Enable Selective Acknowledgement"
        Me.kryptoncheckbox25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox25.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox25.Location = New System.Drawing.Point(19, 90)
        Me.kryptoncheckbox25.Name = "kryptoncheckbox25"
        Me.kryptoncheckbox25.Size = New System.Drawing.Size(175, 20)
        Me.kryptoncheckbox25.TabIndex = 2
        Me.kryptoncheckbox25.Values.Text = "Enable MTU Auto Discovery"
        Me.kryptoncheckbox24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox24.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox24.Location = New System.Drawing.Point(19, 61)
        Me.kryptoncheckbox24.Name = "kryptoncheckbox24"
        Me.kryptoncheckbox24.Size = New System.Drawing.Size(216, 20)
        Me.kryptoncheckbox24.TabIndex = 1
        Me.kryptoncheckbox24.Values.Text = "Large TCP Window (RWIN) Support"
        Me.kryptoncheckbox23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox23.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox23.Location = New System.Drawing.Point(19, 33)
        Me.kryptoncheckbox23.Name = "kryptoncheckbox23"
        Me.kryptoncheckbox23.Size = New System.Drawing.Size(118, 20)
        Me.kryptoncheckbox23.TabIndex = 0
        Me.kryptoncheckbox23.Values.Text = "TCP Window Size"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        Me.GroupBox31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox31.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox106)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox57)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox54)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox67)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox70)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox69)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox68)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox64)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox66)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox65)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox63)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox62)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox61)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox31.Location = New System.Drawing.Point(6, 24)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(558, 412)
        Me.GroupBox31.TabIndex = 1
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "       Windows Media Player Tweaks"
        Me.kryptoncheckbox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox106.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox106.Location = New System.Drawing.Point(21, 35)
        Me.kryptoncheckbox106.Name = "kryptoncheckbox106"
        Me.kryptoncheckbox106.Size = New System.Drawing.Size(162, 20)
        Me.kryptoncheckbox106.TabIndex = 12
        Me.kryptoncheckbox106.Values.Text = "Speed Up Avi Media Files"
        Me.kryptoncheckbox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox57.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox57.Location = New System.Drawing.Point(22, 259)
        Me.kryptoncheckbox57.Name = "kryptoncheckbox57"
        Me.kryptoncheckbox57.Size = New System.Drawing.Size(161, 20)
        Me.kryptoncheckbox57.TabIndex = 11
        Me.kryptoncheckbox57.Values.Text = "Enable DVD Functionality"
        Me.kryptoncheckbox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox54.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox54.Location = New System.Drawing.Point(22, 287)
        Me.kryptoncheckbox54.Name = "kryptoncheckbox54"
        Me.kryptoncheckbox54.Size = New System.Drawing.Size(228, 20)
        Me.kryptoncheckbox54.TabIndex = 0
        Me.kryptoncheckbox54.Values.Text = "Disable Automatic Licence Acqusition " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.kryptoncheckbox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox67.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox67.Location = New System.Drawing.Point(22, 343)
        Me.kryptoncheckbox67.Name = "kryptoncheckbox67"
        Me.kryptoncheckbox67.Size = New System.Drawing.Size(220, 20)
        Me.kryptoncheckbox67.TabIndex = 7
        Me.kryptoncheckbox67.Values.Text = "Disable Automatic Codec Download"
        Me.kryptoncheckbox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox70.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox70.Location = New System.Drawing.Point(22, 91)
        Me.kryptoncheckbox70.Name = "kryptoncheckbox70"
    End Sub

End Class
