' Stand-in for DevExpress XtraEditors text editors (TextEdit, ButtonEdit, popup editors, combo, lookups, spin, calc, memo) on WinForms TextBox.
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Base of the text-box editors: EditValue, its settings object (Properties) and Enter-moves-to-next-control.</summary>
    Public Class BaseEdit
        Inherits TextBox

        Public Event EditValueChanged As EventHandler
        Private _item As RepositoryItem
        Protected _editValue As Object
        Protected _updating As Boolean

        Public Sub New()
            SetProperties(CreateRepositoryItem())
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        ''' <summary>The settings object, whatever its kind.</summary>
        Public ReadOnly Property PropertiesItem As RepositoryItem
            Get
                Return _item
            End Get
        End Property

        ''' <summary>Makes this editor use item's settings (cell editors share the column's item).</summary>
        Friend Sub SetProperties(item As RepositoryItem)
            If _item IsNot Nothing Then
                RemoveHandler _item.PropertiesChanged, AddressOf ItemChanged
                RemoveHandler _item.Appearance.Changed, AddressOf AppearanceChanged
            End If
            _item = item
            AddHandler _item.PropertiesChanged, AddressOf ItemChanged
            AddHandler _item.Appearance.Changed, AddressOf AppearanceChanged
            OnPropertiesChanged()
            AppearanceChanged(Nothing, EventArgs.Empty)
        End Sub

        Private Sub ItemChanged(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        Private Sub AppearanceChanged(sender As Object, e As EventArgs)
            Dim ap = _item.Appearance
            If ap.BackColor <> Color.Empty Then BackColor = ap.BackColor
            If ap.ForeColor <> Color.Empty Then ForeColor = ap.ForeColor
            If ap.Font IsNot Nothing Then Font = ap.Font
            If ap.Options.UseTextOptions OrElse ap.TextOptions.HAlignment <> HorzAlignment.Default Then TextAlign = ap.TextOptions.ToHorizontalAlignment()
        End Sub

        ''' <summary>Applies the settings to the control.</summary>
        Protected Overridable Sub OnPropertiesChanged()
            MyBase.ReadOnly = _item.ReadOnly
        End Sub

        Public Property EnterMoveNextControl As Boolean
        ''' <summary>
        ''' SuperTip is only stored in this stub, so no tooltip appears, unlike DevExpress, which
        ''' shows it when the pointer rests on the editor.
        ''' </summary>
        Public Property SuperTip As SuperToolTip
        ''' <summary>
        ''' ErrorText is only stored in this stub, unlike DevExpress, which shows an error icon with
        ''' this text beside the editor when it is not empty.
        ''' </summary>
        Public Property ErrorText As String = ""
        Public Property IsModified As Boolean

        ''' <summary>The editor's value. Setting it shows its text; EditValueChanged is raised when it changes.</summary>
        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If SameValue(_editValue, value) AndAlso (value Is Nothing OrElse _editValue Is Nothing OrElse value.GetType() Is _editValue.GetType()) Then
                    RefreshText()
                    Return
                End If
                _editValue = value
                RefreshText()
                OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property

        Protected Shared Function SameValue(a As Object, b As Object) As Boolean
            Return RepositoryItemLookUpEditBase.ValuesEqual(a, b)
        End Function

        ''' <summary>Sets the value from the user's typing, without rewriting the text.</summary>
        Protected Sub SetValueFromText(value As Object)
            If SameValue(_editValue, value) AndAlso (value Is Nothing) = (_editValue Is Nothing) Then Return
            _editValue = value
            IsModified = True
            OnEditValueChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            If _item.IsLoading Then Return
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        ''' <summary>Shows the text for the value: the display text, or the edit text while the editor has focus.</summary>
        Public Sub RefreshText()
            SetTextInternal(If(ContainsFocus, GetEditText(_editValue), GetDisplayText(_editValue)))
        End Sub

        ''' <summary>Sets the text as typing does (the value follows; no reformatting).</summary>
        Protected Sub SetRawText(t As String)
            MyBase.Text = t
        End Sub

        Protected Sub SetTextInternal(t As String)
            If t Is Nothing Then t = ""
            If MyBase.Text = t Then Return
            _updating = True
            Try
                MyBase.Text = t
            Finally
                _updating = False
            End Try
        End Sub

        Protected Overridable Function GetDisplayText(value As Object) As String
            Return _item.GetDisplayText(value)
        End Function

        Protected Overridable Function GetEditText(value As Object) As String
            Return GetDisplayText(value)
        End Function

        ''' <summary>The value that a text stands for.</summary>
        Protected Overridable Function ParseText(text As String) As Object
            Return text
        End Function

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If Not ContainsFocus Then RefreshText()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _updating Then SetValueFromText(ParseText(MyBase.Text))
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            RefreshText()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            SetValueFromText(ParseText(MyBase.Text))
            SetTextInternal(GetDisplayText(_editValue))
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso EnterMoveNextControl Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.None AndAlso EnterMoveNextControl AndAlso Not (Multiline AndAlso AcceptsReturn) Then
                e.Handled = True : e.SuppressKeyPress = True
                MoveToNextControl(Me)
            End If
        End Sub

        ''' <summary>Moves the focus to the next control in tab order, as Tab does; not when a KeyDown handler already moved it.</summary>
        Friend Shared Sub MoveToNextControl(c As Control)
            If Not c.ContainsFocus Then Return
            Dim top As Control = c.FindForm()
            If top Is Nothing Then top = c.Parent
            If top IsNot Nothing Then top.SelectNextControl(c, True, True, True, True)
        End Sub

        ''' <summary>Sends the value to data bindings, as validation does.</summary>
        Public Sub DoValidate()
            ' DoValidate raises no Validating or Validated event and returns no result in this
            ' stub, unlike DevExpress, whose DoValidate runs the editor's validation and returns
            ' whether it passed.
            SetValueFromText(ParseText(MyBase.Text))
            For Each b As Binding In DataBindings
                b.WriteValue()
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _item IsNot Nothing Then
                RemoveHandler _item.PropertiesChanged, AddressOf ItemChanged
                RemoveHandler _item.Appearance.Changed, AddressOf AppearanceChanged
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A text box with a mask, display and edit formats.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(PropertiesItem, RepositoryItemTextEdit)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim p = Properties
            CharacterCasing = p.CharacterCasing
            If p.PasswordChar <> Nothing Then PasswordChar = p.PasswordChar
            If p.MaxLength > 0 Then MaxLength = p.MaxLength
            If Not _updating AndAlso _editValue IsNot Nothing Then RefreshText()
        End Sub

        Protected Overrides Function GetEditText(value As Object) As String
            Dim p = Properties
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If p.Mask.IsNumeric Then
                Dim d = ToDecimal(value)
                Return If(d.HasValue, p.Mask.FormatNumber(d.Value), "")
            End If
            If p.EditFormat.FormatType <> FormatType.None AndAlso p.EditFormat.FormatString <> "" Then Return p.EditFormat.GetDisplayText(value)
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Protected Overrides Function GetDisplayText(value As Object) As String
            Dim p = Properties
            ' The mask formats the text shown out of the editor only where UseMaskAsDisplayFormat says so.
            If p.Mask.IsNumeric AndAlso p.Mask.UseMaskAsDisplayFormat AndAlso p.DisplayFormat.FormatType = FormatType.None Then
                If value Is Nothing OrElse IsDBNull(value) Then Return ""
                Dim d = ToDecimal(value)
                If d.HasValue Then Return p.Mask.FormatNumber(d.Value)
            End If
            Return MyBase.GetDisplayText(value)
        End Function

        Friend Shared Function ToDecimal(value As Object) As Decimal?
            If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            If TypeOf value Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(value).Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, ""), NumberStyles.Number, CultureInfo.CurrentCulture, d) Then Return d
                Return Nothing
            End If
            Try
                Return Convert.ToDecimal(value, CultureInfo.CurrentCulture)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ''' <summary>Numeric masks give a number of the type the value had (Decimal by default); other masks give the text.</summary>
        Protected Overrides Function ParseText(text As String) As Object
            Dim p = Properties
            If p.Mask.IsNumeric Then
                Dim d = p.Mask.ParseNumber(text)
                ' A text no typing could give (set in code, e.g. a job type's name) stays the value, as shown.
                If Not d.HasValue Then Return If(Not p.Mask.IsValidPrefix(text), text, Nothing)
                Return ConvertLike(d.Value, _editValue)
            End If
            Return text
        End Function

        Friend Shared Function ConvertLike(d As Decimal, sample As Object) As Object
            Try
                ' An integer value stays an integer only while no decimals are typed.
                If d <> Decimal.Truncate(d) AndAlso (TypeOf sample Is Integer OrElse TypeOf sample Is Long OrElse TypeOf sample Is Short) Then Return d
                If TypeOf sample Is Integer Then Return CInt(d)
                If TypeOf sample Is Long Then Return CLng(d)
                If TypeOf sample Is Short Then Return CShort(d)
                If TypeOf sample Is Double Then Return CDbl(d)
                If TypeOf sample Is Single Then Return CSng(d)
            Catch ex As OverflowException
            End Try
            Return d
        End Function

        ''' <summary>Masks check each typed character: a character that would make the text unacceptable is refused.</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse MyBase.ReadOnly Then Return
            Dim m = Properties.Mask
            ' Masks for which neither IsNumeric nor IsRegEx holds leave typing unchecked in this
            ' stub, unlike DevExpress, which checks typed characters against every kind of mask it
            ' offers.
            If Not (m.IsNumeric OrElse m.IsRegEx) Then Return
            Dim ch = e.KeyChar
            If CharacterCasing = CharacterCasing.Upper Then ch = Char.ToUpper(ch)
            If CharacterCasing = CharacterCasing.Lower Then ch = Char.ToLower(ch)
            e.Handled = True
            Dim result As String = Nothing, caret As Integer
            If m.TryInput(MyBase.Text, SelectionStart, SelectionLength, ch, result, caret) Then
                SetRawText(result)
                SelectionStart = Math.Min(caret, MyBase.Text.Length)
                SelectionLength = 0
            ElseIf m.BeepOnError Then
                Media.SystemSounds.Beep.Play()
            End If
        End Sub

        ''' <summary>Types one character as the keyboard would (masks apply). Returns False when it was refused.</summary>
        Public Function TypeChar(ch As Char) As Boolean
            Dim before = MyBase.Text
            Dim e As New KeyPressEventArgs(ch)
            OnKeyPress(e)
            If Not e.Handled Then
                Dim st = SelectionStart
                SetRawText(before.Substring(0, st) & ch & before.Substring(st + SelectionLength))
                SelectionStart = st + 1
                Return True
            End If
            Return MyBase.Text <> before
        End Function
    End Class

    ''' <summary>A text editor with buttons at its right; pressing one raises ButtonClick (here and on Properties).
    ''' The buttons sit in a small strip placed over the editor's right end as a sibling control (a TextBox does not show child controls under Mono).</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Public Event ButtonClick As EventHandler(Of ButtonPressedEventArgs)
        Private _strip As FlowLayoutPanel
        Private _shown As Boolean = True

        Public Sub New()
            _strip = New FlowLayoutPanel With {.WrapContents = False, .Margin = Padding.Empty, .Padding = Padding.Empty, .TabStop = False}
            BuildButtons()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(PropertiesItem, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            If Properties.TextEditStyle <> TextEditStyles.Standard Then MyBase.ReadOnly = True
            If _strip IsNot Nothing Then BuildButtons()
        End Sub

        ''' <summary>The buttons shown: Properties.Buttons, or the editor's default ones when that is empty.</summary>
        Protected Overridable Function ShownButtons() As IList(Of EditorButton)
            Return Properties.Buttons
        End Function

        Private Sub BuildButtons()
            If _strip Is Nothing Then Return
            For Each c As Control In _strip.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            _strip.Controls.Clear()
            For Each eb In ShownButtons()
                If Not eb.Visible Then Continue For
                Dim b As New EditorButtonControl With {.Image = eb.Image, .Enabled = eb.Enabled, .TabStop = False,
                                          .FlatStyle = FlatStyle.Flat, .Margin = Padding.Empty, .Padding = Padding.Empty,
                                          .Width = If(eb.Width > 0, eb.Width, 17), .Tag = eb}
                If eb.Caption <> "" Then b.Text = eb.Caption
                b.FlatAppearance.BorderSize = 0
                AddHandler b.Click, Sub(s, ev) PerformButtonClick(DirectCast(DirectCast(s, Button).Tag, EditorButton))
                _strip.Controls.Add(b)
            Next
            PlaceStrip()
        End Sub

        ''' <summary>Keeps the button strip over the editor's right end, in the editor's parent.</summary>
        Private Sub PlaceStrip()
            If _strip Is Nothing Then Return
            If Parent Is Nothing OrElse _strip.Controls.Count = 0 Then
                If _strip.Parent IsNot Nothing Then _strip.Parent.Controls.Remove(_strip)
                Return
            End If
            If _strip.Parent IsNot Parent Then
                If _strip.Parent IsNot Nothing Then _strip.Parent.Controls.Remove(_strip)
                Parent.Controls.Add(_strip)
            End If
            Dim w = 0
            Dim h = Math.Max(Height - 4, 10)
            For Each c As Control In _strip.Controls
                c.Height = h
                w += c.Width
            Next
            _strip.Bounds = New Rectangle(Right - w - 2, Top + 2, w, h)
            _strip.Anchor = Anchor
            _strip.Visible = _shown
            _strip.Enabled = Enabled
            _strip.BringToFront()
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            PlaceStrip()
        End Sub

        Protected Overrides Sub OnLocationChanged(e As EventArgs)
            MyBase.OnLocationChanged(e)
            PlaceStrip()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            PlaceStrip()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            PlaceStrip()
        End Sub

        Protected Overrides Sub SetVisibleCore(value As Boolean)
            _shown = value
            MyBase.SetVisibleCore(value)
            PlaceStrip()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _strip IsNot Nothing Then
                If _strip.Parent IsNot Nothing Then _strip.Parent.Controls.Remove(_strip)
                _strip.Dispose()
                _strip = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>Acts as if the user pressed button eb.</summary>
        Public Overridable Sub PerformButtonClick(eb As EditorButton)
            Dim e As New ButtonPressedEventArgs(eb)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            For Each eb In ShownButtons()
                If eb.Shortcut IsNot Nothing AndAlso eb.Shortcut.Key = e.KeyData Then
                    PerformButtonClick(eb) : e.Handled = True : Return
                End If
            Next
        End Sub
    End Class

    ''' <summary>A button of a ButtonEdit; arrows and dots are drawn for the predefined kinds.</summary>
    Friend Class EditorButtonControl
        Inherits Button
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim eb = TryCast(Tag, EditorButton)
            If eb Is Nothing OrElse eb.Caption <> "" OrElse eb.Image IsNot Nothing Then Return
            Dim cx = ClientSize.Width \ 2, cy = ClientSize.Height \ 2
            Using br As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                Select Case eb.Kind
                    Case ButtonPredefines.Combo, ButtonPredefines.Down
                        e.Graphics.FillPolygon(br, {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
                    Case ButtonPredefines.Up
                        e.Graphics.FillPolygon(br, {New Point(cx - 4, cy + 2), New Point(cx + 4, cy + 2), New Point(cx, cy - 2)})
                    Case ButtonPredefines.Glyph
                    Case Else
                        For k = -1 To 1
                            e.Graphics.FillRectangle(br, cx + k * 4 - 1, cy, 2, 2)
                        Next
                End Select
            End Using
        End Sub
    End Class

    ''' <summary>A borderless window that shows an editor's drop-down content under it.</summary>
    Friend Class PopupWindow
        Inherits Form
        Private ReadOnly _content As Control
        Private ReadOnly _closeOnDeactivate As Boolean
        Public Event WindowClosed As EventHandler

        Public Sub New(owner As Control, content As Control, size As Size, closeOnDeactivate As Boolean)
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            KeyPreview = True
            _content = content
            _closeOnDeactivate = closeOnDeactivate
            content.Dock = DockStyle.Fill
            content.Visible = True
            Controls.Add(content)
            ClientSize = size
            Location = owner.PointToScreen(New Point(0, owner.Height))
        End Sub

        Protected Overrides Sub OnDeactivate(e As EventArgs)
            MyBase.OnDeactivate(e)
            If _closeOnDeactivate AndAlso Visible Then BeginInvoke(New MethodInvoker(AddressOf Close))
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            ' Escape closes the window in this stub as any other close does, so the owner's
            ' OnPopupClosed still takes the drop-down's result, unlike DevExpress, where Escape
            ' cancels the drop-down.
            If e.KeyCode = Keys.Escape Then Close()
        End Sub

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            Controls.Remove(_content)
            MyBase.OnFormClosed(e)
            RaiseEvent WindowClosed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>An editor with a drop-down: ShowPopup, ClosePopup, IsPopupOpen; F4 or Alt+Down opens it.</summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit

        Private _popup As PopupWindow
        Private Shared ReadOnly _defaultButtons As New List(Of EditorButton) From {New EditorButton(ButtonPredefines.Combo)}
        Public Event Popup As EventHandler
        Public Event Closed As EventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(PropertiesItem, RepositoryItemPopupBase)
            End Get
        End Property

        Protected Overrides Function ShownButtons() As IList(Of EditorButton)
            If Properties.Buttons.Count = 0 Then Return _defaultButtons
            Return Properties.Buttons
        End Function

        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return _popup IsNot Nothing
            End Get
        End Property

        ''' <summary>The control shown in the drop-down (Nothing: no drop-down).</summary>
        Protected Overridable Function CreatePopupContent() As Control
            Return Nothing
        End Function

        Protected Overridable Function PopupSize(content As Control) As Size
            Return New Size(Math.Max(Width, 120), 150)
        End Function

        ''' <summary>True when the drop-down closes as soon as it loses the focus.</summary>
        Protected Overridable Function CloseOnDeactivate() As Boolean
            Return Properties.CloseOnLostFocus OrElse Properties.CloseOnOuterMouseClick
        End Function

        Public Overridable Sub ShowPopup()
            If _popup IsNot Nothing OrElse Not Enabled OrElse Properties.ReadOnly Then Return
            Dim content = CreatePopupContent()
            If content Is Nothing Then Return
            _popup = New PopupWindow(Me, content, PopupSize(content), CloseOnDeactivate())
            AddHandler _popup.WindowClosed, AddressOf PopupClosed
            _popup.Show(FindForm())
            RaiseEvent Popup(Me, EventArgs.Empty)
        End Sub

        Public Overridable Sub ClosePopup()
            If _popup IsNot Nothing Then _popup.Close()
        End Sub

        Public Sub CancelPopup()
            ' Cancelling closes the drop-down exactly as ClosePopup does in this stub, so
            ' OnPopupClosed still runs and a MemoExEdit keeps the text typed in its drop-down,
            ' unlike DevExpress, which discards the drop-down's changes on cancel.
            ClosePopup()
        End Sub

        Private Sub PopupClosed(sender As Object, e As EventArgs)
            Dim p = _popup
            _popup = Nothing
            If p IsNot Nothing Then p.Dispose()
            OnPopupClosed()
            RaiseEvent Closed(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnPopupClosed()
        End Sub

        Public Overrides Sub PerformButtonClick(eb As EditorButton)
            If eb.Kind = ButtonPredefines.Combo OrElse eb.Kind = ButtonPredefines.Down OrElse Properties.Buttons.Count = 0 OrElse eb Is Properties.Buttons(0) Then
                If IsPopupOpen Then ClosePopup() Else ShowPopup()
            End If
            MyBase.PerformButtonClick(eb)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.F4 OrElse (e.KeyCode = Keys.Down AndAlso e.Alt) Then
                ShowPopup() : e.Handled = True : Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If Properties.TextEditStyle <> TextEditStyles.Standard AndAlso Properties.ShowDropDown = ShowDropDown.SingleClick Then ShowPopup()
        End Sub

        ''' <summary>Closes the drop-down after a choice and gives the focus back.</summary>
        Protected Sub FinishChoice()
            ClosePopup()
            Focus()
            SelectAll()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then ClosePopup()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A combo: a text editor whose drop-down lists Properties.Items. EditValue is the chosen item (or the typed text).</summary>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Private _lastIndex As Integer = -1

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(PropertiesItem, RepositoryItemComboBox)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.IndexOf(_editValue)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.Items(value)
                End If
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                Return If(i >= 0, Properties.Items(i), _editValue)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            Dim i = SelectedIndex
            If i <> _lastIndex Then
                _lastIndex = i
                If Properties.IsLoading Then Return
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return MyBase.GetDisplayText(value)
        End Function

        ''' <summary>Typed text picks the item with that text, else stays text.</summary>
        Protected Overrides Function ParseText(text As String) As Object
            Dim i = Properties.Items.IndexOf(text)
            If i >= 0 Then Return Properties.Items(i)
            Return MyBase.ParseText(text)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If Not IsPopupOpen AndAlso Not e.Alt AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) AndAlso Not Properties.ReadOnly AndAlso Properties.Items.Count > 0 Then
                Dim i = SelectedIndex + If(e.KeyCode = Keys.Down, 1, -1)
                If i >= 0 AndAlso i < Properties.Items.Count Then SelectedIndex = i : SelectAll()
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Function CreatePopupContent() As Control
            Dim lb As New ListBox With {.IntegralHeight = False, .BorderStyle = BorderStyle.FixedSingle}
            For Each it In Properties.Items
                lb.Items.Add(it)
            Next
            lb.SelectedIndex = SelectedIndex
            Dim pick = Sub()
                           If lb.SelectedIndex >= 0 Then SelectedIndex = lb.SelectedIndex
                           FinishChoice()
                       End Sub
            AddHandler lb.Click, Sub() pick()
            AddHandler lb.KeyDown, Sub(s, ev)
                                       If ev.KeyCode = Keys.Enter Then pick()
                                   End Sub
            Return lb
        End Function

        Protected Overrides Function PopupSize(content As Control) As Size
            Dim rows = Math.Max(1, Math.Min(Properties.Items.Count, Properties.DropDownRows))
            Return New Size(Math.Max(Width, 80), rows * (Font.Height + 2) + 4)
        End Function
    End Class

    ''' <summary>Base of the lookups: EditValue is the ValueMember of a row of Properties.DataSource, Text its DisplayMember.</summary>
    Public Class LookUpEditBase
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(PropertiesItem, RepositoryItemLookUpEditBase)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            If Not _updating AndAlso _editValue IsNot Nothing AndAlso Not ContainsFocus Then RefreshText()
        End Sub

        Protected Overrides Function GetDisplayText(value As Object) As String
            Return Properties.GetDisplayText(value)
        End Function

        Protected Overrides Function GetEditText(value As Object) As String
            Return Properties.GetDisplayText(value)
        End Function

        ''' <summary>A text picks the row shown with it; no row, no value.</summary>
        Protected Overrides Function ParseText(text As String) As Object
            Dim i = Properties.FindRowIndexByDisplayText(text)
            If i < 0 Then Return Nothing
            Return Properties.GetKeyValue(i)
        End Function

        ''' <summary>Index of the chosen row in the list (-1: none). Setting it chooses that row.</summary>
        Public Property ItemIndex As Integer
            Get
                Return Properties.FindRowIndexByValue(_editValue)
            End Get
            Set(value As Integer)
                EditValue = If(value < 0, Nothing, Properties.GetKeyValue(value))
            End Set
        End Property

        ''' <summary>A field of the chosen row.</summary>
        Public Function GetColumnValue(fieldName As String) As Object
            Dim row = Properties.GetDataSourceRowByKeyValue(_editValue)
            If row Is Nothing Then Return Nothing
            Return RepositoryItemLookUpEditBase.GetFieldValue(row, fieldName)
        End Function

        Public Function GetSelectedDataRow() As Object
            Return Properties.GetDataSourceRowByKeyValue(_editValue)
        End Function

        ''' <summary>Auto-complete: a typed character completes the text to the first row starting with it; a character that starts no row is refused.</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Char.IsControl(e.KeyChar) OrElse MyBase.ReadOnly OrElse Properties.Mask.IsNumeric OrElse Properties.Mask.IsRegEx Then
                MyBase.OnKeyPress(e)
                Return
            End If
            Dim lp = TryCast(Properties, RepositoryItemLookUpEdit)
            If lp IsNot Nothing AndAlso lp.SearchMode <> SearchMode.AutoComplete Then
                MyBase.OnKeyPress(e)
                Return
            End If
            Dim prefix = MyBase.Text.Substring(0, SelectionStart) & e.KeyChar
            Dim rows = Properties.GetRows()
            For i = 0 To rows.Count - 1
                Dim t = Properties.GetRowDisplayText(i)
                If t.StartsWith(prefix, StringComparison.CurrentCultureIgnoreCase) Then
                    e.Handled = True
                    SetRawText(t)
                    SelectionStart = prefix.Length
                    SelectionLength = t.Length - prefix.Length
                    Return
                End If
            Next
            If rows.Count > 0 Then e.Handled = True
        End Sub

        ''' <summary>The fields the drop-down shows: (field, caption) pairs.</summary>
        Protected Overridable Function PopupColumns() As List(Of KeyValuePair(Of String, String))
            Dim cols As New List(Of KeyValuePair(Of String, String))
            Dim f = If(Properties.DisplayMember <> "", Properties.DisplayMember, Properties.ValueMember)
            cols.Add(New KeyValuePair(Of String, String)(f, f))
            Return cols
        End Function

        Protected Overrides Function CreatePopupContent() As Control
            Dim lv As New ListView With {.View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False, .GridLines = True}
            Dim cols = PopupColumns()
            For Each c In cols
                lv.Columns.Add(c.Value, 100)
            Next
            Dim rows = Properties.GetRows()
            Dim cur = ItemIndex
            For i = 0 To rows.Count - 1
                Dim item As New ListViewItem(RepositoryItemLookUpEditBase.FieldText(rows(i), cols(0).Key))
                For k = 1 To cols.Count - 1
                    item.SubItems.Add(RepositoryItemLookUpEditBase.FieldText(rows(i), cols(k).Key))
                Next
                item.Tag = i
                If i = cur Then item.Selected = True
                lv.Items.Add(item)
            Next
            Dim pick = Sub()
                           If lv.SelectedItems.Count > 0 Then ItemIndex = CInt(lv.SelectedItems(0).Tag)
                           FinishChoice()
                       End Sub
            AddHandler lv.ItemActivate, Sub() pick()
            AddHandler lv.Click, Sub() pick()
            AddHandler lv.KeyDown, Sub(s, ev)
                                       If ev.KeyCode = Keys.Enter Then pick()
                                   End Sub
            Return lv
        End Function

        Protected Overrides Function PopupSize(content As Control) As Size
            Dim w = Math.Max(Width, Properties.PopupWidth)
            Return New Size(Math.Max(w, 150), 180)
        End Function
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(PropertiesItem, RepositoryItemLookUpEdit)
            End Get
        End Property

        Protected Overrides Function PopupColumns() As List(Of KeyValuePair(Of String, String))
            Dim cols As New List(Of KeyValuePair(Of String, String))
            For Each c In Properties.Columns
                If c.Visible Then cols.Add(New KeyValuePair(Of String, String)(c.FieldName, If(c.Caption <> "", c.Caption, c.FieldName)))
            Next
            ' With Columns empty, this stub lists only the display field (or the value field),
            ' unlike DevExpress, which creates a column for each field of the data source when
            ' Columns is empty.
            If cols.Count = 0 Then Return MyBase.PopupColumns()
            Return cols
        End Function
    End Class

    Public Class GridLookUpEditBase
        Inherits LookUpEditBase
    End Class

    ''' <summary>A lookup whose drop-down is described by a grid view (Properties.View); the list shows the display field.</summary>
    Public Class GridLookUpEdit
        Inherits GridLookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return DirectCast(PropertiesItem, RepositoryItemGridLookUpEdit)
            End Get
        End Property

        Protected Overrides Function PopupSize(content As Control) As Size
            Return New Size(Math.Max(Width, Math.Max(Properties.PopupFormWidth, 150)), 180)
        End Function
    End Class

    Public Class BaseSpinEdit
        Inherits ButtonEdit
    End Class

    ''' <summary>A numeric editor with up/down: Value (Decimal) within MinValue..MaxValue (no limit when both are 0), stepped by Increment.</summary>
    Public Class SpinEdit
        Inherits BaseSpinEdit

        Private Shared ReadOnly _spinButtons As New List(Of EditorButton) From {New EditorButton(ButtonPredefines.Up), New EditorButton(ButtonPredefines.Down)}

        Public Sub New()
            _editValue = 0D
            RefreshText()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(PropertiesItem, RepositoryItemSpinEdit)
            End Get
        End Property

        Protected Overrides Function ShownButtons() As IList(Of EditorButton)
            Return _spinButtons
        End Function

        Public Property Value As Decimal
            Get
                Dim d = ToDecimal(_editValue)
                Return If(d.HasValue, d.Value, 0D)
            End Get
            Set(value As Decimal)
                EditValue = Clamp(value)
            End Set
        End Property

        Private Function Clamp(v As Decimal) As Decimal
            Dim p = Properties
            If p.MaxValue = 0D AndAlso p.MinValue = 0D Then Return v
            Return Math.Max(p.MinValue, Math.Min(p.MaxValue, v))
        End Function

        Public Sub Spin(up As Boolean)
            If Properties.ReadOnly Then Return
            Value = Clamp(Value + If(up, Properties.Increment, -Properties.Increment))
            SelectAll()
        End Sub

        Public Overrides Sub PerformButtonClick(eb As EditorButton)
            If eb.Kind = ButtonPredefines.Up OrElse eb.Kind = ButtonPredefines.Down Then
                Spin(eb.Kind = ButtonPredefines.Up)
            End If
            MyBase.PerformButtonClick(eb)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                Spin(e.KeyCode = Keys.Up) : e.Handled = True : Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            Dim d = Properties.Mask.ParseNumber(MyBase.Text)
            If d.HasValue AndAlso Clamp(d.Value) <> d.Value Then SetTextInternal(Properties.Mask.FormatNumber(Clamp(d.Value)))
            MyBase.OnLeave(e)
        End Sub
    End Class

    ''' <summary>A numeric editor (the calculator drop-down is not drawn).</summary>
    Public Class CalcEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCalcEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(PropertiesItem, RepositoryItemCalcEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Dim d = ToDecimal(_editValue)
                Return If(d.HasValue, d.Value, 0D)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
    End Class

    ''' <summary>A multi-line text editor.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            WordWrap = True
            ScrollBars = ScrollBars.Vertical
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(PropertiesItem, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim p = TryCast(PropertiesItem, RepositoryItemMemoEdit)
            If p IsNot Nothing Then
                ScrollBars = p.ScrollBars : WordWrap = p.WordWrap : AcceptsReturn = p.AcceptsReturn
            End If
        End Sub
    End Class

    ''' <summary>A one-line editor whose drop-down edits the whole multi-line text.</summary>
    Public Class MemoExEdit
        Inherits PopupBaseEdit
        Private _box As TextBox

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoExEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoExEdit
            Get
                Return DirectCast(PropertiesItem, RepositoryItemMemoExEdit)
            End Get
        End Property

        Protected Overrides Function GetEditText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Protected Overrides Function CreatePopupContent() As Control
            _box = New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = Properties.ScrollBars, .Text = GetEditText(_editValue)}
            Return _box
        End Function

        Protected Overrides Function PopupSize(content As Control) As Size
            Return New Size(Math.Max(Width, Properties.PopupStartSize.Width), Math.Max(60, Properties.PopupStartSize.Height))
        End Function

        ''' <summary>
        ''' Closing the drop-down always writes its text to EditValue in this stub, unlike the
        ''' DevExpress drop-down, which has OK and Cancel buttons and applies the text only on OK.
        ''' </summary>
        Protected Overrides Sub OnPopupClosed()
            If _box IsNot Nothing Then
                EditValue = _box.Text
                _box.Dispose() : _box = Nothing
            End If
        End Sub
    End Class

    ''' <summary>An editor whose drop-down shows a PopupContainerControl (Properties.PopupControl).</summary>
    Public Class PopupContainerEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupContainerEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return DirectCast(PropertiesItem, RepositoryItemPopupContainerEdit)
            End Get
        End Property

        Protected Overrides Function CreatePopupContent() As Control
            Dim pc = Properties.PopupControl
            If pc Is Nothing Then Return Nothing
            pc.OwnerEdit = Me
            If pc.Parent IsNot Nothing Then pc.Parent.Controls.Remove(pc)
            Return pc
        End Function

        Protected Overrides Function PopupSize(content As Control) As Size
            Dim pc = Properties.PopupControl
            Return New Size(Math.Max(pc.Width, 50), Math.Max(pc.Height, 30))
        End Function

        Protected Overrides Function CloseOnDeactivate() As Boolean
            Dim pc = Properties.PopupControl
            Dim own = pc.PopupContainerProperties
            Return MyBase.CloseOnDeactivate() AndAlso (own.CloseOnLostFocus OrElse own.CloseOnOuterMouseClick)
        End Function

        Protected Overrides Sub OnPopupClosed()
            Dim pc = Properties.PopupControl
            If pc IsNot Nothing Then pc.Dock = DockStyle.None : pc.Visible = False
        End Sub
    End Class

End Namespace
