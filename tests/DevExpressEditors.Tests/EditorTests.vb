' Tests of the DevExpress editors stand-in: masks refuse bad input, and a lookup's value versus its shown text.
Imports System.Globalization
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask

Public Class EditorTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test runs under the invariant culture,
    ''' where "." is the decimal point for both "n2" and the typed text.
    ''' </summary>
    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    ''' <summary>
    ''' Feeds one character at a time through TypeChar, so the mask judges every keystroke as it
    ''' would a user's.
    ''' </summary>
    Private Shared Sub TypeText(ed As TextEdit, s As String)
        For Each ch In s
            ed.TypeChar(ch)
        Next
    End Sub

    <Fact>
    Public Sub NumericMaskRefusesLettersAndExtraDecimals()
        Dim ed As New TextEdit
        ed.Properties.Mask.MaskType = MaskType.Numeric
        ed.Properties.Mask.EditMask = "n2"
        ' Letters are refused, and n2 allows two decimals, so the final 5 of "1x2.3a45" is
        ' dropped: 12.34, with a Decimal EditValue.
        TypeText(ed, "1x2.3a45")
        Assert.Equal("12.34", ed.Text)
        Assert.Equal(12.34D, ed.EditValue)
    End Sub

    <Fact>
    Public Sub RegExDateMaskRefusesImpossibleDayAndInsertsSlashes()
        Dim ed As New TextEdit
        ed.Properties.Mask.MaskType = MaskType.RegEx
        ed.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        ' "3" can start 30 or 31, but "32" matches no day, so the 2 is refused.
        TypeText(ed, "32")
        Assert.Equal("3", ed.Text)
        ed.Text = ""
        ' After "01" the mask inserts the slash and refuses the x. The month stops at "1" because
        ' a month is 0[1-9] or 1[012].
        TypeText(ed, "01x13")
        Assert.Equal("01/1", ed.Text)
        ed.Text = ""
        TypeText(ed, "01122024")
        Assert.Equal("01/12/2024", ed.Text)
        Assert.Equal("01/12/2024", ed.EditValue)
    End Sub

    <Fact>
    Public Sub LookUpEditValueIsValueMemberWhileTextIsDisplayMember()
        Dim t As New DataTable
        t.Columns.Add("CODE", GetType(Integer))
        t.Columns.Add("NAME", GetType(String))
        t.Rows.Add(1, "Alpha")
        t.Rows.Add(2, "Beta")
        Dim ed As New LookUpEdit
        ed.Properties.DataSource = t
        ed.Properties.DisplayMember = "NAME"
        ed.Properties.ValueMember = "CODE"
        ed.EditValue = 2
        Assert.Equal("Beta", ed.Text)
        Assert.Equal("Beta", ed.GetColumnValue("NAME"))
        ' Setting Text finds the row by its NAME, so EditValue becomes that row's CODE and
        ' ItemIndex its position, 0.
        ed.Text = "Alpha"
        Assert.Equal(1, ed.EditValue)
        Assert.Equal(0, ed.ItemIndex)
    End Sub

End Class
