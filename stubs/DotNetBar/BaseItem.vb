' Stand-in for DevComponents DotNetBar's BaseItem and its SubItems collection.
' An item is a component, not a control: Name, Text, Tag, Visible, Enabled, Parent, SubItems and
' Click. The control that holds it (Bar, SideBar, ProgressSteps, MetroTilePanel, or the menu that
' ButtonItem.Popup opens) makes a real WinForms element for it and raises Click from that element.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Class BaseItem
        Inherits Component

        Private _text As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Private ReadOnly _subItems As SubItemCollection

        Public Event Click As EventHandler

        ' Tells the control that shows this item that the item (or one below it) changed.
        ' structural means items were added or removed, so the element list has to be rebuilt.
        Friend Event ItemChanged(ByVal item As BaseItem, ByVal structural As Boolean)

        Public Sub New()
            _subItems = New SubItemCollection(Me)
            AddHandler _subItems.Changed, AddressOf SubItemsChanged
        End Sub

        Public Property Name As String = ""

        Public Property Tag As Object

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                OnItemChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                OnItemChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                OnItemChanged()
            End Set
        End Property

        ' The item whose SubItems hold this one.
        Public Property Parent As BaseItem
            Get
                Return _parent
            End Get
            Friend Set(ByVal value As BaseItem)
                _parent = value
            End Set
        End Property
        Private _parent As BaseItem

        Public ReadOnly Property SubItems As SubItemCollection
            Get
                Return _subItems
            End Get
        End Property

        Friend Sub PerformClick()
            If _enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Protected Sub OnItemChanged()
            RaiseEvent ItemChanged(Me, False)
        End Sub

        Private Sub SubItemsChanged(ByVal item As BaseItem, ByVal structural As Boolean)
            RaiseEvent ItemChanged(item, structural)
        End Sub
    End Class

    ' The items below an item or a control. Each item added gets the owner as Parent, and its
    ' changes are passed on through Changed.
    Public Class SubItemCollection
        Inherits Collection(Of BaseItem)

        Private ReadOnly _owner As BaseItem

        Friend Event Changed(ByVal item As BaseItem, ByVal structural As Boolean)

        Friend Sub New(ByVal owner As BaseItem)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal items As BaseItem())
            For Each it As BaseItem In items
                Add(it)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            Attach(item)
            RaiseEvent Changed(item, True)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim old As BaseItem = Me(index)
            MyBase.RemoveItem(index)
            Detach(old)
            RaiseEvent Changed(old, True)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As BaseItem)
            Dim old As BaseItem = Me(index)
            MyBase.SetItem(index, item)
            Detach(old)
            Attach(item)
            RaiseEvent Changed(item, True)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each it As BaseItem In Me
                Detach(it)
            Next
            MyBase.ClearItems()
            RaiseEvent Changed(Nothing, True)
        End Sub

        Private Sub Attach(ByVal item As BaseItem)
            If _owner IsNot Nothing Then item.Parent = _owner
            AddHandler item.ItemChanged, AddressOf ChildChanged
        End Sub

        Private Sub Detach(ByVal item As BaseItem)
            If item.Parent Is _owner Then item.Parent = Nothing
            RemoveHandler item.ItemChanged, AddressOf ChildChanged
        End Sub

        Private Sub ChildChanged(ByVal item As BaseItem, ByVal structural As Boolean)
            RaiseEvent Changed(item, structural)
        End Sub
    End Class

    ' Makes the WinForms elements that show items: menu entries for popups and toolbar buttons
    ' for a Bar.
    Friend Module ItemElements

        Friend Sub FillMenu(ByVal target As ToolStripItemCollection, ByVal items As SubItemCollection)
            target.Clear()
            For Each it As BaseItem In items
                If Not it.Visible Then Continue For
                Dim bi As ButtonItem = TryCast(it, ButtonItem)
                If bi IsNot Nothing AndAlso bi.BeginGroup AndAlso target.Count > 0 Then
                    target.Add(New ToolStripSeparator())
                End If
                target.Add(MakeMenuEntry(it))
            Next
        End Sub

        Private Function MakeMenuEntry(ByVal it As BaseItem) As ToolStripItem
            If TypeOf it Is LabelItem Then
                Dim lbl As New ToolStripLabel(it.Text)
                lbl.Font = New Font(lbl.Font, FontStyle.Bold)
                lbl.Enabled = it.Enabled
                Return lbl
            End If
            Dim mi As New ToolStripMenuItem(it.Text)
            mi.Enabled = it.Enabled
            Dim bi As ButtonItem = TryCast(it, ButtonItem)
            If bi IsNot Nothing Then
                mi.Checked = bi.Checked
                mi.Image = bi.Image
            End If
            If it.SubItems.Count > 0 Then
                FillMenu(mi.DropDownItems, it.SubItems)
            End If
            AddHandler mi.Click, Sub(s, e) it.PerformClick()
            Return mi
        End Function

        ' A toolbar element for one item of a Bar.
        Friend Function MakeBarEntry(ByVal it As BaseItem) As ToolStripItem
            Dim ts As ToolStripItem
            If TypeOf it Is LabelItem Then
                ts = New ToolStripLabel()
            ElseIf it.SubItems.Count > 0 Then
                Dim dd As New ToolStripDropDownButton()
                FillMenu(dd.DropDownItems, it.SubItems)
                ts = dd
            Else
                ts = New ToolStripButton()
                AddHandler ts.Click, Sub(s, e) it.PerformClick()
            End If
            ApplyToBarEntry(it, ts)
            Return ts
        End Function

        Friend Sub ApplyToBarEntry(ByVal it As BaseItem, ByVal ts As ToolStripItem)
            ts.Text = it.Text
            ts.Visible = it.Visible
            ts.Enabled = it.Enabled
            Dim bi As ButtonItem = TryCast(it, ButtonItem)
            If bi IsNot Nothing Then
                ts.Image = bi.Image
                ts.ToolTipText = bi.Tooltip
                If bi.ImagePosition = eImagePosition.Top Then ts.TextImageRelation = TextImageRelation.ImageAboveText
                Dim tb As ToolStripButton = TryCast(ts, ToolStripButton)
                If tb IsNot Nothing Then tb.Checked = bi.Checked
            End If
        End Sub

        ' The image of a button, drawn at the item's fixed size when it has one.
        Friend Function SizedImage(ByVal bi As ButtonItem) As Image
            If bi.Image Is Nothing Then Return Nothing
            If bi.ImageFixedSize.IsEmpty Then Return bi.Image
            Return New Bitmap(bi.Image, bi.ImageFixedSize)
        End Function
    End Module

End Namespace
