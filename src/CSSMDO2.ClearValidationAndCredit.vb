' Resets the delivery-order entry form, numbers item rows, and decides whether a consignment D/O
' may be saved. ValidatedSave runs its checks in a fixed order: Cust P/O filled in, credit boxes
' readable with used not above line, add-or-update decided through ISDATAEXIST, expiry date not
' passed for new D/Os, expiry date present, and not already invoiced. LoadCredit fills the two
' credit boxes that ValidatedSave reads, so it has to run once a customer is known. The three
' database methods share sqlconn, each opening it and closing it in Finally.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Globalization


Partial Public Class CSSMDO2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form back to a new-entry state: today's date, empty header and item editor boxes,
    ''' the first delivery option, no grid data, and the update-row button hidden.
    ''' </summary>
    Private Sub ClearControl()
        TbxDODate.Text = DateFunction.THDateNow
        TbxDueDate.Text = ""
        ClearCustPoNoDetail()
        TbxCustPoNo.Text = ""
        TbxRemark.Text = ""
        TbxScrapWt.Text = ""

        GTbxPalleteNo.Text = ""
        GTbxSpec.Text = ""
        GTbxSize.Text = ""
        GTbxPartCode.Text = ""
        GTbxInMC.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxCustData.Text = ""

        CboDelivery.SelectedIndex = 0

        DataSet1.Clear()

        BtnUpdateRow.Visible = False

    End Sub
    ''' <summary>
    ''' Empties every field filled from the customer P/O lookup, including the credit expire date
    ''' that ValidatedSave requires, and drops the delivery-place list so old choices cannot be
    ''' picked.
    ''' </summary>
    Private Sub ClearCustPoNoDetail()
        TbxCustPoRefNo.Text = ""
        TbxQuotationNo.Text = ""
        TbxOrderDate.Text = ""
        TbxDeliveryDate.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPaymentTerm.Text = ""
        TbxDeliveryPlace.Text = ""
        TbxCreditExpireDate.Text = ""

        LueDeliveryPlace.Properties.DataSource = Nothing
        LueDeliveryPlace.Text = ""

    End Sub

    ''' <summary>
    ''' Returns the largest item number in the column, or 0 for an empty table; Val turns
    ''' non-numeric text into 0. For items 1, 3 and 2 the result is 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim DR As DataRow
        FindMaxItem = 0
        For Each DR In DT.Rows
            If FindMaxItem < Val(DR(ItemColName)) Then
                FindMaxItem = Val(DR(ItemColName))
            End If
        Next


    End Function
    ''' <summary>
    ''' Numbers rows by their current position, so items 1, 3, 4 left after a removal become 1, 2,
    ''' 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim I As Integer
        For I = 0 To DT.Rows.Count - 1

            DT.Rows(I)(ItemColName) = I + 1
        Next


    End Sub

    ''' <summary>
    ''' Returns "U" when an uncancelled type-1 consignment D/O with this number exists, "A" when
    ''' none does, and "" after showing the error if the query fails.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        ISDATAEXIST = ""
        'Check Insert or Update by ถ้ามี D/O NO นี้อยู่ใน Data แล้ว = Update
        'Check Insert or Update by ถ้าไม่มี D/O NO นี้อยู่ใน Data = Insert
        'ต้อง GEN D/O No แล้ว 
        Try
            sqlconn.Open()
            Dim SqlCommand As SqlClient.SqlCommand = sqlconn.CreateCommand()
            SqlCommand.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE " & _
                                        "   , convert(varchar(30),OUT_DATE,103) OUT_DATE, convert(varchar(30),DUE_DATE,103) DUE_DATE " & _
                                        "   , REMARKS, CUST_PO_NO, SCRAP_WT, DELI_PLACE_CODE, SEND_REM, DO_FLAG " & _
                                        " from CS_DO where DO_TYPE = '1' AND DO_NO = @DO_NO AND CONSIGN_FLAG = '*' and CANCEL_FLAG IS NULL "

            SqlCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim())
            Dim dr As SqlDataReader = SqlCommand.ExecuteReader()

            If dr.Read() Then
                'Update
                ISDATAEXIST = "U"
            Else
                'Insert
                ISDATAEXIST = "A"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns True only when every check passes; each failure shows its own message and stops at
    ''' that check.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxCustPoNo.Text.Trim = "" Then
            MsgBox("Please Fill [Cust P/O No.] before Save.")
            TbxCustPoNo.Focus()
            Return False
        End If

        ' Credit used and credit line are compared as decimals, without rounding. Empty or
        ' unreadable credit boxes block the save.
        Dim CreditUsed As Decimal
        Dim CreditLine As Decimal
        If Not Decimal.TryParse(TbxCRCreditUsed.Text, CreditUsed) OrElse Not Decimal.TryParse(TbxCRCreditLine.Text, CreditLine) Then
            MsgBox("Customer's credit could not be read. Please check [Cust P/O No.] before Save.")
            TbxCustPoNo.Focus()
            Return False
        End If
        If CreditUsed > CreditLine Then
            MsgBox("Customer's credit is over maximum credit line.")
            Return False
        End If
        ' A blank D/O number is treated as a new D/O without querying. If the lookup raises an
        ' error it returns "", and the save is refused.
        Dim ISDATAEXISTFLAG As String = ""

        'Check Insert or Update by ถ้ามี D/O NO นี้อยู่ใน Data แล้ว = Update
        'Check Insert or Update by ถ้าไม่มี D/O NO นี้อยู่ใน Data = Insert
        'ต้อง GEN D/O No แล้ว 

        If TbxDONo.Text.Trim = "" Then
            ISDATAEXISTFLAG = "A"
        Else
            ISDATAEXISTFLAG = ISDATAEXIST()
            If ISDATAEXISTFLAG = "" Then
                Return False
            End If
        End If

        ' The expiry-date comparison applies only to new D/Os; updates to an existing D/O skip it.
        If ISDATAEXISTFLAG = "A" And TbxCreditExpireDate.Text.Trim <> "" Then

            ' The box text is converted by DateFunction.ThDate2DBDate and then parsed with en-US
            ' rules.
            Dim vDateCredit_Expire As DateTime = Date.Parse(DateFunction.ThDate2DBDate(TbxCreditExpireDate.Text), New System.Globalization.CultureInfo("en-US"))
            'เทียบวันที่ เกิน credit expire date ไม่สามารถออก D/O ได้

            Dim vMonthDO As Integer
            Dim vYearDO As Integer
            Dim vDateDO As Integer

            ' Today's date is rebuilt as a day/month/year string with the en-US year and sent
            ' through the same conversion, so both dates being compared come from the same path.
            vMonthDO = System.DateTime.Today.Month.ToString
            vYearDO = System.DateTime.Today.Year.ToString(New System.Globalization.CultureInfo("en-US"))
            vDateDO = System.DateTime.Today.Day.ToString

            Dim vD As String = vDateDO & "/" & vMonthDO & "/" & vYearDO
            Dim vD1 As DateTime = Date.Parse(DateFunction.ThDate2DBDate(vD), New System.Globalization.CultureInfo("en-US"))
            Dim BeforDate As DateTime = vD1.AddDays(-2)
            Dim LastDate As DateTime = vD1.AddDays(2)
            Dim BeforDateC As DateTime = vD1.AddDays(-1)
            Dim LastDateC As DateTime = vD1.AddDays(1)

            ' Date.Compare is positive only when today is later than the expiry date, so a D/O can
            ' still be issued on the expiry day itself.
            If Date.Compare(vD1, vDateCredit_Expire) > 0 Or TbxCreditExpireDate.Text.Trim = "" Then
                MessageBox.Show("วันที่เกิน credit expire date ไม่สามารถออก D/O ได้")
                Return False
            End If

        End If


        ' This check covers both new and existing D/Os.
        If TbxCreditExpireDate.Text.Trim = "" Then
            MessageBox.Show("ไม่มีวันที่ credit expire date ไม่สามารถออก D/O ได้")
            Return False
        End If


        ' Only an existing D/O number can already be invoiced. An INV_FLAG of "*" blocks the save,
        ' and a number with no row passes.
        If TbxDONo.Text.Trim <> "" Then

            Try
                sqlconn.Open()
                Dim SqlCommand As SqlClient.SqlCommand = sqlconn.CreateCommand()
                SqlCommand.CommandText = " SELECT INV_FLAG FROM CS_DO WHERE DO_NO = @DO_NO "
                SqlCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim())
                Dim dr As SqlDataReader = SqlCommand.ExecuteReader()
                If dr.Read() AndAlso dr("INV_FLAG").ToString = "*" Then
                    MessageBox.Show("D/O นี้ออก Invoice แล้วไม่สามารถบันทึกได้")
                    Return False
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
                ' A failed lookup refuses the save.
                Return False
            Finally
                sqlconn.Close()
            End Try

        End If

        Return True

    End Function
    ''' <summary>
    ''' Reads the customer's outstanding amount through DBO.GET_AR_AMT_BY_CUST for today and the
    ''' credit line, with a NULL line read as 0, and writes both into the credit boxes. Returns True
    ''' only when the customer exists and usage is within the line.
    ''' </summary>
    Private Function LoadCredit(ByVal CustCode As String) As Boolean

        Try
            sqlconn.Open()
            Dim SqlCommand As SqlClient.SqlCommand = sqlconn.CreateCommand()
            SqlCommand.CommandText = "select DBO.GET_AR_AMT_BY_CUST(@CUST_CODE,@ORDER_DATE) CREDIT, ISNULL(CREDIT_LINE,0) CREDIT_LINE FROM CS_CUSTOMER WHERE CUST_CODE = @CUST_CODE"
            SqlCommand.Parameters.AddWithValue("@CUST_CODE", CustCode)
            SqlCommand.Parameters.AddWithValue("@ORDER_DATE", DateFunction.ThDate2DBDate(Date.Now.ToString("dd/MM/yyyy")))
            Dim dr As SqlDataReader = SqlCommand.ExecuteReader()
            If dr.Read() Then

                TbxCRCreditUsed.Text = dr("CREDIT").ToString
                TbxCRCreditLine.Text = dr("CREDIT_LINE").ToString

                ' An outstanding amount equal to the line is allowed; only an amount strictly
                ' greater is rejected.
                If CDec(TbxCRCreditUsed.Text) > CDec(TbxCRCreditLine.Text) Then
                    MsgBox("Customer's credit is over maximum credit line.")
                    TbxCRCreditUsed.Focus()
                    ' Return Nothing in a Boolean function yields False.
                    Return Nothing
                End If

            Else
                MsgBox("This [Customer] not Found.")
                Return Nothing
            End If
            Return True

        Catch ex As Exception
            ' On an error the message is shown and the function ends without a Return, so it
            ' yields False.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Function

End Class
