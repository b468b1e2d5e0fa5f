' Fills the job-order and planning parts of the CSPM form from SQL Server for one order sheet
' number and job number. LoadJobOrderDetail runs three commands in turn on the shared sqlconn
' connection: customer, coil and machine fields for the sheet's pallet, the total incoming weight,
' and the packing rows loaded into DataTable_Packing. The first two characters of the sheet number
' decide which table names each command uses. LoadPlannningDetail reads the saved planning record
' into the timing controls and enables or disables BtnCancel depending on whether one exists. Both
' methods open sqlconn on entry and close it in Finally, so it must be closed when either is
' called, and any error is shown in a message box instead of being rethrown.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters


Partial Public Class CSPM
    Inherits XtraForm

    ''' <summary>
    ''' Loads header fields, a weight total and packing rows for one sheet and job, as three
    ''' commands run one after another on the same open connection. If no header row matches, the
    ''' header controls keep whatever they held before, because nothing is cleared first. The shared
    ''' field wt is set here as well as the controls.
    ''' </summary>
    Private Sub LoadJobOrderDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try

            ' sqlconn is a form-level field; Open throws if it is already open, and the Catch
            ' turns that into a message box, so this must not be called while another method holds
            ' the connection open.
            sqlconn.Open()


            Dim sqlcmdOR As SqlCommand = sqlconn.CreateCommand()
            ' A sheet number starting with "OS" uses unqualified table names, which resolve in the
            ' connection's default database, while any other prefix reads the same tables through
            ' three-part names. A sheet number shorter than two characters makes Substring throw,
            ' and the message box then shows the error with nothing loaded.
            If OrderSheetNo.Substring(0, 2) = "OS" Then
                ' The inner query unions three sources that the sheet's PALLETE_NO can point to: a
                ' mother coil by MAT_NO, a finished-goods pack by PACK_NO, or a temporary material
                ' by TEMP_MAT_NO. Each part joins the cutting order for the machine, USE_WT and
                ' BEFORE_WT, and keeps only sheets whose CANCEL_FLAG is NULL. The
                ' temporary-material part takes MAT_SPEC from TM without CS_MATERIAL. In the last
                ' two parts the mother coil is left-joined only for MAKER_CODE, so a missing coil
                ' leaves MAKER_CODE NULL and the row is kept.
                sqlcmdOR.CommandText = "  select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.JOB_TYPE, OS.CUST_CODE, OS.CUST_NAME   " & _
                    " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME   " & _
                    " , OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO   " & _
                    " , OS.SIZE, OS.IN_NO, OS.REMAIN_QTY, OS.REMAIN_WT, OS.OD, OS.ID   " & _
                    " , OS.COMMODITY_CODE, OS.TEMPER,  OS.MAT_SPEC ,OS.MC_NAME, OS.MAKER_CODE, OS.MAT_WT  " & _
                    " from  	(Select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME   " & _
                    " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME   " & _
                    " , OS.PALLETE_NO, OS.USE_PC, CO.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO   " & _
                    " , MC.SIZE, MC.IN_NO, MC.REMAIN_QTY, MC.REMAIN_WT, MC.OD, MC.ID   " & _
                    " , MS.COMMODITY_CODE, MS.TEMPER, MS.MAT_SPEC ,MAC.MC_CODE MC_NAME, MC.MAKER_CODE, CO.BEFORE_WT MAT_WT  from CS_MOTHER_COIL MC, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS" & _
                    " ,CS_CUTTING_ORDER CO,CS_MACHINE_CODE MAC " & _
                    " where CO.CUT_MACHINE = MAC.MC_CODE AND OS.PALLETE_NO = MC.MAT_NO " & _
                    " and OS.CANCEL_FLAG is NULL   " & _
                    " and OS.ORDER_SHEET_NO = CO.ORDER_SHEET_NO " & _
                    " and OS.JOB_NO = CO.JOB_NO   " & _
                    " and OS.CUST_CODE = C.CUST_CODE   " & _
                    " and OS.JOB_TYPE = J.TYPE_ID   " & _
                    " and MC.MAT_CODE = M.MAT_CODE   " & _
                    " and M.MAT_SPEC = MS.MAT_SPEC " & _
                    " and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                    " and OS.JOB_NO = @JOB_NO " & _
                    " UNION " & _
                    " select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                    " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                    " , OS.PALLETE_NO, OS.USE_PC, CO.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                    " , FG.SIZE, FG.IN_NO, FG.REMAIN_QTY, FG.REMAIN_WT, FG.OD, FG.ID " & _
                    " , MS.COMMODITY_CODE, MS.TEMPER, MS.MAT_SPEC ,MC.MC_CODE MC_NAME, MM.MAKER_CODE, CO.BEFORE_WT MAT_WT " & _
                    " from CS_FINISH_GOODS FG LEFT JOIN CS_MOTHER_COIL MM ON FG.COIL_NO = MM.MAT_NO, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS" & _
                    " ,CS_CUTTING_ORDER CO,CS_MACHINE_CODE MC " & _
                    " where CO.CUT_MACHINE = MC.MC_CODE AND OS.PALLETE_NO = FG.PACK_NO " & _
                    " and OS.CANCEL_FLAG is NULL " & _
                    " and OS.ORDER_SHEET_NO = CO.ORDER_SHEET_NO " & _
                    " and OS.JOB_NO = CO.JOB_NO " & _
                    " and OS.CUST_CODE = C.CUST_CODE " & _
                    " and OS.JOB_TYPE = J.TYPE_ID " & _
                    " and FG.MAT_CODE = M.MAT_CODE " & _
                    " and M.MAT_SPEC = MS.MAT_SPEC " & _
                    " and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                    " and OS.JOB_NO = @JOB_NO " & _
                    " 	 " & _
                    " UNION " & _
                    " select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                    " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                    " , OS.PALLETE_NO, OS.USE_PC, CO.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                    " , TM.MAT_SIZE SIZE, TM.IN_NO, TM.REMAIN_QTY, TM.REMAIN_WT, TM.OD, TM.ID " & _
                    " , MS.COMMODITY_CODE, MS.TEMPER, TM.MAT_SPEC ,MC.MC_CODE MC_NAME, MM.MAKER_CODE, CO.BEFORE_WT MAT_WT " & _
                    " from CS_TEMP_MATERIAL TM LEFT JOIN CS_MOTHER_COIL MM ON TM.MAT_NO = MM.MAT_NO, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL_SPEC MS" & _
                    " ,CS_CUTTING_ORDER CO,CS_MACHINE_CODE MC " & _
                    " where CO.CUT_MACHINE = MC.MC_CODE AND OS.PALLETE_NO = TM.TEMP_MAT_NO " & _
                    " and OS.CANCEL_FLAG is NULL " & _
                    " and OS.ORDER_SHEET_NO = CO.ORDER_SHEET_NO " & _
                    " and OS.JOB_NO = CO.JOB_NO " & _
                    " and OS.CUST_CODE = C.CUST_CODE " & _
                    " and OS.JOB_TYPE = J.TYPE_ID " & _
                    " and TM.MAT_SPEC = MS.MAT_SPEC " & _
                    " and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                    " and OS.JOB_NO = @JOB_NO " & _
                    " ) OS "
            Else
                ' Same three-part union as the "OS" branch, column for column, but every table is
                ' named through a three-part database prefix, so any change to one query has to be
                ' repeated in the other.
                sqlcmdOR.CommandText = "  select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.JOB_TYPE, OS.CUST_CODE, OS.CUST_NAME   " & _
                  " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME   " & _
                  " , OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO   " & _
                  " , OS.SIZE, OS.IN_NO, OS.REMAIN_QTY, OS.REMAIN_WT, OS.OD, OS.ID   " & _
                  " , OS.COMMODITY_CODE, OS.TEMPER,  OS.MAT_SPEC ,OS.MC_NAME, OS.MAKER_CODE, OS.MAT_WT  " & _
                  " from  	(Select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME   " & _
                  " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME   " & _
                  " , OS.PALLETE_NO, OS.USE_PC, CO.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO   " & _
                  " , MC.SIZE, MC.IN_NO, MC.REMAIN_QTY, MC.REMAIN_WT, MC.OD, MC.ID   " & _
                  " , MS.COMMODITY_CODE, MS.TEMPER, MS.MAT_SPEC ,MAC.MC_CODE MC_NAME, MC.MAKER_CODE, CO.BEFORE_WT MAT_WT  from lorroza_factory_boi.dbo.CS_MOTHER_COIL MC, lorroza_factory_boi.dbo.CS_ORDER_SHEET OS, lorroza_factory_boi.dbo.CS_CUSTOMER C, lorroza_factory_boi.dbo.CS_JOB_TYPE J, lorroza_factory_boi.dbo.CS_MATERIAL M, lorroza_factory_boi.dbo.CS_MATERIAL_SPEC MS" & _
                  " ,lorroza_factory_boi.dbo.CS_CUTTING_ORDER CO,lorroza_factory_boi.dbo.CS_MACHINE_CODE MAC " & _
                  " where CO.CUT_MACHINE = MAC.MC_CODE AND OS.PALLETE_NO = MC.MAT_NO " & _
                  " and OS.CANCEL_FLAG is NULL   " & _
                  " and OS.ORDER_SHEET_NO = CO.ORDER_SHEET_NO " & _
                  " and OS.JOB_NO = CO.JOB_NO   " & _
                  " and OS.CUST_CODE = C.CUST_CODE   " & _
                  " and OS.JOB_TYPE = J.TYPE_ID   " & _
                  " and MC.MAT_CODE = M.MAT_CODE   " & _
                  " and M.MAT_SPEC = MS.MAT_SPEC " & _
                  " and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                  " and OS.JOB_NO = @JOB_NO " & _
                  " UNION " & _
                  " select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                  " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                  " , OS.PALLETE_NO, OS.USE_PC, CO.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                  " , FG.SIZE, FG.IN_NO, FG.REMAIN_QTY, FG.REMAIN_WT, FG.OD, FG.ID " & _
                  " , MS.COMMODITY_CODE, MS.TEMPER, MS.MAT_SPEC ,MC.MC_CODE MC_NAME, MM.MAKER_CODE, CO.BEFORE_WT MAT_WT " & _
                  " from lorroza_factory_boi.dbo.CS_FINISH_GOODS FG LEFT JOIN lorroza_factory_boi.dbo.CS_MOTHER_COIL MM ON FG.COIL_NO = MM.MAT_NO, lorroza_factory_boi.dbo.CS_ORDER_SHEET OS, lorroza_factory_boi.dbo.CS_CUSTOMER C, lorroza_factory_boi.dbo.CS_JOB_TYPE J, lorroza_factory_boi.dbo.CS_MATERIAL M, lorroza_factory_boi.dbo.CS_MATERIAL_SPEC MS" & _
                  " ,lorroza_factory_boi.dbo.CS_CUTTING_ORDER CO,lorroza_factory_boi.dbo.CS_MACHINE_CODE MC " & _
                  " where CO.CUT_MACHINE = MC.MC_CODE AND OS.PALLETE_NO = FG.PACK_NO " & _
                  " and OS.CANCEL_FLAG is NULL " & _
                  " and OS.ORDER_SHEET_NO = CO.ORDER_SHEET_NO " & _
                  " and OS.JOB_NO = CO.JOB_NO " & _
                  " and OS.CUST_CODE = C.CUST_CODE " & _
                  " and OS.JOB_TYPE = J.TYPE_ID " & _
                  " and FG.MAT_CODE = M.MAT_CODE " & _
                  " and M.MAT_SPEC = MS.MAT_SPEC " & _
                  " and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                  " and OS.JOB_NO = @JOB_NO " & _
                  " 	 " & _
                  " UNION " & _
                  " select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                  " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                  " , OS.PALLETE_NO, OS.USE_PC, CO.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                  " , TM.MAT_SIZE SIZE, TM.IN_NO, TM.REMAIN_QTY, TM.REMAIN_WT, TM.OD, TM.ID " & _
                  " , MS.COMMODITY_CODE, MS.TEMPER, TM.MAT_SPEC ,MC.MC_CODE MC_NAME, MM.MAKER_CODE, CO.BEFORE_WT MAT_WT " & _
                  " from lorroza_factory_boi.dbo.CS_TEMP_MATERIAL TM LEFT JOIN lorroza_factory_boi.dbo.CS_MOTHER_COIL MM ON TM.MAT_NO = MM.MAT_NO, lorroza_factory_boi.dbo.CS_ORDER_SHEET OS, lorroza_factory_boi.dbo.CS_CUSTOMER C, lorroza_factory_boi.dbo.CS_JOB_TYPE J, lorroza_factory_boi.dbo.CS_MATERIAL_SPEC MS" & _
                  " ,lorroza_factory_boi.dbo.CS_CUTTING_ORDER CO,lorroza_factory_boi.dbo.CS_MACHINE_CODE MC " & _
                  " where CO.CUT_MACHINE = MC.MC_CODE AND OS.PALLETE_NO = TM.TEMP_MAT_NO " & _
                  " and OS.CANCEL_FLAG is NULL " & _
                  " and OS.ORDER_SHEET_NO = CO.ORDER_SHEET_NO " & _
                  " and OS.JOB_NO = CO.JOB_NO " & _
                  " and OS.CUST_CODE = C.CUST_CODE " & _
                  " and OS.JOB_TYPE = J.TYPE_ID " & _
                  " and TM.MAT_SPEC = MS.MAT_SPEC " & _
                  " and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                  " and OS.JOB_NO = @JOB_NO " & _
                  " ) OS "
            End If

            ' Each named parameter is used in all three union parts, and one value per name serves
            ' every place it occurs.
            sqlcmdOR.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmdOR.Parameters.AddWithValue("@JOB_NO", JobNo)
            ' Only the first row is read. If the union returns more than one, for instance when
            ' the pallet number matches in two sources, the rest are ignored, and the query has no
            ' ORDER BY, so which row comes first is not fixed.
            Dim myReader As SqlDataReader = sqlcmdOR.ExecuteReader()
            If myReader.Read Then
                TbxCustCode.Text = myReader("CUST_CODE").ToString
                TbxCustName.Text = myReader("CUST_NAME").ToString
                TbxAlloy.Text = myReader("COMMODITY_CODE").ToString
                TbxCoilNo.Text = myReader("PALLETE_NO").ToString
                ' A NULL USE_WT becomes an empty string and is taken as 0. wt keeps the planned
                ' use weight even though TbxWeight is replaced below.
                wt = CDec(IIf(myReader("USE_WT").ToString = "", 0, myReader("USE_WT").ToString))
                ' This value is provisional: the weight-sum query below replaces it whenever that
                ' query returns a row.
                TbxWeight.Text = myReader("USE_WT").ToString
                ' If LoadPlannningDetail runs after this and finds a record, its MC_CODE
                ' overwrites this machine name.
                CboCutMachine.Text = myReader("MC_NAME").ToString
                TbxSize.Text = myReader("SIZE").ToString
                TbxMaker.Text = myReader("MAKER_CODE").ToString
                TbxMatWT.Text = myReader("MAT_WT").ToString
            End If

            ' The reader has to be closed before the same connection runs another command, because
            ' without multiple active result sets a second ExecuteReader on a connection with an
            ' open reader throws.
            myReader.Close()

            ' Unlike the header query, both branches here use three-part names, and each branch
            ' names a different database.
            If OrderSheetNo.Substring(0, 2) = "OS" Then
                ' Adds up IN_WT for the sheet and job from finished goods whose IN_TYPE is not
                ' '16', plus temporary material. UNION ALL keeps equal weights: two packs of 100
                ' give 200, where UNION would merge them into one 100 row.
                sqlcmdOR.CommandText = " SELECT SUM(IN_WT) IN_WT FROM " & _
                    " (SELECT IN_WT FROM LORROZA_FACTORY.DBO.CS_FINISH_GOODS WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO1 AND JOB_NO = @JOB_NO1 AND IN_TYPE <> '16' " & _
                    " UNION ALL " & _
                    " SELECT IN_WT FROM LORROZA_FACTORY.DBO.CS_TEMP_MATERIAL WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO1 AND JOB_NO = @JOB_NO1) A "
            Else
                sqlcmdOR.CommandText = " SELECT SUM(IN_WT) IN_WT FROM " & _
                    " (SELECT IN_WT FROM LORROZA_FACTORY_BOI.DBO.CS_FINISH_GOODS WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO1 AND JOB_NO = @JOB_NO1 AND IN_TYPE <> '16' " & _
                    " UNION ALL " & _
                    " SELECT IN_WT FROM LORROZA_FACTORY_BOI.DBO.CS_TEMP_MATERIAL WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO1 AND JOB_NO = @JOB_NO1) A "
            End If
            ' sqlcmdOR still carries @ORDER_SHEET_NO and @JOB_NO from the header query, so this
            ' command needs new names; adding the same names again would declare the variables
            ' twice and the command would fail. The two earlier parameters are still sent but are
            ' not used.
            sqlcmdOR.Parameters.AddWithValue("@ORDER_SHEET_NO1", OrderSheetNo)
            sqlcmdOR.Parameters.AddWithValue("@JOB_NO1", JobNo)
            Dim myReader1 As SqlDataReader = sqlcmdOR.ExecuteReader()
            ' SUM without GROUP BY always yields one row, so Read succeeds whenever the query
            ' runs. With no matching rows the sum is NULL, ToString gives "" and the box shows
            ' "0"; with weights 120.5 and 80 it shows 200.5.
            If myReader1.Read Then
                TbxWeight.Text = CStr(IIf(myReader1("IN_WT").ToString = "", 0, myReader1("IN_WT").ToString))
            End If
            myReader1.Close()


            ' Packing rows come through a separate adapter command on the same connection. Fill
            ' uses the connection as it finds it, open, and leaves it open for the Finally block
            ' to close.
            Dim Before As SqlDataAdapter = New SqlDataAdapter
            Before.SelectCommand = sqlconn.CreateCommand
            If OrderSheetNo.Substring(0, 2) = "OS" Then
                ' The first part lists the cutting order's finished goods, matched to a planned
                ' cutting-order item by PACK_NO; goods without an item get ITEM 0, RESULT_TYPE
                ' 'UNPLAN', and their own pack and order numbers. The second part lists planned
                ' items whose pack exists as temporary material, with empty ST_AREA, WH_CODE and
                ' COIL_DETAIL so both parts have the same column list for UNION.
                Before.SelectCommand.CommandText = " select C.ORDER_SHEET_NO, C.JOB_NO, ISNULL(I.ITEM, 0) ITEM, ISNULL(I.PACK_NO, FG.PACK_NO) PACK_NO, ISNULL(I.RESULT_TYPE, 'UNPLAN') RESULT_TYPE " & _
                   " , ISNULL(I.CUST_PO_NO,FG.ORDER_NO) CUST_PO_NO, FG.PART_CODE, FG.SIZE  " & _
                   " , FG.IN_QTY QTY, I.PC_WT, FG.IN_WT WT, I.EYE, I.REMARK, FG.REMAIN_QTY ACTUAL_PC, FG.REMAIN_WT ACTUAL_WT, FG.ST_AREA, FG.WH_CODE, FG.COIL_DETAIL " & _
                   " from CS_CUTTING_ORDER C LEFT JOIN CS_FINISH_GOODS FG ON FG.ORDER_SHEET_NO = C.ORDER_SHEET_NO AND FG.JOB_NO = C.JOB_NO " & _
                   "                           LEFT JOIN CS_CUTTING_ORDER_ITEM I ON FG.PACK_NO = I.PACK_NO " & _
                   "       WHERE C.ORDER_SHEET_NO = @ORDER_SHEET_NO and C.JOB_NO = @JOB_NO and FG.IN_TYPE <> '16' " & _
                   " UNION " & _
                   " select I.ORDER_SHEET_NO, I.JOB_NO, I.ITEM, I.PACK_NO PACK_NO, I.RESULT_TYPE, I.CUST_PO_NO, I.PART_CODE, I.SIZE " & _
                   " , FG.IN_QTY QTY, I.PC_WT, FG.IN_WT WT, I.EYE, I.REMARK, FG.REMAIN_QTY ACTUAL_PC, FG.REMAIN_WT ACTUAL_WT, '' ST_AREA, '' WH_CODE, '' COIL_DETAIL " & _
                   " from CS_CUTTING_ORDER_ITEM I INNER join CS_TEMP_MATERIAL FG ON FG.TEMP_MAT_NO = I.PACK_NO WHERE I.ORDER_SHEET_NO = @ORDER_SHEET_NO and I.JOB_NO = @JOB_NO "
            Else
                ' Both parts read tables qualified with the other database, so the two halves
                ' come from the same database.
                Before.SelectCommand.CommandText = " select C.ORDER_SHEET_NO, C.JOB_NO, ISNULL(I.ITEM, 0) ITEM, ISNULL(I.PACK_NO, FG.PACK_NO) PACK_NO, ISNULL(I.RESULT_TYPE, 'UNPLAN') RESULT_TYPE " & _
                  " , ISNULL(I.CUST_PO_NO,FG.ORDER_NO) CUST_PO_NO, FG.PART_CODE, FG.SIZE  " & _
                  " , FG.IN_QTY QTY, I.PC_WT, FG.IN_WT WT, I.EYE, I.REMARK, FG.REMAIN_QTY ACTUAL_PC, FG.REMAIN_WT ACTUAL_WT, FG.ST_AREA, FG.WH_CODE, FG.COIL_DETAIL " & _
                  " from LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER C LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_FINISH_GOODS FG ON FG.ORDER_SHEET_NO = C.ORDER_SHEET_NO AND FG.JOB_NO = C.JOB_NO " & _
                  "                           LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER_ITEM I ON FG.PACK_NO = I.PACK_NO " & _
                  "       WHERE C.ORDER_SHEET_NO = @ORDER_SHEET_NO and C.JOB_NO = @JOB_NO AND FG.IN_TYPE <> '16' " & _
                  " UNION " & _
                  " select I.ORDER_SHEET_NO, I.JOB_NO, I.ITEM, I.PACK_NO PACK_NO, I.RESULT_TYPE, I.CUST_PO_NO, I.PART_CODE, I.SIZE " & _
                  " , FG.IN_QTY QTY, I.PC_WT, FG.IN_WT WT, I.EYE, I.REMARK, FG.REMAIN_QTY ACTUAL_PC, FG.REMAIN_WT ACTUAL_WT, '' ST_AREA, '' WH_CODE, '' COIL_DETAIL " & _
                  " from LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER_ITEM I INNER join LORROZA_FACTORY_BOI.DBO.CS_TEMP_MATERIAL FG ON FG.TEMP_MAT_NO = I.PACK_NO WHERE I.ORDER_SHEET_NO = @ORDER_SHEET_NO and I.JOB_NO = @JOB_NO "
            End If


            ' Same parameter names as in the header query, but on a new command, so they do not
            ' clash with those still held by sqlcmdOR.
            Before.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            Before.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            ' Fill adds to any rows already present, so the table is emptied first; without this,
            ' rows from the previously loaded job would remain beside the new ones.
            DataTable_Packing.Clear()
            Before.Fill(DataTable_Packing)


        Catch ex As Exception
            ' A failure in any step stops the later ones. Controls filled before the failure keep
            ' their new values, and the error text is shown without being rethrown.
            MsgBox(ex.Message)
        Finally
            ' Runs on both success and failure, leaving sqlconn closed as the next load expects.
            sqlconn.Close()
        End Try


    End Sub


    ''' <summary>
    ''' Reads the saved planning record for one sheet and job from CS_PLANNING_MANAGEMENT and copies
    ''' its setting, running, packing and breakdown fields into the form. Whether a record exists
    ''' decides if BtnCancel is enabled. Unlike LoadJobOrderDetail, the table here is always
    ''' unqualified, whatever the sheet prefix.
    ''' </summary>
    Private Sub LoadPlannningDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            ' Same precondition as the job-order load: sqlconn must be closed on entry, or Open
            ' throws and the Catch shows the message.
            sqlconn.Open()

            Dim sqlcmdO As SqlCommand = sqlconn.CreateCommand()

            ' SLIT_DATE is converted with style 103 into a dd/mm/yyyy string. The other times are
            ' read as stored and shown through ToString, so their format follows the column types.
            ' The table holds five setting slots, nine breakdown slots, one running slot and one
            ' packing slot.
            sqlcmdO.CommandText = " SELECT [ORDER_SHEET_NO], [JOB_NO], [MC_CODE], [TYPE], [SHIFT], [REMARK], " & _
                " convert(varchar(30),SLIT_DATE,103) SLIT_DATE , [TARGET_TIME], [START_SETTING1], [FINISH_SETTING1], [SETTING1], [START_SETTING2], [FINISH_SETTING2], " & _
                " [SETTING2], [START_SETTING3], [FINISH_SETTING3], [SETTING3], [START_SETTING4], [FINISH_SETTING4], [SETTING4], " & _
                " [START_SETTING5], [FINISH_SETTING5], [SETTING5], [SETTING_TIME], [START_RUNNING1], [FINISH_RUNNING1], [RUNNING_TIME], [START_PACKING1], [FINISH_PACKING1], [PACKING_TIME], [OTHER_REASON], " & _
                " [START_BREAK1], [FINISH_BREAK1], [BREAKDOWN1], [START_BREAK2], [FINISH_BREAK2], [BREAKDOWN2], [START_BREAK3], [FINISH_BREAK3], [BREAKDOWN3], " & _
                " [START_BREAK4], [FINISH_BREAK4], [BREAKDOWN4], [START_BREAK5], [FINISH_BREAK5], [BREAKDOWN5], [START_BREAK6], [FINISH_BREAK6], [BREAKDOWN6], " & _
                " [START_BREAK7], [FINISH_BREAK7], [BREAKDOWN7], [START_BREAK8], [FINISH_BREAK8], [BREAKDOWN8], [START_BREAK9], [FINISH_BREAK9], [BREAKDOWN9], " & _
                " [BREAKDOWN_TIME], [ACTUAL_TIME], [CUST_CODE], [COIL_NO], [WEIGHT], [MAT_SIZE], [MAT_SPEC], [NUSER], [QTY], [USER_ID], [UPDATE_TIME] " & _
                " FROM [CS_PLANNING_MANAGEMENT] " & _
                " WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO "


            sqlcmdO.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmdO.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim myReader As SqlDataReader = sqlcmdO.ExecuteReader()
            ' Only the first matching row is used. With no row, the timing controls keep their
            ' previous values and only BtnCancel changes.
            If myReader.Read Then
                ' Overwrites the machine name that LoadJobOrderDetail took from the cutting order,
                ' if that method ran earlier.
                CboCutMachine.Text = myReader("MC_CODE").ToString
                CbbShift.Text = myReader("SHIFT").ToString
                CbbType.Text = myReader("TYPE").ToString
                TbxTargetTime.Text = myReader("TARGET_TIME").ToString
                TbxUser.Text = myReader("NUSER").ToString
                TbxActualTime.Text = myReader("ACTUAL_TIME").ToString
                TbxSettingTime.Text = myReader("SETTING_TIME").ToString
                TbxRunningTime.Text = myReader("RUNNING_TIME").ToString
                TbxBreakDownTime.Text = myReader("BREAKDOWN_TIME").ToString
                TbxSlitDate.Text = myReader("SLIT_DATE").ToString

                TbxRemark.Text = myReader("REMARK").ToString
                ' SETTINGn goes to TbxSettingn, while TbxSSn and TbxSFn below hold the start and
                ' finish of the same setting slot n.
                TbxSetting1.Text = myReader("SETTING1").ToString
                TbxSetting2.Text = myReader("SETTING2").ToString
                TbxSetting3.Text = myReader("SETTING3").ToString
                TbxSetting4.Text = myReader("SETTING4").ToString
                TbxSetting5.Text = myReader("SETTING5").ToString
                TbxSS1.Text = myReader("START_SETTING1").ToString
                TbxSF1.Text = myReader("FINISH_SETTING1").ToString
                TbxSS2.Text = myReader("START_SETTING2").ToString
                TbxSF2.Text = myReader("FINISH_SETTING2").ToString
                TbxSS3.Text = myReader("START_SETTING3").ToString
                TbxSF3.Text = myReader("FINISH_SETTING3").ToString
                TbxSS4.Text = myReader("START_SETTING4").ToString
                TbxSF4.Text = myReader("FINISH_SETTING4").ToString
                TbxSS5.Text = myReader("START_SETTING5").ToString
                TbxSF5.Text = myReader("FINISH_SETTING5").ToString

                ' BREAKDOWNn goes to TbxBreakDownn, and TbxBSn and TbxBFn hold the start and
                ' finish of breakdown slot n, for n from 1 to 9.
                TbxBreakDown1.Text = myReader("BREAKDOWN1").ToString
                TbxBreakDown2.Text = myReader("BREAKDOWN2").ToString
                TbxBreakDown3.Text = myReader("BREAKDOWN3").ToString
                TbxBreakDown4.Text = myReader("BREAKDOWN4").ToString
                TbxBreakDown5.Text = myReader("BREAKDOWN5").ToString
                TbxBreakDown6.Text = myReader("BREAKDOWN6").ToString
                TbxBreakDown7.Text = myReader("BREAKDOWN7").ToString
                TbxBreakDown8.Text = myReader("BREAKDOWN8").ToString
                TbxBreakDown9.Text = myReader("BREAKDOWN9").ToString
                TbxBS1.Text = myReader("START_BREAK1").ToString
                TbxBF1.Text = myReader("FINISH_BREAK1").ToString
                TbxBS2.Text = myReader("START_BREAK2").ToString
                TbxBF2.Text = myReader("FINISH_BREAK2").ToString
                TbxBS3.Text = myReader("START_BREAK3").ToString
                TbxBF3.Text = myReader("FINISH_BREAK3").ToString
                TbxBS4.Text = myReader("START_BREAK4").ToString
                TbxBF4.Text = myReader("FINISH_BREAK4").ToString
                TbxBS5.Text = myReader("START_BREAK5").ToString
                TbxBF5.Text = myReader("FINISH_BREAK5").ToString
                TbxBS6.Text = myReader("START_BREAK6").ToString
                TbxBF6.Text = myReader("FINISH_BREAK6").ToString
                TbxBS7.Text = myReader("START_BREAK7").ToString
                TbxBF7.Text = myReader("FINISH_BREAK7").ToString
                TbxBS8.Text = myReader("START_BREAK8").ToString
                TbxBF8.Text = myReader("FINISH_BREAK8").ToString
                TbxBS9.Text = myReader("START_BREAK9").ToString
                TbxBF9.Text = myReader("FINISH_BREAK9").ToString


                ' Running and packing each have a single start and finish pair, with their totals
                ' in RUNNING_TIME and PACKING_TIME.
                TbxRS1.Text = myReader("START_RUNNING1").ToString
                TbxRF1.Text = myReader("FINISH_RUNNING1").ToString

                TbxPS1.Text = myReader("START_PACKING1").ToString
                TbxPF1.Text = myReader("FINISH_PACKING1").ToString
                TbxPackingTime.Text = myReader("PACKING_TIME").ToString
                TbxOther.Text = myReader("OTHER_REASON").ToString

                ' BtnCancel is enabled only when a planning record was found for this sheet and
                ' job.
                BtnCancel.Enabled = True

            Else
                ' With no planning record, BtnCancel is disabled even if an earlier load had
                ' enabled it.
                BtnCancel.Enabled = False

            End If

        Catch ex As Exception
            ' If the error comes before the record is read, neither branch above has run, so
            ' BtnCancel keeps its previous state.
            MsgBox(ex.Message)
        Finally
            ' Runs on both success and failure, so sqlconn is closed again for the next load.
            sqlconn.Close()
        End Try

    End Sub

End Class
