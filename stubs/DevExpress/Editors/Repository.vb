' Stand-in for DevExpress.XtraEditors.Repository: the editor settings ("repository items") shared by stand-alone editors and grid cell editors.
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings of one kind of editor. CreateEditor makes a control that uses these settings (the grid uses it for cell editors);
    ''' GetDisplayText gives the text a value shows with them.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>Raised when a setting that editors show changes.</summary>
        Public Event PropertiesChanged As EventHandler
        Private _readOnly As Boolean
        Private _initCount As Integer

        Public Sub New()
            AddHandler Appearance.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public Property Name As String = ""
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public Property Tag As Object

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnPropertiesChanged()
            End Set
        End Property

        Protected Sub OnPropertiesChanged()
            If _initCount = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>True between BeginInit and EndInit (designer code): editors then raise no value events.</summary>
        Public ReadOnly Property IsLoading As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            OnPropertiesChanged()
        End Sub

        ''' <summary>A new editor control that uses these settings.</summary>
        Public Overridable Function CreateEditor() As Control
            Return New TextEdit
        End Function

        ''' <summary>The text a value shows with these settings.</summary>
        Public Overridable Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Name of the editor kind, as DevExpress reports it.</summary>
        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return "TextEdit"
            End Get
        End Property
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _ccase As CharacterCasing = CharacterCasing.Normal

        Public Sub New()
            AddHandler Mask.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property NullText As String = ""
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property PasswordChar As Char
        Public Property ValidateOnEnterKey As Boolean
        Public Property MaxLength As Integer
        Public Property CharacterCasing As CharacterCasing
            Get
                Return _ccase
            End Get
            Set(value As CharacterCasing)
                _ccase = value : OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Function CreateEditor() As Control
            Return Attach(New TextEdit)
        End Function

        Friend Function Attach(ed As BaseEdit) As BaseEdit
            ed.SetProperties(Me)
            Return ed
        End Function

        ''' <summary>Display text: DisplayFormat when set, else the numeric mask's format, else the value's text.</summary>
        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If DisplayFormat.FormatType <> FormatType.None AndAlso DisplayFormat.FormatString <> "" Then Return DisplayFormat.GetDisplayText(value)
            If Mask.IsNumeric AndAlso Mask.UseMaskAsDisplayFormat Then
                Dim d As Decimal?
                If TypeOf value Is String Then
                    d = Mask.ParseNumber(CStr(value))
                Else
                    Try
                        d = Convert.ToDecimal(value, CultureInfo.CurrentCulture)
                    Catch ex As Exception
                        d = Nothing
                    End Try
                End If
                If d.HasValue Then Return Mask.FormatNumber(d.Value)
            End If
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        ''' <summary>Raised (sender = the editor control) when a button of an editor using these settings is pressed.</summary>
        Public Event ButtonClick As EventHandler(Of ButtonPressedEventArgs)
        Private _style As TextEditStyles

        Public Sub New()
            AddHandler Buttons.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property ButtonsStyle As BorderStyles
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value : OnPropertiesChanged()
            End Set
        End Property

        Public Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As Control
            Return Attach(New ButtonEdit)
        End Function
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Property CloseOnLostFocus As Boolean = True
        Public Property CloseOnOuterMouseClick As Boolean = True
        Public Property PopupSizeable As Boolean = True
        Public Property PopupBorderStyle As PopupBorderStyles
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
        Public Property PopupFormSize As Size
        Public Property PopupFormMinSize As Size
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public Sub New()
            AddHandler Items.Changed, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Overrides Function CreateEditor() As Control
            Return Attach(New ComboBoxEdit)
        End Function
    End Class

    ''' <summary>Lookup settings: the list (DataSource, DataMember), the shown field and the value field.</summary>
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private _ds As Object, _displayMember As String = "", _valueMember As String = ""

        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property PopupWidth As Integer

        ''' <summary>The list's rows (DataRowView for tables and views).</summary>
        Public Function GetRows() As IList
            If _ds Is Nothing Then Return New ArrayList
            Dim lst = ListBindingHelper.GetList(_ds, Nothing)
            If TypeOf lst Is DataTable Then Return DirectCast(lst, DataTable).DefaultView
            If TypeOf lst Is DataSet Then
                Dim dset = DirectCast(lst, DataSet)
                If dset.Tables.Count > 0 Then Return dset.Tables(0).DefaultView
            End If
            Return If(TryCast(lst, IList), New ArrayList)
        End Function

        ''' <summary>The value of field on a row of the list (the row itself when field is empty).</summary>
        Public Shared Function GetFieldValue(row As Object, field As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(field) Then Return row
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.Table.Columns.Contains(field) Then Return drv(field)
                Return Nothing
            End If
            Dim dr = TryCast(row, DataRow)
            If dr IsNot Nothing Then Return If(dr.Table.Columns.Contains(field), dr(field), Nothing)
            Dim pd = TypeDescriptor.GetProperties(row).Find(field, True)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(row)
        End Function

        Public Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) Then Return b Is Nothing OrElse IsDBNull(b)
            If b Is Nothing OrElse IsDBNull(b) Then Return False
            If Object.Equals(a, b) Then Return True
            If IsNumericValue(a) AndAlso IsNumericValue(b) Then
                Try
                    Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
                Catch ex As Exception
                End Try
            End If
            Return String.Equals(Convert.ToString(a, CultureInfo.InvariantCulture).Trim(), Convert.ToString(b, CultureInfo.InvariantCulture).Trim())
        End Function

        Private Shared Function IsNumericValue(o As Object) As Boolean
            Return TypeOf o Is Integer OrElse TypeOf o Is Long OrElse TypeOf o Is Short OrElse TypeOf o Is Byte OrElse TypeOf o Is Decimal OrElse TypeOf o Is Double OrElse TypeOf o Is Single
        End Function

        ''' <summary>Index of the row whose value field equals value (-1 when none).</summary>
        Public Function FindRowIndexByValue(value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            Dim rows = GetRows()
            Dim vm = If(_valueMember <> "", _valueMember, _displayMember)
            For i = 0 To rows.Count - 1
                If ValuesEqual(GetFieldValue(rows(i), vm), value) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>Index of the row whose shown field has this text (-1 when none).</summary>
        Public Function FindRowIndexByDisplayText(text As String) As Integer
            If String.IsNullOrEmpty(text) Then Return -1
            Dim rows = GetRows()
            Dim dm = If(_displayMember <> "", _displayMember, _valueMember)
            For i = 0 To rows.Count - 1
                If String.Equals(FieldText(rows(i), dm), text, StringComparison.CurrentCultureIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Shared Function FieldText(row As Object, field As String) As String
            Dim v = GetFieldValue(row, field)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>The value-field value of row i.</summary>
        Public Function GetKeyValue(i As Integer) As Object
            Dim rows = GetRows()
            If i < 0 OrElse i >= rows.Count Then Return Nothing
            Return GetFieldValue(rows(i), If(_valueMember <> "", _valueMember, _displayMember))
        End Function

        ''' <summary>The shown text of row i.</summary>
        Public Function GetRowDisplayText(i As Integer) As String
            Dim rows = GetRows()
            If i < 0 OrElse i >= rows.Count Then Return ""
            Return FieldText(rows(i), If(_displayMember <> "", _displayMember, _valueMember))
        End Function

        ''' <summary>The row whose shown field has this text, or Nothing.</summary>
        Public Function GetDataSourceRowByDisplayValue(displayValue As Object) As Object
            Dim i = FindRowIndexByDisplayText(Convert.ToString(displayValue))
            If i < 0 Then Return Nothing
            Return GetRows()(i)
        End Function

        ''' <summary>The row whose value field equals keyValue, or Nothing.</summary>
        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            Dim i = FindRowIndexByValue(keyValue)
            If i < 0 Then Return Nothing
            Return GetRows()(i)
        End Function

        ''' <summary>The shown text of the row with this value; NullText for no value; "" when no row has it.</summary>
        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim i = FindRowIndexByValue(value)
            If i < 0 Then Return ""
            Return GetRowDisplayText(i)
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public Sub New()
            AddHandler Columns.Changed, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property SearchMode As SearchMode = SearchMode.AutoComplete
        Public Property ShowFooter As Boolean = True
        Public Property ShowHeader As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property HeaderClickMode As HeaderClickMode
        Public Property DropDownRows As Integer = 7
        Public Overrides Function CreateEditor() As Control
            Return Attach(New LookUpEdit)
        End Function
    End Class

    ''' <summary>Grid lookup settings. View is the drop-down's grid view: it is a DevExpress.XtraGrid.Views.Grid.GridView,
    ''' which lives in the grid assembly, so it is typed Object here and created on first use from that assembly.</summary>
    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Private _view As Object
        Public Property PopupFormWidth As Integer
        Public Property View As Object
            Get
                If _view Is Nothing Then
                    Dim t = Type.GetType("DevExpress.XtraGrid.Views.Grid.GridView, DevExpress.XtraGrid", False)
                    If t IsNot Nothing Then _view = Activator.CreateInstance(t)
                End If
                Return _view
            End Get
            Set(value As Object)
                _view = value
            End Set
        End Property
        Public Overrides Function CreateEditor() As Control
            Return Attach(New GridLookUpEdit)
        End Function
    End Class

    Public Class RepositoryItemBaseSpinEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemBaseSpinEdit
        Public Sub New()
            Mask.MaskType = MaskType.Numeric
            Mask.EditMask = "G"
        End Sub
        Public Property MaxValue As Decimal
        Public Property MinValue As Decimal
        Public Property Increment As Decimal = 1D
        Public Property IsFloatValue As Boolean = True
        Public Overrides Function CreateEditor() As Control
            Return Attach(New SpinEdit)
        End Function
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Public Sub New()
            Mask.MaskType = MaskType.Numeric
            Mask.EditMask = "G"
        End Sub
        Public Property Precision As Integer = 6
        Public Overrides Function CreateEditor() As Control
            Return Attach(New CalcEdit)
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Private _scroll As ScrollBars = ScrollBars.Vertical
        Public Property ScrollBars As ScrollBars
            Get
                Return _scroll
            End Get
            Set(value As ScrollBars)
                _scroll = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property WordWrap As Boolean = True
        Public Property AcceptsReturn As Boolean = True
        Public Overrides Function CreateEditor() As Control
            Return Attach(New MemoEdit)
        End Function
    End Class

    Public Class RepositoryItemBlobBaseEdit
        Inherits RepositoryItemPopupBase
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemBlobBaseEdit
        Public Property PopupStartSize As Size = New Size(300, 150)
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property ShowIcon As Boolean = True
        Public Overrides Function CreateEditor() As Control
            Return Attach(New MemoExEdit)
        End Function
        ''' <summary>Shows the first line of the text, as the cell does.</summary>
        Public Overrides Function GetDisplayText(value As Object) As String
            Dim s = MyBase.GetDisplayText(value)
            Dim nl = s.IndexOfAny({ChrW(13), ChrW(10)})
            Return If(nl >= 0, s.Substring(0, nl), s)
        End Function
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemPopupBase
        Public Property PopupControl As PopupContainerControl
        Public Overrides Function CreateEditor() As Control
            Return Attach(New PopupContainerEdit)
        End Function
    End Class

    ''' <summary>Check settings. The checked/unchecked values are what EditValue (and a grid cell) holds, e.g. "*" and Nothing.</summary>
    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = "Check"
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property NullStyle As StyleIndeterminate = StyleIndeterminate.Grayed
        Public Property AllowGrayed As Boolean
        Public Property GlyphAlignment As HorzAlignment

        ''' <summary>True when value means checked.</summary>
        Public Function IsChecked(value As Object) As Boolean
            Return RepositoryItemLookUpEditBase.ValuesEqual(value, ValueChecked) AndAlso Not (value Is Nothing AndAlso ValueChecked IsNot Nothing)
        End Function

        ''' <summary>The value stored for a check state.</summary>
        Public Function ValueFor(checked As Boolean) As Object
            Return If(checked, ValueChecked, ValueUnchecked)
        End Function

        Public Overrides Function CreateEditor() As Control
            Dim ed As New CheckEdit
            ed.SetProperties(Me)
            Return ed
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            Return If(IsChecked(value), "Checked", "Unchecked")
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public Sub New()
            AddHandler Items.Changed, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Property GlyphAlignment As HorzAlignment
        Public Property Columns As Integer
        Public Overrides Function CreateEditor() As Control
            Dim ed As New RadioGroup
            ed.SetProperties(Me)
            Return ed
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            Dim i = Items.GetItemIndexByValue(value)
            Return If(i >= 0, Items(i).Description, "")
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _mode As PictureSizeMode
        Public Property SizeMode As PictureSizeMode
            Get
                Return _mode
            End Get
            Set(value As PictureSizeMode)
                _mode = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property CustomHeight As Integer
        Public Property ShowMenu As Boolean = True
        Public Overrides Function CreateEditor() As Control
            Dim ed As New PictureEdit
            ed.SetProperties(Me)
            Return ed
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            Return ""
        End Function

        ''' <summary>The image a value holds: an Image, or image file bytes.</summary>
        Public Shared Function ToImage(value As Object) As Image
            If TypeOf value Is Image Then Return DirectCast(value, Image)
            Dim bytes = TryCast(value, Byte())
            If bytes Is Nothing OrElse bytes.Length = 0 Then Return Nothing
            Try
                Using ms As New IO.MemoryStream(bytes)
                    Return New Bitmap(Image.FromStream(ms))
                End Using
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function
    End Class

    ''' <summary>The repository items a grid holds (GridControl.RepositoryItems).</summary>
    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each it In items
                Add(it)
            Next
        End Sub
    End Class

End Namespace
