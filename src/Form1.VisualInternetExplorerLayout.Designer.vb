Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType([Form1]))
        '
        'kryptoncheckbox91
        '
        Me.kryptoncheckbox91.Size = New System.Drawing.Size(273, 20)
        Me.kryptoncheckbox91.TabIndex = 55
        Me.kryptoncheckbox91.Values.Text = "Disable Portable Media Serial Number Service"
        '
        'kryptoncheckbox92
        '
        Me.kryptoncheckbox92.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox92.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox92.Location = New System.Drawing.Point(19, 296)
        Me.kryptoncheckbox92.Name = "kryptoncheckbox92"
        Me.kryptoncheckbox92.Size = New System.Drawing.Size(191, 20)
        Me.kryptoncheckbox92.TabIndex = 56
        Me.kryptoncheckbox92.Values.Text = "Disable Security Center Service"
        '
        'kryptoncheckbox48
        '
        Me.kryptoncheckbox48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox48.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox48.Location = New System.Drawing.Point(19, 238)
        Me.kryptoncheckbox48.Name = "kryptoncheckbox48"
        Me.kryptoncheckbox48.Size = New System.Drawing.Size(192, 20)
        Me.kryptoncheckbox48.TabIndex = 50
        Me.kryptoncheckbox48.Values.Text = "Disable Error Reporting Service"
        '
        'kryptoncheckbox47
        '
        Me.kryptoncheckbox47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox47.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox47.Location = New System.Drawing.Point(19, 209)
        Me.kryptoncheckbox47.Name = "kryptoncheckbox47"
        Me.kryptoncheckbox47.Size = New System.Drawing.Size(134, 20)
        Me.kryptoncheckbox47.TabIndex = 49
        Me.kryptoncheckbox47.Values.Text = "Disable Help Service"
        '
        'kryptoncheckbox43
        '
        Me.kryptoncheckbox43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox43.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox43.Location = New System.Drawing.Point(19, 93)
        Me.kryptoncheckbox43.Name = "kryptoncheckbox43"
        Me.kryptoncheckbox43.Size = New System.Drawing.Size(156, 20)
        Me.kryptoncheckbox43.TabIndex = 48
        Me.kryptoncheckbox43.Values.Text = "Disable Indexing Service"
        '
        'kryptoncheckbox35
        '
        Me.kryptoncheckbox35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox35.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox35.Location = New System.Drawing.Point(19, 122)
        Me.kryptoncheckbox35.Name = "kryptoncheckbox35"
        Me.kryptoncheckbox35.Size = New System.Drawing.Size(247, 20)
        Me.kryptoncheckbox35.TabIndex = 40
        Me.kryptoncheckbox35.Values.Text = "Turn Off Built In Windows XP CD Burning"
        '
        'kryptoncheckbox41
        '
        Me.kryptoncheckbox41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox41.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox41.Location = New System.Drawing.Point(19, 151)
        Me.kryptoncheckbox41.Name = "kryptoncheckbox41"
        Me.kryptoncheckbox41.Size = New System.Drawing.Size(192, 20)
        Me.kryptoncheckbox41.TabIndex = 46
        Me.kryptoncheckbox41.Values.Text = "Disable System Restore Service"
        '
        'kryptoncheckbox38
        '
        Me.kryptoncheckbox38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox38.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox38.Location = New System.Drawing.Point(19, 64)
        Me.kryptoncheckbox38.Name = "kryptoncheckbox38"
        Me.kryptoncheckbox38.Size = New System.Drawing.Size(219, 20)
        Me.kryptoncheckbox38.TabIndex = 43
        Me.kryptoncheckbox38.Values.Text = "Disable Wireless Zero Configuration"
        '
        'kryptoncheckbox40
        '
        Me.kryptoncheckbox40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox40.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox40.Location = New System.Drawing.Point(19, 35)
        Me.kryptoncheckbox40.Name = "kryptoncheckbox40"
        Me.kryptoncheckbox40.Size = New System.Drawing.Size(281, 20)
        Me.kryptoncheckbox40.TabIndex = 45
        Me.kryptoncheckbox40.Values.Text = "Disable UPNP Service (Universal  Plug and Play)"
        '
        'kryptoncheckbox37
        '
        Me.kryptoncheckbox37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox37.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox37.Location = New System.Drawing.Point(19, 180)
        Me.kryptoncheckbox37.Name = "kryptoncheckbox37"
        Me.kryptoncheckbox37.Size = New System.Drawing.Size(131, 20)
        Me.kryptoncheckbox37.TabIndex = 42
        Me.kryptoncheckbox37.Values.Text = "Disable UPS Service"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(19, 341)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox11.TabIndex = 24
        Me.PictureBox11.TabStop = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox20.Controls.Add(Me.Label11)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox20.Controls.Add(Me.Label12)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox20.Location = New System.Drawing.Point(7, 342)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(555, 78)
        Me.GroupBox20.TabIndex = 23
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "       Connections"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(24, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(257, 20)
        Me.Label11.TabIndex = 11
        Me.Label11.Values.Text = "Max Internet Explorer Connections Per Server "
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown4.Location = New System.Drawing.Point(296, 33)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown4.TabIndex = 12
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(372, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 20)
        Me.Label12.TabIndex = 21
        Me.Label12.Values.Text = "entries"
        '
        'GroupBox30
        '
        Me.GroupBox30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox55)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox56)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox27)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox59)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox52)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox53)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox50)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox49)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox30.Location = New System.Drawing.Point(5, 25)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(557, 287)
        Me.GroupBox30.TabIndex = 0
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "       Internet Explorer Tweaks"
        '
        'kryptoncheckbox55
        '
        Me.kryptoncheckbox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox55.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox55.Location = New System.Drawing.Point(29, 240)
        Me.kryptoncheckbox55.Name = "kryptoncheckbox55"
        Me.kryptoncheckbox55.Size = New System.Drawing.Size(170, 20)
        Me.kryptoncheckbox55.TabIndex = 14
        Me.kryptoncheckbox55.Values.Text = "Disable Automatic Delivery"
        '
        'kryptoncheckbox56
        '
        Me.kryptoncheckbox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox56.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox56.Location = New System.Drawing.Point(29, 211)
        Me.kryptoncheckbox56.Name = "kryptoncheckbox56"
        Me.kryptoncheckbox56.Size = New System.Drawing.Size(109, 20)
        Me.kryptoncheckbox56.TabIndex = 13
        Me.kryptoncheckbox56.Values.Text = "Show Menu Bar"
        '
        'kryptoncheckbox27
        '
        Me.kryptoncheckbox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox27.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox27.Location = New System.Drawing.Point(29, 182)
        Me.kryptoncheckbox27.Name = "kryptoncheckbox27"
        Me.kryptoncheckbox27.Size = New System.Drawing.Size(166, 20)
        Me.kryptoncheckbox27.TabIndex = 11
        Me.kryptoncheckbox27.Values.Text = "Disable Password Caching"
        '
        'kryptoncheckbox59
        '
        Me.kryptoncheckbox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox59.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox59.Location = New System.Drawing.Point(29, 95)
        Me.kryptoncheckbox59.Name = "kryptoncheckbox59"
        Me.kryptoncheckbox59.Size = New System.Drawing.Size(155, 20)
        Me.kryptoncheckbox59.TabIndex = 10
        Me.kryptoncheckbox59.Values.Text = "Disable Search Assistant"
        '
        'kryptoncheckbox52
        '
        Me.kryptoncheckbox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox52.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox52.Location = New System.Drawing.Point(29, 124)
        Me.kryptoncheckbox52.Name = "kryptoncheckbox52"
        Me.kryptoncheckbox52.Size = New System.Drawing.Size(233, 20)
        Me.kryptoncheckbox52.TabIndex = 3
        Me.kryptoncheckbox52.Values.Text = "Open PopUps New Pages In New Tabs"
        '
        'kryptoncheckbox53
        '
        Me.kryptoncheckbox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox53.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox53.Location = New System.Drawing.Point(29, 153)
        Me.kryptoncheckbox53.Name = "kryptoncheckbox53"
        Me.kryptoncheckbox53.Size = New System.Drawing.Size(190, 20)
        Me.kryptoncheckbox53.TabIndex = 4
        Me.kryptoncheckbox53.Values.Text = "Delete Temporary Files On Exit"
        '
        'kryptoncheckbox50
        '
        Me.kryptoncheckbox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox50.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox50.Location = New System.Drawing.Point(29, 65)
        Me.kryptoncheckbox50.Name = "kryptoncheckbox50"
        Me.kryptoncheckbox50.Size = New System.Drawing.Size(172, 20)
        Me.kryptoncheckbox50.TabIndex = 1
        Me.kryptoncheckbox50.Values.Text = "Disable Scheduled Updates"
        '
        'kryptoncheckbox49
        '
        Me.kryptoncheckbox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox49.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox49.Location = New System.Drawing.Point(29, 36)
        Me.kryptoncheckbox49.Name = "kryptoncheckbox49"
        Me.kryptoncheckbox49.Size = New System.Drawing.Size(172, 20)
        Me.kryptoncheckbox49.TabIndex = 0
        Me.kryptoncheckbox49.Values.Text = "Disable Automatic Updates"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(17, 24)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 24
        Me.PictureBox10.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox17.Controls.Add(Me.Label32)
        Me.GroupBox17.Controls.Add(Me.Label30)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox17.Controls.Add(Me.Label29)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox111)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox110)
        Me.GroupBox17.Controls.Add(Me.Label54)
        Me.GroupBox17.Controls.Add(Me.TrackBar1)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox102)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox96)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox95)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox100)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox94)
        Me.GroupBox17.Controls.Add(Me.Label13)
        Me.GroupBox17.Controls.Add(Me.Label4)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox17.Location = New System.Drawing.Point(7, 66)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(556, 373)
        Me.GroupBox17.TabIndex = 43
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Start Menu - Desktop Tweaks"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(204, 322)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(49, 20)
        Me.Label32.TabIndex = 37
        Me.Label32.Values.Text = "(pixels)"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(476, 322)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 20)
        Me.Label30.TabIndex = 36
        Me.Label30.Values.Text = "(%)"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown10.Location = New System.Drawing.Point(150, 321)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(51, 23)
        Me.NumericUpDown10.TabIndex = 35
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(422, 321)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(51, 23)
        Me.NumericUpDown8.TabIndex = 34
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(304, 322)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 20)
        Me.Label29.TabIndex = 33
        Me.Label29.Values.Text = "Thumbnails quality:"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(49, 322)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 20)
        Me.Label26.TabIndex = 32
        Me.Label26.Values.Text = "Thumbnails size:"
        '
        'kryptoncheckbox111
        '
        Me.kryptoncheckbox111.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox111.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox111.Location = New System.Drawing.Point(19, 268)
        Me.kryptoncheckbox111.Name = "kryptoncheckbox111"
        Me.kryptoncheckbox111.Size = New System.Drawing.Size(351, 20)
        Me.kryptoncheckbox111.TabIndex = 31
        Me.kryptoncheckbox111.Values.Text = "Remove Shared Documents From Explorer And My Compter"
        '
        'kryptoncheckbox110
        '
        Me.kryptoncheckbox110.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox110.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox110.Location = New System.Drawing.Point(19, 240)
        Me.kryptoncheckbox110.Name = "kryptoncheckbox110"
        Me.kryptoncheckbox110.Size = New System.Drawing.Size(257, 20)
        Me.kryptoncheckbox110.TabIndex = 30
        Me.kryptoncheckbox110.Values.Text = "Make My Computer The First Desktop Icon"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(325, 49)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(44, 20)
        Me.Label54.TabIndex = 29
        Me.Label54.Values.Text = "10000"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TrackBar1.Location = New System.Drawing.Point(126, 37)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(193, 45)
        Me.TrackBar1.TabIndex = 28
        Me.TrackBar1.TickFrequency = 10
        '
        'kryptoncheckbox102
        '
        Me.kryptoncheckbox102.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox102.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox102.Location = New System.Drawing.Point(19, 212)
        Me.kryptoncheckbox102.Name = "kryptoncheckbox102"
        Me.kryptoncheckbox102.Size = New System.Drawing.Size(225, 20)
        Me.kryptoncheckbox102.TabIndex = 1
        Me.kryptoncheckbox102.Values.Text = "Shows Windows Version On Desktop"
        '
        'kryptoncheckbox96
        '
        Me.kryptoncheckbox96.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox96.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox96.Location = New System.Drawing.Point(19, 128)
        Me.kryptoncheckbox96.Name = "kryptoncheckbox96"
        Me.kryptoncheckbox96.Size = New System.Drawing.Size(218, 20)
        Me.kryptoncheckbox96.TabIndex = 21
        Me.kryptoncheckbox96.Values.Text = "Show User Name In The Start Menu"
        '
        'kryptoncheckbox95
        '
        Me.kryptoncheckbox95.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox95.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox95.Location = New System.Drawing.Point(19, 156)
        Me.kryptoncheckbox95.Name = "kryptoncheckbox95"
        Me.kryptoncheckbox95.Size = New System.Drawing.Size(323, 20)
        Me.kryptoncheckbox95.TabIndex = 18
        Me.kryptoncheckbox95.Values.Text = "Enable History For The Most Recently Used Documents"
        '
        'kryptoncheckbox100
        '
        Me.kryptoncheckbox100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox100.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox100.Location = New System.Drawing.Point(19, 184)
        Me.kryptoncheckbox100.Name = "kryptoncheckbox100"
        Me.kryptoncheckbox100.Size = New System.Drawing.Size(235, 20)
        Me.kryptoncheckbox100.TabIndex = 0
        Me.kryptoncheckbox100.Values.Text = "Hide All Icons And Folders On Desktop"
        '
        'kryptoncheckbox94
        '
        Me.kryptoncheckbox94.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox94.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox94.Location = New System.Drawing.Point(19, 100)
        Me.kryptoncheckbox94.Name = "kryptoncheckbox94"
        Me.kryptoncheckbox94.Size = New System.Drawing.Size(177, 20)
        Me.kryptoncheckbox94.TabIndex = 17
        Me.kryptoncheckbox94.Values.Text = "Use Classic Start Menu Style"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(14, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(107, 20)
        Me.Label13.TabIndex = 16
        Me.Label13.Values.Text = "Start Menu Delay:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(370, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 20)
        Me.Label4.TabIndex = 15
        Me.Label4.Values.Text = "msec"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.KryptonButton1)
        Me.GroupBox5.Controls.Add(Me.TextBox10)
        Me.GroupBox5.Controls.Add(Me.TextBox6)
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.kryptoncheckbox112)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox5.Location = New System.Drawing.Point(6, 62)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(558, 153)
        Me.GroupBox5.TabIndex = 71
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Automatic Login"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(345, 110)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(144, 30)
        Me.KryptonButton1.TabIndex = 10
        Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonButton1.Values.Text = " Apply"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(149, 112)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(176, 23)
        Me.TextBox10.TabIndex = 9
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(149, 84)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(176, 23)
        Me.TextBox6.TabIndex = 8
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(149, 57)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(176, 23)
        Me.TextBox5.TabIndex = 7
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(42, 116)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 20)
        Me.Label25.TabIndex = 6
        Me.Label25.Values.Text = "Computer Name:"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(42, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 20)
        Me.Label23.TabIndex = 5
        Me.Label23.Values.Text = "Password:"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(42, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 20)
        Me.Label21.TabIndex = 4
        Me.Label21.Values.Text = "User Name:"
        '
        'kryptoncheckbox112
        '
        Me.kryptoncheckbox112.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox112.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox112.Location = New System.Drawing.Point(33, 27)
        Me.kryptoncheckbox112.Name = "kryptoncheckbox112"
        Me.kryptoncheckbox112.Size = New System.Drawing.Size(153, 20)
        Me.kryptoncheckbox112.TabIndex = 3
        Me.kryptoncheckbox112.Values.Text = "Enable Automatic Login"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox3.Controls.Add(Me.Label56)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox3.Controls.Add(Me.kryptoncheckbox107)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.kryptoncheckbox109)
        Me.GroupBox3.Controls.Add(Me.Panel5)
        Me.GroupBox3.Controls.Add(Me.Panel6)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox3.Location = New System.Drawing.Point(7, 219)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(557, 265)
        Me.GroupBox3.TabIndex = 71
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Icon - Start Menu Tweaks"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(234, 135)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 20)
        Me.Label37.TabIndex = 77
        Me.Label37.Values.Text = "pix."
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(233, 104)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 20)
        Me.Label36.TabIndex = 76
        Me.Label36.Values.Text = "pix."
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(188, 31)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 20)
        Me.Label35.TabIndex = 75
        Me.Label35.Values.Text = "pixels"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown12.Location = New System.Drawing.Point(179, 130)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(51, 23)
        Me.NumericUpDown12.TabIndex = 74
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(34, 134)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(132, 20)
        Me.Label34.TabIndex = 73
        Me.Label34.Values.Text = "Icon Horizontal Space:"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown11.Location = New System.Drawing.Point(179, 99)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(51, 23)
        Me.NumericUpDown11.TabIndex = 72
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(34, 102)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(116, 20)
        Me.Label33.TabIndex = 71
        Me.Label33.Values.Text = "Icon Vertical Space:"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown5.Location = New System.Drawing.Point(118, 27)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown5.Size = New System.Drawing.Size(67, 23)
        Me.NumericUpDown5.TabIndex = 70
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(112, 163)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(103, 20)
        Me.Label56.TabIndex = 69
        Me.Label56.Values.Text = "Start Menu Icons"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown9.Location = New System.Drawing.Point(156, 59)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown9.Size = New System.Drawing.Size(67, 23)
        Me.NumericUpDown9.TabIndex = 9
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kryptoncheckbox107
        '
        Me.kryptoncheckbox107.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox107.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox107.Location = New System.Drawing.Point(33, 61)
        Me.kryptoncheckbox107.Name = "kryptoncheckbox107"
        Me.kryptoncheckbox107.Size = New System.Drawing.Size(111, 20)
    End Sub

End Class
