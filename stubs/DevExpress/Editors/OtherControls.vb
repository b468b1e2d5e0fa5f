' Stand-in for DevExpress XtraEditors controls other than text editors (check, radio group, picture, buttons, labels, panels, forms), on WinForms.
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Friend Module BorderMap
        Public Function ToWinForms(b As BorderStyles, defaultStyle As BorderStyle) As BorderStyle
            Select Case b
                Case BorderStyles.NoBorder : Return BorderStyle.None
                Case BorderStyles.Style3D : Return BorderStyle.Fixed3D
                Case BorderStyles.Default : Return defaultStyle
                Case Else : Return BorderStyle.FixedSingle
            End Select
        End Function
    End Module

    ''' <summary>A check box. EditValue is Properties.ValueChecked / ValueUnchecked (True/False by default); Properties.Caption is its text.</summary>
    Public Class CheckEdit
        Inherits CheckBox

        Public Event EditValueChanged As EventHandler
        Private _item As RepositoryItemCheckEdit

        Public Sub New()
            SetProperties(New RepositoryItemCheckEdit)
        End Sub

        Friend Sub SetProperties(item As RepositoryItemCheckEdit)
            If _item IsNot Nothing Then RemoveHandler _item.PropertiesChanged, AddressOf ItemChanged : RemoveHandler _item.Appearance.Changed, AddressOf ItemChanged
            _item = item
            AddHandler _item.PropertiesChanged, AddressOf ItemChanged
            AddHandler _item.Appearance.Changed, AddressOf ItemChanged
            ItemChanged(Nothing, EventArgs.Empty)
        End Sub

        Private Sub ItemChanged(sender As Object, e As EventArgs)
            Text = _item.Caption
            AutoCheck = Not _item.ReadOnly
            _item.Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _item
            End Get
        End Property

        Public Property EditValue As Object
            Get
                ' EditValue maps only the checked and unchecked states, because this stub inherits
                ' a two-state CheckBox. The real CheckEdit also has a grayed state, governed by
                ' Properties.AllowGrayed and ValueGrayed.
                Return _item.ValueFor(Checked)
            End Get
            Set(value As Object)
                Checked = _item.IsChecked(value) OrElse (TypeOf value Is Boolean AndAlso CBool(value) AndAlso TypeOf _item.ValueChecked Is Boolean)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If _item.IsLoading Then Return
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Property EnterMoveNextControl As Boolean
        Public Property SuperTip As SuperToolTip

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl Then e.Handled = True : BaseEdit.MoveToNextControl(Me)
        End Sub
    End Class

    ''' <summary>Radio buttons for Properties.Items, laid out in one row. SelectedIndex and EditValue (the item's Value) follow each other.</summary>
    Public Class RadioGroup
        Inherits Panel

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler
        Private _item As RepositoryItemRadioGroup
        Private _index As Integer = -1
        Private _value As Object
        Private _building As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            SetProperties(New RepositoryItemRadioGroup)
        End Sub

        Friend Sub SetProperties(item As RepositoryItemRadioGroup)
            If _item IsNot Nothing Then RemoveHandler _item.PropertiesChanged, AddressOf ItemChanged
            _item = item
            AddHandler _item.PropertiesChanged, AddressOf ItemChanged
            AddHandler _item.Appearance.Changed, Sub() _item.Appearance.ApplyTo(Me)
            ItemChanged(Nothing, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _item
            End Get
        End Property

        Private Sub ItemChanged(sender As Object, e As EventArgs)
            BorderStyle = BorderMap.ToWinForms(_item.BorderStyle, BorderStyle.FixedSingle)
            _index = _item.Items.GetItemIndexByValue(_value)
            BuildButtons()
        End Sub

        Private Sub BuildButtons()
            _building = True
            SuspendLayout()
            Controls.Clear()
            Dim n = _item.Items.Count
            For i = 0 To n - 1
                Dim it = _item.Items(i)
                Dim rb As New RadioButton With {.Text = it.Description, .Tag = i, .Checked = (i = _index), .Enabled = it.Enabled AndAlso Not _item.ReadOnly, .AutoSize = False}
                AddHandler rb.CheckedChanged, AddressOf ButtonChecked
                Controls.Add(rb)
            Next
            LayoutButtons()
            ResumeLayout()
            _building = False
        End Sub

        Private Sub LayoutButtons()
            Dim n = Controls.Count
            If n = 0 Then Return
            Dim area = ClientRectangle
            Dim w = Math.Max(1, area.Width \ n)
            For i = 0 To n - 1
                Controls(i).Bounds = New Rectangle(area.Left + i * w + 2, area.Top, w - 2, area.Height)
            Next
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutButtons()
        End Sub

        Private Sub ButtonChecked(sender As Object, e As EventArgs)
            If _building Then Return
            Dim rb = DirectCast(sender, RadioButton)
            If rb.Checked Then SelectedIndex = CInt(rb.Tag)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= _item.Items.Count Then value = -1
                If value = _index Then Return
                _index = value
                Dim newValue = If(value >= 0, _item.Items(value).Value, Nothing)
                Dim changed = Not RadioGroupItemCollection.ValuesEqual(newValue, _value)
                _value = newValue
                _building = True
                For Each rb As RadioButton In Controls
                    rb.Checked = (CInt(rb.Tag) = _index)
                Next
                _building = False
                If _item.IsLoading Then Return
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                If changed Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                Dim i = _item.Items.GetItemIndexByValue(value)
                If i >= 0 Then
                    SelectedIndex = i
                Else
                    _value = value
                    SelectedIndex = -1
                End If
            End Set
        End Property

        Public Property EnterMoveNextControl As Boolean
    End Class

    ''' <summary>A picture box; Image or EditValue (an Image or image bytes) is shown as Properties.SizeMode says.</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public Event EditValueChanged As EventHandler
        Private _item As RepositoryItemPictureEdit
        Private _value As Object

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Normal
            SetProperties(New RepositoryItemPictureEdit)
        End Sub

        Friend Sub SetProperties(item As RepositoryItemPictureEdit)
            _item = item
            AddHandler _item.PropertiesChanged, Sub() ApplyItem()
            AddHandler _item.Appearance.Changed, Sub() ApplyItem()
            ApplyItem()
        End Sub

        Private Sub ApplyItem()
            Select Case _item.SizeMode
                ' Squeeze is zoomed here, so a small image is scaled up to fill the control. The
                ' real Squeeze mode shows an image at its own size and shrinks it only when it
                ' does not fit.
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : SizeMode = PictureBoxSizeMode.Zoom
                ' StretchHorizontal and StretchVertical stretch both dimensions here, while the
                ' real modes stretch only the named dimension.
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : SizeMode = PictureBoxSizeMode.StretchImage
                Case Else : SizeMode = PictureBoxSizeMode.Normal
            End Select
            If _item.Appearance.BackColor <> Color.Empty Then BackColor = _item.Appearance.BackColor
            BorderStyle = BorderMap.ToWinForms(_item.BorderStyle, BorderStyle.FixedSingle)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return _item
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return If(_value, Image)
            End Get
            Set(value As Object)
                _value = value
                MyBase.Image = RepositoryItemPictureEdit.ToImage(value)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                _value = Nothing
                MyBase.Image = value
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
        Public Property EnterMoveNextControl As Boolean
    End Class

    ''' <summary>A push button with DevExpress appearance settings.</summary>
    Public Class SimpleButton
        Inherits Button

        Private _imageAlignment As HorzAlignment

        Public Sub New()
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
            UseVisualStyleBackColor = True
        End Sub

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' LookAndFeel is only stored, here and in the other controls of this file. The real
        ''' property selects the skin and paint style.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property ButtonStyle As BorderStyles
        Public Property SuperTip As SuperToolTip
        ''' <summary>
        ''' AllowFocus is only stored, so the button still takes focus. In the real SimpleButton,
        ''' setting it to False keeps the button from receiving focus.
        ''' </summary>
        Public Property AllowFocus As Boolean = True

        Public Property ImageAlignment As HorzAlignment
            Get
                Return _imageAlignment
            End Get
            Set(value As HorzAlignment)
                _imageAlignment = value
                Select Case value
                    Case HorzAlignment.Center
                        ImageAlign = ContentAlignment.MiddleCenter : TextImageRelation = TextImageRelation.ImageBeforeText
                    Case HorzAlignment.Far
                        ImageAlign = ContentAlignment.MiddleRight : TextImageRelation = TextImageRelation.TextBeforeImage
                    Case Else
                        ImageAlign = ContentAlignment.MiddleLeft : TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
            End Set
        End Property

        Private Sub ApplyAppearance()
            Dim ap = Appearance
            If ap.BackColor <> Color.Empty Then BackColor = ap.BackColor
            If ap.ForeColor <> Color.Empty Then ForeColor = ap.ForeColor
            If ap.Font IsNot Nothing Then Font = ap.Font
            If ap.TextOptions.HAlignment <> HorzAlignment.Default OrElse ap.TextOptions.VAlignment <> VertAlignment.Default Then
                Dim t As New TextOptions
                t.HAlignment = If(ap.TextOptions.HAlignment = HorzAlignment.Default, HorzAlignment.Center, ap.TextOptions.HAlignment)
                t.VAlignment = ap.TextOptions.VAlignment
                TextAlign = t.ToContentAlignment()
            End If
        End Sub
    End Class

    ''' <summary>A label with DevExpress appearance settings (back colour, font, alignment) and auto-size modes.</summary>
    Public Class LabelControl
        Inherits Label

        Private _mode As LabelAutoSizeMode
        Private _border As BorderStyles

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            AutoSize = True
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
        End Sub

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property SuperTip As SuperToolTip
        ''' <summary>
        ''' LineVisible is only stored. The real LabelControl draws a horizontal line beside its
        ''' text when this is True.
        ''' </summary>
        Public Property LineVisible As Boolean

        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value
                ' Vertical turns AutoSize off, so the label keeps its set size and wraps text
                ' without growing. The real Vertical mode keeps the width and grows the height to
                ' fit the wrapped text.
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = BorderMap.ToWinForms(value, System.Windows.Forms.BorderStyle.None)
            End Set
        End Property

        Private Sub ApplyAppearance()
            Dim ap = Appearance
            If ap.BackColor <> Color.Empty Then BackColor = ap.BackColor
            If ap.ForeColor <> Color.Empty Then ForeColor = ap.ForeColor
            If ap.Font IsNot Nothing Then Font = ap.Font
            TextAlign = ap.TextOptions.ToContentAlignment()
        End Sub
    End Class

    ''' <summary>A panel with DevExpress appearance (back colour, gradient to BackColor2, border colour) and look-and-feel settings.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _border As BorderStyles

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub()
                                               If Appearance.BackColor <> Color.Empty Then BackColor = Appearance.BackColor
                                               If Appearance.ForeColor <> Color.Empty Then ForeColor = Appearance.ForeColor
                                               Invalidate()
                                           End Sub
        End Sub

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = BorderMap.ToWinForms(value, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim ap = Appearance
            If ap.BackColor2 <> Color.Empty AndAlso BackColor <> Color.Transparent AndAlso ClientRectangle.Width > 0 AndAlso ClientRectangle.Height > 0 Then
                Using br As New LinearGradientBrush(ClientRectangle, BackColor, ap.BackColor2, ap.GradientMode)
                    e.Graphics.FillRectangle(br, ClientRectangle)
                End Using
            Else
                MyBase.OnPaintBackground(e)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A panel with a caption bar (Text) drawn at its top.</summary>
    Public Class GroupControl
        Inherits PanelControl

        Private _showCaption As Boolean = True

        Public Sub New()
            AddHandler AppearanceCaption.Changed, Sub() Invalidate()
        End Sub

        Public ReadOnly Property AppearanceCaption As New AppearanceObject

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value : Invalidate()
            End Set
        End Property

        Protected ReadOnly Property CaptionHeight As Integer
            Get
                If Not _showCaption Then Return 0
                Return If(AppearanceCaption.Font, Font).Height + 6
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not _showCaption Then Return
            Dim r As New Rectangle(0, 0, ClientSize.Width, CaptionHeight)
            Using br As New SolidBrush(If(AppearanceCaption.BackColor <> Color.Empty, AppearanceCaption.BackColor, SystemColors.ControlLight))
                e.Graphics.FillRectangle(br, r)
            End Using
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
            Select Case AppearanceCaption.TextOptions.HAlignment
                Case HorzAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                Case HorzAlignment.Far : flags = flags Or TextFormatFlags.Right
            End Select
            r.Inflate(-4, 0)
            TextRenderer.DrawText(e.Graphics, Text, If(AppearanceCaption.Font, Font), r,
                                  If(AppearanceCaption.ForeColor <> Color.Empty, AppearanceCaption.ForeColor, ForeColor), flags)
        End Sub
    End Class

    ''' <summary>One side of a SplitContainerControl.</summary>
    Public Class SplitGroupPanel
        Inherits GroupControl
        Public Sub New()
            ShowCaption = False
            MyBase.BorderStyle = BorderStyles.NoBorder
            Dock = DockStyle.Fill
        End Sub
        ''' <summary>
        ''' MinSize is only stored and is never passed to the SplitContainer's panel minimum sizes,
        ''' so the splitter can shrink this side below it. The real control enforces the panel's
        ''' minimum size.
        ''' </summary>
        Public Property MinSize As Integer
    End Class

    ''' <summary>Two panels with a movable splitter (on a WinForms SplitContainer). Horizontal = True puts them side by side.</summary>
    Public Class SplitContainerControl
        Inherits GroupControl

        Private ReadOnly _split As New SplitContainer With {.Dock = DockStyle.Fill}
        Private _position As Integer = -1

        Public Sub New()
            ShowCaption = False
            MyBase.BorderStyle = BorderStyles.NoBorder
            _split.Panel1.Controls.Add(Panel1)
            _split.Panel2.Controls.Add(Panel2)
            Controls.Add(_split)
            AddHandler _split.SplitterMoved, Sub() _position = _split.SplitterDistance
        End Sub

        Public ReadOnly Property Panel1 As New SplitGroupPanel
        Public ReadOnly Property Panel2 As New SplitGroupPanel

        Public Property Horizontal As Boolean
            Get
                Return _split.Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                _split.Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                ApplyPosition()
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return If(_position >= 0, _position, _split.SplitterDistance)
            End Get
            Set(value As Integer)
                _position = value
                ApplyPosition()
            End Set
        End Property

        Private Sub ApplyPosition()
            If _position < 0 Then Return
            Dim total = If(_split.Orientation = Orientation.Vertical, _split.Width, _split.Height)
            If _position > 0 AndAlso _position < total - _split.SplitterWidth Then
                Try
                    _split.SplitterDistance = _position
                Catch ex As InvalidOperationException
                End Try
            End If
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ApplyPosition()
        End Sub
    End Class

    ''' <summary>A scrolling container.</summary>
    Public Class XtraScrollableControl
        Inherits ScrollableControl
        Public Sub New()
            AutoScroll = True
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    ''' <summary>The container that a PopupContainerEdit shows as its drop-down.</summary>
    Public Class PopupContainerControl
        Inherits PanelControl
        Public Sub New()
            Visible = False
        End Sub
        ''' <summary>The editor whose drop-down shows this control now.</summary>
        Public Property OwnerEdit As PopupContainerEdit
        ''' <summary>Popup settings of this container (CloseOnLostFocus, CloseOnOuterMouseClick), used with the editor's own.</summary>
        Public ReadOnly Property PopupContainerProperties As New RepositoryItemPopupContainerEdit
    End Class

    ''' <summary>A form with DevExpress appearance settings.</summary>
    Public Class XtraForm
        Inherits Form
        Public Sub New()
            AddHandler Appearance.Changed, Sub()
                                               If Appearance.BackColor <> Color.Empty Then BackColor = Appearance.BackColor
                                               If Appearance.ForeColor <> Color.Empty Then ForeColor = Appearance.ForeColor
                                               If Appearance.Font IsNot Nothing Then Font = Appearance.Font
                                           End Sub
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    ''' <summary>Record navigation buttons (first, previous, next, last) over a data source's current position.</summary>
    Public Class DataNavigator
        Inherits FlowLayoutPanel

        Private _ds As Object
        Private ReadOnly _label As New Label With {.AutoSize = True, .Margin = New Padding(4, 6, 4, 0)}

        Public Sub New()
            WrapContents = False
            Height = 24
            ' Only first, previous, next and last buttons exist. The real DataNavigator also
            ' offers page, append, remove, edit and cancel buttons, chosen through its Buttons
            ' property.
            For Each spec In {"|<", "<", ">", ">|"}
                Dim b As New Button With {.Text = spec, .Width = 28, .Height = 22, .Margin = New Padding(1), .TabStop = False}
                Dim s = spec
                AddHandler b.Click, Sub() MoveTo(s)
                Controls.Add(b)
            Next
            Controls.Add(_label)
        End Sub

        Public Property DataMember As String = ""

        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                If Manager() IsNot Nothing Then RemoveHandler Manager().PositionChanged, AddressOf ShowPosition
                _ds = value
                If Manager() IsNot Nothing Then AddHandler Manager().PositionChanged, AddressOf ShowPosition
                ShowPosition(Nothing, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The currency manager of the data source in this control's binding context.</summary>
        Public Function Manager() As BindingManagerBase
            If _ds Is Nothing OrElse BindingContext Is Nothing Then Return Nothing
            Return BindingContext(_ds, DataMember)
        End Function

        Public Sub MoveTo(what As String)
            Dim m = Manager()
            If m Is Nothing Then Return
            Select Case what
                Case "|<" : m.Position = 0
                Case "<" : m.Position = Math.Max(0, m.Position - 1)
                Case ">" : m.Position = Math.Min(m.Count - 1, m.Position + 1)
                Case ">|" : m.Position = m.Count - 1
            End Select
            ShowPosition(Nothing, EventArgs.Empty)
        End Sub

        Private Sub ShowPosition(sender As Object, e As EventArgs)
            Dim m = Manager()
            _label.Text = If(m Is Nothing, "", $"{m.Position + 1} / {m.Count}")
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            DataSource = _ds
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider
    ''' <summary>An error provider (on the WinForms one).</summary>
    Public Class DXErrorProvider
        Inherits Component
        Private ReadOnly _ep As New ErrorProvider
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        ''' <summary>
        ''' ContainerControl is only stored and never handed to the inner ErrorProvider. The real
        ''' DXErrorProvider uses it together with a data source to find the bound editors that show
        ''' errors.
        ''' </summary>
        Public Property ContainerControl As ContainerControl
        Public Sub SetError(control As Control, text As String)
            _ep.SetError(control, text)
        End Sub
        Public Function GetError(control As Control) As String
            Return _ep.GetError(control)
        End Function
        Public Sub ClearErrors()
            _ep.Clear()
        End Sub
    End Class
End Namespace
