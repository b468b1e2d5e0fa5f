' Stand-in for DevExpress.XtraEditors.Controls: editor buttons, list items, lookup columns, their collections, enums and event args.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Left
        Up
        Down
        Ellipsis
        Combo
        Plus
        Minus
        Delete
        OK
        Undo
    End Enum

    Public Enum HeaderClickMode
        [Default]
        Sorting
        AutoSearch
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    Public Enum PopupBorderStyles
        [Default]
        Simple
        Flat
        Style3D
        NoBorder
    End Enum

    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
    End Enum

    Public Enum ShowDropDown
        SingleClick
        DoubleClick
        Never
    End Enum

    Public Enum StyleIndeterminate
        Unchecked
        Inactive
        Grayed
        [False]
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    ''' <summary>A collection that tells its owner when it changes.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits Collection(Of T)
        Public Event Changed As EventHandler
        Private _adding As Boolean
        Public Sub AddRange(items As T())
            If items Is Nothing Then Return
            _adding = True
            For Each it In items
                Add(it)
            Next
            _adding = False
            OnChanged()
        End Sub
        Protected Sub OnChanged()
            If Not _adding Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item) : OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item) : OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : OnChanged()
        End Sub
    End Class

    ''' <summary>Combo box items (any objects; their text is ToString).</summary>
    Public Class ComboBoxItemCollection
        Inherits System.Collections.CollectionBase
        Public Event Changed As EventHandler
        Public Function Add(item As Object) As Integer
            Return List.Add(item)
        End Function
        Public Sub AddRange(items As Object())
            For Each it In items
                InnerList.Add(it)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Default Public Property Item(index As Integer) As Object
            Get
                Return List(index)
            End Get
            Set(value As Object)
                List(index) = value
            End Set
        End Property
        Public Function IndexOf(item As Object) As Integer
            If item Is Nothing Then Return -1
            For i = 0 To InnerList.Count - 1
                If Object.Equals(InnerList(i), item) OrElse String.Equals(Convert.ToString(InnerList(i)), Convert.ToString(item)) Then Return i
            Next
            Return -1
        End Function
        Public Sub Insert(index As Integer, item As Object)
            List.Insert(index, item)
        End Sub
        Public Sub Remove(item As Object)
            List.Remove(item)
        End Sub
        Public Function Contains(item As Object) As Boolean
            Return IndexOf(item) >= 0
        End Function
        Protected Overrides Sub OnClearComplete()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnSetComplete(index As Integer, oldValue As Object, newValue As Object)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A button shown at the right of a button edit.</summary>
    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property ImageAlignment As HorzAlignment
        Public Property Image As Image
        Public Property Shortcut As KeyShortcut
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Tag As Object

        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageAlignment As HorzAlignment, image As Image)
            Me.Kind = kind : Me.Caption = If(caption, "") : Me.Width = width : Me.Enabled = enabled : Me.Visible = visible
            Me.IsLeft = isLeft : Me.ImageAlignment = imageAlignment : Me.Image = image
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageAlignment As HorzAlignment, image As Image, shortcut As KeyShortcut, appearance As AppearanceObject)
            Me.New(kind, caption, width, enabled, visible, isLeft, imageAlignment, image)
            Me.Shortcut = shortcut
            If appearance IsNot Nothing Then Me.Appearance.Assign(appearance)
        End Sub

        ''' <summary>Text drawn on the button: its caption, else a sign for its kind.</summary>
        Public Function DisplayText() As String
            ' Predefined kinds are drawn as text signs here, such as ▼ for Combo and Down. Undo
            ' falls through to "…". DevExpress paints skin glyphs for these kinds instead.
            If Caption <> "" Then Return Caption
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.Down : Return "▼"
                Case ButtonPredefines.Up : Return "▲"
                Case ButtonPredefines.Left : Return "◄"
                Case ButtonPredefines.Right : Return "►"
                Case ButtonPredefines.Close, ButtonPredefines.Delete : Return "×"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.OK : Return "OK"
                Case ButtonPredefines.Glyph : Return ""
                Case Else : Return "…"
            End Select
        End Function
    End Class

    Public Class EditorButtonCollection
        Inherits NotifyingCollection(Of EditorButton)
    End Class

    ''' <summary>A column of a lookup's drop-down list.</summary>
    Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        ''' <summary>A DevExpress.Data.ColumnSortOrder value (that enum is in the grid assembly).</summary>
        Public Property SortOrder As Object

        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName : Me.Caption = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.FieldName = fieldName : Me.Caption = caption : Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType : Me.FormatString = If(formatString, "") : Me.Visible = visible : Me.Alignment = alignment
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment, sortOrder As Object)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment)
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits NotifyingCollection(Of LookUpColumnInfo)
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>One choice of a radio group: a value and the text shown for it.</summary>
    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = If(description, "")
        End Sub
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class RadioGroupItemCollection
        Inherits NotifyingCollection(Of RadioGroupItem)
        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If ValuesEqual(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
        Friend Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) Then Return b Is Nothing OrElse IsDBNull(b)
            If b Is Nothing OrElse IsDBNull(b) Then Return False
            If Object.Equals(a, b) Then Return True
            Return String.Equals(Convert.ToString(a, Globalization.CultureInfo.InvariantCulture), Convert.ToString(b, Globalization.CultureInfo.InvariantCulture))
        End Function
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    ''' <summary>Validation of an editor's value (the grid's ValidatingEditor).</summary>
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class

End Namespace
