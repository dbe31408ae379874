' Stand-in for the DevComponents DotNetBar containers that hold items:
' Bar (a toolbar, on ToolStrip), ContextMenuBar (keeps the context-menu root items; each opens
' with ButtonItem.Popup), SideBar (a Panel showing its SideBarPanelItems as group headers with
' their ButtonItems as buttons, one group open at a time) and ProgressSteps (a Control drawing
' its StepItems as boxes filled to their Value).
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Bar here is a ToolStrip that mirrors its Items as ToolStrip entries, unlike DotNetBar's own
    ''' Bar, which is not a ToolStrip and draws its items itself.
    ''' </summary>
    Public Class Bar
        Inherits ToolStrip

        Private ReadOnly _items As New SubItemCollection(Nothing)
        Private ReadOnly _entries As New Dictionary(Of BaseItem, ToolStripItem)

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            AddHandler _items.Changed, AddressOf ItemsChanged
        End Sub

        Public Shadows ReadOnly Property Items As SubItemCollection
            Get
                Return _items
            End Get
        End Property

        ' Settings made after the items were added (such as BeginGroup) show once the bar is created.
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            ItemsChanged(Nothing, True)
        End Sub

        Private Sub ItemsChanged(ByVal item As BaseItem, ByVal structural As Boolean)
            If Not structural AndAlso item IsNot Nothing AndAlso _entries.ContainsKey(item) Then
                ApplyToBarEntry(item, _entries(item))
                Return
            End If
            MyBase.Items.Clear()
            _entries.Clear()
            For Each it As BaseItem In _items
                Dim bi As ButtonItem = TryCast(it, ButtonItem)
                If bi IsNot Nothing AndAlso bi.BeginGroup AndAlso MyBase.Items.Count > 0 Then
                    MyBase.Items.Add(New ToolStripSeparator())
                End If
                Dim ts As ToolStripItem = MakeBarEntry(it)
                _entries(it) = ts
                MyBase.Items.Add(ts)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' In this stub ContextMenuBar is a bare Component that holds only Items, unlike DotNetBar,
    ''' where ContextMenuBar derives from Bar.
    ''' </summary>
    Public Class ContextMenuBar
        Inherits Component

        Public ReadOnly Property Items As New SubItemCollection(Nothing)
    End Class

    Public Class SideBar
        Inherits Panel

        Private ReadOnly _panels As New SubItemCollection(Nothing)
        Private ReadOnly _headers As New List(Of Button)
        Private ReadOnly _content As New Panel()
        Private ReadOnly _buttons As New Dictionary(Of BaseItem, Button)
        Private ReadOnly _tips As New ToolTip()
        Private _open As Integer

        Public Sub New()
            _content.AutoScroll = True
            _content.BackColor = SystemColors.Window
            Controls.Add(_content)
            AddHandler _panels.Changed, AddressOf PanelsChanged
            AddHandler _content.Resize, Sub(s, e) LayoutButtons()
        End Sub

        ' The groups, each a SideBarPanelItem.
        Public ReadOnly Property Panels As SubItemCollection
            Get
                Return _panels
            End Get
        End Property

        Private Sub PanelsChanged(ByVal item As BaseItem, ByVal structural As Boolean)
            If Not structural AndAlso item IsNot Nothing Then
                If _buttons.ContainsKey(item) Then
                    ApplyToButton(item, _buttons(item))
                    LayoutButtons()
                    Return
                End If
                Dim i As Integer = _panels.IndexOf(item)
                If i >= 0 AndAlso i < _headers.Count Then
                    _headers(i).Text = item.Text
                    _headers(i).Visible = item.Visible
                    PerformLayout()
                End If
                ' An item of a closed group shows as it is when its group opens.
                Return
            End If
            For Each h As Button In _headers
                Controls.Remove(h)
                h.Dispose()
            Next
            _headers.Clear()
            For i As Integer = 0 To _panels.Count - 1
                Dim index As Integer = i
                Dim h As New Button()
                h.Text = _panels(i).Text
                h.Visible = _panels(i).Visible
                h.FlatStyle = FlatStyle.Flat
                h.Font = New Font(Font, FontStyle.Bold)
                h.Height = 28
                AddHandler h.Click, Sub(s, e) OpenPanel(index)
                _headers.Add(h)
                Controls.Add(h)
            Next
            If _open >= _panels.Count Then _open = 0
            FillContent()
        End Sub

        Private Sub OpenPanel(ByVal index As Integer)
            _open = index
            FillContent()
            _panels(index).PerformClick()
        End Sub

        Private Sub FillContent()
            For Each b As Button In _buttons.Values
                b.Dispose()
            Next
            _buttons.Clear()
            _content.Controls.Clear()
            If _open < _panels.Count Then
                For Each it As BaseItem In _panels(_open).SubItems
                    Dim item As BaseItem = it
                    Dim b As New Button()
                    b.FlatStyle = FlatStyle.Flat
                    b.FlatAppearance.BorderSize = 0
                    AddHandler b.Click, Sub(s, e) item.PerformClick()
                    ApplyToButton(item, b)
                    _buttons(item) = b
                    _content.Controls.Add(b)
                Next
            End If
            PerformLayout()
            LayoutButtons()
        End Sub

        Private Sub ApplyToButton(ByVal it As BaseItem, ByVal b As Button)
            b.Text = it.Text
            b.Visible = it.Visible
            b.Enabled = it.Enabled
            Dim bi As ButtonItem = TryCast(it, ButtonItem)
            If bi IsNot Nothing Then
                b.Image = SizedImage(bi)
                b.TextImageRelation = If(bi.ImagePosition = eImagePosition.Top, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
                b.Height = If(b.Image Is Nothing, 30, b.Image.Height + 30)
                _tips.SetToolTip(b, bi.Tooltip)
            Else
                b.Height = 30
            End If
        End Sub

        ' Group headers above the open group stack at the top, the rest at the bottom, and the
        ' open group's buttons fill the space between.
        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim w As Integer = ClientSize.Width
            Dim top As Integer = 0
            For i As Integer = 0 To Math.Min(_open, _headers.Count - 1)
                If Not _headers(i).Visible Then Continue For
                _headers(i).SetBounds(0, top, w, _headers(i).Height)
                top += _headers(i).Height
            Next
            Dim bottom As Integer = ClientSize.Height
            For i As Integer = _headers.Count - 1 To _open + 1 Step -1
                If Not _headers(i).Visible Then Continue For
                bottom -= _headers(i).Height
                _headers(i).SetBounds(0, bottom, w, _headers(i).Height)
            Next
            _content.SetBounds(0, top, w, Math.Max(0, bottom - top))
        End Sub

        Private Sub LayoutButtons()
            Dim w As Integer = _content.ClientSize.Width
            Dim y As Integer = _content.AutoScrollPosition.Y
            If _open >= _panels.Count Then Return
            For Each it As BaseItem In _panels(_open).SubItems
                If Not _buttons.ContainsKey(it) Then Continue For
                Dim b As Button = _buttons(it)
                If Not b.Visible Then Continue For
                b.SetBounds(0, y, w, b.Height)
                y += b.Height
            Next
        End Sub
    End Class

    Public Class ProgressSteps
        Inherits Control

        Private ReadOnly _items As New SubItemCollection(Nothing)

        Public Sub New()
            DoubleBuffered = True
            AddHandler _items.Changed, Sub(i, s) Invalidate()
        End Sub

        ' The steps, each a StepItem.
        Public ReadOnly Property Items As SubItemCollection
            Get
                Return _items
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim shown As New List(Of BaseItem)
            For Each it As BaseItem In _items
                If it.Visible Then shown.Add(it)
            Next
            If shown.Count = 0 Then Return
            Dim w As Single = (ClientSize.Width - 1) / shown.Count
            Dim h As Integer = ClientSize.Height - 1
            Using fmt As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                For i As Integer = 0 To shown.Count - 1
                    Dim r As New RectangleF(i * w, 0, w - 2, h)
                    Dim st As StepItem = TryCast(shown(i), StepItem)
                    Dim pct As Integer = If(st Is Nothing, 0, Math.Max(0, Math.Min(100, st.Value)))
                    e.Graphics.FillRectangle(SystemBrushes.Control, r)
                    e.Graphics.FillRectangle(Brushes.LightGreen, r.X, r.Y, r.Width * pct / 100.0F, r.Height)
                    e.Graphics.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width, r.Height)
                    e.Graphics.DrawString(shown(i).Text, Font, SystemBrushes.ControlText, r, fmt)
                Next
            End Using
        End Sub
    End Class

End Namespace
