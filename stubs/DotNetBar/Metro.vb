' Stand-in for DevComponents DotNetBar's Metro tiles (DevComponents.DotNetBar.Metro):
' MetroTilePanel (a Panel that lays out its Items: each ItemContainer as a title line followed by
' its tiles in a row, wrapping), MetroTileItem (a tile item; the panel gives it a real control
' that raises the item's Click and MouseEnter, shows its Cursor, and shows its Text and Image,
' turning to the text of its other frames every AutoRotateFramesInterval ms) and MetroTileFrame.
' A tile's Frames start with frame 0, the tile itself; the designers add the frames after it.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Metro

    ''' <summary>
    ''' This stub gives each tile and each group title its own child control on a plain Panel and
    ''' places them itself, whereas DotNetBar's MetroTilePanel paints its items without a control
    ''' for each.
    ''' </summary>
    Public Class MetroTilePanel
        Inherits Panel

        Private ReadOnly _items As New SubItemCollection(Nothing)
        Private ReadOnly _shown As New List(Of Control)

        Public Sub New()
            AddHandler _items.Changed, AddressOf ItemsChanged
        End Sub

        Public ReadOnly Property Items As SubItemCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property MultiLine As Boolean
        Public Property ReserveLeftSpace As Boolean
        Public Property Style As eDotNetBarStyle

        Private Sub ItemsChanged(ByVal item As BaseItem, ByVal structural As Boolean)
            Dim tile As MetroTileItem = TryCast(item, MetroTileItem)
            If Not structural AndAlso tile IsNot Nothing Then
                For Each c As Control In _shown
                    Dim tc As TileControl = TryCast(c, TileControl)
                    If tc IsNot Nothing AndAlso tc.Item Is tile Then tc.ApplyItem()
                Next
                LayoutTiles()
                Return
            End If
            For Each c As Control In _shown
                Controls.Remove(c)
                c.Dispose()
            Next
            _shown.Clear()
            For Each it As BaseItem In _items
                AddShown(it)
            Next
            LayoutTiles()
        End Sub

        Private Sub AddShown(ByVal it As BaseItem)
            Dim group As ItemContainer = TryCast(it, ItemContainer)
            If group IsNot Nothing Then
                Dim title As New Label()
                title.AutoSize = False
                title.Text = group.TitleText
                title.Font = If(group.TitleStyle.Font, New Font(Font, FontStyle.Bold))
                title.Height = title.Font.Height + 6
                _shown.Add(title)
                Controls.Add(title)
                For Each child As BaseItem In group.SubItems
                    AddShown(child)
                Next
            ElseIf TypeOf it Is MetroTileItem Then
                Dim tc As New TileControl(DirectCast(it, MetroTileItem))
                _shown.Add(tc)
                Controls.Add(tc)
            End If
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            LayoutTiles()
        End Sub

        Private Sub LayoutTiles()
            Const Gap As Integer = 4
            Dim x As Integer = Padding.Left + Gap
            Dim y As Integer = Padding.Top
            Dim lineH As Integer = 0
            For Each c As Control In _shown
                If TypeOf c Is Label Then
                    If x > Padding.Left + Gap Then y += lineH + Gap
                    c.SetBounds(Padding.Left + Gap, y, Math.Max(1, ClientSize.Width - Padding.Horizontal - 2 * Gap), c.Height)
                    y += c.Height
                    x = Padding.Left + Gap
                    lineH = 0
                    Continue For
                End If
                If Not c.Visible Then Continue For
                Dim sz As Size = DirectCast(c, TileControl).Item.TileSize
                If sz.IsEmpty Then sz = New Size(160, 70)
                If x > Padding.Left + Gap AndAlso x + sz.Width > ClientSize.Width - Padding.Right Then
                    x = Padding.Left + Gap
                    y += lineH + Gap
                    lineH = 0
                End If
                c.SetBounds(x, y, sz.Width, sz.Height)
                x += sz.Width + Gap
                lineH = Math.Max(lineH, sz.Height)
            Next
        End Sub
    End Class

    Public Class MetroTileItem
        Inherits BaseItem

        Private _image As Image
        Private _cursor As Cursor = Cursors.Default
        Private ReadOnly _frames As New MetroTileFrameCollection()

        Public Event MouseEnter As EventHandler

        Public Sub New()
            _frames.Add(New MetroTileFrame())
        End Sub

        ' Frame 0 is the tile itself; the rest show their Text in turn.
        Public ReadOnly Property Frames As MetroTileFrameCollection
            Get
                Return _frames
            End Get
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

        Public Property Cursor As Cursor
            Get
                Return _cursor
            End Get
            Set(ByVal value As Cursor)
                _cursor = value
                OnItemChanged()
            End Set
        End Property

        Public Property AutoRotateFramesInterval As Integer
            Get
                Return _rotate
            End Get
            Set(ByVal value As Integer)
                _rotate = value
                OnItemChanged()
            End Set
        End Property
        Private _rotate As Integer

        Public Property TileSize As Size
            Get
                Return _tileSize
            End Get
            Set(ByVal value As Size)
                _tileSize = value
                OnItemChanged()
            End Set
        End Property
        Private _tileSize As Size

        Public Property ImageIndent As Point
        Public Property ImageTextAlignment As ContentAlignment
        Public Property SymbolColor As Color
        Public Property TileColor As eMetroTileColor
        Public ReadOnly Property TileStyle As New ElementStyle()

        Friend Sub PerformMouseEnter()
            RaiseEvent MouseEnter(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class MetroTileFrameCollection
        Inherits Collection(Of MetroTileFrame)
    End Class

    Public Class MetroTileFrame
        Public Property Text As String = ""
        Public Property ImageIndent As Point
        Public Property ImageTextAlignment As ContentAlignment
        Public Property TileColor As eMetroTileColor
        Public ReadOnly Property TileStyle As New ElementStyle()
    End Class

    Public Enum eMetroTileColor
        [Default] = 0
    End Enum

    ' The control a MetroTilePanel shows for one tile.
    Friend Class TileControl
        Inherits Control

        Private ReadOnly _item As MetroTileItem
        Private ReadOnly _timer As New Timer()
        Private _frame As Integer

        Friend Sub New(ByVal item As MetroTileItem)
            _item = item
            DoubleBuffered = True
            BackColor = Color.FromArgb(43, 87, 151)
            ForeColor = Color.White
            AddHandler _timer.Tick, AddressOf NextFrame
            ApplyItem()
        End Sub

        Friend ReadOnly Property Item As MetroTileItem
            Get
                Return _item
            End Get
        End Property

        Friend Sub ApplyItem()
            Visible = _item.Visible
            Enabled = _item.Enabled
            Cursor = _item.Cursor
            If _item.AutoRotateFramesInterval > 0 Then _timer.Interval = _item.AutoRotateFramesInterval
            _timer.Enabled = _item.AutoRotateFramesInterval > 0
            Invalidate()
        End Sub

        Private Sub NextFrame(ByVal sender As Object, ByVal e As EventArgs)
            _frame = If(_item.Frames.Count > 0, (_frame + 1) Mod _item.Frames.Count, 0)
            Invalidate()
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            _item.PerformClick()
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            MyBase.OnMouseEnter(e)
            _item.PerformMouseEnter()
        End Sub

        ''' <summary>
        ''' Only the item's Text, Image and ImageIndent.X and the frames' Text are painted here, on
        ''' one fixed blue for every tile, so TileColor, TileStyle, SymbolColor and
        ''' ImageTextAlignment change nothing in this stub, unlike DotNetBar, where TileColor sets
        ''' the tile's colour.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim textRect As New Rectangle(6, 4, Width - 10, Height - 8)
            Dim text As String
            If _frame = 0 OrElse _frame >= _item.Frames.Count Then
                text = _item.Text
                If _item.Image IsNot Nothing Then
                    Dim side As Integer = Math.Min(Height - 12, 48)
                    Dim imgRect As New Rectangle(6 + _item.ImageIndent.X, (Height - side) \ 2, side, side)
                    g.DrawImage(_item.Image, imgRect)
                    textRect = New Rectangle(imgRect.Right + 6, 4, Math.Max(1, Width - imgRect.Right - 10), Height - 8)
                End If
            Else
                text = _item.Frames(_frame).Text
            End If
            Using fmt As New StringFormat() With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                Using b As New SolidBrush(ForeColor)
                    g.DrawString(text, Font, b, textRect, fmt)
                End Using
            End Using
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
