Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI

' A label report filled by its screen's own query, as a user prints it: [CSR030] opened from
' MainMenu1, a coil's MAT NO typed as the range, PREVIEW 2D clicked. The preview of
' CSR030_MAT_LABEL_2D must show that coil's values, its DataMatrix picture and, at the BOI branch,
' the BOI mark; the same for CSR030B_PACK_LABEL_2D from [CSR030B]. Needs MariaDB with db/ loaded,
' the SQL Server replacement on 127.0.0.1:1433, and a display.
<Collection("Configuration")>
Public Class LabelReportTests

    ''' <summary>
    ''' Used as both ends of the MAT NO range, so the screen's query returns only this test coil;
    ''' RemoveRows deletes by it before and after the test.
    ''' </summary>
    Private Const MatNo As String = "LBLTEST0001"
    Private Const MatCode As String = "LBLTEST-MAT"

    ''' <summary>
    ''' Writes a temporary ini with a LOCAL section and loads it through ConfigLoader, so the
    ''' program's own settings point at the test database before any SQL runs; each test calls it
    ''' first.
    ''' </summary>
    Private Shared Sub Connect()
        ' A new GUID in the file name keeps runs from reading or deleting each other's file.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "FenvoRix-label-" & Guid.NewGuid.ToString("N") & ".ini")
        File.WriteAllText(path, "[LOCAL]" & vbLf & "DESCRIPTION=Test" & vbLf & "DATASOURCE=127.0.0.1" & vbLf & _
                          "DATABASE=LORROZA_FACTORY" & vbLf & "USER=sa" & vbLf & "PASSWORD=YOUR_DB_PASSWORD" & vbLf)
        Try
            FenvoRix.Configuration.ConfigLoader(path)
        Finally
            ' The file is only needed while ConfigLoader reads it; Finally removes it even when
            ' loading throws.
            File.Delete(path)
        End Try
    End Sub

    ' Runs SQL with parameters given as name, value, name, value ...
    Private Shared Sub Sql(text As String, ParamArray args As Object())
        ' Uses the connection string the program built from the loaded ini, so Connect must have
        ' run before any call.
        Using conn As New SqlConnection(FenvoRix.Configuration.GetSqlConnString())
            Dim cmd As SqlCommand = conn.CreateCommand
            cmd.CommandText = text
            ' Arguments are read in pairs, name then value; an odd-length args array would index
            ' past its end at args(i + 1).
            For i As Integer = 0 To args.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Runs before the inserts too, so rows left by an earlier failed run cannot collide with the
    ''' fixed keys.
    ''' </summary>
    Private Shared Sub RemoveRows()
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO = @MAT_NO", "@MAT_NO", MatNo)
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = @MAT_CODE", "@MAT_CODE", MatCode)
    End Sub

    <Fact>
    Public Sub MatLabel2DPreviewShowsTheCoilOfTheScreensQuery()
        Connect()
        RemoveRows()
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES (@MAT_CODE, 'SPCC-SD LBL')", "@MAT_CODE", MatCode)
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, COIL_NO, MAT_CODE, SIZE, REMAIN_QTY, REMAIN_WT, IN_NO, HEAT_NO, ST_AREA, HRB) " & _
            "VALUES (@MAT_NO, 'C-7781', @MAT_CODE, '1.20x1219xC', 3, 4.25, 'PO-LBL-88', 'HT-5521', 'A-07', 'HRB-65')", _
            "@MAT_NO", MatNo, "@MAT_CODE", MatCode)
        ' The branch code is what makes the report show the BOI mark; Finally sets it back to
        ' empty so later tests in the Configuration collection see no branch.
        FenvoRix.Configuration.CF_ACC_BRANCH_CODE = "CSNBOI"
        Dim screen As FenvoRix.CSR030 = Nothing
        Dim preview As Form = Nothing
        Try
            Ui.Run(Sub()
                       Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
                       Dim link = DirectCast(GetType(FenvoRix.MainMenu1).GetProperty("NavCSR030", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                       Call New NavBarItemLink(link).PerformClick()
                       ' Single fails if the link opened no CSR030 or more than one.
                       screen = Application.OpenForms.OfType(Of FenvoRix.CSR030)().Single()
                   End Sub)
            ' Only the screen's own messages count (building the menu checks rights).
            SyncLock Ui.Messages
                Ui.Messages.Clear()
            End SyncLock
            Ui.Run(Sub()
                       screen.TbxMatNoFrom.Text = MatNo
                       screen.TbxMatNoTo.Text = MatNo
                       screen.BtnPreview2D.PerformClick()
                       ' The preview is found by its title ending in the report name and stays
                       ' Nothing when no preview opened, which Assert.NotNull then reports.
                       preview = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text.EndsWith("CSR030_MAT_LABEL_2D"))
                   End Sub)
            SyncLock Ui.Messages
                ' The messages were cleared just before typing, so any entry here came from the
                ' preview click itself.
                Assert.Empty(Ui.Messages)
            End SyncLock
            Assert.NotNull(preview)
            ' The report object is read from the preview form's non-public _report field, so its
            ' labels can be checked without rendering a page.
            Dim rpt = DirectCast(preview.GetType().GetField("_report", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(preview), FenvoRix.CSR030_MAT_LABEL_2D)
            ' Only visible labels are collected, so a value present only on a hidden label (such
            ' as the BOI mark off its branch) fails the check below.
            Dim shown As String() = Ui.Get(Function() rpt.Detail.Controls.OfType(Of XRLabel)().Where(Function(l) l.Visible).Select(Function(l) l.Text).ToArray())
            For Each value As String In {MatNo, "C-7781", MatCode, "SPCC-SD LBL", "1.20x1219xC", "PO-LBL-88", "HT-5521", "A-07", "HRB-65", "(BOI)"}
                Assert.Contains(value, shown)
            Next
            ' The Code 128 text as the query builds it: qty to 4 digits, weight x 1000 to 7, MAT_NO.
            Assert.Equal("00030004250" & MatNo, Ui.Get(Function() rpt.XrBarCode1.Text))
            ' A non-null image shows the DataMatrix picture was built for the coil's row.
            Assert.NotNull(Ui.Get(Function() rpt.XrPictureBox3.Image))
        Finally
            FenvoRix.Configuration.CF_ACC_BRANCH_CODE = ""
            ' Runs on the UI thread and skips forms that never opened, so a failed assertion still
            ' leaves no windows open for the next test.
            Ui.Run(Sub()
                       If preview IsNot Nothing Then preview.Close()
                       If screen IsNot Nothing Then screen.Close()
                   End Sub)
            RemoveRows()
        End Try
    End Sub
    ' The pack label of [CSR030B], PREVIEW of a pack range: the pack's own values, the customer, P/O
    ' reference, part and coil joined in, the RoHS mark of its material, the Code 128 text, the
    ' DataMatrix picture and, at the BOI branch, the BOI mark.
    <Fact>
    Public Sub PackLabel2DPreviewShowsThePackOfTheScreensQuery()
        Connect()
        ' Deletes by the fixed test keys in every table the pack label joins to; run before the
        ' inserts and again in Finally.
        Dim clean = Sub()
                        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO = 'T07LBLPK1'")
                        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07LBLMAT'")
                        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'T07LBLC'")
                        Sql("DELETE FROM CS_CUST_PO WHERE CUST_PO_NO = 'T07LBLPO'")
                        Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE = 'T07LBLPART'")
                        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO = 'T07LBLMC1'")
                    End Sub
        clean()
        ' LOGO_ID2 set to '*' on the material is what brings the RoHS text among the shown labels.
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC, LOGO_ID2) VALUES ('T07LBLMAT', 'SPCC-SD LBL', '*')")
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME) VALUES ('T07LBLC', 'LABEL CUSTOMER CO')")
        Sql("INSERT INTO CS_CUST_PO (CUST_PO_NO, CUST_CODE, CUST_REF_NO) VALUES ('T07LBLPO', 'T07LBLC', 'REF-7781')")
        Sql("INSERT INTO CS_PART_CODE (PART_CODE, PART_NO, PART_NAME) VALUES ('T07LBLPART', 'PN-1234', 'BRACKET')")
        ' The coil supplies HRB and HEAT_NO, which the label shows joined as "HRB-65[HT-5521]".
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, HRB, HEAT_NO) VALUES ('T07LBLMC1', 'HRB-65', 'HT-5521')")
        ' ORDER_NO matches CS_CUST_PO.CUST_PO_NO, which is how REF-7781 reaches the label; COIL_NO
        ' matches the coil's MAT_NO and PART_CODE the part row, and IN_DATE is shown in
        ' day/month/year form.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, CUST_CODE, SIZE, CONTRACT_NO, ORDER_NO, REMAIN_QTY, REMAIN_WT, PART_CODE, COIL_NO, ST_AREA, IN_DATE) " & _
            "VALUES ('T07LBLPK1', 'T07LBLMAT', 'T07LBLC', '1.20x100x200', 'CT-LBL', 'T07LBLPO', 5, 1.25, 'T07LBLPART', 'T07LBLMC1', 'A-07', '2026-01-15')")
        FenvoRix.Configuration.CF_ACC_BRANCH_CODE = "CSNBOI"
        Dim screen As FenvoRix.CSR030B = Nothing
        Dim preview As Form = Nothing
        Try
            Ui.Run(Sub()
                       Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
                       Dim link = DirectCast(GetType(FenvoRix.MainMenu1).GetProperty("NavCSR030B", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                       Call New NavBarItemLink(link).PerformClick()
                       screen = Application.OpenForms.OfType(Of FenvoRix.CSR030B)().Single()
                   End Sub)
            SyncLock Ui.Messages
                Ui.Messages.Clear()
            End SyncLock
            Ui.Run(Sub()
                       screen.TbxPackNoFrom.Text = "T07LBLPK1"
                       screen.TbxPackNoTo.Text = "T07LBLPK1"
                       screen.BtnPreview2D.PerformClick()
                       preview = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text.EndsWith("CSR030B_PACK_LABEL_2D"))
                   End Sub)
            SyncLock Ui.Messages
                Assert.Empty(Ui.Messages)
            End SyncLock
            Assert.NotNull(preview)
            Dim rpt = DirectCast(preview.GetType().GetField("_report", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(preview), FenvoRix.CSR030B_PACK_LABEL_2D)
            Dim shown As String() = Ui.Get(Function() rpt.Detail.Controls.OfType(Of XRLabel)().Where(Function(l) l.Visible).Select(Function(l) l.Text).ToArray())
            For Each value As String In {"T07LBLPK1", "T07LBLC", "LABEL CUSTOMER CO", "1.20x100x200", "SPCC-SD LBL", "CT-LBL", "REF-7781", "T07LBLPART", "T07LBLMC1", "PN-1234", "BRACKET", "A-07", "HRB-65[HT-5521]", "RoHS", "15/01/2026"}
                Assert.Contains(value, shown)
            Next
            ' The pack report has a named BOI label, so its Visible flag is checked directly
            ' instead of looking for "(BOI)" text.
            Assert.True(Ui.Get(Function() rpt.LblBOI.Visible))
            ' Traced: REMAIN_QTY 5 padded to four digits gives "0005", REMAIN_WT 1.25 × 1000 =
            ' 1250 padded to seven gives "0001250", then the pack number.
            Assert.Equal("00050001250T07LBLPK1", Ui.Get(Function() rpt.XrBarCode1.Text))
            Assert.NotNull(Ui.Get(Function() rpt.XrPictureBox3.Image))
        Finally
            FenvoRix.Configuration.CF_ACC_BRANCH_CODE = ""
            Ui.Run(Sub()
                       If preview IsNot Nothing Then preview.Close()
                       If screen IsNot Nothing Then screen.Close()
                   End Sub)
            clean()
        End Try
    End Sub
End Class
