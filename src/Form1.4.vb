Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Visual Basic names ignore case, so this field and any member spelled KryptonCheckBox125 are
    ''' the same identifier. Renaming any field here also breaks the Handles clauses that WithEvents
    ''' allows and the assignments the designer writes for it.
    ''' </summary>
    Friend WithEvents kryptoncheckbox125 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label45 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' This is a standard Windows Forms ComboBox rather than a Krypton control, so the Krypton
    ''' palette does not restyle it.
    ''' </summary>
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label47 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonHeaderGroup1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    ''' <summary>
    ''' KryptonManager sets the global palette that Krypton controls draw with. It is Private, so
    ''' only this form's own code can change that palette through this field.
    ''' </summary>
    Private WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Private WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonPanel4 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLinkLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    ''' <summary>
    ''' These plain Panel fields are declared WithEvents, so their events can be handled with
    ''' Handles clauses in this class.
    ''' </summary>
    Friend WithEvents PerfPanel As System.Windows.Forms.Panel
    Friend WithEvents SysPanel As System.Windows.Forms.Panel
    Friend WithEvents KryptonCheckButton1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton2 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton3 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents ServicesPanel As System.Windows.Forms.Panel
    Friend WithEvents KryptonCheckButton4 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton6 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents VisPanel As System.Windows.Forms.Panel
    Friend WithEvents KryptonCheckButton5 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton7 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents IntBoost As System.Windows.Forms.Panel
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents IntExp As System.Windows.Forms.Panel
    Friend WithEvents MozFirefox As System.Windows.Forms.Panel
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents WMP As System.Windows.Forms.Panel
    Friend WithEvents OneClickT As System.Windows.Forms.Panel
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton7 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton8 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLinkLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, not the UI thread. Its handler must not touch the
    ''' controls declared here directly. Send UI updates through ReportProgress or
    ''' RunWorkerCompleted, which are raised on the thread that started the worker.
    ''' </summary>
    Private WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Unlike most fields here, this label is Private, so other classes in the assembly cannot
    ''' reach it.
    ''' </summary>
    Private WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PerfBut2 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents PerfBut1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonButton9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonButton10 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonCheckBox126 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox127 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox128 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
#End Region
End Class
