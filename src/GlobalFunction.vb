''' <summary>
''' Small helpers shared by the screens: parameter values from text, the parts of a size text
''' "T X W X L" (for example "0.5X1219X2438" or "0.5X1219XCOIL"), the outer diameter of a coil,
''' and sums.
''' </summary>
Public Module GlobalFunction

    ''' <summary>
    ''' Blank text (or Nothing/DBNull) gives DBNull.Value, any other value its text.
    ''' </summary>
    Public Function ParamText(ByVal Text As Object) As Object
        If Text Is Nothing OrElse IsDBNull(Text) OrElse Text.ToString.Trim = "" Then Return DBNull.Value
        Return Text.ToString
    End Function

    Private Function SizePart(ByVal Size As Object, ByVal Index As Integer) As String
        If Size Is Nothing OrElse IsDBNull(Size) Then Return ""
        Dim parts() As String = Size.ToString.ToUpper.Split("X"c)
        If Index >= parts.Length Then Return ""
        Return parts(Index).Trim
    End Function

    ''' <summary>Thickness, the first part of the size.</summary>
    Public Function GetThick(ByVal Size As Object) As Decimal
        Return CDec(Val(SizePart(Size, 0)))
    End Function

    ''' <summary>Width, the second part of the size.</summary>
    Public Function GetWidth(ByVal Size As Object) As Decimal
        Return CDec(Val(SizePart(Size, 1)))
    End Function

    ''' <summary>
    ''' Length, the third part of the size as text: "COIL" for a coil, else the length number.
    ''' </summary>
    Public Function GetLength(ByVal Size As Object) As String
        Return SizePart(Size, 2)
    End Function

    ''' <summary>
    ''' Outer diameter (mm) of a coil wound from a strip of the given length and thickness (mm)
    ''' on the inner diameter (mm): the strip's side area L x T fills the ring between ID and OD.
    ''' </summary>
    Public Function FinalOD(ByVal Length As Decimal, ByVal Thick As Decimal, ByVal InnerDiameter As Decimal) As Decimal
        Return CDec(Math.Sqrt(CDbl(InnerDiameter) ^ 2 + 4 * CDbl(Length) * CDbl(Thick) / Math.PI))
    End Function

    ''' <summary>Like Val, as a Decimal (0 for blank text).</summary>
    Public Function ValDec(ByVal Text As String) As Decimal
        Return CDec(Val(Text))
    End Function

    ''' <summary>Sum of a numeric column; blank and DBNull cells count as 0.</summary>
    Public Function SummaryColumn(ByVal Dt As DataTable, ByVal ColumnName As String) As Decimal
        Dim total As Decimal = 0
        For Each row As DataRow In Dt.Rows
            If row.RowState <> DataRowState.Deleted Then total += CDec(Val(row(ColumnName).ToString))
        Next
        Return total
    End Function

End Module
