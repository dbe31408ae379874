' Stand-in for the DevComponents DotNetBar items the program uses: ButtonItem (a menu or toolbar
' button, and the root of a context menu through Popup), LabelItem, SideBarPanelItem (a group of
' a SideBar), ItemContainer (a titled group of Metro tiles), StepItem (one step of ProgressSteps),
' the ElementStyle they carry, and the enums the designers set.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Class ButtonItem
        Inherits BaseItem

        Private _checked As Boolean
        Private _image As Image
        Private _menu As ContextMenuStrip

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal text As String)
            Me.Name = name
            Me.Text = text
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                _checked = value
                OnItemChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                OnItemChanged()
            End Set
        End Property

        ' A separator goes before this item in a menu or toolbar.
        Public Property BeginGroup As Boolean

        Public Property ImageFixedSize As Size
            Get
                Return _imageFixedSize
            End Get
            Set(ByVal value As Size)
                _imageFixedSize = value
                OnItemChanged()
            End Set
        End Property
        Private _imageFixedSize As Size

        Public Property ImagePosition As eImagePosition
            Get
                Return _imagePosition
            End Get
            Set(ByVal value As eImagePosition)
                _imagePosition = value
                OnItemChanged()
            End Set
        End Property
        Private _imagePosition As eImagePosition

        Public Property Tooltip As String
            Get
                Return _tooltip
            End Get
            Set(ByVal value As String)
                _tooltip = value
                OnItemChanged()
            End Set
        End Property
        Private _tooltip As String = ""

        Public Property ImageIndex As Integer = -1

        Public Property ButtonStyle As eButtonStyle

        Public Property PopupSide As ePopupSide

        ' Shows the SubItems as a context menu at the given screen point.
        Public Sub Popup(ByVal p As Point)
            If _menu Is Nothing Then _menu = New ContextMenuStrip()
            FillMenu(_menu.Items, SubItems)
            _menu.Show(p)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _menu IsNot Nothing Then _menu.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    ' One group of a SideBar: its Text is the group header and its SubItems are the buttons.
    Public Class SideBarPanelItem
        Inherits BaseItem
    End Class

    ' A titled group of items, as a MetroTilePanel shows it.
    Public Class ItemContainer
        Inherits BaseItem

        Public Property TitleText As String = ""

        Public Property FixedSize As Size

        Public Property MultiLine As Boolean

        Public ReadOnly Property BackgroundStyle As New ElementStyle()

        Public ReadOnly Property TitleStyle As New ElementStyle()

        Public ReadOnly Property TitleMouseOverStyle As New ElementStyle()
    End Class

    ' One step of a ProgressSteps control. Value is the percentage of the step done (0 to 100).
    Public Class StepItem
        Inherits BaseItem

        Private _value As Integer

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(ByVal v As Integer)
                _value = v
                OnItemChanged()
            End Set
        End Property
    End Class

    ' The look settings the designers give an item or panel. They are stored only.
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BorderBottomWidth As Integer
        Public Property MaximumHeight As Integer
        Public Property Font As Font
    End Class

    Public Enum eButtonStyle
        ImageAndText = 1
    End Enum

    Public Enum eImagePosition
        Top = 1
    End Enum

    Public Enum ePopupSide
        Left = 1
    End Enum

    Public Enum eCornerType
        Square = 1
    End Enum

    Public Enum eDotNetBarStyle
        VS2005 = 1
    End Enum

    Public Enum eSymbolSet
        Awesome = 1
    End Enum

    Public Enum eDesktopAlertColor
        [Default] = 0
    End Enum

    ' Where a desktop alert shows on the screen.
    Public Enum eAlertPosition
        TopLeft = 0
        TopRight = 1
        BottomRight = 2
        BottomLeft = 3
    End Enum

End Namespace
