Imports System.Resources
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Media
Imports System.Threading.Thread
Imports ComponentFactory.Krypton.Toolkit
Imports System.Management


Partial Public Class Form1
    Inherits KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonCheckButton4.Values.Image = CType(resources.GetObject("KryptonCheckButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton4.Values.Text = " Internet Tweaks"
        Me.KryptonCheckButton6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton6.Location = New System.Drawing.Point(97, 21)
        Me.KryptonCheckButton6.Name = "KryptonCheckButton6"
        Me.KryptonCheckButton6.Size = New System.Drawing.Size(180, 30)
        Me.KryptonCheckButton6.TabIndex = 97
        Me.KryptonCheckButton6.Values.Image = CType(resources.GetObject("KryptonCheckButton6.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton6.Values.Text = " System Tweaks"
        Me.SysPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SysPanel.BackColor = System.Drawing.Color.Transparent
        Me.SysPanel.Controls.Add(Me.KryptonCheckButton3)
        Me.SysPanel.Controls.Add(Me.KryptonCheckButton1)
        Me.SysPanel.Controls.Add(Me.KryptonCheckButton2)
        Me.SysPanel.Controls.Add(Me.GroupBox6)
        Me.SysPanel.Controls.Add(Me.GroupBox16)
        Me.SysPanel.Controls.Add(Me.GroupBox36)
        Me.SysPanel.Controls.Add(Me.GroupBox13)
        Me.SysPanel.Controls.Add(Me.GroupBox14)
        Me.SysPanel.Controls.Add(Me.GroupBox21)
        Me.SysPanel.Location = New System.Drawing.Point(217, 65)
        Me.SysPanel.Name = "SysPanel"
        Me.SysPanel.Size = New System.Drawing.Size(573, 490)
        Me.SysPanel.TabIndex = 97
        Me.KryptonCheckButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton3.Location = New System.Drawing.Point(202, 11)
        Me.KryptonCheckButton3.Name = "KryptonCheckButton3"
        Me.KryptonCheckButton3.Size = New System.Drawing.Size(170, 30)
        Me.KryptonCheckButton3.TabIndex = 99
        Me.KryptonCheckButton3.Values.Image = CType(resources.GetObject("KryptonCheckButton3.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton3.Values.Text = "Windows Tweaks II"
        Me.KryptonCheckButton1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(380, 11)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(171, 30)
        Me.KryptonCheckButton1.TabIndex = 98
        Me.KryptonCheckButton1.Values.Image = CType(resources.GetObject("KryptonCheckButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.Text = "StartUp - Shutdown"
        Me.KryptonCheckButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton2.Location = New System.Drawing.Point(23, 11)
        Me.KryptonCheckButton2.Name = "KryptonCheckButton2"
        Me.KryptonCheckButton2.Size = New System.Drawing.Size(170, 30)
        Me.KryptonCheckButton2.TabIndex = 97
        Me.KryptonCheckButton2.Values.Image = CType(resources.GetObject("KryptonCheckButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton2.Values.Text = "Windows Tweaks I"
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel10)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel11)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel12)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel13)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel14)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel15)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel16)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel17)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel18)
        Me.KryptonPanel4.Location = New System.Drawing.Point(-1, -2)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom1
        Me.KryptonPanel4.Size = New System.Drawing.Size(185, 259)
        Me.KryptonPanel4.TabIndex = 9
        Me.KryptonLinkLabel10.Location = New System.Drawing.Point(14, 228)
        Me.KryptonLinkLabel10.Name = "KryptonLinkLabel10"
        Me.KryptonLinkLabel10.Size = New System.Drawing.Size(122, 20)
        Me.KryptonLinkLabel10.TabIndex = 8
        Me.KryptonLinkLabel10.Values.Image = CType(resources.GetObject("KryptonLinkLabel10.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel10.Values.Text = "One Click Tweaks"
        Me.KryptonLinkLabel11.Location = New System.Drawing.Point(14, 201)
        Me.KryptonLinkLabel11.Name = "KryptonLinkLabel11"
        Me.KryptonLinkLabel11.Size = New System.Drawing.Size(152, 20)
        Me.KryptonLinkLabel11.TabIndex = 7
        Me.KryptonLinkLabel11.Values.Image = CType(resources.GetObject("KryptonLinkLabel11.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel11.Values.Text = "Windows Media Player"
        Me.KryptonLinkLabel12.Location = New System.Drawing.Point(14, 174)
        Me.KryptonLinkLabel12.Name = "KryptonLinkLabel12"
        Me.KryptonLinkLabel12.Size = New System.Drawing.Size(107, 20)
        Me.KryptonLinkLabel12.TabIndex = 6
        Me.KryptonLinkLabel12.Values.Image = CType(resources.GetObject("KryptonLinkLabel12.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel12.Values.Text = "Mozilla Firefox"
        Me.KryptonLinkLabel13.Location = New System.Drawing.Point(13, 147)
        Me.KryptonLinkLabel13.Name = "KryptonLinkLabel13"
        Me.KryptonLinkLabel13.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLinkLabel13.TabIndex = 5
        Me.KryptonLinkLabel13.Values.Image = CType(resources.GetObject("KryptonLinkLabel13.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel13.Values.Text = "Internet Explorer"
        Me.KryptonLinkLabel14.Location = New System.Drawing.Point(14, 120)
        Me.KryptonLinkLabel14.Name = "KryptonLinkLabel14"
        Me.KryptonLinkLabel14.Size = New System.Drawing.Size(116, 20)
        Me.KryptonLinkLabel14.TabIndex = 4
        Me.KryptonLinkLabel14.Values.Image = CType(resources.GetObject("KryptonLinkLabel14.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel14.Values.Text = "Internet Booster"
        Me.KryptonLinkLabel15.Location = New System.Drawing.Point(14, 93)
        Me.KryptonLinkLabel15.Name = "KryptonLinkLabel15"
        Me.KryptonLinkLabel15.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLinkLabel15.TabIndex = 3
        Me.KryptonLinkLabel15.Values.Image = CType(resources.GetObject("KryptonLinkLabel15.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel15.Values.Text = "Visual Tweaks"
        Me.KryptonLinkLabel16.Location = New System.Drawing.Point(14, 66)
        Me.KryptonLinkLabel16.Name = "KryptonLinkLabel16"
        Me.KryptonLinkLabel16.Size = New System.Drawing.Size(114, 20)
        Me.KryptonLinkLabel16.TabIndex = 2
        Me.KryptonLinkLabel16.Values.Image = CType(resources.GetObject("KryptonLinkLabel16.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel16.Values.Text = "Services Tweaks"
        Me.KryptonLinkLabel17.Location = New System.Drawing.Point(14, 39)
        Me.KryptonLinkLabel17.Name = "KryptonLinkLabel17"
        Me.KryptonLinkLabel17.Size = New System.Drawing.Size(114, 20)
        Me.KryptonLinkLabel17.TabIndex = 1
        Me.KryptonLinkLabel17.Values.Image = CType(resources.GetObject("KryptonLinkLabel17.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel17.Values.Text = "System Tweaks"
        Me.KryptonLinkLabel18.Location = New System.Drawing.Point(14, 12)
        Me.KryptonLinkLabel18.Name = "KryptonLinkLabel18"
        Me.KryptonLinkLabel18.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLinkLabel18.TabIndex = 0
        Me.KryptonLinkLabel18.Values.Image = CType(resources.GetObject("KryptonLinkLabel18.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel18.Values.Text = "Performance Tweaks"
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(791, 587)
        Me.Controls.Add(Me.KryptonPanel3)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(807, 625)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gartalin XP Tweak"
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.PerfPanel.ResumeLayout(False)
        Me.OneClickT.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WMP.ResumeLayout(False)
        Me.MozFirefox.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.IntExp.ResumeLayout(False)
        Me.IntBoost.ResumeLayout(False)
        Me.IntBoost.PerformLayout()
        Me.VisPanel.ResumeLayout(False)
        Me.ServicesPanel.ResumeLayout(False)
        Me.SysPanel.ResumeLayout(False)
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
