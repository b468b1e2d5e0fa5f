' Stand-in for DevExpress.XtraTab: tab control and pages on WinForms TabControl/TabPage, with pages that can be hidden and disabled.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraTab

    Public Enum TabHeaderLocation
        Top
        Bottom
        Left
        Right
    End Enum

    <Flags>
    Public Enum TabButtons
        None = 0
        Prev = 1
        [Next] = 2
        Close = 4
        [Default] = 8
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
    End Class

    ''' <summary>A tab page. PageVisible hides its header; PageEnabled = False makes it unselectable and its content disabled.</summary>
    Public Class XtraTabPage
        Inherits TabPage
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Friend Owner As XtraTabControl

        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub

        ''' <summary>
        ''' Appearance and Image are only stored in this stub, and the page header is drawn without
        ''' them, unlike DevExpress, which paints the header with them.
        ''' </summary>
        Public ReadOnly Property Appearance As New PageAppearance
        Public Property Image As Image

        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If Owner IsNot Nothing Then Owner.SyncPages()
            End Set
        End Property

        Public Property PageEnabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Enabled = value
            End Set
        End Property
    End Class

    Public Class XtraTabPageCollection
        Inherits NotifyingCollection(Of XtraTabPage)
        Default Public Overloads ReadOnly Property Item(name As String) As XtraTabPage
            Get
                For Each p In Me
                    If p.Name = name Then Return p
                Next
                Return Nothing
            End Get
        End Property
        Public Overloads Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            Add(p)
            Return p
        End Function
        ''' <summary>A page is held once: one added again (the designer code selects a page, which adds it,
        ''' before it adds all the pages) moves to its new place.</summary>
        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            Dim i = IndexOf(item)
            If i >= 0 Then
                Items.RemoveAt(i)
                If i < index Then index -= 1
            End If
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>A tab control whose TabPages holds every page (hidden ones too); only PageVisible pages are shown.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Event SelectedPageChanged As EventHandler(Of TabPageChangedEventArgs)
        ''' <summary>
        ''' SelectedPageChanging is declared but never raised in this stub, unlike DevExpress, which
        ''' raises it before the selected page changes.
        ''' </summary>
        Public Event SelectedPageChanging As EventHandler(Of TabPageChangedEventArgs)
        Private ReadOnly _pages As New XtraTabPageCollection
        Private _syncing As Boolean
        Private _prev As XtraTabPage
        Private _location As TabHeaderLocation

        Public Sub New()
            AddHandler _pages.Changed, Sub() SyncPages()
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return _pages
            End Get
        End Property

        ''' <summary>
        ''' AppearancePage, Appearance, HeaderAutoFill, HeaderButtons, ClosePageButtonShowMode and
        ''' PaintStyleName are only stored in this stub and change nothing that is drawn, unlike
        ''' DevExpress, where they set how the headers, their buttons and the pages are painted.
        ''' </summary>
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public Property HeaderAutoFill As DefaultBoolean = DefaultBoolean.Default
        Public Property HeaderButtons As TabButtons
        Public Property ClosePageButtonShowMode As Integer
        Public Property PaintStyleName As String = ""

        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return _location
            End Get
            Set(value As TabHeaderLocation)
                _location = value
                Select Case value
                    Case TabHeaderLocation.Left : Alignment = TabAlignment.Left : Multiline = True
                    Case TabHeaderLocation.Right : Alignment = TabAlignment.Right : Multiline = True
                    Case TabHeaderLocation.Bottom : Alignment = TabAlignment.Bottom
                    Case Else : Alignment = TabAlignment.Top
                End Select
            End Set
        End Property

        ''' <summary>Shows the visible pages, in collection order.</summary>
        Friend Sub SyncPages()
            If _syncing Then Return
            _syncing = True
            Try
                Dim sel = TryCast(SelectedTab, XtraTabPage)
                Dim wanted = _pages.Where(Function(p) p.PageVisible).ToList()
                For Each p In _pages
                    p.Owner = Me
                    ' A hidden page is out of the control tree; its bound lists still need a binding context.
                    If Not p.PageVisible AndAlso p.BindingContext Is Nothing Then p.BindingContext = New BindingContext()
                Next
                Dim same = MyBase.TabPages.Count = wanted.Count
                If same Then
                    For i = 0 To wanted.Count - 1
                        If MyBase.TabPages(i) IsNot wanted(i) Then same = False : Exit For
                    Next
                End If
                If Not same Then
                    SuspendLayout()
                    MyBase.TabPages.Clear()
                    For Each p In wanted
                        MyBase.TabPages.Add(p)
                    Next
                    If sel IsNot Nothing AndAlso wanted.Contains(sel) Then SelectedTab = sel
                    ResumeLayout()
                End If
            Finally
                _syncing = False
            End Try
            RaiseIfChanged()
        End Sub

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value Is Nothing OrElse Not value.PageVisible Then Return
                If Not _pages.Contains(value) Then _pages.Add(value)
                SelectedTab = value
                RaiseIfChanged()
            End Set
        End Property

        ''' <summary>Index of the selected page in TabPages (hidden pages counted).</summary>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return _pages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < _pages.Count Then SelectedTabPage = _pages(value)
            End Set
        End Property

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            Dim p = TryCast(e.TabPage, XtraTabPage)
            If p IsNot Nothing AndAlso Not p.PageEnabled AndAlso Not _syncing Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not _syncing Then RaiseIfChanged()
        End Sub

        Private Sub RaiseIfChanged()
            Dim cur = SelectedTabPage
            If cur Is _prev Then Return
            Dim old = _prev
            _prev = cur
            ' Not raised while the designer code builds the tabs, as with the editors' value events.
            If _initializing Then Return
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(old, cur))
        End Sub

        Private _initializing As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SyncPages()
            _initializing = False
        End Sub
    End Class

End Namespace
