' Stand-in for DevExpress.XtraNavBar: a navigation bar drawn as a plain vertical list of group headers and link labels.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraNavBar

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        ''' <summary>
        ''' SmallImage, LargeImage and Hint are only stored here. Rebuild draws no images and shows
        ''' no hints, while the real NavBarControl draws link images and can show item hints.
        ''' </summary>
        Public ReadOnly Property Link As NavBarItemLink
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
    End Class

    ''' <summary>Common part of groups and items: caption, name, visibility, appearance.</summary>
    Public Class NavElement
        Inherits Component
        Private _caption As String = ""
        Private _visible As Boolean = True
        Friend Event Changed As EventHandler
        Public Property Name As String = ""
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Tag As Object
        Public Property Hint As String = ""
        Public Property SmallImage As Image
        Public Property LargeImage As Image

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : OnChanged()
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A menu entry; its links raise LinkClicked when clicked.</summary>
    Public Class NavBarItem
        Inherits NavElement
        Private _enabled As Boolean = True
        Public Event LinkClicked As EventHandler(Of NavBarLinkEventArgs)
        Public Event LinkPressed As EventHandler(Of NavBarLinkEventArgs)

        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : OnChanged()
            End Set
        End Property

        ''' <summary>Raises LinkClicked for link (as a click on it does).</summary>
        Public Sub PerformClick(link As NavBarItemLink)
            If Not _enabled Then Return
            Dim e As New NavBarLinkEventArgs(link)
            RaiseEvent LinkPressed(Me, e)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class

    Public Class NavBarItemLink
        Public ReadOnly Property Item As NavBarItem
        Public Property Group As NavBarGroup
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
        Public Sub PerformClick()
            Item.PerformClick(Me)
        End Sub
    End Class

    Public Class NavLinkCollection
        Inherits NotifyingCollection(Of NavBarItemLink)
        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            Add(l)
            Return l
        End Function
    End Class

    Public Class NavBarGroup
        Inherits NavElement
        Private _expanded As Boolean = True

        Public Sub New()
            AddHandler ItemLinks.Changed, Sub() OnChanged()
        End Sub
        Public Sub New(caption As String)
            Me.New()
            Me.Caption = caption
        End Sub

        Public ReadOnly Property ItemLinks As New NavLinkCollection

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value : OnChanged()
            End Set
        End Property
    End Class

    Public Class NavBarGroupCollection
        Inherits NotifyingCollection(Of NavBarGroup)
    End Class

    Public Class NavItemCollection
        Inherits NotifyingCollection(Of NavBarItem)
    End Class

    Public Class NavBarAppearances
        Public ReadOnly Property GroupHeader As New AppearanceObject
        Public ReadOnly Property GroupHeaderActive As New AppearanceObject
        Public ReadOnly Property Item As New AppearanceObject
        Public ReadOnly Property ItemHotTracked As New AppearanceObject
        Public ReadOnly Property Background As New AppearanceObject
    End Class

    ''' <summary>The navigation bar: each visible group is a header button (click toggles Expanded) followed by its items' links.</summary>
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Private _init As Integer
        Private _dirty As Boolean
        Private ReadOnly _labels As New Dictionary(Of NavBarItem, List(Of LinkLabel))

        Public Sub New()
            AutoScroll = True
            BackColor = SystemColors.Window
            AddHandler Groups.Changed, AddressOf StructureChanged
            AddHandler Items.Changed, AddressOf StructureChanged
        End Sub

        Public ReadOnly Property Groups As New NavBarGroupCollection
        Public ReadOnly Property Items As New NavItemCollection
        Public ReadOnly Property Appearance As New NavBarAppearances
        Public Property ActiveGroup As NavBarGroup
        ''' <summary>
        ''' Only stored and never read, so it has no effect on scrolling. This stub always scrolls
        ''' with the panel's own AutoScroll bars.
        ''' </summary>
        Public Property SkinExplorerBarViewScrollStyle As Integer
        Public Property StoreDefaultPaintStyleName As Boolean

        Private Sub StructureChanged(sender As Object, e As EventArgs)
            For Each g In Groups
                RemoveHandler g.Changed, AddressOf ElementChanged
                AddHandler g.Changed, AddressOf ElementChanged
            Next
            For Each it In Items
                RemoveHandler it.Changed, AddressOf ElementChanged
                AddHandler it.Changed, AddressOf ElementChanged
            Next
            Rebuild()
        End Sub

        Private Sub ElementChanged(sender As Object, e As EventArgs)
            Dim it = TryCast(sender, NavBarItem)
            Dim lst As List(Of LinkLabel) = Nothing
            If it IsNot Nothing AndAlso _labels.TryGetValue(it, lst) AndAlso lst.Count > 0 AndAlso lst(0).Visible = it.Visible Then
                ' Only caption or enabled changed: update the labels in place.
                For Each l In lst
                    l.Text = it.Caption : l.Enabled = it.Enabled
                Next
                Return
            End If
            Rebuild()
        End Sub

        ''' <summary>Lays out the headers and links again.</summary>
        Public Sub Rebuild()
            If _init > 0 Then _dirty = True : Return
            _dirty = False
            SuspendLayout()
            For Each c As Control In Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            Controls.Clear()
            _labels.Clear()
            Dim y = 2
            Dim w = Math.Max(40, ClientSize.Width - 4)
            For Each g In Groups
                If Not g.Visible Then Continue For
                ' Each group header is a flat Button and each link is a LinkLabel, stacked in a
                ' plain list. Of the appearance settings, only fonts are applied. The real
                ' NavBarControl paints its own skinned views instead of hosting child controls.
                Dim hdr As New Button With {.Text = g.Caption, .TextAlign = ContentAlignment.MiddleLeft, .FlatStyle = FlatStyle.Flat, .TabStop = False,
                                            .Location = New Point(2, y), .Width = w, .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top}
                Dim hf = If(g.Appearance.Font, Appearance.GroupHeader.Font)
                hdr.Font = New Font(If(hf, Font), FontStyle.Bold)
                hdr.Height = hdr.Font.Height + 10
                hdr.BackColor = SystemColors.ControlLight
                Dim grp = g
                AddHandler hdr.Click, Sub() grp.Expanded = Not grp.Expanded
                Controls.Add(hdr)
                y += hdr.Height + 2
                If Not g.Expanded Then Continue For
                For Each link In g.ItemLinks
                    Dim it = link.Item
                    If it Is Nothing Then Continue For
                    link.Group = g
                    Dim lbl As New LinkLabel With {.Text = it.Caption, .AutoSize = False, .Location = New Point(14, y), .Width = w - 12,
                                                   .Enabled = it.Enabled, .Visible = it.Visible, .Tag = link,
                                                   .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top}
                    If Appearance.Item.Font IsNot Nothing Then lbl.Font = Appearance.Item.Font
                    lbl.Height = lbl.Font.Height + 6
                    AddHandler lbl.LinkClicked, Sub(s, ev) DirectCast(DirectCast(s, LinkLabel).Tag, NavBarItemLink).PerformClick()
                    Controls.Add(lbl)
                    Dim lst As List(Of LinkLabel) = Nothing
                    If Not _labels.TryGetValue(it, lst) Then lst = New List(Of LinkLabel) : _labels(it) = lst
                    lst.Add(lbl)
                    If it.Visible Then y += lbl.Height
                Next
                y += 4
            Next
            ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _init > 0 Then _init -= 1
            If _init = 0 Then StructureChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginUpdate()
            BeginInit()
        End Sub

        Public Sub EndUpdate()
            EndInit()
        End Sub
    End Class

End Namespace
