Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents KryptonCheckBox129 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox130 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox132 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox133 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox134 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox135 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonButton11 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents b1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b9 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b0 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b8 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b7 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b6 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b5 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b4 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b3 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b2 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonButton12 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents KryptonButton13 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a8 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a7 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a1 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
