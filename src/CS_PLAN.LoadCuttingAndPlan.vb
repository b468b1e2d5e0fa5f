' Loads planning data from SQL Server into the form's editors and tables, and provides small
' helpers over DataTable item columns. LoadCuttingDetail fills the header text boxes from the
' first row of a cutting or re-packing order. LoadPlanDetail fills DataTable_Detail with the saved
' plan lines for one machine, date and shift. SearchOrderSheet fills DataTable8 from a stored
' procedure driven by the search editors. All three use the form's shared sqlconn: only
' LoadCuttingDetail opens and closes it itself, while the adapter-based loaders rely on Fill to
' open and close it, and every loader shows errors in a message box instead of rethrowing.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports System.Math


Partial Public Class CS_PLAN
    Inherits System.Windows.Forms.Form

#Region "LoadData"

    ''' <summary>
    ''' Fills the order header text boxes for one order sheet and job. The query branch depends on
    ''' the line name, and each branch reads the same shape of row from both factory databases.
    ''' </summary>
    Private Sub LoadCuttingDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            ' ExecuteReader needs an open connection; the Finally block closes it on every path,
            ' which also ends the reader.
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = ""
            ' The match is exact and case-sensitive after trimming, so any other line text takes
            ' the cutting-order branch.
            If TbxLine.Text.Trim = "PLAN RE-PACKING" Then
                ' In the re-pack row, CUT_L is fixed at 0 and PART_NO is empty, and QTY/WT are the
                ' packing-item totals summed per order sheet and job. CONVERT style 103 returns
                ' the delivery date as dd/mm/yyyy text.
                sqlcmd.CommandText &= " SELECT 'RE-PACK' CUT_MACHINE, CONVERT(VARCHAR(10), O.DELIVERY_DATE, 103) DELIVERY_DATE, O.CUST_CODE, CUST.CUST_NAME, O.CUST_PO_NO, O.PALLETE_NO, MAT.[SIZE] MAT_SIZE, MS.MAT_SPEC, O.USE_WT MAT_WT "
                sqlcmd.CommandText &= " 	, 0 CUT_L, MAT.PART_CODE, '' PART_NO, MAT.[SIZE], PA.QTY, PA.WT, MAT.[SIZE] CUT_SIZE, MAT.MAKER_CODE  "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY.DBO.CS_PACKING_ORDER P, ( SELECT ORDER_SHEET_NO, JOB_NO, SUM(QTY) QTY, SUM(WT) WT FROM LORROZA_FACTORY.DBO.CS_PACKING_ORDER_ITEM GROUP BY ORDER_SHEET_NO, JOB_NO ) PA "
                sqlcmd.CommandText &= " 	, LORROZA_FACTORY.DBO.CS_ORDER_SHEET O LEFT JOIN  "
                sqlcmd.CommandText &= " (	"
                ' The material source is a UNION of mother coils, finished goods and temp material
                ' not yet flagged as used, all keyed as PALLETE_NO. UNION drops exact duplicate
                ' rows, and the LEFT JOIN keeps the order even when no pallet matches, leaving the
                ' MAT and MS columns null.
                sqlcmd.CommandText &= " SELECT MAT_NO PALLETE_NO,MAT_CODE, '' PART_CODE,[SIZE],IN_NO PO_NO,HEAT_NO,[ID],OD,REMAIN_QTY QTY, REMAIN_WT WT, MAKER_CODE FROM LORROZA_FACTORY.DBO.CS_MOTHER_COIL MO "
                sqlcmd.CommandText &= "                                 UNION "
                sqlcmd.CommandText &= "                                 SELECT FG.PACK_NO PALLETE_NO, FG.MAT_CODE, FG.PART_CODE, FG.[SIZE], FG.IN_NO PO_NO, FG.CONTRACT_NO HEAT_NO, FG.[ID], FG.OD, FG.REMAIN_QTY QTY, FG.REMAIN_WT WT, MC.MAKER_CODE FROM LORROZA_FACTORY.DBO.CS_FINISH_GOODS FG "
                sqlcmd.CommandText &= " LEFT JOIN LORROZA_FACTORY.DBO.CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO "
                sqlcmd.CommandText &= "                                 UNION "
                sqlcmd.CommandText &= "                                 SELECT TEMP_MAT_NO PALLETE_NO, TM.MAT_CODE, '' PART_CODE, MAT_SIZE [SIZE], TM.IN_NO PO_NO, TM.IN_NO HEAT_NO, TM.[ID], TM.OD, TM.REMAIN_QTY QTY, TM.REMAIN_WT WT, MC.MAKER_CODE FROM LORROZA_FACTORY.DBO.CS_TEMP_MATERIAL TM LEFT JOIN LORROZA_FACTORY.DBO.CS_MOTHER_COIL MC ON TM.COIL_NO = MC.MAT_NO WHERE USE_FLAG IS NULL "
                sqlcmd.CommandText &= "                                 ) MAT ON O.PALLETE_NO = MAT.PALLETE_NO "
                sqlcmd.CommandText &= " 	LEFT JOIN LORROZA_FACTORY.DBO.CS_MATERIAL MS ON MAT.MAT_CODE = MS.MAT_CODE, LORROZA_FACTORY.DBO.CS_CUSTOMER CUST "
                sqlcmd.CommandText &= " WHERE O.CUST_CODE = CUST.CUST_CODE AND P.ORDER_SHEET_NO = PA.ORDER_SHEET_NO "
                sqlcmd.CommandText &= " AND P.JOB_NO = PA.JOB_NO "
                sqlcmd.CommandText &= " AND P.ORDER_SHEET_NO = O.ORDER_SHEET_NO "
                sqlcmd.CommandText &= " AND P.JOB_NO = O.JOB_NO "
                sqlcmd.CommandText &= " AND P.ORDER_SHEET_NO = @ORDER_SHEET_NO "
                sqlcmd.CommandText &= " AND P.JOB_NO = @JOB_NO "

                ' UNION ALL repeats the same query against the _BOI database, so an order found in
                ' either database is returned. Only the first row is read, and with no ORDER BY
                ' the database picks which half comes first when both match.
                sqlcmd.CommandText &= " UNION ALL "

                sqlcmd.CommandText &= " SELECT 'RE-PACK' CUT_MACHINE, CONVERT(VARCHAR(10), O.DELIVERY_DATE, 103) DELIVERY_DATE, O.CUST_CODE, CUST.CUST_NAME, O.CUST_PO_NO, O.PALLETE_NO, MAT.[SIZE] MAT_SIZE, MS.MAT_SPEC, O.USE_WT MAT_WT "
                sqlcmd.CommandText &= " 	, 0 CUT_L, MAT.PART_CODE, '' PART_NO, MAT.[SIZE], PA.QTY, PA.WT, MAT.[SIZE] CUT_SIZE, MAT.MAKER_CODE  "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY_BOI.DBO.CS_PACKING_ORDER P, ( SELECT ORDER_SHEET_NO, JOB_NO, SUM(QTY) QTY, SUM(WT) WT FROM LORROZA_FACTORY_BOI.DBO.CS_PACKING_ORDER_ITEM GROUP BY ORDER_SHEET_NO, JOB_NO ) PA "
                sqlcmd.CommandText &= " 	, LORROZA_FACTORY_BOI.DBO.CS_ORDER_SHEET O LEFT JOIN  "
                sqlcmd.CommandText &= " (	"
                sqlcmd.CommandText &= " SELECT MAT_NO PALLETE_NO,MAT_CODE, '' PART_CODE,[SIZE],IN_NO PO_NO,HEAT_NO,[ID],OD,REMAIN_QTY QTY, REMAIN_WT WT, MAKER_CODE FROM LORROZA_FACTORY_BOI.DBO.CS_MOTHER_COIL MO "
                sqlcmd.CommandText &= "                                 UNION "
                sqlcmd.CommandText &= "                                 SELECT FG.PACK_NO PALLETE_NO, FG.MAT_CODE, FG.PART_CODE, FG.[SIZE], FG.IN_NO PO_NO, FG.CONTRACT_NO HEAT_NO, FG.[ID], FG.OD, FG.REMAIN_QTY QTY, FG.REMAIN_WT WT, MC.MAKER_CODE FROM LORROZA_FACTORY_BOI.DBO.CS_FINISH_GOODS FG "
                sqlcmd.CommandText &= " LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO "
                sqlcmd.CommandText &= "                                 UNION "
                sqlcmd.CommandText &= "                                 SELECT TEMP_MAT_NO PALLETE_NO, TM.MAT_CODE, '' PART_CODE, MAT_SIZE [SIZE], TM.IN_NO PO_NO, TM.IN_NO HEAT_NO, TM.[ID], TM.OD, TM.REMAIN_QTY QTY, TM.REMAIN_WT WT, MC.MAKER_CODE FROM LORROZA_FACTORY_BOI.DBO.CS_TEMP_MATERIAL TM LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_MOTHER_COIL MC ON TM.COIL_NO = MC.MAT_NO WHERE USE_FLAG IS NULL "
                sqlcmd.CommandText &= "                                 ) MAT ON O.PALLETE_NO = MAT.PALLETE_NO "
                sqlcmd.CommandText &= " 	LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_MATERIAL MS ON MAT.MAT_CODE = MS.MAT_CODE, LORROZA_FACTORY_BOI.DBO.CS_CUSTOMER CUST "
                sqlcmd.CommandText &= " WHERE O.CUST_CODE = CUST.CUST_CODE AND P.ORDER_SHEET_NO = PA.ORDER_SHEET_NO "
                sqlcmd.CommandText &= " AND P.JOB_NO = PA.JOB_NO "
                sqlcmd.CommandText &= " AND P.ORDER_SHEET_NO = O.ORDER_SHEET_NO "
                sqlcmd.CommandText &= " AND P.JOB_NO = O.JOB_NO "
                sqlcmd.CommandText &= " AND P.ORDER_SHEET_NO = @ORDER_SHEET_NO "
                sqlcmd.CommandText &= " AND P.JOB_NO = @JOB_NO "
            Else

                ' In the cutting branch, the header comes from the cutting order left-joined to
                ' its order sheet, and up to five cutting item positions are flattened into one
                ' row.
                sqlcmd.CommandText &= " SELECT CUT_MACHINE, CONVERT(VARCHAR(10),O.DELIVERY_DATE,103) DELIVERY_DATE, O.CUST_CODE, CUST.CUST_NAME, O.CUST_PO_NO, O.PALLETE_NO,MAT.[SIZE] MAT_SIZE, MS.MAT_SPEC, O.USE_WT MAT_WT, "
                sqlcmd.CommandText &= " O.CUT_L,CI1.PART_CODE,CI1.PART_NO,CI1.[SIZE], "
                ' ISNULL lets missing positions count as zero. For example, item 1 with QTY 10/WT
                ' 500 and item 2 with QTY 5/WT 250 and no others give QTY 15 and WT 750.
                sqlcmd.CommandText &= " ISNULL(CI1.QTY,0)+ISNULL(CI2.QTY,0)+ISNULL(CI3.QTY,0)+ISNULL(CI4.QTY,0)+ISNULL(CI5.QTY,0) QTY, "
                sqlcmd.CommandText &= " ISNULL(CI1.WT,0)+ISNULL(CI2.WT,0)+ISNULL(CI3.WT,0)+ISNULL(CI4.WT,0)+ISNULL(CI5.WT,0) WT, "
                ' Sizes are joined with single spaces, and missing positions become empty strings.
                ' For example, two sizes A and B give "A B" followed by three trailing spaces.
                sqlcmd.CommandText &= " ISNULL(CI1.[SIZE],'') + ' ' + ISNULL(CI2.[SIZE],'') + ' ' + ISNULL(CI3.[SIZE],'') + ' ' + ISNULL(CI4.[SIZE],'') + ' ' + ISNULL(CI5.[SIZE],'') CUT_SIZE, MAT.MAKER_CODE "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY.DBO.CS_CUSTOMER CUST, LORROZA_FACTORY.DBO.CS_CUTTING_ORDER C LEFT JOIN LORROZA_FACTORY.DBO.CS_ORDER_SHEET O ON C.ORDER_SHEET_NO = O.ORDER_SHEET_NO AND C.JOB_NO = O.JOB_NO "
                sqlcmd.CommandText &= " LEFT JOIN  (	"
                sqlcmd.CommandText &= " SELECT MAT_NO PALLETE_NO,MAT_CODE, '' PART_CODE,[SIZE],IN_NO PO_NO,HEAT_NO,[ID],OD,REMAIN_QTY QTY, REMAIN_WT WT, MAKER_CODE FROM LORROZA_FACTORY.DBO.CS_MOTHER_COIL MO "
                sqlcmd.CommandText &= " UNION "
                sqlcmd.CommandText &= " SELECT FG.PACK_NO PALLETE_NO, FG.MAT_CODE, FG.PART_CODE, FG.[SIZE], FG.IN_NO PO_NO, FG.CONTRACT_NO HEAT_NO, FG.[ID], FG.OD, FG.REMAIN_QTY QTY, FG.REMAIN_WT WT, MC.MAKER_CODE FROM LORROZA_FACTORY.DBO.CS_FINISH_GOODS FG "
                sqlcmd.CommandText &= " LEFT JOIN LORROZA_FACTORY.DBO.CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO "
                sqlcmd.CommandText &= " UNION "
                sqlcmd.CommandText &= " SELECT TEMP_MAT_NO PALLETE_NO, TM.MAT_CODE, '' PART_CODE, MAT_SIZE [SIZE], TM.IN_NO PO_NO, TM.IN_NO HEAT_NO, TM.[ID], TM.OD, TM.REMAIN_QTY QTY, TM.REMAIN_WT WT, MC.MAKER_CODE FROM LORROZA_FACTORY.DBO.CS_TEMP_MATERIAL TM LEFT JOIN LORROZA_FACTORY.DBO.CS_MOTHER_COIL MC ON TM.COIL_NO = MC.MAT_NO WHERE USE_FLAG IS NULL "
                sqlcmd.CommandText &= " ) MAT ON O.PALLETE_NO = MAT.PALLETE_NO LEFT JOIN LORROZA_FACTORY.DBO.CS_MATERIAL MS ON MAT.MAT_CODE = MS.MAT_CODE, "

                ' CI1 is cross-joined by comma and filtered only by its own WHERE, so an order
                ' with no position '1' returns no row. Each later position joins on the previous
                ' one's ORDER_SHEET_NO, so a gap at position 3 leaves positions 4 and 5 null as
                ' well.
                sqlcmd.CommandText &= " (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '1' "
                sqlcmd.CommandText &= " ) CI1 LEFT JOIN  (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '2' "
                sqlcmd.CommandText &= " ) CI2 ON CI1.ORDER_SHEET_NO = CI2.ORDER_SHEET_NO LEFT JOIN  (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '3' "
                sqlcmd.CommandText &= " ) CI3 ON CI2.ORDER_SHEET_NO = CI3.ORDER_SHEET_NO LEFT JOIN  (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '4' "
                sqlcmd.CommandText &= " ) CI4 ON CI3.ORDER_SHEET_NO = CI4.ORDER_SHEET_NO LEFT JOIN  (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '5' "
                sqlcmd.CommandText &= " ) CI5 ON CI4.ORDER_SHEET_NO = CI5.ORDER_SHEET_NO "

                ' Comparing O.CUST_CODE here drops cutting orders that have no matching order
                ' sheet, even though O is left-joined.
                sqlcmd.CommandText &= " WHERE  O.CUST_CODE = CUST.CUST_CODE "
                sqlcmd.CommandText &= " AND C.ORDER_SHEET_NO = @ORDER_SHEET_NO AND C.JOB_NO = @JOB_NO "

                sqlcmd.CommandText &= " UNION ALL "

                ' This is the same cutting-order query as above, run against the _BOI database.
                sqlcmd.CommandText &= " SELECT CUT_MACHINE, CONVERT(VARCHAR(10),O.DELIVERY_DATE,103) DELIVERY_DATE, O.CUST_CODE, CUST.CUST_NAME, O.CUST_PO_NO, O.PALLETE_NO,MAT.[SIZE] MAT_SIZE, MS.MAT_SPEC, O.USE_WT MAT_WT, "
                sqlcmd.CommandText &= " O.CUT_L,CI1.PART_CODE,CI1.PART_NO,CI1.[SIZE], "
                sqlcmd.CommandText &= " ISNULL(CI1.QTY,0)+ISNULL(CI2.QTY,0)+ISNULL(CI3.QTY,0)+ISNULL(CI4.QTY,0)+ISNULL(CI5.QTY,0) QTY, "
                sqlcmd.CommandText &= " ISNULL(CI1.WT,0)+ISNULL(CI2.WT,0)+ISNULL(CI3.WT,0)+ISNULL(CI4.WT,0)+ISNULL(CI5.WT,0) WT, "
                sqlcmd.CommandText &= " ISNULL(CI1.[SIZE],'') + ' ' + ISNULL(CI2.[SIZE],'') + ' ' + ISNULL(CI3.[SIZE],'') + ' ' + ISNULL(CI4.[SIZE],'') + ' ' + ISNULL(CI5.[SIZE],'') CUT_SIZE, MAT.MAKER_CODE "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY_BOI.DBO.CS_CUSTOMER CUST, LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER C LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_ORDER_SHEET O ON C.ORDER_SHEET_NO = O.ORDER_SHEET_NO AND C.JOB_NO = O.JOB_NO "
                sqlcmd.CommandText &= " LEFT JOIN  (	"
                sqlcmd.CommandText &= " SELECT MAT_NO PALLETE_NO,MAT_CODE, '' PART_CODE,[SIZE],IN_NO PO_NO,HEAT_NO,[ID],OD,REMAIN_QTY QTY, REMAIN_WT WT, MAKER_CODE FROM LORROZA_FACTORY_BOI.DBO.CS_MOTHER_COIL MO "
                sqlcmd.CommandText &= " UNION "
                sqlcmd.CommandText &= " SELECT FG.PACK_NO PALLETE_NO, FG.MAT_CODE, FG.PART_CODE, FG.[SIZE], FG.IN_NO PO_NO, FG.CONTRACT_NO HEAT_NO, FG.[ID], FG.OD, FG.REMAIN_QTY QTY, FG.REMAIN_WT WT, MC.MAKER_CODE FROM LORROZA_FACTORY_BOI.DBO.CS_FINISH_GOODS FG "
                sqlcmd.CommandText &= " LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO "
                sqlcmd.CommandText &= " UNION "
                sqlcmd.CommandText &= " SELECT TEMP_MAT_NO PALLETE_NO, TM.MAT_CODE, '' PART_CODE, MAT_SIZE [SIZE], TM.IN_NO PO_NO, TM.IN_NO HEAT_NO, TM.[ID], TM.OD, TM.REMAIN_QTY QTY, TM.REMAIN_WT WT, MC.MAKER_CODE FROM LORROZA_FACTORY_BOI.DBO.CS_TEMP_MATERIAL TM LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_MOTHER_COIL MC ON TM.COIL_NO = MC.MAT_NO WHERE USE_FLAG IS NULL "
                sqlcmd.CommandText &= " ) MAT ON O.PALLETE_NO = MAT.PALLETE_NO LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_MATERIAL MS ON MAT.MAT_CODE = MS.MAT_CODE, "

                sqlcmd.CommandText &= " (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '1' "
                sqlcmd.CommandText &= " ) CI1 LEFT JOIN  (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '2' "
                sqlcmd.CommandText &= " ) CI2 ON CI1.ORDER_SHEET_NO = CI2.ORDER_SHEET_NO LEFT JOIN  (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '3' "
                sqlcmd.CommandText &= " ) CI3 ON CI2.ORDER_SHEET_NO = CI3.ORDER_SHEET_NO LEFT JOIN  (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '4' "
                sqlcmd.CommandText &= " ) CI4 ON CI3.ORDER_SHEET_NO = CI4.ORDER_SHEET_NO LEFT JOIN  (	"
                sqlcmd.CommandText &= "	SELECT CI.ORDER_SHEET_NO, CI.PART_CODE, P.PART_NO, CI.[SIZE], CI.QTY, CI.WT "
                sqlcmd.CommandText &= " FROM LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER_ITEM CI LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_PART_CODE P ON CI.PART_CODE = P.PART_CODE "
                sqlcmd.CommandText &= " WHERE CI.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CI.JOB_NO = @JOB_NO AND CI.ITEM = '5' "
                sqlcmd.CommandText &= " ) CI5 ON CI4.ORDER_SHEET_NO = CI5.ORDER_SHEET_NO "
                sqlcmd.CommandText &= " WHERE  O.CUST_CODE = CUST.CUST_CODE "
                sqlcmd.CommandText &= " AND C.ORDER_SHEET_NO = @ORDER_SHEET_NO AND C.JOB_NO = @JOB_NO "

            End If

            ' Each name is referenced in every subquery of both halves, and one parameter value
            ' serves all of them.
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmd.Parameters.AddWithValue("@JOB_NO", JobNo)

            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader()
            ' Only the first row is used. When no row comes back, the text boxes keep whatever
            ' values they held before.
            If sdr.Read Then
                TbxMachine.Text = sdr("CUT_MACHINE").ToString
                TbxDeliveryDate.Text = sdr("DELIVERY_DATE").ToString
                TbxCustCode.Text = sdr("CUST_CODE").ToString
                TbxCustName.Text = sdr("CUST_NAME").ToString
                TbxPoNo.Text = sdr("CUST_PO_NO").ToString
                TbxMaker.Text = sdr("MAKER_CODE").ToString
                TbxPalleteNo.Text = sdr("PALLETE_NO").ToString
                TbxMatSize.Text = sdr("MAT_SIZE").ToString
                TbxMatSpec.Text = sdr("MAT_SPEC").ToString
                TbxMatWeight.Text = sdr("MAT_WT").ToString
                TbxCutL.Text = sdr("CUT_L").ToString
                TbxPartCode.Text = sdr("PART_CODE").ToString
                TbxPartNo.Text = sdr("PART_NO").ToString
                TbxSize.Text = sdr("SIZE").ToString
                TbxMatRemainQty.Text = sdr("QTY").ToString
                TbxMatRemainWt.Text = sdr("WT").ToString
                TbxNote.Text = sdr("CUT_SIZE").ToString
                ' The shift comes from the combo box, not from the query.
                TbxShift.Text = CboShift.Text.Trim
                ' Target is the material weight plus the order weight, divided by 1000. For
                ' example, MAT_WT 2500 and WT 1500 give 4. A null weight makes CDec fail on the
                ' empty text, so the Catch shows the message and the boxes filled above keep their
                ' new values.
                TbxTarget.Text = (CDec(sdr("MAT_WT").ToString) + CDec(sdr("WT").ToString)) / 1000.0
            End If

        Catch ex As Exception
            ' The error is reported and not rethrown, so callers continue as if the load had
            ' finished.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the saved plan lines for one machine, plan date and shift, ordered by ITEM, into
    ''' DataTable_Detail. PlanDate is converted with style 20, so it must be in the yyyy-mm-dd form.
    ''' </summary>
    Private Sub LoadPlanDetail(ByVal MCCode As String, ByVal PlanDate As String, ByVal Shift As String)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " SELECT ORDER_SHEET_NO,JOB_NO,ITEM,CUST_CODE,PALLETE_NO,PO_NO,WEIGHT,MAT_SIZE,MAT_SPEC,  "
            da.SelectCommand.CommandText &= " QTY,CUT_SIZE, CONVERT(VARCHAR(10), DELIVERY, 103) DELIVERY,REMARK,SHIFT_TEXT,PLAN_HOURS,TARGET, PD_INCHARGE "
            da.SelectCommand.CommandText &= " FROM CS_PLANNING "
            da.SelectCommand.CommandText &= " WHERE MC_CODE = @MC_CODE AND PLAN_DATE = CONVERT(DATETIME,@PLAN_DATE,20) AND SHIFT = @SHIFT ORDER BY ITEM"
            da.SelectCommand.Parameters.AddWithValue("@MC_CODE", MCCode)
            da.SelectCommand.Parameters.AddWithValue("@PLAN_DATE", PlanDate)
            da.SelectCommand.Parameters.AddWithValue("@SHIFT", Shift)

            ' Clearing before Fill makes the result replace the previous plan instead of being
            ' appended to it.
            DataTable_Detail.Clear()
            da.Fill(DataTable_Detail)

            For i As Integer = 0 To DataTable_Detail.Rows.Count - 1
                ' Every row overwrites the editor, so the value from the last row is the one that
                ' remains.
                CboPDIncharge.EditValue = DataTable_Detail.Rows(i).Item("PD_INCHARGE").ToString
                ' Rows whose number does not start with "OS" have their numbers moved into
                ' BOOK_PLAN_NO/BOOK_JOB_NO and the order columns blanked. The query does not
                ' return those two columns, so they must already exist in the table's schema. A
                ' number shorter than two characters makes Substring throw, which stops the loop
                ' in the Catch.
                If DataTable_Detail.Rows(i).Item("ORDER_SHEET_NO").ToString.Substring(0, 2) <> "OS" Then
                    DataTable_Detail.Rows(i).Item("BOOK_PLAN_NO") = DataTable_Detail.Rows(i).Item("ORDER_SHEET_NO").ToString
                    DataTable_Detail.Rows(i).Item("BOOK_JOB_NO") = DataTable_Detail.Rows(i).Item("JOB_NO").ToString
                    DataTable_Detail.Rows(i).Item("ORDER_SHEET_NO") = ""
                    DataTable_Detail.Rows(i).Item("JOB_NO") = ""
                End If
            Next
            ' The button is enabled even when the plan has no lines, but not when an exception
            ' skips this step.
            BtnCancel.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the order sheet search procedure with the current search editors and replaces
    ''' DataTable8 with the result.
    ''' </summary>
    Private Sub SearchOrderSheet()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[CS_PLAN_ORDER_SHEET_SEARCH]"
            ' An editor with no value is sent as the text "0" instead of null. The same applies to
            ' the spec, size and date parameters below.
            da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", IIf(LueCustCode.EditValue Is Nothing, "0", LueCustCode.EditValue))
            da.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", IIf(LueMatSpec.EditValue Is Nothing, "0", LueMatSpec.EditValue))
            da.SelectCommand.Parameters.AddWithValue("@SIZE", IIf(TbxSize.EditValue Is Nothing, "0", TbxSize.EditValue))
            ' Process and machine are passed as their raw combo text, including an empty string
            ' when nothing is chosen.
            da.SelectCommand.Parameters.AddWithValue("@PROCESS", CboProcess.Text)
            da.SelectCommand.Parameters.AddWithValue("@MC_CODE", CboSearchMachine.Text)
            ' The dates are converted by DateFunction.ThDate2DBDate before being sent.
            da.SelectCommand.Parameters.AddWithValue("@BDATE", IIf(TbxFromDate.EditValue Is Nothing, "0", DateFunction.ThDate2DBDate(TbxFromDate.EditValue)))
            da.SelectCommand.Parameters.AddWithValue("@EDATE", IIf(TbxToDate.EditValue Is Nothing, "0", DateFunction.ThDate2DBDate(TbxToDate.EditValue)))

            ' Clearing first makes each search replace the previous result rows.
            DataTable8.Clear()
            da.Fill(DataTable8)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "FindMaxItem, Re-Arrange Row Item, Get Summary"

    ''' <summary>
    ''' Returns the largest numeric value in the item column, or 0 for an empty table. For example,
    ''' items 1, 3 and 2 give 3. Because the start value is 0, negative values never win.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        For Each DR As DataRow In DT.Rows
            ' Val reads the leading numeric part of the cell, so "2A" counts as 2. The Double it
            ' returns is then stored into an Integer.
            If MaxItem < Val(DR.Item(ItemColName)) Then
                MaxItem = Val(DR.Item(ItemColName))
            End If
        Next
        Return MaxItem
    End Function

    ''' <summary>
    ''' Renumbers the item column 1, 2, 3 … in the table's current row order, which is not
    ''' necessarily the order a grid displays after sorting.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Totals a column across all rows as a Decimal.
    ''' </summary>
    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        Dim Summary As Decimal = 0
        For Each DR As DataRow In DT.Rows
            ' ToString turns DBNull into an empty string, which Val reads as 0. Val stops at the
            ' first character that is not part of a number, so "12.5kg" adds 12.5 and "1,234" adds
            ' 1.
            Summary += Val(DR.Item(ItemColName).ToString)
        Next
        Return Summary
    End Function

#End Region

End Class
