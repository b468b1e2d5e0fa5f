' Stand-in for DevExpress.Utils: appearance and format objects, tooltips and their enums, written from the program's use.
Imports System.Drawing.Drawing2D
Imports System.Globalization

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    ''' <summary>Which appearance values are in force.</summary>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseImage As Boolean
    End Class

    Public Class TextOptions
        Public Event Changed As EventHandler
        Private _h As HorzAlignment, _v As VertAlignment
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property WordWrap As WordWrap
        Public Property Trimming As Trimming

        ''' <summary>The WinForms content alignment for these options (middle-left by default).</summary>
        Public Function ToContentAlignment() As ContentAlignment
            Dim col As Integer = If(_h = HorzAlignment.Center, 1, If(_h = HorzAlignment.Far, 2, 0))
            Dim row As Integer = If(_v = VertAlignment.Top, 0, If(_v = VertAlignment.Bottom, 2, 1))
            Dim all As ContentAlignment() = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight,
                                             ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                                             ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
            Return all(row * 3 + col)
        End Function

        Public Function ToHorizontalAlignment() As HorizontalAlignment
            If _h = HorzAlignment.Center Then Return HorizontalAlignment.Center
            If _h = HorzAlignment.Far Then Return HorizontalAlignment.Right
            Return HorizontalAlignment.Left
        End Function
    End Class

    ''' <summary>Colours, font and text options of a control or part. Raises Changed when a value is set so owners can apply it.</summary>
    Public Class AppearanceObject
        Public Event Changed As EventHandler
        Private _back As Color = Color.Empty, _back2 As Color = Color.Empty, _fore As Color = Color.Empty, _border As Color = Color.Empty
        Private _font As Font
        Private _image As Image
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property GradientMode As LinearGradientMode

        Public Sub New()
            ' Text option changes here only raise Changed and leave Options.UseTextOptions off,
            ' while DevExpress turns UseTextOptions on when a text option is set.
            AddHandler TextOptions.Changed, Sub() OnChanged()
        End Sub

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : Options.UseBackColor = True : OnChanged()
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return _back2
            End Get
            Set(value As Color)
                _back2 = value : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Options.UseForeColor = True : OnChanged()
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                ' Unlike DevExpress, which turns on the matching Use option when BorderColor or
                ' Image is assigned, this setter and the Image setter below leave UseBorderColor
                ' and UseImage unchanged.
                _border = value : OnChanged()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : Options.UseFont = value IsNot Nothing : OnChanged()
            End Set
        End Property
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : OnChanged()
            End Set
        End Property

        ''' <summary>Copies the set values onto a WinForms control.</summary>
        Public Sub ApplyTo(c As Control)
            If _back <> Color.Empty Then c.BackColor = _back
            If _fore <> Color.Empty Then c.ForeColor = _fore
            If _font IsNot Nothing Then c.Font = _font
        End Sub

        ''' <summary>Copies every value from another appearance.</summary>
        Public Sub Assign(other As AppearanceObject)
            If other Is Nothing Then Return
            _back = other._back : _back2 = other._back2 : _fore = other._fore : _border = other._border
            _font = other._font : _image = other._image : GradientMode = other.GradientMode
            TextOptions.HAlignment = other.TextOptions.HAlignment : TextOptions.VAlignment = other.TextOptions.VAlignment
            TextOptions.WordWrap = other.TextOptions.WordWrap : TextOptions.Trimming = other.TextOptions.Trimming
            OnChanged()
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>A display or edit format: FormatType plus FormatString ("n2" or "{0:n2}").</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType = FormatType.None OrElse String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(value, CultureInfo.CurrentCulture)
            Dim v As Object = value
            If FormatType = FormatType.Numeric AndAlso TypeOf value Is String Then
                Dim d As Decimal
                If Not Decimal.TryParse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return CStr(value)
                v = d
            ElseIf FormatType = FormatType.DateTime AndAlso TypeOf value Is String Then
                Dim dt As Date
                If Not Date.TryParse(CStr(value), dt) Then Return CStr(value)
                v = dt
            End If
            Try
                If FormatString.Contains("{") Then Return String.Format(CultureInfo.CurrentCulture, FormatString, v)
                Return String.Format(CultureInfo.CurrentCulture, "{0:" & FormatString & "}", v)
            Catch ex As FormatException
                Return Convert.ToString(value, CultureInfo.CurrentCulture)
            End Try
        End Function
    End Class

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class BaseToolTipItem
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Image As Image
        Public Property Text As String = ""
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property Items As New ToolTipItemCollection

        ''' <summary>The tip's text: the text of its items, one a line.</summary>
        Public Overrides Function ToString() As String
            Dim parts As New List(Of String)
            For Each it In Items
                Dim ti = TryCast(it, ToolTipItem)
                If ti IsNot Nothing AndAlso ti.Text <> "" Then parts.Add(ti.Text)
            Next
            Return String.Join(Environment.NewLine, parts)
        End Function
    End Class

    ''' <summary>Shows hints: super tips on controls (through a WinForms ToolTip) and ShowHint at a screen point.</summary>
    Public Class ToolTipController
        Inherits Component
        Private ReadOnly _tip As New ToolTip
        Private _hintForm As Form
        ''' <summary>
        ''' Stored only: neither the control tooltips nor ShowHint draw a beak in this stub, unlike
        ''' DevExpress, where it shows hints as callouts.
        ''' </summary>
        Public Property ShowBeak As Boolean

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetSuperTip(control As Control, tip As SuperToolTip)
            If control Is Nothing Then Return
            ' Only the items' Text reaches the user here, joined line by line into a plain
            ' WinForms tooltip; item images and appearances are dropped, where DevExpress draws
            ' the formatted super tip.
            _tip.SetToolTip(control, If(tip Is Nothing, Nothing, tip.ToString()))
        End Sub

        Public Sub ShowHint(text As String, location As Point)
            HideHint()
            Dim f As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual,
                                    .BackColor = SystemColors.Info, .TopMost = True}
            Dim lbl As New Label With {.Text = text, .AutoSize = True, .Padding = New Padding(3)}
            f.Controls.Add(lbl)
            f.Location = location
            f.Size = New Size(lbl.PreferredWidth + 2, lbl.PreferredHeight + 2)
            _hintForm = f
            f.Show()
        End Sub

        Public Sub HideHint()
            If _hintForm IsNot Nothing Then _hintForm.Close() : _hintForm.Dispose() : _hintForm = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then HideHint() : _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Menu
    ''' <summary>Placeholder so that files importing DevExpress.Utils.Menu compile without a warning.</summary>
    Public Class DXMenuItem
        Public Property Caption As String = ""
    End Class
End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        WindowsXP
        Skin
    End Enum

    ''' <summary>Look-and-feel settings; stored only (skins are not drawn).</summary>
    Public Class UserLookAndFeel
        Public Property SkinName As String = "DevExpress Style"
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean

        Public Sub SetStyle(style As LookAndFeelStyle, useWindowsXPTheme As Boolean, useDefaultLookAndFeel As Boolean)
            Me.Style = style
            Me.UseWindowsXPTheme = useWindowsXPTheme
            Me.UseDefaultLookAndFeel = useDefaultLookAndFeel
        End Sub
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        ''' <summary>The application-wide look and feel that every DefaultLookAndFeel shares.</summary>
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return [Default]
            End Get
        End Property
    End Class

End Namespace
