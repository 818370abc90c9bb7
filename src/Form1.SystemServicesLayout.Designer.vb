Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'kryptoncheckbox114
        '
        Me.kryptoncheckbox114.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox114.Location = New System.Drawing.Point(20, 29)
        Me.kryptoncheckbox114.Name = "kryptoncheckbox114"
        Me.kryptoncheckbox114.Size = New System.Drawing.Size(272, 20)
        Me.kryptoncheckbox114.TabIndex = 18
        Me.kryptoncheckbox114.Values.Text = "Launch Folder Windows in a Separate Process"
        '
        'kryptoncheckbox115
        '
        Me.kryptoncheckbox115.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox115.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox115.Location = New System.Drawing.Point(20, 113)
        Me.kryptoncheckbox115.Name = "kryptoncheckbox115"
        Me.kryptoncheckbox115.Size = New System.Drawing.Size(184, 20)
        Me.kryptoncheckbox115.TabIndex = 17
        Me.kryptoncheckbox115.Values.Text = "Disable The Thumbnail Cache"
        '
        'kryptoncheckbox116
        '
        Me.kryptoncheckbox116.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox116.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox116.Location = New System.Drawing.Point(20, 57)
        Me.kryptoncheckbox116.Name = "kryptoncheckbox116"
        Me.kryptoncheckbox116.Size = New System.Drawing.Size(283, 20)
        Me.kryptoncheckbox116.TabIndex = 13
        Me.kryptoncheckbox116.Values.Text = "Launch Windows Desktop in a Separate Process"
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.kryptoncheckbox108)
        Me.GroupBox13.Controls.Add(Me.kryptoncheckbox60)
        Me.GroupBox13.Controls.Add(Me.kryptoncheckbox103)
        Me.GroupBox13.Controls.Add(Me.Label57)
        Me.GroupBox13.Controls.Add(Me.TrackBar2)
        Me.GroupBox13.Controls.Add(Me.kryptoncheckbox101)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox13.Location = New System.Drawing.Point(8, 59)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(552, 170)
        Me.GroupBox13.TabIndex = 66
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Startup Tweaks"
        '
        'kryptoncheckbox108
        '
        Me.kryptoncheckbox108.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox108.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox108.Location = New System.Drawing.Point(26, 81)
        Me.kryptoncheckbox108.Name = "kryptoncheckbox108"
        Me.kryptoncheckbox108.Size = New System.Drawing.Size(213, 20)
        Me.kryptoncheckbox108.TabIndex = 19
        Me.kryptoncheckbox108.Values.Text = "Run startup scripts asynchronously"
        '
        'kryptoncheckbox60
        '
        Me.kryptoncheckbox60.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox60.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox60.Location = New System.Drawing.Point(26, 27)
        Me.kryptoncheckbox60.Name = "kryptoncheckbox60"
        Me.kryptoncheckbox60.Size = New System.Drawing.Size(181, 20)
        Me.kryptoncheckbox60.TabIndex = 18
        Me.kryptoncheckbox60.Values.Text = "Enable Classic Login Window"
        '
        'kryptoncheckbox103
        '
        Me.kryptoncheckbox103.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox103.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox103.Location = New System.Drawing.Point(26, 121)
        Me.kryptoncheckbox103.Name = "kryptoncheckbox103"
        Me.kryptoncheckbox103.Size = New System.Drawing.Size(176, 20)
        Me.kryptoncheckbox103.TabIndex = 17
        Me.kryptoncheckbox103.Values.Text = "Reduce Check Disk Time To:"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(486, 125)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(28, 20)
        Me.Label57.TabIndex = 16
        Me.Label57.Values.Text = "sec"
        '
        'TrackBar2
        '
        Me.TrackBar2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBar2.Location = New System.Drawing.Point(216, 116)
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(267, 45)
        Me.TrackBar2.TabIndex = 15
        '
        'kryptoncheckbox101
        '
        Me.kryptoncheckbox101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox101.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox101.Location = New System.Drawing.Point(26, 54)
        Me.kryptoncheckbox101.Name = "kryptoncheckbox101"
        Me.kryptoncheckbox101.Size = New System.Drawing.Size(237, 20)
        Me.kryptoncheckbox101.TabIndex = 13
        Me.kryptoncheckbox101.Values.Text = "Create Last Known Good Configuration"
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.kryptoncheckbox7)
        Me.GroupBox14.Controls.Add(Me.kryptoncheckbox2)
        Me.GroupBox14.Controls.Add(Me.Label5)
        Me.GroupBox14.Controls.Add(Me.Label10)
        Me.GroupBox14.Controls.Add(Me.Label9)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox14.Controls.Add(Me.Label8)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox14.Controls.Add(Me.Label7)
        Me.GroupBox14.Controls.Add(Me.Label6)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox14.Location = New System.Drawing.Point(7, 238)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(553, 193)
        Me.GroupBox14.TabIndex = 40
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Shutdown Tweaks"
        '
        'kryptoncheckbox7
        '
        Me.kryptoncheckbox7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox7.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox7.Location = New System.Drawing.Point(27, 57)
        Me.kryptoncheckbox7.Name = "kryptoncheckbox7"
        Me.kryptoncheckbox7.Size = New System.Drawing.Size(172, 20)
        Me.kryptoncheckbox7.TabIndex = 89
        Me.kryptoncheckbox7.Values.Text = "Clear Pagefile At Shutdown"
        '
        'kryptoncheckbox2
        '
        Me.kryptoncheckbox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox2.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox2.Location = New System.Drawing.Point(27, 29)
        Me.kryptoncheckbox2.Name = "kryptoncheckbox2"
        Me.kryptoncheckbox2.Size = New System.Drawing.Size(103, 20)
        Me.kryptoncheckbox2.TabIndex = 88
        Me.kryptoncheckbox2.Values.Text = "AutoEnd Tasks "
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(39, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 20)
        Me.Label5.TabIndex = 3
        Me.Label5.Values.Text = "Hung Application Timeout                        "
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(354, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 20)
        Me.Label10.TabIndex = 10
        Me.Label10.Values.Text = "msec"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(354, 122)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 20)
        Me.Label9.TabIndex = 9
        Me.Label9.Values.Text = "msec"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3.Location = New System.Drawing.Point(278, 151)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDown3.TabIndex = 8
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(39, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(162, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Values.Text = "Wait To Kill Service Timeout                  "
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown1.Location = New System.Drawing.Point(278, 93)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown1.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Location = New System.Drawing.Point(278, 121)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDown2.TabIndex = 6
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(354, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 20)
        Me.Label7.TabIndex = 5
        Me.Label7.Values.Text = "msec"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(39, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(186, 20)
        Me.Label6.TabIndex = 4
        Me.Label6.Values.Text = "Wait To Kill Application Timeout             "
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.kryptonradiobutton5)
        Me.GroupBox6.Controls.Add(Me.kryptonradiobutton4)
        Me.GroupBox6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox6.Location = New System.Drawing.Point(7, 372)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(553, 59)
        Me.GroupBox6.TabIndex = 43
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Memory Usage"
        '
        'kryptonradiobutton5
        '
        Me.kryptonradiobutton5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton5.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton5.Location = New System.Drawing.Point(327, 26)
        Me.kryptonradiobutton5.Name = "kryptonradiobutton5"
        Me.kryptonradiobutton5.Size = New System.Drawing.Size(143, 20)
        Me.kryptonradiobutton5.TabIndex = 1
        Me.kryptonradiobutton5.Values.Text = "Optimized For Servers"
        '
        'kryptonradiobutton4
        '
        Me.kryptonradiobutton4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton4.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton4.Location = New System.Drawing.Point(83, 26)
        Me.kryptonradiobutton4.Name = "kryptonradiobutton4"
        Me.kryptonradiobutton4.Size = New System.Drawing.Size(156, 20)
        Me.kryptonradiobutton4.TabIndex = 0
        Me.kryptonradiobutton4.Values.Text = "Optimized For Programs"
        '
        'GroupBox16
        '
        Me.GroupBox16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox16.Controls.Add(Me.Label14)
        Me.GroupBox16.Controls.Add(Me.Label15)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox16.Controls.Add(Me.Label17)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox16.Controls.Add(Me.Label16)
        Me.GroupBox16.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox16.Location = New System.Drawing.Point(6, 270)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(554, 89)
        Me.GroupBox16.TabIndex = 44
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Threads"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(23, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(197, 20)
        Me.Label14.TabIndex = 17
        Me.Label14.Values.Text = "Additional Critical Worker Threads "
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(23, 58)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(204, 20)
        Me.Label15.TabIndex = 18
        Me.Label15.Values.Text = "Additional Delayed Worker Threads "
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown6.Location = New System.Drawing.Point(272, 27)
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDown6.TabIndex = 19
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(347, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 20)
        Me.Label17.TabIndex = 23
        Me.Label17.Values.Text = "entries"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown7.Location = New System.Drawing.Point(272, 57)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDown7.TabIndex = 20
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(347, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 20)
        Me.Label16.TabIndex = 22
        Me.Label16.Values.Text = "entries"
        '
        'GroupBox36
        '
        Me.GroupBox36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox98)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox22)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox46)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox45)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox16)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox12)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox15)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox8)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox14)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox11)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox13)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox1)
        Me.GroupBox36.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox36.Location = New System.Drawing.Point(7, 60)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(553, 201)
        Me.GroupBox36.TabIndex = 0
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Windows Tweaks"
        '
        'kryptoncheckbox98
        '
        Me.kryptoncheckbox98.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox98.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox98.Location = New System.Drawing.Point(18, 167)
        Me.kryptoncheckbox98.Name = "kryptoncheckbox98"
        Me.kryptoncheckbox98.Size = New System.Drawing.Size(193, 20)
        Me.kryptoncheckbox98.TabIndex = 86
        Me.kryptoncheckbox98.Values.Text = "Enable CD\DVD ROM Autoplay"
        '
        'kryptoncheckbox22
        '
        Me.kryptoncheckbox22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox22.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox22.Location = New System.Drawing.Point(317, 83)
        Me.kryptoncheckbox22.Name = "kryptoncheckbox22"
        Me.kryptoncheckbox22.Size = New System.Drawing.Size(129, 20)
        Me.kryptoncheckbox22.TabIndex = 24
        Me.kryptoncheckbox22.Values.Text = "Enable Boot Defrag"
        '
        'kryptoncheckbox46
        '
        Me.kryptoncheckbox46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox46.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox46.Location = New System.Drawing.Point(18, 83)
        Me.kryptoncheckbox46.Name = "kryptoncheckbox46"
        Me.kryptoncheckbox46.Size = New System.Drawing.Size(208, 20)
        Me.kryptoncheckbox46.TabIndex = 23
        Me.kryptoncheckbox46.Values.Text = "Enable ClearType Font Smoothing"
        '
        'kryptoncheckbox45
        '
        Me.kryptoncheckbox45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox45.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox45.Location = New System.Drawing.Point(317, 139)
        Me.kryptoncheckbox45.Name = "kryptoncheckbox45"
        Me.kryptoncheckbox45.Size = New System.Drawing.Size(146, 20)
        Me.kryptoncheckbox45.TabIndex = 22
        Me.kryptoncheckbox45.Values.Text = "Activate The NumLock"
        '
        'kryptoncheckbox16
        '
        Me.kryptoncheckbox16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox16.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox16.Location = New System.Drawing.Point(18, 55)
        Me.kryptoncheckbox16.Name = "kryptoncheckbox16"
        Me.kryptoncheckbox16.Size = New System.Drawing.Size(161, 20)
        Me.kryptoncheckbox16.TabIndex = 16
        Me.kryptoncheckbox16.Values.Text = "Optimize HDD When Idle"
        '
        'kryptoncheckbox12
        '
        Me.kryptoncheckbox12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox12.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox12.Location = New System.Drawing.Point(317, 55)
        Me.kryptoncheckbox12.Name = "kryptoncheckbox12"
        Me.kryptoncheckbox12.Size = New System.Drawing.Size(139, 20)
        Me.kryptoncheckbox12.TabIndex = 21
        Me.kryptoncheckbox12.Values.Text = "Enable Faster Reboot"
        '
        'kryptoncheckbox15
        '
        Me.kryptoncheckbox15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox15.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox15.Location = New System.Drawing.Point(18, 111)
        Me.kryptoncheckbox15.Name = "kryptoncheckbox15"
        Me.kryptoncheckbox15.Size = New System.Drawing.Size(192, 20)
        Me.kryptoncheckbox15.TabIndex = 15
        Me.kryptoncheckbox15.Values.Text = "Reboot Windows After A Crash"
        '
        'kryptoncheckbox8
        '
        Me.kryptoncheckbox8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox8.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox8.Location = New System.Drawing.Point(18, 27)
        Me.kryptoncheckbox8.Name = "kryptoncheckbox8"
        Me.kryptoncheckbox8.Size = New System.Drawing.Size(123, 20)
        Me.kryptoncheckbox8.TabIndex = 19
        Me.kryptoncheckbox8.Values.Text = "Boot Optimization"
        '
        'kryptoncheckbox14
        '
        Me.kryptoncheckbox14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox14.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox14.Location = New System.Drawing.Point(317, 27)
        Me.kryptoncheckbox14.Name = "kryptoncheckbox14"
        Me.kryptoncheckbox14.Size = New System.Drawing.Size(137, 20)
        Me.kryptoncheckbox14.TabIndex = 14
        Me.kryptoncheckbox14.Values.Text = "Disable System Beep"
        '
        'kryptoncheckbox11
        '
        Me.kryptoncheckbox11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox11.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox11.Location = New System.Drawing.Point(317, 111)
        Me.kryptoncheckbox11.Name = "kryptoncheckbox11"
        Me.kryptoncheckbox11.Size = New System.Drawing.Size(133, 20)
        Me.kryptoncheckbox11.TabIndex = 18
        Me.kryptoncheckbox11.Values.Text = "Disable Balloon Tips"
        '
        'kryptoncheckbox13
        '
        Me.kryptoncheckbox13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox13.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox13.Location = New System.Drawing.Point(18, 139)
        Me.kryptoncheckbox13.Name = "kryptoncheckbox13"
        Me.kryptoncheckbox13.Size = New System.Drawing.Size(202, 20)
        Me.kryptoncheckbox13.TabIndex = 13
        Me.kryptoncheckbox13.Values.Text = "Disable Low Disk Space Message"
        '
        'kryptoncheckbox1
        '
        Me.kryptoncheckbox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox1.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox1.Location = New System.Drawing.Point(317, 167)
        Me.kryptoncheckbox1.Name = "kryptoncheckbox1"
        Me.kryptoncheckbox1.Size = New System.Drawing.Size(154, 20)
        Me.kryptoncheckbox1.TabIndex = 0
        Me.kryptoncheckbox1.Values.Text = "RegDone Always Enable"
        '
        'GroupBox18
        '
        Me.GroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox89)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox87)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox88)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox90)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox44)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox42)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox32)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox33)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox36)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox34)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox39)
        Me.GroupBox18.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox18.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(558, 402)
        Me.GroupBox18.TabIndex = 50
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Internet Services"
        '
        'kryptoncheckbox89
        '
        Me.kryptoncheckbox89.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox89.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox89.Location = New System.Drawing.Point(18, 339)
        Me.kryptoncheckbox89.Name = "kryptoncheckbox89"
        Me.kryptoncheckbox89.Size = New System.Drawing.Size(279, 20)
        Me.kryptoncheckbox89.TabIndex = 61
        Me.kryptoncheckbox89.Values.Text = "Disable Background Intelligent Transfer Service"
        '
        'kryptoncheckbox87
        '
        Me.kryptoncheckbox87.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox87.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox87.Location = New System.Drawing.Point(18, 248)
        Me.kryptoncheckbox87.Name = "kryptoncheckbox87"
        Me.kryptoncheckbox87.Size = New System.Drawing.Size(143, 20)
        Me.kryptoncheckbox87.TabIndex = 58
        Me.kryptoncheckbox87.Values.Text = "Disable Server Service"
        '
        'kryptoncheckbox88
        '
        Me.kryptoncheckbox88.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox88.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox88.Location = New System.Drawing.Point(18, 278)
        Me.kryptoncheckbox88.Name = "kryptoncheckbox88"
        Me.kryptoncheckbox88.Size = New System.Drawing.Size(176, 20)
        Me.kryptoncheckbox88.TabIndex = 59
        Me.kryptoncheckbox88.Values.Text = "Disable Workstasion Service"
        '
        'kryptoncheckbox90
        '
        Me.kryptoncheckbox90.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox90.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox90.Location = New System.Drawing.Point(18, 308)
        Me.kryptoncheckbox90.Name = "kryptoncheckbox90"
        Me.kryptoncheckbox90.Size = New System.Drawing.Size(313, 20)
        Me.kryptoncheckbox90.TabIndex = 60
        Me.kryptoncheckbox90.Values.Text = "Disable NetMeeting Remote Desktop Sharing Service"
        '
        'kryptoncheckbox44
        '
        Me.kryptoncheckbox44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox44.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox44.Location = New System.Drawing.Point(18, 39)
        Me.kryptoncheckbox44.Name = "kryptoncheckbox44"
        Me.kryptoncheckbox44.Size = New System.Drawing.Size(348, 20)
        Me.kryptoncheckbox44.TabIndex = 49
        Me.kryptoncheckbox44.Values.Text = "Disable Windows Firewall/Internet Connection Sharing (ICS)"
        '
        'kryptoncheckbox42
        '
        Me.kryptoncheckbox42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox42.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox42.Location = New System.Drawing.Point(18, 218)
        Me.kryptoncheckbox42.Name = "kryptoncheckbox42"
        Me.kryptoncheckbox42.Size = New System.Drawing.Size(156, 20)
        Me.kryptoncheckbox42.TabIndex = 47
        Me.kryptoncheckbox42.Values.Text = "Disable Remote Registry"
        '
        'kryptoncheckbox32
        '
        Me.kryptoncheckbox32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox32.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox32.Location = New System.Drawing.Point(18, 69)
        Me.kryptoncheckbox32.Name = "kryptoncheckbox32"
        Me.kryptoncheckbox32.Size = New System.Drawing.Size(237, 20)
        Me.kryptoncheckbox32.TabIndex = 0
        Me.kryptoncheckbox32.Values.Text = "Disable Windows Time Synchronization"
        '
        'kryptoncheckbox33
        '
        Me.kryptoncheckbox33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox33.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox33.Location = New System.Drawing.Point(18, 188)
        Me.kryptoncheckbox33.Name = "kryptoncheckbox33"
        Me.kryptoncheckbox33.Size = New System.Drawing.Size(180, 20)
        Me.kryptoncheckbox33.TabIndex = 38
        Me.kryptoncheckbox33.Values.Text = "Disable Windows Messenger"
        '
        'kryptoncheckbox36
        '
        Me.kryptoncheckbox36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox36.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox36.Location = New System.Drawing.Point(18, 99)
        Me.kryptoncheckbox36.Name = "kryptoncheckbox36"
        Me.kryptoncheckbox36.Size = New System.Drawing.Size(267, 20)
        Me.kryptoncheckbox36.TabIndex = 41
        Me.kryptoncheckbox36.Values.Text = "Turn Off Windows Automatic Update Setting"
        '
        'kryptoncheckbox34
        '
        Me.kryptoncheckbox34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox34.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox34.Location = New System.Drawing.Point(18, 128)
        Me.kryptoncheckbox34.Name = "kryptoncheckbox34"
        Me.kryptoncheckbox34.Size = New System.Drawing.Size(169, 20)
        Me.kryptoncheckbox34.TabIndex = 39
        Me.kryptoncheckbox34.Values.Text = "Disable Remote Assistance"
        '
        'kryptoncheckbox39
        '
        Me.kryptoncheckbox39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox39.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox39.Location = New System.Drawing.Point(18, 158)
        Me.kryptoncheckbox39.Name = "kryptoncheckbox39"
        Me.kryptoncheckbox39.Size = New System.Drawing.Size(124, 20)
        Me.kryptoncheckbox39.TabIndex = 44
        Me.kryptoncheckbox39.Values.Text = "Disable Qos  RSVP"
        '
        'GroupBox19
        '
        Me.GroupBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox86)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox93)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox91)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox92)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox48)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox47)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox43)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox35)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox41)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox38)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox40)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox37)
        Me.GroupBox19.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox19.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(554, 398)
        Me.GroupBox19.TabIndex = 51
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "System Services"
        '
        'kryptoncheckbox86
        '
        Me.kryptoncheckbox86.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox86.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox86.Location = New System.Drawing.Point(19, 354)
        Me.kryptoncheckbox86.Name = "kryptoncheckbox86"
        Me.kryptoncheckbox86.Size = New System.Drawing.Size(145, 20)
        Me.kryptoncheckbox86.TabIndex = 58
        Me.kryptoncheckbox86.Values.Text = "Disable Alerter Service"
        '
        'kryptoncheckbox93
        '
        Me.kryptoncheckbox93.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox93.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox93.Location = New System.Drawing.Point(19, 325)
        Me.kryptoncheckbox93.Name = "kryptoncheckbox93"
        Me.kryptoncheckbox93.Size = New System.Drawing.Size(254, 20)
        Me.kryptoncheckbox93.TabIndex = 57
        Me.kryptoncheckbox93.Values.Text = "Disable WMI Performance Adapter Service"
        '
        'kryptoncheckbox91
        '
        Me.kryptoncheckbox91.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox91.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox91.Location = New System.Drawing.Point(19, 267)
        Me.kryptoncheckbox91.Name = "kryptoncheckbox91"
    End Sub

End Class
