''' <summary>
''' Builds a borderless 360 by 120 window that opens centred on screen, stays out of the taskbar and
''' shows only the program title in bold Segoe UI.
''' </summary>
Public NotInheritable Class SplashScreen1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    Public Sub New()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        ' Filling the client area lets the MiddleCenter alignment place the title in the middle of
        ' the window.
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.KryptonLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KryptonLabel1.Values.Text = "Gartalin XP Tweak"
        Me.ClientSize = New System.Drawing.Size(360, 120)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gartalin XP Tweak"
    End Sub

End Class
