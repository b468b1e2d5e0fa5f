' Stand-in for DevExpress.XtraEditors.Mask: MaskProperties and the mask engine (numeric and regular-expression masks) that editors use to refuse bad input.
Imports System.Globalization

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum

    Public Enum AutoCompleteType
        [Default]
        None
        Strong
        Optimistic
    End Enum

    ''' <summary>An editor's input mask. Numeric masks: n, nK, f, fK, d, dK, c, p, g; RegEx masks: the pattern the whole text must match.</summary>
    Public Class MaskProperties
        Public Event Changed As EventHandler
        Private _type As MaskType = MaskType.None
        Private _mask As String = ""
        Private _regex As RegexMatcher

        Public Property MaskType As MaskType
            Get
                Return _type
            End Get
            Set(value As MaskType)
                _type = value : _regex = Nothing : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property EditMask As String
            Get
                Return _mask
            End Get
            Set(value As String)
                _mask = If(value, "") : _regex = Nothing : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>
        ''' These settings are only stored and copied by Assign. No code here reads them for input
        ''' or display, while DevExpress editors use them for placeholders, error beeps and
        ''' auto-completion.
        ''' </summary>
        Public Property ShowPlaceHolders As Boolean = True
        Public Property AutoComplete As AutoCompleteType = AutoCompleteType.Default
        Public Property BeepOnError As Boolean
        Public Property PlaceHolder As Char = "_"c
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property SaveLiteral As Boolean = True
        Public Property UseMaskAsDisplayFormat As Boolean

        Public Sub Assign(other As MaskProperties)
            _type = other._type : _mask = other._mask : _regex = Nothing
            ShowPlaceHolders = other.ShowPlaceHolders : AutoComplete = other.AutoComplete : BeepOnError = other.BeepOnError
            PlaceHolder = other.PlaceHolder : IgnoreMaskBlank = other.IgnoreMaskBlank
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property IsNumeric As Boolean
            Get
                Return _type = MaskType.Numeric
            End Get
        End Property

        Public ReadOnly Property IsRegEx As Boolean
            Get
                Return (_type = MaskType.RegEx OrElse _type = MaskType.Regular) AndAlso _mask <> ""
            End Get
        End Property

        ' ---- numeric ----

        ''' <summary>Decimal places allowed by a numeric mask (-1: any).</summary>
        Public Function NumericDecimals() As Integer
            Dim m = _mask.Trim()
            If m = "" Then Return -1
            Dim kind = Char.ToLowerInvariant(m(0))
            Dim digits As Integer
            Dim hasDigits = m.Length > 1 AndAlso Integer.TryParse(m.Substring(1), digits)
            Select Case kind
                Case "d"c : Return 0
                Case "n"c, "f"c, "c"c, "p"c : Return If(hasDigits, digits, CultureInfo.CurrentCulture.NumberFormat.NumberDecimalDigits)
                Case "g"c : Return -1
            End Select
            ' A custom pattern such as #,##0.00.
            Dim dot = m.IndexOf("."c)
            If dot < 0 Then Return 0
            Return m.Length - dot - 1
        End Function

        ''' <summary>True when a numeric mask shows thousands separators.</summary>
        Private Function NumericGrouping() As Boolean
            Dim m = _mask.Trim()
            If m = "" Then Return False
            Dim kind = Char.ToLowerInvariant(m(0))
            If kind = "n"c OrElse kind = "c"c Then Return True
            Return m.Contains(",")
        End Function

        ''' <summary>Formats a number as the mask shows it.</summary>
        Public Function FormatNumber(value As Decimal) As String
            Dim dec = NumericDecimals()
            Dim nf = CultureInfo.CurrentCulture.NumberFormat
            If dec < 0 Then Return value.ToString("G", CultureInfo.CurrentCulture)
            Dim kind = If(_mask.Trim() = "", "g"c, Char.ToLowerInvariant(_mask.Trim()(0)))
            If kind = "p"c Then Return (value).ToString("P" & dec, CultureInfo.CurrentCulture)
            Return value.ToString(If(NumericGrouping(), "N", "F") & dec, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Reads the number in a numeric mask's text (separators allowed). Nothing when the text holds none.</summary>
        Public Function ParseNumber(text As String) As Decimal?
            If text Is Nothing Then Return Nothing
            Dim t = text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, "").Replace("%", "").Trim()
            If t = "" OrElse t = "-" OrElse t = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator Then Return Nothing
            Dim d As Decimal
            If Decimal.TryParse(t, NumberStyles.Number Or NumberStyles.AllowCurrencySymbol, CultureInfo.CurrentCulture, d) Then Return d
            Return Nothing
        End Function

        ''' <summary>True when text may stand in the editor while the user types (a prefix of an acceptable text).</summary>
        Public Function IsValidPrefix(text As String) As Boolean
            If text Is Nothing Then text = ""
            If IsNumeric Then
                Dim nf = CultureInfo.CurrentCulture.NumberFormat
                Dim dec = NumericDecimals()
                Dim seenSep = False, decCount = 0
                For i = 0 To text.Length - 1
                    Dim ch = text(i)
                    If Char.IsDigit(ch) Then
                        If seenSep Then decCount += 1
                    ElseIf ch = "-"c AndAlso i = 0 Then
                    ElseIf text.Substring(i).StartsWith(nf.NumberDecimalSeparator) AndAlso Not seenSep AndAlso dec <> 0 Then
                        seenSep = True
                    ElseIf text.Substring(i).StartsWith(nf.NumberGroupSeparator) AndAlso Not seenSep AndAlso NumericGrouping() Then
                    ElseIf ch = "%"c AndAlso _mask.Trim().ToLowerInvariant().StartsWith("p") Then
                    Else
                        Return False
                    End If
                Next
                Return dec < 0 OrElse decCount <= dec
            End If
            If IsRegEx Then Return Matcher().IsPrefix(text)
            ' DateTime, Simple, Custom and the other non-numeric, non-RegEx types accept any text
            ' in this stub. A RegEx mask with an empty pattern also accepts anything. DevExpress
            ' restricts input for the DateTime and Simple types.
            Return True
        End Function

        ''' <summary>True when text is a complete value for the mask (an empty text passes).</summary>
        Public Function IsComplete(text As String) As Boolean
            If String.IsNullOrEmpty(text) Then Return True
            If IsNumeric Then Return IsValidPrefix(text) AndAlso ParseNumber(text).HasValue
            If IsRegEx Then Return Matcher().IsMatch(text)
            Return True
        End Function

        ''' <summary>Applies one typed character to text (replacing the selection). Returns False when the mask refuses it.
        ''' With auto-complete on, fixed characters the pattern demands next (such as "/" in a date) are inserted.</summary>
        Public Function TryInput(text As String, selStart As Integer, selLength As Integer, ch As Char, ByRef result As String, ByRef caret As Integer) As Boolean
            If text Is Nothing Then text = ""
            selStart = Math.Max(0, Math.Min(selStart, text.Length))
            selLength = Math.Max(0, Math.Min(selLength, text.Length - selStart))
            Dim head = text.Substring(0, selStart), tail = text.Substring(selStart + selLength)
            Dim candidate = head & ch & tail
            If IsValidPrefix(candidate) Then
                result = candidate : caret = head.Length + 1 : Return True
            End If
            ' Default, Strong and Optimistic all behave alike here, while DevExpress treats Strong
            ' and Optimistic differently. Forced literals are filled in only when typing at the
            ' end of the text, and at most 8 of them. For example, with pattern \d\d/\d\d and text
            ' "12", typing 3 inserts "/" and gives "12/3".
            If IsRegEx AndAlso AutoComplete <> AutoCompleteType.None AndAlso tail = "" Then
                ' Insert the literal characters the pattern forces before ch.
                Dim filled = head
                For k = 1 To 8
                    Dim forced = Matcher().ForcedNext(filled)
                    If forced Is Nothing Then Exit For
                    filled &= forced
                    If IsValidPrefix(filled & ch) Then
                        result = filled & ch : caret = result.Length : Return True
                    End If
                Next
            End If
            Return False
        End Function

        Private Function Matcher() As RegexMatcher
            If _regex Is Nothing Then _regex = New RegexMatcher(_mask)
            Return _regex
        End Function
    End Class

    ''' <summary>A small regular-expression automaton that can say whether a text is a prefix of a match, as masks need.
    ''' Supports literals, escapes (\d \w \s \p{Lu} \. ...), '.', classes [..], groups, '|', and ? * + {n} {n,m} quantifiers.</summary>
    Friend Class RegexMatcher
        Private Class State
            Public Test As Func(Of Char, Boolean)   ' Nothing for the accepting state
            Public Literal As Char?                 ' the single character Test accepts, if just one
            Public [Next] As Integer = -1
            Public Eps As New List(Of Integer)
        End Class

        Private ReadOnly _states As New List(Of State)
        Private ReadOnly _start As Integer
        Private ReadOnly _accept As Integer
        Private ReadOnly _p As String
        Private _pos As Integer

        ' A fragment: start state and the list of dangling exits to patch.
        Private Structure Frag
            Public Start As Integer
            Public Outs As List(Of Action(Of Integer))
        End Structure

        Public Sub New(pattern As String)
            _p = pattern
            _pos = 0
            Dim f = ParseAlt()
            _accept = NewState()
            Patch(f, _accept)
            _start = f.Start
        End Sub

        Private Function NewState() As Integer
            _states.Add(New State)
            Return _states.Count - 1
        End Function

        Private Sub Patch(f As Frag, target As Integer)
            For Each o In f.Outs
                o(target)
            Next
        End Sub

        Private Function EpsFrag() As Frag
            Dim s = NewState()
            Dim st = _states(s)
            Return New Frag With {.Start = s, .Outs = New List(Of Action(Of Integer)) From {Sub(t) st.Eps.Add(t)}}
        End Function

        Private Function ParseAlt() As Frag
            Dim alts As New List(Of Frag) From {ParseSeq()}
            While _pos < _p.Length AndAlso _p(_pos) = "|"c
                _pos += 1
                alts.Add(ParseSeq())
            End While
            If alts.Count = 1 Then Return alts(0)
            Dim s = NewState()
            Dim outs As New List(Of Action(Of Integer))
            For Each a In alts
                _states(s).Eps.Add(a.Start)
                outs.AddRange(a.Outs)
            Next
            Return New Frag With {.Start = s, .Outs = outs}
        End Function

        Private Function ParseSeq() As Frag
            Dim result As Frag = Nothing
            Dim have = False
            While _pos < _p.Length AndAlso _p(_pos) <> "|"c AndAlso _p(_pos) <> ")"c
                Dim f = ParseQuantified()
                If Not have Then
                    result = f : have = True
                Else
                    Patch(result, f.Start)
                    result = New Frag With {.Start = result.Start, .Outs = f.Outs}
                End If
            End While
            If Not have Then Return EpsFrag()
            Return result
        End Function

        Private Function ParseQuantified() As Frag
            Dim atomStart = _pos
            Dim f = ParseAtom()
            Dim atomEnd = _pos
            While _pos < _p.Length
                Dim c = _p(_pos)
                Dim min As Integer, max As Integer
                If c = "?"c Then
                    min = 0 : max = 1 : _pos += 1
                ElseIf c = "*"c Then
                    min = 0 : max = -1 : _pos += 1
                ElseIf c = "+"c Then
                    min = 1 : max = -1 : _pos += 1
                ElseIf c = "{"c AndAlso _p.IndexOf("}"c, _pos) > _pos Then
                    Dim close = _p.IndexOf("}"c, _pos)
                    Dim body = _p.Substring(_pos + 1, close - _pos - 1)
                    Dim parts = body.Split(","c)
                    If Not Integer.TryParse(parts(0), min) Then Exit While
                    If parts.Length = 1 Then
                        max = min
                    ElseIf parts(1).Trim() = "" Then
                        max = -1
                    Else
                        max = Integer.Parse(parts(1))
                    End If
                    _pos = close + 1
                Else
                    Exit While
                End If
                ' A lazy mark after a quantifier changes nothing for matching.
                If _pos < _p.Length AndAlso _p(_pos) = "?"c AndAlso c <> "?"c Then _pos += 1
                f = Repeat(atomStart, atomEnd, f, min, max)
            End While
            Return f
        End Function

        ''' <summary>Builds min..max copies of the atom at pattern[atomStart, atomEnd); f is its first copy.</summary>
        Private Function Repeat(atomStart As Integer, atomEnd As Integer, f As Frag, min As Integer, max As Integer) As Frag
            Dim copies As New List(Of Frag) From {f}
            Dim needed = If(max < 0, Math.Max(min, 1), max)
            While copies.Count < needed
                Dim save = _pos
                _pos = atomStart
                copies.Add(ParseAtom())
                _pos = save
            End While
            Dim outs As New List(Of Action(Of Integer))
            If max < 0 Then
                ' Copies 1..min-1 fixed, the last one loops.
                Dim last = copies(needed - 1)
                Dim loopState = NewState()
                _states(loopState).Eps.Add(last.Start)
                Patch(last, loopState)
                Dim ls = _states(loopState)
                Dim chainStart As Integer
                If min = 0 Then
                    chainStart = loopState
                Else
                    For i = 0 To needed - 2
                        Patch(copies(i), copies(i + 1).Start)
                    Next
                    chainStart = copies(0).Start
                End If
                Return New Frag With {.Start = chainStart, .Outs = New List(Of Action(Of Integer)) From {Sub(t) ls.Eps.Add(t)}}
            End If
            If max = 0 Then Return EpsFrag()
            ' Fixed copies, then optional ones: each optional copy may be skipped to the end.
            Dim startFrag As Frag = Nothing
            Dim prevOuts As List(Of Action(Of Integer)) = Nothing
            Dim startIndex As Integer
            For i = 0 To max - 1
                Dim cur = copies(i)
                Dim entry = cur.Start
                If i >= min Then
                    Dim skip = NewState()
                    _states(skip).Eps.Add(cur.Start)
                    Dim sk = _states(skip)
                    outs.Add(Sub(t) sk.Eps.Add(t))
                    entry = skip
                End If
                If i = 0 Then
                    startIndex = entry
                Else
                    For Each o In prevOuts
                        o(entry)
                    Next
                End If
                prevOuts = cur.Outs
            Next
            outs.AddRange(prevOuts)
            Return New Frag With {.Start = startIndex, .Outs = outs}
        End Function

        Private Function CharFrag(test As Func(Of Char, Boolean), Optional literal As Char? = Nothing) As Frag
            Dim s = NewState()
            Dim st = _states(s)
            st.Test = test : st.Literal = literal
            Return New Frag With {.Start = s, .Outs = New List(Of Action(Of Integer)) From {Sub(t) st.Next = t}}
        End Function

        Private Function ParseAtom() As Frag
            Dim c = _p(_pos)
            Select Case c
                Case "("c
                    _pos += 1
                    If _pos + 1 < _p.Length AndAlso _p(_pos) = "?"c AndAlso _p(_pos + 1) = ":"c Then _pos += 2
                    Dim f = ParseAlt()
                    ' An unclosed group is accepted without error and simply runs to the end of
                    ' the pattern. A standard regular expression rejects such a pattern.
                    If _pos < _p.Length AndAlso _p(_pos) = ")"c Then _pos += 1
                    Return f
                Case "["c
                    Return CharFrag(ParseClass())
                Case "."c
                    _pos += 1
                    Return CharFrag(Function(ch) ch <> vbLf)
                Case "\"c
                    _pos += 1
                    Dim lit As Char? = Nothing
                    Dim t = ParseEscape(lit)
                    Return CharFrag(t, lit)
                ' ^ and $ match no character and anchor nothing here. Because IsMatch needs the
                ' whole text anyway, the difference shows only mid-pattern: a^b matches "ab" here,
                ' but never does in a regular expression.
                Case "^"c, "$"c
                    _pos += 1
                    Return EpsFrag()
                Case Else
                    _pos += 1
                    Return CharFrag(Function(ch) ch = c, c)
            End Select
        End Function

        Private Function ParseEscape(ByRef literal As Char?) As Func(Of Char, Boolean)
            Dim e = _p(_pos)
            _pos += 1
            Select Case e
                Case "d"c : Return Function(ch) ch >= "0"c AndAlso ch <= "9"c
                Case "D"c : Return Function(ch) Not (ch >= "0"c AndAlso ch <= "9"c)
                Case "w"c : Return Function(ch) Char.IsLetterOrDigit(ch) OrElse ch = "_"c
                Case "W"c : Return Function(ch) Not (Char.IsLetterOrDigit(ch) OrElse ch = "_"c)
                Case "s"c : Return Function(ch) Char.IsWhiteSpace(ch)
                Case "S"c : Return Function(ch) Not Char.IsWhiteSpace(ch)
                Case "p"c, "P"c
                    Dim close = _p.IndexOf("}"c, _pos)
                    Dim name = _p.Substring(_pos + 1, close - _pos - 1)
                    _pos = close + 1
                    Dim t As Func(Of Char, Boolean)
                    Select Case name
                        Case "Lu" : t = Function(ch) Char.IsUpper(ch)
                        Case "Ll" : t = Function(ch) Char.IsLower(ch)
                        Case "L" : t = Function(ch) Char.IsLetter(ch)
                        Case "N", "Nd" : t = Function(ch) Char.IsDigit(ch)
                        ' Only the names above are known, so any other category, such as Lt or Zs,
                        ' matches every character. N is narrowed to decimal digits, although the
                        ' Unicode category N also covers letter-like and other numbers.
                        Case Else : t = Function(ch) True
                    End Select
                    If e = "P"c Then Return Function(ch) Not t(ch)
                    Return t
                Case "t"c : literal = vbTab(0) : Return Function(ch) ch = vbTab(0)
                Case "n"c : literal = vbLf(0) : Return Function(ch) ch = vbLf(0)
                Case Else
                    literal = e
                    Return Function(ch) ch = e
            End Select
        End Function

        Private Function ParseClass() As Func(Of Char, Boolean)
            _pos += 1 ' [
            Dim negate = False
            If _pos < _p.Length AndAlso _p(_pos) = "^"c Then negate = True : _pos += 1
            Dim tests As New List(Of Func(Of Char, Boolean))
            Dim first = True
            While _pos < _p.Length AndAlso (_p(_pos) <> "]"c OrElse first)
                first = False
                Dim lo As Char
                If _p(_pos) = "\"c Then
                    _pos += 1
                    Dim lit As Char? = Nothing
                    Dim t = ParseEscape(lit)
                    If Not lit.HasValue Then tests.Add(t) : Continue While
                    lo = lit.Value
                Else
                    lo = _p(_pos) : _pos += 1
                End If
                If _pos + 1 < _p.Length AndAlso _p(_pos) = "-"c AndAlso _p(_pos + 1) <> "]"c Then
                    Dim hi = _p(_pos + 1)
                    _pos += 2
                    Dim l = lo, h = hi
                    tests.Add(Function(ch) ch >= l AndAlso ch <= h)
                Else
                    Dim l = lo
                    tests.Add(Function(ch) ch = l)
                End If
            End While
            _pos += 1 ' ]
            Return Function(ch)
                       Dim hit = False
                       For Each t In tests
                           If t(ch) Then hit = True : Exit For
                       Next
                       Return hit Xor negate
                   End Function
        End Function

        Private Sub Closure(s As Integer, into As HashSet(Of Integer))
            If Not into.Add(s) Then Return
            For Each e In _states(s).Eps
                Closure(e, into)
            Next
        End Sub

        Private Function Run(text As String) As HashSet(Of Integer)
            Dim cur As New HashSet(Of Integer)
            Closure(_start, cur)
            For Each ch In text
                Dim nxt As New HashSet(Of Integer)
                For Each s In cur
                    Dim st = _states(s)
                    If st.Test IsNot Nothing AndAlso st.Test(ch) Then Closure(st.Next, nxt)
                Next
                cur = nxt
                If cur.Count = 0 Then Exit For
            Next
            Return cur
        End Function

        Public Function IsPrefix(text As String) As Boolean
            Return Run(text).Count > 0
        End Function

        Public Function IsMatch(text As String) As Boolean
            Return Run(text).Contains(_accept)
        End Function

        ''' <summary>The one literal character that must come next after text, or Nothing when there is a choice.</summary>
        Public Function ForcedNext(text As String) As String
            Dim cur = Run(text)
            If cur.Count = 0 OrElse cur.Contains(_accept) Then Return Nothing
            Dim only As Char? = Nothing
            For Each s In cur
                Dim st = _states(s)
                If st.Test Is Nothing Then Continue For
                If Not st.Literal.HasValue Then Return Nothing
                If only.HasValue AndAlso only.Value <> st.Literal.Value Then Return Nothing
                only = st.Literal
            Next
            If only.HasValue Then Return only.Value.ToString()
            Return Nothing
        End Function
    End Class

End Namespace
