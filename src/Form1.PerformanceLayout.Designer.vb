Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.kryptoncheckbox70.Size = New System.Drawing.Size(184, 20)
        Me.kryptoncheckbox70.TabIndex = 10
        Me.kryptoncheckbox70.Values.Text = "Disable Add Media To Library"
        Me.kryptoncheckbox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox69.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox69.Location = New System.Drawing.Point(22, 315)
        Me.kryptoncheckbox69.Name = "kryptoncheckbox69"
        Me.kryptoncheckbox69.Size = New System.Drawing.Size(224, 20)
        Me.kryptoncheckbox69.TabIndex = 9
        Me.kryptoncheckbox69.Values.Text = "Don't Send Information To Microsoft"
        Me.kryptoncheckbox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox68.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox68.Location = New System.Drawing.Point(22, 203)
        Me.kryptoncheckbox68.Name = "kryptoncheckbox68"
        Me.kryptoncheckbox68.Size = New System.Drawing.Size(94, 20)
        Me.kryptoncheckbox68.TabIndex = 8
        Me.kryptoncheckbox68.Values.Text = "Disable DRM"
        Me.kryptoncheckbox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox64.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox64.Location = New System.Drawing.Point(22, 371)
        Me.kryptoncheckbox64.Name = "kryptoncheckbox64"
        Me.kryptoncheckbox64.Size = New System.Drawing.Size(252, 20)
        Me.kryptoncheckbox64.TabIndex = 4
        Me.kryptoncheckbox64.Values.Text = "Don't Save Data In Most Recend Used File"
        Me.kryptoncheckbox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox66.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox66.Location = New System.Drawing.Point(22, 147)
        Me.kryptoncheckbox66.Name = "kryptoncheckbox66"
        Me.kryptoncheckbox66.Size = New System.Drawing.Size(131, 20)
        Me.kryptoncheckbox66.TabIndex = 6
        Me.kryptoncheckbox66.Values.Text = "Disable Recent Files"
        Me.kryptoncheckbox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox65.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox65.Location = New System.Drawing.Point(22, 63)
        Me.kryptoncheckbox65.Name = "kryptoncheckbox65"
        Me.kryptoncheckbox65.Size = New System.Drawing.Size(172, 20)
        Me.kryptoncheckbox65.TabIndex = 5
        Me.kryptoncheckbox65.Values.Text = "Disable Automatic Updates"
        Me.kryptoncheckbox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox63.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox63.Location = New System.Drawing.Point(22, 175)
        Me.kryptoncheckbox63.Name = "kryptoncheckbox63"
        Me.kryptoncheckbox63.Size = New System.Drawing.Size(163, 20)
        Me.kryptoncheckbox63.TabIndex = 3
        Me.kryptoncheckbox63.Values.Text = "Rip Music In .mp3 Format"
        Me.kryptoncheckbox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox62.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox62.Location = New System.Drawing.Point(22, 231)
        Me.kryptoncheckbox62.Name = "kryptoncheckbox62"
        Me.kryptoncheckbox62.Size = New System.Drawing.Size(169, 20)
        Me.kryptoncheckbox62.TabIndex = 2
        Me.kryptoncheckbox62.Values.Text = "Don't Start In Media Guide"
        Me.kryptoncheckbox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox61.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox61.Location = New System.Drawing.Point(22, 119)
        Me.kryptoncheckbox61.Name = "kryptoncheckbox61"
        Me.kryptoncheckbox61.Size = New System.Drawing.Size(169, 20)
        Me.kryptoncheckbox61.TabIndex = 1
        Me.kryptoncheckbox61.Values.Text = "Disable Metadata Retrieval"
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupBox2.Controls.Add(Me.ComboBox8)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox9)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox3)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox5)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox4)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox30)
        Me.GroupBox2.Controls.Add(Me.ComboBox6)
        Me.GroupBox2.Controls.Add(Me.ComboBox5)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox21)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox20)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox18)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox19)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox10)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox31)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox6)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox2.Location = New System.Drawing.Point(7, 61)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(549, 416)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Disk - Memory Tweaks"
        Me.ComboBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.DropDownWidth = 65
        Me.ComboBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Application Launch", "Boot", "Application Launch & Boot"})
        Me.ComboBox8.Location = New System.Drawing.Point(169, 241)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(199, 23)
        Me.ComboBox8.TabIndex = 42
        Me.kryptoncheckbox9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox9.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox9.Location = New System.Drawing.Point(19, 273)
        Me.kryptoncheckbox9.Name = "kryptoncheckbox9"
        Me.kryptoncheckbox9.Size = New System.Drawing.Size(316, 20)
        Me.kryptoncheckbox9.TabIndex = 37
        Me.kryptoncheckbox9.Values.Text = "Open 16-bit Applications In Separated Memory space"
        Me.kryptoncheckbox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox3.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox3.Location = New System.Drawing.Point(20, 243)
        Me.kryptoncheckbox3.Name = "kryptoncheckbox3"
        Me.kryptoncheckbox3.Size = New System.Drawing.Size(145, 20)
        Me.kryptoncheckbox3.TabIndex = 34
        Me.kryptoncheckbox3.Values.Text = "Optimize Prefetch For:"
        Me.kryptoncheckbox5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox5.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox5.Location = New System.Drawing.Point(20, 183)
        Me.kryptoncheckbox5.Name = "kryptoncheckbox5"
        Me.kryptoncheckbox5.Size = New System.Drawing.Size(159, 20)
        Me.kryptoncheckbox5.TabIndex = 36
        Me.kryptoncheckbox5.Values.Text = "Disable Executive Paging"
        Me.kryptoncheckbox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox4.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox4.Location = New System.Drawing.Point(20, 213)
        Me.kryptoncheckbox4.Name = "kryptoncheckbox4"
        Me.kryptoncheckbox4.Size = New System.Drawing.Size(247, 20)
        Me.kryptoncheckbox4.TabIndex = 35
        Me.kryptoncheckbox4.Values.Text = "Auto Unload Unused DLLs From Memory"
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(249, 33)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 20)
        Me.Label53.TabIndex = 31
        Me.Label53.Values.Text = "MB"
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(185, 29)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(62, 23)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Text = "0"
        Me.kryptoncheckbox30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox30.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox30.Location = New System.Drawing.Point(19, 364)
        Me.kryptoncheckbox30.Name = "kryptoncheckbox30"
        Me.kryptoncheckbox30.Size = New System.Drawing.Size(100, 20)
        Me.kryptoncheckbox30.TabIndex = 31
        Me.kryptoncheckbox30.Values.Text = "Optimize MFT"
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"12.5 % (Windows default)", "25 %", "37.5 %", "50 %"})
        Me.ComboBox6.Location = New System.Drawing.Point(130, 363)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(326, 23)
        Me.ComboBox6.TabIndex = 33
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.DropDownWidth = 65
        Me.ComboBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"64", "128", "256", "512", "1024", "2048"})
        Me.ComboBox5.Location = New System.Drawing.Point(288, 64)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(80, 23)
        Me.ComboBox5.TabIndex = 32
        Me.kryptoncheckbox21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox21.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox21.Location = New System.Drawing.Point(19, 333)
        Me.kryptoncheckbox21.Name = "kryptoncheckbox21"
        Me.kryptoncheckbox21.Size = New System.Drawing.Size(222, 20)
        Me.kryptoncheckbox21.TabIndex = 22
        Me.kryptoncheckbox21.Values.Text = "Cmos/Real Time Clock Priority Boost"
        Me.kryptoncheckbox20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox20.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox20.Location = New System.Drawing.Point(20, 123)
        Me.kryptoncheckbox20.Name = "kryptoncheckbox20"
        Me.kryptoncheckbox20.Size = New System.Drawing.Size(203, 20)
        Me.kryptoncheckbox20.TabIndex = 21
        Me.kryptoncheckbox20.Values.Text = "Disable NTFS Last Access Update"
        Me.kryptoncheckbox18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox18.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox18.Location = New System.Drawing.Point(19, 303)
        Me.kryptoncheckbox18.Name = "kryptoncheckbox18"
        Me.kryptoncheckbox18.Size = New System.Drawing.Size(326, 20)
        Me.kryptoncheckbox18.TabIndex = 19
        Me.kryptoncheckbox18.Values.Text = "Enable Ultra DMA Support (UDMA66) For Intel Chipsets"
        Me.kryptoncheckbox19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox19.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox19.Location = New System.Drawing.Point(20, 153)
        Me.kryptoncheckbox19.Name = "kryptoncheckbox19"
        Me.kryptoncheckbox19.Size = New System.Drawing.Size(185, 20)
        Me.kryptoncheckbox19.TabIndex = 20
        Me.kryptoncheckbox19.Values.Text = "Disable 8.3 Filename Creation"
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"4096", "16384", "65536", "262144", "393216", "Type a value"})
        Me.ComboBox2.Location = New System.Drawing.Point(288, 29)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox2.Size = New System.Drawing.Size(166, 23)
        Me.ComboBox2.TabIndex = 30
        Me.kryptoncheckbox10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox10.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox10.Location = New System.Drawing.Point(20, 33)
        Me.kryptoncheckbox10.Name = "kryptoncheckbox10"
        Me.kryptoncheckbox10.Size = New System.Drawing.Size(154, 20)
        Me.kryptoncheckbox10.TabIndex = 9
        Me.kryptoncheckbox10.Values.Text = "Optimize I/O Page Limit"
        Me.kryptoncheckbox31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox31.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox31.Location = New System.Drawing.Point(20, 63)
        Me.kryptoncheckbox31.Name = "kryptoncheckbox31"
        Me.kryptoncheckbox31.Size = New System.Drawing.Size(244, 20)
        Me.kryptoncheckbox31.TabIndex = 27
        Me.kryptoncheckbox31.Values.Text = "Optimize Contiguous File Allocation Size"
        Me.kryptoncheckbox6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox6.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox6.Location = New System.Drawing.Point(20, 93)
        Me.kryptoncheckbox6.Name = "kryptoncheckbox6"
        Me.kryptoncheckbox6.Size = New System.Drawing.Size(162, 20)
        Me.kryptoncheckbox6.TabIndex = 14
        Me.kryptoncheckbox6.Values.Text = "Enable 48bit LBA Support"
        Me.GroupBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.TextBox4)
        Me.GroupBox15.Controls.Add(Me.TextBox3)
        Me.GroupBox15.Controls.Add(Me.ComboBox3)
        Me.GroupBox15.Controls.Add(Me.ComboBox4)
        Me.GroupBox15.Controls.Add(Me.Label22)
        Me.GroupBox15.Controls.Add(Me.Label20)
        Me.GroupBox15.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox15.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(549, 114)
        Me.GroupBox15.TabIndex = 45
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "DVD\CD ROM Tweaks"
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(189, 64)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox4.Size = New System.Drawing.Size(59, 23)
        Me.TextBox4.TabIndex = 29
        Me.TextBox4.Text = "0"
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(190, 31)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(59, 23)
        Me.TextBox3.TabIndex = 28
        Me.TextBox3.Text = "0"
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"4096", "8192", "16384", "32768"})
        Me.ComboBox3.Location = New System.Drawing.Point(263, 30)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(199, 23)
        Me.ComboBox3.TabIndex = 24
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"8192", "16384", "32768", "65535"})
        Me.ComboBox4.Location = New System.Drawing.Point(263, 63)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(199, 23)
        Me.ComboBox4.TabIndex = 25
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(15, 68)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(149, 20)
        Me.Label22.TabIndex = 33
        Me.Label22.Values.Text = "CD\DVD ROM Cache Size"
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(15, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(161, 20)
        Me.Label20.TabIndex = 32
        Me.Label20.Values.Text = "CD\DVD ROM Prefetch Size"
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.kryptoncheckbox17)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.ComboBox1)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox4.Location = New System.Drawing.Point(7, 74)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(549, 244)
        Me.GroupBox4.TabIndex = 39
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Cpu Tweaks"
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(220, 36)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(25, 20)
        Me.Label31.TabIndex = 30
        Me.Label31.Values.Text = "KB"
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.kryptonradiobutton10)
        Me.GroupBox1.Controls.Add(Me.kryptonradiobutton3)
        Me.GroupBox1.Controls.Add(Me.kryptonradiobutton2)
        Me.GroupBox1.Controls.Add(Me.kryptonradiobutton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox1.Location = New System.Drawing.Point(10, 79)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(529, 153)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Priority Tweak"
        Me.kryptonradiobutton10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton10.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton10.Location = New System.Drawing.Point(16, 87)
        Me.kryptonradiobutton10.Name = "kryptonradiobutton10"
        Me.kryptonradiobutton10.Size = New System.Drawing.Size(295, 20)
        Me.kryptonradiobutton10.TabIndex = 3
        Me.kryptonradiobutton10.Values.Text = "Foreground Applications Will Be More Responsive"
        Me.kryptonradiobutton3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton3.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton3.Location = New System.Drawing.Point(17, 117)
        Me.kryptonradiobutton3.Name = "kryptonradiobutton3"
        Me.kryptonradiobutton3.Size = New System.Drawing.Size(323, 20)
        Me.kryptonradiobutton3.TabIndex = 2
        Me.kryptonradiobutton3.Values.Text = "Foreground Applications Have The Best Response Time"
        Me.kryptonradiobutton2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton2.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton2.Location = New System.Drawing.Point(17, 58)
        Me.kryptonradiobutton2.Name = "kryptonradiobutton2"
        Me.kryptonradiobutton2.Size = New System.Drawing.Size(296, 20)
        Me.kryptonradiobutton2.TabIndex = 1
        Me.kryptonradiobutton2.Values.Text = "Background Applications Will Be More Responsive"
        Me.kryptonradiobutton1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton1.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton1.Location = New System.Drawing.Point(17, 30)
        Me.kryptonradiobutton1.Name = "kryptonradiobutton1"
        Me.kryptonradiobutton1.Size = New System.Drawing.Size(409, 20)
        Me.kryptonradiobutton1.TabIndex = 0
        Me.kryptonradiobutton1.Values.Text = "Foreground And Background Applications Will Have  The Same Priority"
        Me.kryptoncheckbox17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox17.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox17.Location = New System.Drawing.Point(19, 34)
        Me.kryptoncheckbox17.Name = "kryptoncheckbox17"
        Me.kryptoncheckbox17.Size = New System.Drawing.Size(125, 20)
        Me.kryptoncheckbox17.TabIndex = 17
        Me.kryptoncheckbox17.Values.Text = "L2 Cache Optimize"
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(156, 32)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox2.Size = New System.Drawing.Size(62, 23)
        Me.TextBox2.TabIndex = 18
        Me.TextBox2.Text = "0"
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox1.DropDownHeight = 156
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.DropDownWidth = 221
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"64 KB", "128 KB", "256 KB", "512 KB", "1024 KB", "2048 KB", "4096 KB"})
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Location = New System.Drawing.Point(259, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(203, 23)
        Me.ComboBox1.TabIndex = 29
        Me.TabPage10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TabPage10.Controls.Add(Me.PictureBox16)
        Me.TabPage10.Controls.Add(Me.GroupBox22)
        Me.TabPage10.Controls.Add(Me.GroupBox23)
        Me.TabPage10.Location = New System.Drawing.Point(4, 5)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(457, 336)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.UseVisualStyleBackColor = True
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(19, 264)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox16.TabIndex = 24
        Me.PictureBox16.TabStop = False
        Me.GroupBox22.Controls.Add(Me.Label38)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox22.Controls.Add(Me.Label43)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox22.Location = New System.Drawing.Point(9, 265)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(437, 54)
        Me.GroupBox22.TabIndex = 23
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "      Connections"
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(15, 25)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(257, 20)
        Me.Label38.TabIndex = 11
        Me.Label38.Values.Text = "Max Internet Explorer Connections Per Server "
        Me.NumericUpDown13.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown13.Location = New System.Drawing.Point(249, 22)
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown13.TabIndex = 12
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(325, 25)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(47, 20)
        Me.Label43.TabIndex = 21
        Me.Label43.Values.Text = "entries"
        Me.GroupBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox23.Controls.Add(Me.PictureBox17)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox118)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox119)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox120)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox121)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox122)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox123)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox124)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox125)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox23.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(437, 221)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "      Internet Explorer Tweaks"
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(10, -2)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 24
        Me.PictureBox17.TabStop = False
        Me.kryptoncheckbox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox118.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox118.Location = New System.Drawing.Point(13, 194)
        Me.kryptoncheckbox118.Name = "kryptoncheckbox118"
        Me.kryptoncheckbox118.Size = New System.Drawing.Size(170, 20)
        Me.kryptoncheckbox118.TabIndex = 14
        Me.kryptoncheckbox118.Values.Text = "Disable Automatic Delivery"
        Me.kryptoncheckbox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox119.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox119.Location = New System.Drawing.Point(13, 171)
        Me.kryptoncheckbox119.Name = "kryptoncheckbox119"
        Me.kryptoncheckbox119.Size = New System.Drawing.Size(109, 20)
        Me.kryptoncheckbox119.TabIndex = 13
        Me.kryptoncheckbox119.Values.Text = "Show Menu Bar"
        Me.kryptoncheckbox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox120.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox120.Location = New System.Drawing.Point(13, 148)
        Me.kryptoncheckbox120.Name = "kryptoncheckbox120"
        Me.kryptoncheckbox120.Size = New System.Drawing.Size(166, 20)
        Me.kryptoncheckbox120.TabIndex = 11
        Me.kryptoncheckbox120.Values.Text = "Disable Password Caching"
        Me.kryptoncheckbox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox121.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox121.Location = New System.Drawing.Point(13, 76)
        Me.kryptoncheckbox121.Name = "kryptoncheckbox121"
        Me.kryptoncheckbox121.Size = New System.Drawing.Size(155, 20)
        Me.kryptoncheckbox121.TabIndex = 10
        Me.kryptoncheckbox121.Values.Text = "Disable Search Assistant"
        Me.kryptoncheckbox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox122.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox122.Location = New System.Drawing.Point(13, 100)
        Me.kryptoncheckbox122.Name = "kryptoncheckbox122"
        Me.kryptoncheckbox122.Size = New System.Drawing.Size(233, 20)
        Me.kryptoncheckbox122.TabIndex = 3
        Me.kryptoncheckbox122.Values.Text = "Open PopUps New Pages In New Tabs"
        Me.kryptoncheckbox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox123.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox123.Location = New System.Drawing.Point(13, 124)
        Me.kryptoncheckbox123.Name = "kryptoncheckbox123"
        Me.kryptoncheckbox123.Size = New System.Drawing.Size(190, 20)
        Me.kryptoncheckbox123.TabIndex = 4
        Me.kryptoncheckbox123.Values.Text = "Delete Temporary Files On Exit"
        Me.kryptoncheckbox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox124.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox124.Location = New System.Drawing.Point(13, 51)
        Me.kryptoncheckbox124.Name = "kryptoncheckbox124"
        Me.kryptoncheckbox124.Size = New System.Drawing.Size(172, 20)
        Me.kryptoncheckbox124.TabIndex = 1
        Me.kryptoncheckbox124.Values.Text = "Disable Scheduled Updates"
        Me.kryptoncheckbox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox125.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox125.Location = New System.Drawing.Point(13, 27)
        Me.kryptoncheckbox125.Name = "kryptoncheckbox125"
        Me.kryptoncheckbox125.Size = New System.Drawing.Size(172, 20)
        Me.kryptoncheckbox125.TabIndex = 0
        Me.kryptoncheckbox125.Values.Text = "Disable Automatic Updates"
        Me.GroupBox26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox26.Controls.Add(Me.KryptonButton3)
        Me.GroupBox26.Controls.Add(Me.PictureBox18)
        Me.GroupBox26.Controls.Add(Me.Label58)
        Me.GroupBox26.Controls.Add(Me.Label47)
        Me.GroupBox26.Controls.Add(Me.ComboBox9)
        Me.GroupBox26.Controls.Add(Me.Label46)
        Me.GroupBox26.Controls.Add(Me.Label45)
        Me.GroupBox26.Controls.Add(Me.Label44)
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox26.Location = New System.Drawing.Point(7, 20)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(555, 332)
        Me.GroupBox26.TabIndex = 0
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "       Mozilla Firefox Tweaks"
        Me.KryptonButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton3.Location = New System.Drawing.Point(195, 282)
        Me.KryptonButton3.Name = "KryptonButton3"
    End Sub

End Class
