' Part 8: customer P/O, delivery notes (D/O), transfers and D/O posting, each job done once as a user
' does (open from the menu, type, leave the box, click), and the rules the jobs rest on. They need MariaDB
' with db/ loaded, the SQL Server replacement on 127.0.0.1:1433 and a display (xvfb-run).
' Test rows use keys starting with T08 and are removed before and after each test.
Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar

<Collection("Configuration")>
Public Class Part8DeliveryTests
    Implements IDisposable

    Private Const ConnText As String = "Data Source=127.0.0.1;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD"

    Public Sub New()
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "LORROZA_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        GetType(FenvoRix.Configuration).GetField("CFPassword", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(Nothing, "YOUR_DB_PASSWORD")
        FenvoRix.Configuration.LoginUser = "T08USER"
        CleanUp()
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME, CREDIT, CREDIT_LINE, CREDIT_EXPIRE_DATE) VALUES ('T08C', 'T08 CUSTOMER', 30, 1000000, DATEADD(DAY, 30, GETDATE()))")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T08M', 'T08SPEC')")
        Sql("INSERT INTO CS_CUST_PO (CUST_PO_NO, CUST_CODE, ORDER_DATE) VALUES ('T08PO1', 'T08C', GETDATE())")
        For Each p In {"T08P001", "T08P002"}
            Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_NO, MAT_NO, MAT_CODE, SIZE, CUST_CODE, IN_FLAG, IN_DATE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) " &
                "VALUES ('" & p & "', 'T08PO1', 'T08MAT1', 'T08M', '1X100X200', 'T08C', '*', DATEADD(DAY, -1, GETDATE()), 10, 500, 10, 500)")
        Next
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, MAT_SPEC, SIZE, CUST_CODE, IN_FLAG, IN_DATE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) " &
            "VALUES ('T08MAT1', 'T08M', 'T08SPEC', '1X100XCOIL', 'T08C', '*', DATEADD(DAY, -1, GETDATE()), 1, 3000, 1, 3000)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.MessageAnswer = DialogResult.OK
        Ui.Run(Sub()
                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Name <> "MainMenu1" AndAlso x.GetType().Namespace = "FenvoRix").ToList()
                       f.Close()
                   Next
               End Sub)
        CleanUp()
    End Sub

    Private Shared Sub CleanUp()
        Sql("DELETE FROM CS_DO_ITEM WHERE DO_NO IN (SELECT DO_NO FROM CS_DO WHERE CUST_CODE = 'T08C')")
        Sql("DELETE FROM CS_DO WHERE CUST_CODE = 'T08C'")
        Sql("DELETE FROM CS_INTERNAL_DO_ITEM WHERE DO_NO IN (SELECT DO_NO FROM CS_INTERNAL_DO WHERE CUST_CODE = 'T08C')")
        Sql("DELETE FROM CS_INTERNAL_DO WHERE CUST_CODE = 'T08C'")
        Sql("DELETE FROM CS_CUST_PO_ITEM WHERE CUST_PO_NO IN (SELECT CUST_PO_NO FROM CS_CUST_PO WHERE CUST_CODE = 'T08C')")
        Sql("DELETE FROM CS_CUST_PO WHERE CUST_CODE = 'T08C'")
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T08%' OR CUST_CODE = 'T08C'")
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'T08%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T08M'")
        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'T08C'")
    End Sub

    Private Shared Function Sql(text As String) As Object
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            Return New SqlCommand(text, conn).ExecuteScalar()
        End Using
    End Function

    Private Shared Function Find(f As Form, name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ' Focus moves into the box first, so the box the user leaves runs its Leave handler then, as it would.
    Private Shared Sub Type(f As Form, name As String, value As String)
        Dim c = Find(f, name)
        c.Focus()
        c.Text = value
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub Click(f As Form, name As String)
        DirectCast(Find(f, name), IButtonControl).PerformClick()
    End Sub

    Private Shared Function Messages() As String
        SyncLock Ui.Messages
            Dim s = String.Join(" | ", Ui.Messages)
            Ui.Messages.Clear()
            Return s
        End SyncLock
    End Function

    ' Opens a screen from its link on menu m, as a user does; the link is off while it is open.
    Private Shared Function OpenFrom(Of T As Form)(menu As Form, link As String) As T
        Return Ui.Get(Function()
                          Dim nav = DirectCast(menu.GetType().GetProperty(link, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                          Call New NavBarItemLink(nav).PerformClick()
                          Assert.False(nav.Enabled)
                          Return Application.OpenForms.OfType(Of T)().Single()
                      End Function)
    End Function

    Private Shared Function Menu1() As Form
        Return Ui.Get(Function() CType(Ui.DefaultForm(Of FenvoRix.MainMenu1)(), Form))
    End Function

    ' CSSMDO: a D/O of two pallets is saved under a new number, the pallets go out on it; cancel puts them back.
    <Fact>
    Public Sub CSSMDO_SavesDeliveryOfTwoPalletsAndCancelsIt()
        Dim f = OpenFrom(Of FenvoRix.CSSMDO)(Menu1(), "NavCSSMDO")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustPoNo", "T08PO1")
                   For Each p In {"T08P001", "T08P002"}
                       Type(f, "GTbxPalleteNo", p)
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim doNo = Ui.Get(Function() Find(f, "TbxDONo").Text)
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_DO_ITEM WHERE DO_NO = '" & doNo & "'")))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_FLAG = '*' AND REMAIN_WT = 0 AND OUT_NO = '" & doNo & "'")))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub() Click(f, "BtnCancel"))
        Assert.Contains("Data Cancelled.", Messages())
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_DO WHERE DO_NO = '" & doNo & "'"))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_FLAG IS NULL AND REMAIN_WT = 500 AND PACK_NO LIKE 'T08P%'")))
    End Sub

    ' CSSMDO refuses a save without a customer P/O.
    <Fact>
    Public Sub CSSMDO_RefusesSaveWithoutCustomerPO()
        Dim f = OpenFrom(Of FenvoRix.CSSMDO)(Menu1(), "NavCSSMDO")
        Messages()
        Ui.Run(Sub() Click(f, "BtnSave"))
        Assert.Contains("Please Fill [Cust P/O No.] before Save.", Messages())
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_DO WHERE CUST_CODE = 'T08C'")))
    End Sub
End Class
