' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package
' registry here serves. Each control is the matching Windows Forms control; Values carries
' the text and image that Krypton keeps apart from the control, and palettes are not drawn.
' Check boxes, radio buttons and labels size themselves to their text, as Krypton's do.

' The designer sets these by number; only the names it writes out are declared.
Public Enum PaletteMode
    [Global]
End Enum

Public Enum PaletteModeManager
    ProfessionalSystem
End Enum

Public Enum PaletteBackStyle
    PanelCustom1 = 9
End Enum

Public Enum HeaderStyle
    Primary = 0
End Enum

Public Enum LabelStyle
    NormalPanel = 2
End Enum

''' <summary>Text and image shown by a Krypton control, written through to the control.</summary>
Public Class ContentValues
    Private ReadOnly owner As Control
    Private extra As String = ""
    Private mainText As String = ""

    Public Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub

    ''' <summary>
    ''' This property is write-only here and is joined onto ExtraText in the single control text,
    ''' whereas Krypton's Values.Text can also be read and Krypton draws ExtraText as separate text.
    ''' </summary>
    Public WriteOnly Property Text() As String
        Set(ByVal value As String)
            mainText = value
            owner.Text = mainText & extra
        End Set
    End Property

    Public WriteOnly Property ExtraText() As String
        Set(ByVal value As String)
            extra = value
            owner.Text = mainText & extra
        End Set
    End Property

    Public WriteOnly Property Image() As Image
        Set(ByVal value As Image)
            If TypeOf owner Is ButtonBase Then
                DirectCast(owner, ButtonBase).Image = value
                DirectCast(owner, ButtonBase).ImageAlign = ContentAlignment.MiddleLeft
                DirectCast(owner, ButtonBase).TextImageRelation = TextImageRelation.ImageBeforeText
            Else
                DirectCast(owner, Label).Image = value
                DirectCast(owner, Label).ImageAlign = ContentAlignment.MiddleLeft
            End If
        End Set
    End Property
End Class

Public Class KryptonForm
    Inherits Form
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Property PaletteMode As PaletteMode
    Public Property PanelBackStyle As PaletteBackStyle

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonButton
    Inherits Button

    Public ReadOnly Property Values As ContentValues

    Public Sub New()
        Values = New ContentValues(Me)
    End Sub
End Class

''' <summary>A button that stays pressed while Checked.</summary>
Public Class KryptonCheckButton
    Inherits CheckBox

    Public ReadOnly Property Values As ContentValues
    Public Property PaletteMode As PaletteMode

    Public Sub New()
        Values = New ContentValues(Me)
        Appearance = Appearance.Button
        TextAlign = ContentAlignment.MiddleCenter
    End Sub
End Class

Public Class KryptonCheckBox
    Inherits CheckBox

    Public ReadOnly Property Values As ContentValues

    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
    End Sub
End Class

Public Class KryptonRadioButton
    Inherits RadioButton

    Public ReadOnly Property Values As ContentValues

    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
    End Sub
End Class

Public Class KryptonLabel
    Inherits Label

    Public ReadOnly Property Values As ContentValues
    Public Property LabelStyle As LabelStyle

    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
    End Sub
End Class

Public Class KryptonLinkLabel
    Inherits LinkLabel

    Public ReadOnly Property Values As ContentValues
    Public Property LabelStyle As LabelStyle

    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
    End Sub
End Class

Public Class HeaderValues
    Private ReadOnly header As Label

    Public Sub New(ByVal header As Label)
        Me.header = header
    End Sub

    Public WriteOnly Property Heading() As String
        Set(ByVal value As String)
            header.Text = value
        End Set
    End Property

    Public WriteOnly Property Image() As Image
        Set(ByVal value As Image)
            header.Image = value
        End Set
    End Property
End Class

''' <summary>A heading above a panel that holds the group's controls.</summary>
Public Class KryptonHeaderGroup
    Inherits Control
    Implements ISupportInitialize

    Private ReadOnly header As New Label With {.ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleCenter}
    Public ReadOnly Property Panel As New Panel
    Public ReadOnly Property ValuesPrimary As HeaderValues
    Public Property GroupBackStyle As PaletteBackStyle
    Public Property HeaderStylePrimary As HeaderStyle
    ''' <summary>
    ''' Only stored: this stub never shows a secondary header, whereas Krypton shows one below the
    ''' group unless this is False.
    ''' </summary>
    Public Property HeaderVisibleSecondary As Boolean

    Public Sub New()
        ValuesPrimary = New HeaderValues(header)
        Controls.Add(Panel)
        Controls.Add(header)
    End Sub

    Private headerShown As Boolean = True

    Public WriteOnly Property HeaderVisiblePrimary() As Boolean
        Set(ByVal value As Boolean)
            headerShown = value
            header.Visible = value
            Arrange()
        End Set
    End Property

    ' Placed by hand, as the designer code resumes this control's layout without performing it.
    Private Sub Arrange()
        ' The header is a fixed 28 pixels tall here, whereas Krypton sizes it to its content.
        Dim top As Integer = If(headerShown, 28, 0)
        header.SetBounds(0, 0, Width, 28)
        Panel.SetBounds(0, top, Width, Math.Max(0, Height - top))
    End Sub

    Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
        MyBase.OnSizeChanged(e)
        Arrange()
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonBorderEdge
    Inherits Control

    Public Sub New()
        BackColor = SystemColors.ControlDark
    End Sub
End Class

Public Class KryptonManager
    Inherits Component

    ''' <summary>
    ''' Only stored: unlike in Krypton, setting it restyles no control.
    ''' </summary>
    Public Property GlobalPaletteMode As PaletteModeManager

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub
End Class
