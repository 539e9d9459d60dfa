' Stand-in for DevExpress (XtraTab, XtraEditors, XtraEditors.Controls, Utils; not served by any
' registry here). Each control derives from the nearest Windows Forms control; look-and-feel
' settings are plain properties that hold what is set. Only the members that the program calls.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.Utils.Drawing
    Public Enum ImageLayoutMode
        [Default]
        MiddleCenter
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    ''' <summary>Ukazuje první z vložených obrázků uprostřed.</summary>
    Public Class ImageSlider
        Inherits PictureBox
        Public ReadOnly Property Images As New ObservableCollection(Of Image)
        Public Property LayoutMode As DevExpress.Utils.Drawing.ImageLayoutMode
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property ScrollButtonFadeAnimationTime As Integer
        Public Sub New()
            SizeMode = PictureBoxSizeMode.CenterImage
            ' Only the first non-null image is ever shown and there are no scroll buttons, unlike
            ' the DevExpress ImageSlider, where the user can move between all of its images.
            AddHandler Images.CollectionChanged, Sub(s, e) Image = Images.FirstOrDefault(Function(i) i IsNot Nothing)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class ProgressBarProperties
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar
        Public ReadOnly Property Properties As New ProgressBarProperties
        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(value As Integer)
                Me.Value = Math.Max(Minimum, Math.Min(Maximum, value))
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class PageAppearanceOptions
        Public Property UseBackColor As Boolean
    End Class

    Public Class PageAppearance
        Public Property BackColor As Color
        Public ReadOnly Property Options As New PageAppearanceOptions
    End Class

    Public Class PageAppearanceCollection
        Public ReadOnly Property PageClient As New PageAppearance
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public ReadOnly Property Appearance As New PageAppearanceCollection
        ''' <summary>Zakázanou stránku nelze vybrat a její obsah nereaguje.</summary>
        Public Property PageEnabled As Boolean
            Get
                Return Enabled
            End Get
            Set(value As Boolean)
                Enabled = value
            End Set
        End Property
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property PaintStyleName As String
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            If e.TabPage IsNot Nothing AndAlso Not e.TabPage.Enabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
