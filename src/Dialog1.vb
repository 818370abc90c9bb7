''' <summary>
''' Shows the slider's speed live and, on the button, writes a matching window value into Form1's
''' TextBox9, then closes.
''' </summary>
Public Class Dialog1

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        KryptonLabel1.Text = "Speed: " & TrackBar1.Value & " Kbps"

    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click

        ' Cases are tested top-down, so a speed between two listed steps, such as 500, takes the
        ' window of the lower step.
        Select Case TrackBar1.Value

            ' Only exactly 56 gets 16616; any other value below 384, such as 300, falls through to
            ' the next case and gets 17520.
            Case 56
                Form1.TextBox9.Text = "16616"
            Case Is < 384
                Form1.TextBox9.Text = "17520"

            Case Is < 512
                Form1.TextBox9.Text = "24820"
            Case Is < 640
                Form1.TextBox9.Text = "32120"

            Case Is < 768
                Form1.TextBox9.Text = "40880"
            Case Is < 1024
                Form1.TextBox9.Text = "48180"
            Case Is < 1280
                Form1.TextBox9.Text = "64240"
            ' Exactly 1280 and any value from 1281 to 2499 both get 128480.
            Case 1280
                Form1.TextBox9.Text = "128480"
            Case Is < 2500
                Form1.TextBox9.Text = "128480"

            Case Is <= 6000
                Form1.TextBox9.Text = "256960"
            Case Is <= 12000
                Form1.TextBox9.Text = "513920"
            Case Is <= 30000
                Form1.TextBox9.Text = "1027840"

        End Select

        ' A value above 30000 matches no case, so TextBox9 keeps its old text, yet the dialog
        ' still closes.
        Me.Close()

    End Sub
End Class
