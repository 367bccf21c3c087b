' Stand-in for the ComponentFactory Krypton toolkit: only the types and members the program
' calls, each built on the Windows Forms control it looks like, so that it draws, takes clicks
' and raises its events under Mono.
Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteBackStyle
        ControlClient
        PanelClient
        HeaderSecondary
        HeaderCustom1
        GridDataCellCustom1
        GridBackgroundSheet
    End Enum

    Public Enum PaletteBorderStyle
        ControlClient
    End Enum

    Public Enum PaletteButtonSpecStyle
        Generic
        ArrowUp
    End Enum

    Public Enum LabelStyle
        NormalControl
        NormalPanel
        BoldControl
    End Enum

    ''' <summary>The text and images a control shows; the text is passed on to the control.</summary>
    Public Class ContentValues
        Private ReadOnly owner As Control

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property Text() As String
            Get
                Return owner.Text
            End Get
            Set(ByVal value As String)
                owner.Text = value
            End Set
        End Property

        ''' <summary>
        ''' Krypton shows ExtraText and Image beside the text, but in this stub they are only stored
        ''' and nothing displays them.
        ''' </summary>
        Public Property ExtraText() As String
        Public Property Image() As Image
        Public ReadOnly Property ImageStates() As New CheckedImages
    End Class

    Public Class CheckedImages
        Public Property ImageCheckedNormal() As Image
        Public Property ImageCheckedPressed() As Image
        Public Property ImageCheckedTracking() As Image
    End Class

    ''' <summary>A header's heading, description and image; the heading is shown on its label.</summary>
    Public Class HeaderValues
        Private ReadOnly header As Label

        Public Sub New(ByVal header As Label)
            Me.header = header
        End Sub

        Public Property Heading() As String
            Get
                Return header.Text
            End Get
            Set(ByVal value As String)
                header.Text = value
            End Set
        End Property

        Public Property Description() As String
        Public Property Image() As Image
    End Class

    Public Class KryptonForm
        Inherits Form
    End Class

    Public Class KryptonManager
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    ''' <summary>A palette component: the button styles' back images.</summary>
    Public Class KryptonPalette
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Krypton paints buttons of a palette style with that style's back image, but in this stub
        ''' the image is only stored and nothing draws it.
        ''' </summary>
        Public ReadOnly Property ButtonStyles() As New PaletteButtonStyles
    End Class

    Public Class PaletteButtonStyles
        Public ReadOnly Property ButtonSplitAlternate() As New PaletteButtonStyle
    End Class

    Public Class PaletteButtonStyle
        Public ReadOnly Property Back() As New PaletteBack
    End Class

    Public Class PaletteBack
        Public Property Image() As Image
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Property PanelBackStyle() As PaletteBackStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label

        Public Sub New()
            AutoSize = True
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values() As ContentValues
        ''' <summary>
        ''' Krypton redraws a label to suit its LabelStyle, for example in bold for BoldControl, but
        ''' in this stub the style is only stored and the label keeps its own font.
        ''' </summary>
        Public Property LabelStyle() As LabelStyle
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel

        Public Sub New()
            AutoSize = True
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values() As ContentValues
        Public Property LabelStyle() As LabelStyle

        ''' <summary>Raises LinkClicked, as a click on the link does.</summary>
        Public Sub PerformClick()
            OnLinkClicked(New LinkLabelLinkClickedEventArgs(If(Links.Count > 0, Links(0), Nothing)))
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox

        Public Sub New()
            AutoSize = True
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values() As ContentValues
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton

        Public Sub New()
            AutoSize = True
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values() As ContentValues
    End Class

    Public Class KryptonButton
        Inherits Button

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values() As ContentValues
    End Class

    ''' <summary>A button that stays pressed: each click turns Checked over, then raises Click.</summary>
    Public Class KryptonCheckButton
        Inherits CheckBox

        Public Sub New()
            Appearance = System.Windows.Forms.Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values() As ContentValues

        Public Sub PerformClick()
            OnClick(EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonSpecHeaderGroup
        Inherits Component

        Public Property Text() As String
        Public Property ExtraText() As String
        Public Property Image() As Image
        Public Property Type() As PaletteButtonSpecStyle
        Public Property UniqueName() As String
    End Class

    ''' <summary>A group with a heading bar over its Panel, where its controls go.</summary>
    Public Class KryptonHeaderGroup
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly primary As New Label With {.Dock = DockStyle.Top, .Height = 24, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold)}
        ''' <summary>
        ''' Krypton shows the secondary header by default, but in this stub it starts hidden.
        ''' Because it reads Control.Visible, HeaderVisibleSecondary also reads False while the
        ''' group itself is not shown.
        ''' </summary>
        Private ReadOnly secondary As New Label With {.Dock = DockStyle.Bottom, .Height = 20, .Visible = False}

        Public Sub New()
            Panel = New KryptonPanel With {.Dock = DockStyle.Fill}
            ValuesPrimary = New HeaderValues(primary)
            ValuesSecondary = New HeaderValues(secondary)
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Panel)
            Controls.Add(secondary)
            Controls.Add(primary)
        End Sub

        Public ReadOnly Property Panel() As KryptonPanel
        Public ReadOnly Property ValuesPrimary() As HeaderValues
        Public ReadOnly Property ValuesSecondary() As HeaderValues
        ''' <summary>
        ''' Krypton adds a button to the header for each ButtonSpec, but in this stub nothing reads
        ''' the list, so no buttons appear.
        ''' </summary>
        Public ReadOnly Property ButtonSpecs() As New List(Of ButtonSpecHeaderGroup)
        Public Property GroupBackStyle() As PaletteBackStyle
        Public Property GroupBorderStyle() As PaletteBorderStyle

        Public Property HeaderVisibleSecondary() As Boolean
            Get
                Return secondary.Visible
            End Get
            Set(ByVal value As Boolean)
                secondary.Visible = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
