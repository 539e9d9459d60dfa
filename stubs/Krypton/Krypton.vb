' Stand-in for ComponentFactory.Krypton.Toolkit (not served by any registry here).
' Each Krypton control derives from the nearest Windows Forms control, so it draws and behaves
' as that control; Values.Text and Heading show as the control's text; palette and look-and-feel
' settings are plain properties that hold what is set. Only the members that the program calls.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace ComponentFactory.Krypton.Toolkit

#Region "Výčty"
    <Flags()> Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum
    Public Enum PaletteImageStyle
        Inherit
        TileFlipX
    End Enum
    Public Enum PaletteColorStyle
        Inherit
        Solid
        Dashed
    End Enum
    Public Enum PaletteRelativeAlign
        Inherit
        Near
        Center
        Far
    End Enum
    Public Enum PaletteTextTrim
        Inherit
        EllipsisWord
    End Enum
    Public Enum PaletteTrackBarSize
        Small
        Medium
        Large
    End Enum
    Public Enum PaletteBackStyle
        PanelClient
        PanelAlternate
    End Enum
    Public Enum PaletteModeManager
        Office2007Blue
        Custom
    End Enum
    Public Enum LabelStyle
        NormalControl
        BoldControl
        ItalicControl
    End Enum
    Public Enum ButtonStyle
        Standalone
    End Enum
#End Region

#Region "Paleta"
    Public Class PaletteBack
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
        Public Property ImageStyle As PaletteImageStyle
    End Class

    Public Class PaletteBorder
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property DrawBorders As PaletteDrawBorders
        Public Property Rounding As Integer
        Public Property Width As Integer
    End Class

    Public Class PaletteContentText
        Public Property Font As Font
        Public Property TextV As PaletteRelativeAlign
        Public Property Trim As PaletteTextTrim
    End Class

    Public Class PaletteContent
        Public ReadOnly Property ShortText As New PaletteContentText
    End Class

    Public Class PaletteTripleRedirect
        Public ReadOnly Property Back As New PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property Content As New PaletteContent
    End Class

    Public Class PaletteDoubleRedirect
        Public ReadOnly Property Back As New PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property Header As New PaletteTripleRedirect
    End Class

    ''' <summary>Stavy jednoho stylu palety.</summary>
    Public Class PaletteStyle(Of T As New)
        Public ReadOnly Property StateCommon As New T
        Public ReadOnly Property StateActive As New T
        Public ReadOnly Property StateNormal As New T
        Public ReadOnly Property StateTracking As New T
        Public ReadOnly Property StateCheckedNormal As New T
        Public ReadOnly Property StateCheckedTracking As New T
        Public ReadOnly Property OverrideDefault As New T
        Public ReadOnly Property OverrideFocus As New T
    End Class

    Public Class PaletteButtonStyles
        Public ReadOnly Property ButtonCommon As New PaletteStyle(Of PaletteTripleRedirect)
        Public ReadOnly Property ButtonCustom1 As New PaletteStyle(Of PaletteTripleRedirect)
    End Class

    Public Class PaletteFormStyles
        Public ReadOnly Property FormCommon As New PaletteStyle(Of PaletteDoubleRedirect)
        Public ReadOnly Property FormMain As New PaletteStyle(Of PaletteDoubleRedirect)
    End Class

    Public Class PaletteHeaderStyles
        Public ReadOnly Property HeaderCommon As New PaletteStyle(Of PaletteTripleRedirect)
        Public ReadOnly Property HeaderForm As New PaletteStyle(Of PaletteTripleRedirect)
    End Class

    Public Class PalettePanelStyles
        Public ReadOnly Property PanelCommon As New PaletteStyle(Of PaletteBack)
    End Class

    Public Class KryptonPalette
        Inherits Component
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property ButtonStyles As New PaletteButtonStyles
        Public ReadOnly Property Common As New PaletteStyle(Of PaletteTripleRedirect)
        Public ReadOnly Property FormStyles As New PaletteFormStyles
        Public ReadOnly Property HeaderStyles As New PaletteHeaderStyles
        Public ReadOnly Property PanelStyles As New PalettePanelStyles
    End Class

    Public Class GlobalStrings
        Public Property Yes As String = "Yes"
        Public Property No As String = "No"
    End Class

    Public Class KryptonManager
        Inherits Component
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property GlobalPalette As KryptonPalette
        Public Property GlobalPaletteMode As PaletteModeManager
        Public ReadOnly Property GlobalStrings As New GlobalStrings
    End Class
#End Region

#Region "Hodnoty"
    ''' <summary>Text a obrázek ovládacího prvku; Text je text prvku samotného.</summary>
    Public Class ContentValues
        Private ReadOnly owner As Control
        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub
        Public Property Text As String
            Get
                Return owner.Text
            End Get
            Set(value As String)
                owner.Text = value
            End Set
        End Property
        Public Property Image As Image
            Get
                If TypeOf owner Is Label Then Return DirectCast(owner, Label).Image
                If TypeOf owner Is ButtonBase Then Return DirectCast(owner, ButtonBase).Image
                Return Nothing
            End Get
            Set(value As Image)
                If TypeOf owner Is Label Then DirectCast(owner, Label).Image = value : DirectCast(owner, Label).ImageAlign = ContentAlignment.MiddleLeft
                If TypeOf owner Is ButtonBase Then DirectCast(owner, ButtonBase).Image = value
            End Set
        End Property
    End Class

    Public Class HeaderValues
        Private ReadOnly owner As KryptonHeader
        Public Sub New(owner As KryptonHeader)
            Me.owner = owner
        End Sub
        Public Property Heading As String
            Get
                Return owner.Text
            End Get
            Set(value As String)
                owner.Text = value
            End Set
        End Property
        ''' <summary>
        ''' Image and Description are only stored and never drawn in this stub, unlike Krypton,
        ''' whose header shows the image and the description text beside the heading.
        ''' </summary>
        Public Property Image As Image
        Public Property Description As String = ""
    End Class
#End Region

#Region "Ovládací prvky"
    Public Class KryptonForm
        Inherits Form
        Public ReadOnly Property StateCommon As New PaletteDoubleRedirect
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property StateCommon As New PaletteBack
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Skupina s rámečkem; obsah leží v Panel, jehož kreslení vyvolá i Paint skupiny.</summary>
    Public Class KryptonGroup
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}
        Public ReadOnly Property StateCommon As New PaletteDoubleRedirect
        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Panel)
            AddHandler Panel.Paint, Sub(s, e) OnPaint(e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If StateCommon.Back.Color1 <> Color.Empty Then Panel.BackColor = StateCommon.Back.Color1
        End Sub
    End Class

    Public Class KryptonHeader
        Inherits Label
        Public ReadOnly Property Values As HeaderValues
        Public ReadOnly Property StateCommon As New PaletteTripleRedirect
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection
        Public Sub New()
            Values = New HeaderValues(Me)
            ButtonSpecs = New ButtonSpecCollection(Me)
            Font = New Font(Font, FontStyle.Bold)
            TextAlign = ContentAlignment.MiddleLeft
            ' The heading always gets this fixed bold font and background here, unlike Krypton,
            ' where the header's look comes from its palette style.
            BackColor = Color.FromArgb(188, 207, 231)
        End Sub
    End Class

    Public Class ButtonSpec
        Inherits Component
        Friend Tlačítko As New Button With {.Dock = DockStyle.Right, .AutoSize = True, .FlatStyle = FlatStyle.Flat}
        Public Event Click As EventHandler
        Public Sub New()
            AddHandler Tlačítko.Click, Sub(s, e) PerformClick()
        End Sub
        Public Property Text As String
            Get
                Return Tlačítko.Text
            End Get
            Set(value As String)
                Tlačítko.Text = value
            End Set
        End Property
        Public Property Image As Image
            Get
                Return Tlačítko.Image
            End Get
            Set(value As Image)
                Tlačítko.Image = value
                Tlačítko.TextImageRelation = TextImageRelation.ImageBeforeText
            End Set
        End Property
        Public Property UniqueName As String
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonSpecAny
        Inherits ButtonSpec
    End Class

    Public Class ButtonSpecCollection
        Inherits Collection(Of ButtonSpec)
        Private ReadOnly owner As Control
        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub
        ''' <summary>
        ''' Removing a spec leaves its button on the owner, since only InsertItem is overridden,
        ''' unlike Krypton, where a removed button spec is no longer shown.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As ButtonSpec)
            MyBase.InsertItem(index, item)
            owner.Controls.Add(item.Tlačítko)
        End Sub
        Public Sub AddRange(specs As ButtonSpec())
            For Each spec In specs
                Add(spec)
            Next
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label
        Public ReadOnly Property Values As ContentValues
        ''' <summary>
        ''' LabelStyle is only stored and leaves the font as it is, unlike Krypton, where
        ''' BoldControl or ItalicControl changes how the text is drawn.
        ''' </summary>
        Public Property LabelStyle As LabelStyle
        Public ReadOnly Property StateNormal As New PaletteContent
        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonWrapLabel
        Inherits Label
        Public Property LabelStyle As LabelStyle
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel
        Public ReadOnly Property Values As ContentValues
        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button
        Public ReadOnly Property Values As ContentValues
        Public Property ButtonStyle As ButtonStyle
        Public ReadOnly Property StateCommon As New PaletteTripleRedirect
        Public Sub New()
            Values = New ContentValues(Me)
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
    End Class

    ''' <summary>Tlačítko s výběrem barvy: klepnutí nabídne barvu, volba vyvolá SelectedColorChanged.</summary>
    Public Class KryptonColorButton
        Inherits Button
        Public ReadOnly Property Values As ContentValues
        Private barva As Color = Color.Red
        Public Event SelectedColorChanged As EventHandler
        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
        Public Property SelectedColor As Color
            Get
                Return barva
            End Get
            Set(value As Color)
                barva = value
                RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>
        ''' A click opens the standard Windows color dialog, unlike Krypton, whose color button
        ''' drops down a menu of theme and standard colors.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using dlg As New ColorDialog With {.Color = barva}
                If dlg.ShowDialog(Me) = DialogResult.OK Then SelectedColor = dlg.Color
            End Using
        End Sub
    End Class

    Public Class KryptonCheckButton
        Inherits CheckBox
        Public ReadOnly Property Values As ContentValues
        Public Sub New()
            Values = New ContentValues(Me)
            Appearance = Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
        End Sub
    End Class

    ''' <summary>Skupina tlačítek, z nichž je zaškrtnuté vždy nejvýš jedno.</summary>
    Public Class KryptonCheckSet
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property CheckButtons As New List(Of KryptonCheckButton)
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property CheckedButton As KryptonCheckButton
            Get
                Return CheckButtons.FirstOrDefault(Function(b) b.Checked)
            End Get
            Set(value As KryptonCheckButton)
                For Each b In CheckButtons
                    b.Checked = b Is value
                Next
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each b In CheckButtons
                AddHandler b.Click, Sub(s, e) CheckedButton = DirectCast(s, KryptonCheckButton)
            Next
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle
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

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    Public Class KryptonTreeView
        Inherits TreeView
    End Class

    Public Class KryptonTrackBar
        Inherits TrackBar
        Public Property BackStyle As PaletteBackStyle
        Public Property DrawBackground As Boolean
        ''' <summary>
        ''' BackStyle, DrawBackground and TrackBarSize are only stored, so the bar keeps the Windows
        ''' Forms look and size, unlike Krypton, where they set its background and track size.
        ''' </summary>
        Public Property TrackBarSize As PaletteTrackBarSize
    End Class

    Public Class KryptonNumericUpDown
        Inherits NumericUpDown
    End Class

    Public Class KryptonDomainUpDown
        Inherits DomainUpDown
    End Class

    Public Class KryptonBorderEdge
        Inherits Panel
        Public Sub New()
            BackColor = Color.Silver
        End Sub
    End Class
#End Region

End Namespace
