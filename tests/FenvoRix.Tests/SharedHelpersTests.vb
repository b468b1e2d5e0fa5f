' Tests of the program's shared helpers: the date text conversions (DateFunction), the size text
' parts and coil diameter (GlobalFunction), the ini reading of Configuration, and the lookup box
' TextBoxSearchPFRF against the database (needs MariaDB with db/ loaded, the SQL Server
' replacement on 127.0.0.1:1433, and a display, e.g. xvfb-run).
Imports System.Globalization
Imports System.Data.SqlClient
Imports System.IO
Imports Xunit

Public Class SharedHelpersTests

    <Fact>
    Public Sub ThDate2DBDate_TurnsScreenDateIntoTextThatParsesAsTheSameDay()
        ' Screen dates are day first: "05/03/2024" gives day 5 and month 3. Parsing the result
        ' with en-US confirms it reads as year-month-day, not as a month-first date.
        Dim db As String = FenvoRix.DateFunction.ThDate2DBDate("05/03/2024")
        Assert.Equal("2024-03-05", db)
        Assert.Equal(New DateTime(2024, 3, 5), DateTime.Parse(db, New CultureInfo("en-US")))
    End Sub

    <Fact>
    Public Sub THDateNow_IsTodayInScreenFormAndConvertsBack()
        Dim screen As String = FenvoRix.DateFunction.THDateNow()
        ' Invariant culture keeps the expected day/month/year text independent of the machine's
        ' culture.
        Assert.Equal(DateTime.Today.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture), screen)
        Dim db As String = FenvoRix.DateFunction.ThDate2DBDate(screen)
        Assert.Equal(DateTime.Today, DateTime.Parse(db, New CultureInfo("en-US")))
    End Sub

    <Fact>
    Public Sub ThDate2DBDate_BlankAndNothingGiveEmptyText()
        ' Blank text, Nothing and DBNull all give empty text, so the parameter takes any object.
        Assert.Equal("", FenvoRix.DateFunction.ThDate2DBDate(""))
        Assert.Equal("", FenvoRix.DateFunction.ThDate2DBDate(Nothing))
        Assert.Equal("", FenvoRix.DateFunction.ThDate2DBDate(DBNull.Value))
    End Sub

    <Fact>
    Public Sub SizeParts_OfSheetAndCoil()
        ' Size text splits on "X" into thickness, width and length. Length stays text, so "COIL"
        ' can stand in its place.
        Assert.Equal(0.5D, FenvoRix.GlobalFunction.GetThick("0.5X1219X2438"))
        Assert.Equal(1219D, FenvoRix.GlobalFunction.GetWidth("0.5X1219X2438"))
        Assert.Equal("2438", FenvoRix.GlobalFunction.GetLength("0.5X1219X2438"))
        Assert.Equal(1.2D, FenvoRix.GlobalFunction.GetThick("1.2X914XCOIL"))
        Assert.Equal(914D, FenvoRix.GlobalFunction.GetWidth("1.2X914XCOIL"))
        Assert.Equal("COIL", FenvoRix.GlobalFunction.GetLength("1.2X914XCOIL"))
    End Sub

    ''' <summary>
    ''' Worked through: 508^2 is 258,064 and 4 x 2,000,000 x 0.5 / pi is about 1,273,240, so OD^2 is
    ''' about 1,531,304 and OD is about 1237.46, which rounds to 1237.
    ''' </summary>
    <Fact>
    Public Sub FinalOD_StripAreaFillsTheRingAroundTheInnerDiameter()
        ' 2,000,000 mm of 0.5 mm strip on 508 mm: OD^2 = 508^2 + 4 x 2,000,000 x 0.5 / pi.
        Assert.Equal(1237D, Decimal.Round(FenvoRix.GlobalFunction.FinalOD(2000000D, 0.5D, 508D), 0))
        ' Zero strip length adds no area, so the outer diameter equals the inner one.
        Assert.Equal(508D, Decimal.Round(FenvoRix.GlobalFunction.FinalOD(0D, 0.5D, 508D), 0))
    End Sub

    <Fact>
    Public Sub ParamText_BlankIsDBNull()
        ' Whitespace-only text counts as blank and becomes DBNull.
        Assert.Equal(DBNull.Value, FenvoRix.GlobalFunction.ParamText("  "))
        Assert.Equal("A1", FenvoRix.GlobalFunction.ParamText("A1"))
    End Sub

End Class

''' <summary>
''' xUnit runs classes of the same collection one after another, since they all set the shared
''' Configuration fields.
''' </summary>
<Collection("Configuration")>
Public Class ConfigurationAndLookupTests

    Private Shared Function WriteIni() As String
        ' A Guid in the name gives each run its own file; the Finally block deletes it.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "FenvoRix-test-" & Guid.NewGuid.ToString("N") & ".ini")
        File.WriteAllText(path, "[LOCAL]" & vbLf & "DESCRIPTION=Test server" & vbLf & "DATASOURCE=127.0.0.1" & vbLf & _
                          "DATABASE=LORROZA_FACTORY" & vbLf & "USER=sa" & vbLf & "PASSWORD=YOUR_DB_PASSWORD" & vbLf & "BRANCH=" & vbLf)
        Return path
    End Function

    <Fact>
    Public Sub ConfigLoader_WithOneServerUsesIt()
        Dim path As String = WriteIni()
        Try
            Dim list As ArrayList = FenvoRix.Configuration.ConfigLoader(path)
            ' The ini has one section, so the loader returns one entry and fills the CF fields
            ' from it.
            Assert.Equal(1, list.Count)
            Assert.Equal("Test server", FenvoRix.Configuration.CFDescription)
            Assert.Equal("LORROZA_FACTORY", FenvoRix.Configuration.CFDatabase)
            ' Parsing the built string checks each part regardless of the order of the keys.
            Dim cs As New SqlConnectionStringBuilder(FenvoRix.Configuration.GetSqlConnString())
            Assert.Equal("127.0.0.1", cs.DataSource)
            Assert.Equal("sa", cs.UserID)
            Assert.Equal("YOUR_DB_PASSWORD", cs.Password)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub LookupBox_FindsKeyReportsExistenceAndRaisesKeyChange()
        Dim conn As New SqlConnection("Data Source=127.0.0.1;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD")
        Dim form As Form = Nothing
        Dim box As FenvoRix.TextBoxSearchPFRF = Nothing
        Dim keys As New List(Of String)
        ' The form, control and handler are created on the helper's UI thread. The handler is
        ' attached before the text is set, so any KeyChange is recorded.
        Ui.Run(Sub()
                   form = New Form
                   box = New FenvoRix.TextBoxSearchPFRF
                   form.Controls.Add(box)
                   form.Show()
                   AddHandler box.KeyChange, Sub(key As String) keys.Add(key)
                   box.InitControl(conn, "ID", "CS_USER")
                   box.Text = "adm"
               End Sub)
        Try
            ' "adm" is only a prefix, so no row matches it yet.
            Assert.False(Ui.Get(Function() box.IsDataExist))
            Ui.Run(Sub()
                       box.ShowList()
                       box.PickRow(0)
                   End Sub)
            Assert.Equal("admin", Ui.Get(Function() box.Text))
            ' Picking a row raises KeyChange exactly once, with the full key.
            Assert.Equal(New String() {"admin"}, keys.ToArray)
            Assert.True(Ui.Get(Function() box.IsDataExist))
            ' The lookup leaves the given connection closed after each query.
            Assert.Equal(ConnectionState.Closed, conn.State)
        Finally
            ' Closing in Finally keeps a failed assert from leaving the form open on the shared UI
            ' thread.
            Ui.Run(Sub() form.Close())
        End Try
    End Sub

End Class
