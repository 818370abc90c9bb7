''' <summary>
''' Switches the progress bar to an animated marquee on load and forces an immediate repaint.
''' </summary>
Public NotInheritable Class BootOptimize
    Private Sub BootOptimize_Load() Handles MyBase.Load
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ProgressBar1.Value = 10
        Me.Refresh()
        Application.DoEvents()

    End Sub

End Class
