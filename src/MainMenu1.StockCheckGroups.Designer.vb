Partial Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu1))
        Me.NavBarControl7.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSR040A, Me.NavCSR045, Me.NavCSR046, Me.NavCSR046A, Me.NavCSR046B, Me.NavCSR34, Me.NavCSR35, Me.NavCSR37, Me.NavRCH13, Me.NavRCH14, Me.NavSUMP1, Me.NavSUMP3, Me.NavSUMP5, Me.NavCSR052, Me.NavCSR052A, Me.NavCSR052B, Me.NavCSR052C, Me.NavCSR030, Me.NavCSR030B, Me.NavCSR030C, Me.NavCSR030D, Me.NavCSR030E, Me.NavCSR030F})
        Me.NavBarControl7.Location = New System.Drawing.Point(684, 82)
        Me.NavBarControl7.Name = "NavBarControl7"
        Me.NavBarControl7.Size = New System.Drawing.Size(315, 151)
        Me.NavBarControl7.TabIndex = 3
        Me.NavBarControl7.Text = "NavBarControl7"
        '
        'NavBarGroup15
        '
        Me.NavBarGroup15.Caption = "PRINT MATERIAL LABEL"
        Me.NavBarGroup15.Expanded = True
        Me.NavBarGroup15.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030C), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030D), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030E), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030F)})
        Me.NavBarGroup15.Name = "NavBarGroup15"
        '
        'NavCSR030
        '
        Me.NavCSR030.Caption = "[CSR030] PRINT MATERIAL LABEL"
        Me.NavCSR030.Name = "NavCSR030"
        '
        'NavCSR030B
        '
        Me.NavCSR030B.Caption = "[CSR030B] PRINT PACKING LABEL"
        Me.NavCSR030B.Name = "NavCSR030B"
        '
        'NavCSR030C
        '
        Me.NavCSR030C.Caption = "[CSR030C] PRINT TEMP MATERIAL LABEL"
        Me.NavCSR030C.Name = "NavCSR030C"
        '
        'NavCSR030D
        '
        Me.NavCSR030D.Caption = "[CSR030D] PRINT COIL LABEL"
        Me.NavCSR030D.Name = "NavCSR030D"
        '
        'NavCSR030E
        '
        Me.NavCSR030E.Caption = "[CSR030E] PRINT TEMP LABEL"
        Me.NavCSR030E.Name = "NavCSR030E"
        '
        'NavCSR030F
        '
        Me.NavCSR030F.Caption = "[CSR030F] PRINT TEMP FINISH GOODS LABEL"
        Me.NavCSR030F.Name = "NavCSR030F"
        '
        'NavBarGroup13
        '
        Me.NavBarGroup13.Caption = "รายงาน STOCK"
        Me.NavBarGroup13.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR040A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR045), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR046), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR046A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR046B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR34), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR35), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR37), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRCH13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRCH14), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSUMP1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSUMP3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSUMP5)})
        Me.NavBarGroup13.Name = "NavBarGroup13"
        Me.NavBarGroup13.Visible = False
        '
        'NavCSR040A
        '
        Me.NavCSR040A.Caption = "รายงานการตรวจจำนวน STOCK สำหรับ PLANNING"
        Me.NavCSR040A.Name = "NavCSR040A"
        '
        'NavCSR045
        '
        Me.NavCSR045.Caption = "รายงาน MOTHER COIL DEAD STOCK"
        Me.NavCSR045.Name = "NavCSR045"
        '
        'NavCSR046
        '
        Me.NavCSR046.Caption = "รายงาน FINISH GOODS DEAD STOCK แบบที่ 1"
        Me.NavCSR046.Name = "NavCSR046"
        '
        'NavCSR046A
        '
        Me.NavCSR046A.Caption = "รายงาน FINISH GOODS DEAD STOCK แบบที่ 2"
        Me.NavCSR046A.Name = "NavCSR046A"
        '
        'NavCSR046B
        '
        Me.NavCSR046B.Caption = "รายงาน FINISH GOODS DEAD STOCK แบบที่ 3"
        Me.NavCSR046B.Name = "NavCSR046B"
        '
        'NavCSR34
        '
        Me.NavCSR34.Caption = "รายงาน MOTHER COIL STOCK  (BY WH-CODE)"
        Me.NavCSR34.Name = "NavCSR34"
        '
        'NavCSR35
        '
        Me.NavCSR35.Caption = "รายงาน FINISH GOODS STOCK (BY WH-CODE)"
        Me.NavCSR35.Name = "NavCSR35"
        '
        'NavCSR37
        '
        Me.NavCSR37.Caption = "รายงานรับ-จ่าย ที่เกี่ยวข้องกับ STOCK"
        Me.NavCSR37.Name = "NavCSR37"
        '
        'NavRCH13
        '
        Me.NavRCH13.Caption = "รายงาน CHECK STOCK AREA MOTHER COIL"
        Me.NavRCH13.Name = "NavRCH13"
        '
        'NavRCH14
        '
        Me.NavRCH14.Caption = "รายงาน CHECK STOCK AREA FINISH GOODS"
        Me.NavRCH14.Name = "NavRCH14"
        '
        'NavSUMP1
        '
        Me.NavSUMP1.Caption = "รายงาน MOTHER COIL STOCK YEARLY แบบที่ 1"
        Me.NavSUMP1.Name = "NavSUMP1"
        '
        'NavSUMP3
        '
        Me.NavSUMP3.Caption = "รายงาน MOTHER COIL STOCK YEARLY แบบที่ 2"
        Me.NavSUMP3.Name = "NavSUMP3"
        '
        'NavSUMP5
        '
        Me.NavSUMP5.Caption = "รายงาน FINISH GOODS STOCK YEARLY"
        Me.NavSUMP5.Name = "NavSUMP5"
        '
        'NavBarGroup14
        '
        Me.NavBarGroup14.Caption = "รายงานการเคลื่อนย้ายเหล็ก"
        Me.NavBarGroup14.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR052), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR052A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR052B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR052C)})
        Me.NavBarGroup14.Name = "NavBarGroup14"
        Me.NavBarGroup14.Visible = False
        '
        'NavCSR052
        '
        Me.NavCSR052.Caption = "รายงาน RETURN GOODS REPORT BY CUSTOMER แบบที่ 1"
        Me.NavCSR052.Name = "NavCSR052"
        '
        'NavCSR052A
        '
        Me.NavCSR052A.Caption = "รายงาน RETURN GOODS REPORT BY CUSTOMER แบบที่ 2"
        Me.NavCSR052A.Name = "NavCSR052A"
        '
        'NavCSR052B
        '
        Me.NavCSR052B.Caption = "รายงาน RETURN GOODS REPORT BY CUSTOMER คงเหลือ"
        Me.NavCSR052B.Name = "NavCSR052B"
        '
        'NavCSR052C
        '
        Me.NavCSR052C.Caption = "รายงาน RETURN ALL GOODS REPORT BY CUSTOMER"
        Me.NavCSR052C.Name = "NavCSR052C"
        '
        'NavBarControl8
        '
        Me.NavBarControl8.ActiveGroup = Me.NavBarGroup41
        Me.NavBarControl8.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl8.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl8.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup41, Me.NavBarGroup42, Me.NavBarGroup43, Me.NavBarGroup44, Me.NavBarGroup47})
        Me.NavBarControl8.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSCTO, Me.NavCSPAO, Me.NavCSCTR, Me.NavCSPAR, Me.NavCSCTRS, Me.NavCSCTR_UNP, Me.NavCSPLAN, Me.NavCSPP, Me.NavCSPM, Me.NavCSRM34, Me.NavCSRM35, Me.NavCSRM37, Me.NavCSRM38, Me.NavCSRM39, Me.NavCSRM40, Me.NavCSRM41, Me.NavCSRM42, Me.NavCSCTR2, Me.NavCSPAR2, Me.NavCSCTR_UNP2, Me.NavCSPM_Excel, Me.NavCSPM_EXCEL2, Me.NavCSRM63_Excel})
        Me.NavBarControl8.Location = New System.Drawing.Point(346, 18)
        Me.NavBarControl8.Name = "NavBarControl8"
        Me.NavBarControl8.Size = New System.Drawing.Size(332, 560)
        Me.NavBarControl8.TabIndex = 0
        Me.NavBarControl8.Text = "NavBarControl8"
        '
        'NavBarGroup41
        '
        Me.NavBarGroup41.Caption = "CUTTING AND PACKING ORDER"
        Me.NavBarGroup41.Expanded = True
        Me.NavBarGroup41.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPAO)})
        Me.NavBarGroup41.Name = "NavBarGroup41"
        '
        'NavCSCTO
        '
        Me.NavCSCTO.Caption = "[CSCTO] MAKE CUTTING ORDER"
        Me.NavCSCTO.Name = "NavCSCTO"
        '
        'NavCSPAO
        '
        Me.NavCSPAO.Caption = "[CSPAO] MAKE PACKING ORDER"
        Me.NavCSPAO.Name = "NavCSPAO"
        '
        'NavBarGroup42
        '
        Me.NavBarGroup42.Caption = "CUTTING AND PACKING RESULT "
        Me.NavBarGroup42.Expanded = True
        Me.NavBarGroup42.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTR), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPAR), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTRS), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTR_UNP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTR_UNP2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTR2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPAR2)})
        Me.NavBarGroup42.Name = "NavBarGroup42"
        '
        'NavCSCTR
        '
        Me.NavCSCTR.Caption = "[CSCTR] CUTTING ORDER RESULT"
        Me.NavCSCTR.Name = "NavCSCTR"
        Me.NavCSCTR.Visible = False
        '
        'NavCSPAR
        '
        Me.NavCSPAR.Caption = "[CSPAR] PACKING ORDER RESULT"
        Me.NavCSPAR.Name = "NavCSPAR"
        Me.NavCSPAR.Visible = False
        '
        'NavCSCTRS
        '
        Me.NavCSCTRS.Caption = "[CSCTR_S] CUTTING ORDER RESULT SPECIAL"
        Me.NavCSCTRS.Name = "NavCSCTRS"
        Me.NavCSCTRS.Visible = False
        '
        'NavCSCTR_UNP
        '
        Me.NavCSCTR_UNP.Caption = "[CSCTR_UNP] CUTTING ORDER RESULT AS UNPLANNED"
        Me.NavCSCTR_UNP.Name = "NavCSCTR_UNP"
        Me.NavCSCTR_UNP.Visible = False
        '
        'NavCSCTR_UNP2
        '
        Me.NavCSCTR_UNP2.Caption = "[CSCTR_UNP2] CUTTING ORDER RESULT AS UNPLANNED"
        Me.NavCSCTR_UNP2.Name = "NavCSCTR_UNP2"
        '
        'NavCSCTR2
        '
        Me.NavCSCTR2.Caption = "[CSCTR2] CUTTING ORDER RESULT"
        Me.NavCSCTR2.Name = "NavCSCTR2"
        '
        'NavCSPAR2
        '
        Me.NavCSPAR2.Caption = "[CSPAR2] PACKING ORDER RESULT"
        Me.NavCSPAR2.Name = "NavCSPAR2"
        '
        'NavBarGroup43
        '
        Me.NavBarGroup43.Caption = "PLAN PROGRAM"
        Me.NavBarGroup43.Expanded = True
        Me.NavBarGroup43.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPLAN)})
        Me.NavBarGroup43.Name = "NavBarGroup43"
        '
        'NavCSPLAN
        '
        Me.NavCSPLAN.Caption = "[CS PLAN] PLAN SLITTING / CUTTING"
        Me.NavCSPLAN.Name = "NavCSPLAN"
        '
        'NavBarGroup44
        '
        Me.NavBarGroup44.Caption = "PACK PROCESS PROGRAM"
        Me.NavBarGroup44.Expanded = True
        Me.NavBarGroup44.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPP)})
        Me.NavBarGroup44.Name = "NavBarGroup44"
        '
        'NavCSPP
        '
        Me.NavCSPP.Caption = "[CSPP] PACK PROCESS PROGRAM"
        Me.NavCSPP.Name = "NavCSPP"
        '
        'NavBarGroup47
        '
        Me.NavBarGroup47.Caption = "PRODUCTIVITY"
        Me.NavBarGroup47.Expanded = True
        Me.NavBarGroup47.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPM), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM34), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM35), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM37), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM38), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM39), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM40), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM41), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM42), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPM_Excel), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPM_EXCEL2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM63_Excel)})
        Me.NavBarGroup47.Name = "NavBarGroup47"
        '
        'NavCSPM
        '
        Me.NavCSPM.Caption = "[CSPM] PRODUCTIVITY"
        Me.NavCSPM.Name = "NavCSPM"
        '
        'NavCSRM34
        '
        Me.NavCSRM34.Caption = "[CSRM34A] PRODUCTIVITY REPORT DAY TYPE I"
        Me.NavCSRM34.Name = "NavCSRM34"
        '
        'NavCSRM35
        '
        Me.NavCSRM35.Caption = "[CSRM34B] PRODUCTIVITY REPORT NIGHT TYPE I"
        Me.NavCSRM35.Name = "NavCSRM35"
        Me.NavCSRM35.Visible = False
        '
        'NavCSRM37
        '
        Me.NavCSRM37.Caption = "[CSRM35] PRODUCTIVITY REPORT TYPE II"
        Me.NavCSRM37.Name = "NavCSRM37"
        '
        'NavCSRM38
        '
        Me.NavCSRM38.Caption = "[CSRM37A] PRODUCTIVITY REPORT DAY TYPE III"
        Me.NavCSRM38.Name = "NavCSRM38"
        '
        'NavCSRM39
        '
        Me.NavCSRM39.Caption = "[CSRM37B] PRODUCTIVITY REPORT NIGHT TYPE III"
        Me.NavCSRM39.Name = "NavCSRM39"
        '
        'NavCSRM40
        '
        Me.NavCSRM40.Caption = "[CSRM38A] PRODUCTIVITY REPORT DAY TYPE IV"
        Me.NavCSRM40.Name = "NavCSRM40"
        '
        'NavCSRM41
        '
        Me.NavCSRM41.Caption = "[CSRM38B] PRODUCTIVITY REPORT NIGHT TYPE IV"
        Me.NavCSRM41.Name = "NavCSRM41"
        '
        'NavCSRM42
        '
        Me.NavCSRM42.Caption = "[CSRM42] PRODUCTIVITY REPORT"
        Me.NavCSRM42.Name = "NavCSRM42"
        '
        'NavCSPM_Excel
        '
        Me.NavCSPM_Excel.Caption = "[CSPM Excel] PRODUCTIVITY EXCEL"
        Me.NavCSPM_Excel.Name = "NavCSPM_Excel"
        '
        'NavCSPM_EXCEL2
        '
        Me.NavCSPM_EXCEL2.Caption = "[CSPM Excel2] EXPORT PRODUCTIVITY TIME DATA"
        Me.NavCSPM_EXCEL2.Name = "NavCSPM_EXCEL2"
        '
        'NavCSRM63_Excel
        '
        Me.NavCSRM63_Excel.Caption = "[CSRM63 Excel] PRODUCTIVITY PLAN/ACTUAL WT"
        Me.NavCSRM63_Excel.Name = "NavCSRM63_Excel"
        '
        'NavBarGroup26
        '
        Me.NavBarGroup26.Caption = "MANAGE STOCK"
        Me.NavBarGroup26.Expanded = True
        Me.NavBarGroup26.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTALTAFEN03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTALTAFEN01)})
        Me.NavBarGroup26.Name = "NavBarGroup26"
        '
        'NavTALTAFEN03
        '
        Me.NavTALTAFEN03.Caption = "[TALTAFEN03] IMPORT TEXT FILE"
        Me.NavTALTAFEN03.Name = "NavTALTAFEN03"
        '
        'NavTALTAFEN01
        '
        Me.NavTALTAFEN01.Caption = "[TALTAFEN01] BACKUP STOCK AREA"
        Me.NavTALTAFEN01.Name = "NavTALTAFEN01"
        '
        'NavBarControl13
        '
        Me.NavBarControl13.ActiveGroup = Me.NavBarGroup26
        Me.NavBarControl13.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl13.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl13.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup26, Me.NavBarGroup31})
        Me.NavBarControl13.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavTALTAFEN03, Me.NavTALTAFEN01, Me.NavIPCS01, Me.NavIPCS02, Me.NavIPCQ01, Me.NavIPCQ02, Me.NavIPCW01, Me.NavIPCW02, Me.NavIPCA01, Me.NavQTY, Me.NavWT, Me.NavAREA})
        Me.NavBarControl13.Location = New System.Drawing.Point(568, 524)
        Me.NavBarControl13.Name = "NavBarControl13"
        Me.NavBarControl13.Size = New System.Drawing.Size(124, 76)
        Me.NavBarControl13.TabIndex = 0
        Me.NavBarControl13.Text = "NavBarControl13"
        Me.NavBarControl13.Visible = False
        '
        'NavBarGroup31
        '
        Me.NavBarGroup31.Caption = "CHECK STOCK"
        Me.NavBarGroup31.Expanded = True
        Me.NavBarGroup31.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavIPCS01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavIPCS02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavQTY), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavWT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAREA)})
        Me.NavBarGroup31.Name = "NavBarGroup31"
        '
        'NavIPCS01
        '
        Me.NavIPCS01.Caption = "[IPCS01] CHECK STOCK NOT EXIST. (DATABASE ONLY)"
        Me.NavIPCS01.Name = "NavIPCS01"
        '
        'NavIPCS02
        '
        Me.NavIPCS02.Caption = "[IPCS02] CHECK DATABASE NOT EXIST.  (STOCK ONLY)"
        Me.NavIPCS02.Name = "NavIPCS02"
        '
        'NavQTY
        '
        Me.NavQTY.Caption = "[IPCS03] CHECK QUANTITIES."
        Me.NavQTY.Name = "NavQTY"
        '
        'NavWT
        '
        Me.NavWT.Caption = "[IPCS04] CHECK WEIGHT."
        Me.NavWT.Name = "NavWT"
        '
        'NavAREA
        '
        Me.NavAREA.Caption = "[IPCS05] CHECK STOCK AREA"
        Me.NavAREA.Name = "NavAREA"
        '
        'NavIPCQ01
        '
        Me.NavIPCQ01.Caption = "[IPCQ01] STOCK QUANTITIES LESS THAN DATABASE QUANTITIES. "
        Me.NavIPCQ01.Name = "NavIPCQ01"
        '
        'NavIPCQ02
        '
        Me.NavIPCQ02.Caption = "[IPCQ02] STOCK QUANTITIES MORE THAN DATABASE QUANTITIES. "
        Me.NavIPCQ02.Name = "NavIPCQ02"
        '
        'NavIPCW02
        '
        Me.NavIPCW02.Caption = "[IPCW02] STOCK WEIGHT MORE THAN DATABASE WEIGHT. "
        Me.NavIPCW02.Name = "NavIPCW02"
        '
        'NavIPCA01
        '
        Me.NavIPCA01.Caption = "[IPCA01] CHECK STOCK AREA"
        Me.NavIPCA01.Name = "NavIPCA01"
        '
        'NavBarItem9
        '
        Me.NavBarItem9.Caption = "(CSCHSTK9)"
        Me.NavBarItem9.Name = "NavBarItem9"
        '
        'NavCSCHSTK8
        '
        Me.NavCSCHSTK8.Caption = "(CSCHSTK8) CHECK STOCK MATCHED SUMMARY "
        Me.NavCSCHSTK8.Name = "NavCSCHSTK8"
        '
        'NavBarGroup33
        '
        Me.NavBarGroup33.Caption = "CHECK STOCK"
        Me.NavBarGroup33.Expanded = True
        Me.NavBarGroup33.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK4), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK5), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK6), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK7), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK8), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem9)})
        Me.NavBarGroup33.Name = "NavBarGroup33"
        '
        'NavCSCHSTK1
        '
        Me.NavCSCHSTK1.Caption = "(CSCHSTK1) CLEAR CHECK STOCK DATA / IMPORT CHECK STOCK DATA"
        Me.NavCSCHSTK1.Name = "NavCSCHSTK1"
        '
        'NavCSCHSTK2
        '
        Me.NavCSCHSTK2.Caption = "(CSCHSTK2) CHECK STOCK"
        Me.NavCSCHSTK2.Name = "NavCSCHSTK2"
        '
        'NavCSCHSTK3
        '
        Me.NavCSCHSTK3.Caption = "(CSCHSTK3) ADJUST STOCK"
        Me.NavCSCHSTK3.Name = "NavCSCHSTK3"
        '
        'NavCSCHSTK4
        '
        Me.NavCSCHSTK4.Caption = "(CSCHSTK4) STOCK COUNTING"
        Me.NavCSCHSTK4.Name = "NavCSCHSTK4"
        '
        'NavCSCHSTK5
        '
        Me.NavCSCHSTK5.Caption = "(CSCHSTK5) ADJUST IN"
        Me.NavCSCHSTK5.Name = "NavCSCHSTK5"
        '
        'NavCSCHSTK6
        '
        Me.NavCSCHSTK6.Caption = "(CSCHSTK6) ADJUST IN FOR DATA NOT IN DATABASE"
        Me.NavCSCHSTK6.Name = "NavCSCHSTK6"
        '
        'NavCSCHSTK7
        '
        Me.NavCSCHSTK7.Caption = "(CSCHSTK7) CHECK STOCK COMMODITY SUMMARY"
        Me.NavCSCHSTK7.Name = "NavCSCHSTK7"
        '
        'NavBarControl18
        '
        Me.NavBarControl18.ActiveGroup = Me.NavBarGroup33
        Me.NavBarControl18.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl18.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl18.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup33})
        Me.NavBarControl18.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSCHSTK1, Me.NavCSCHSTK2, Me.NavCSCHSTK3, Me.NavCSCHSTK4, Me.NavCSCHSTK5, Me.NavCSCHSTK6, Me.NavCSCHSTK7, Me.NavCSCHSTK8, Me.NavBarItem9})
        Me.NavBarControl18.Location = New System.Drawing.Point(91, 50)
        Me.NavBarControl18.Name = "NavBarControl18"
        Me.NavBarControl18.Size = New System.Drawing.Size(421, 200)
        Me.NavBarControl18.TabIndex = 0
        Me.NavBarControl18.Text = "NavBarControl13"
        '
        'NavPHR07
        '
        Me.NavPHR07.Caption = "[PHR05] REPORT CHECK WEIGHT "
        Me.NavPHR07.Name = "NavPHR07"
        '
        'NavBarItem2
        '
        Me.NavBarItem2.Caption = "[PHR02] REPORT CHECK NOT EXIST IN DATABASE"
        Me.NavBarItem2.Name = "NavBarItem2"
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Caption = "[PHR01] REPORT STOCK AREA"
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Caption = "[PHR03] REPORT CHECK NOT EXIST IN STOCK"
        Me.NavBarItem3.Name = "NavBarItem3"
        '
        'NavBarGroup36
        '
        Me.NavBarGroup36.Caption = "REPORT CHECK STOCK"
        Me.NavBarGroup36.Expanded = True
        Me.NavBarGroup36.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem4), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem5), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem6), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem7)})
        Me.NavBarGroup36.Name = "NavBarGroup36"
        '
        'NavBarItem4
        '
        Me.NavBarItem4.Caption = "[PHR04] REPORT CHECK QUANTITIES IN STOCK LESS THAN DATABASE"
        Me.NavBarItem4.Name = "NavBarItem4"
        '
        'NavBarItem5
        '
        Me.NavBarItem5.Caption = "[PHR05] REPORT CHECK QUANTITIES IN STOCK MORE THAN DATABASE"
        Me.NavBarItem5.Name = "NavBarItem5"
        '
        'NavBarItem6
        '
        Me.NavBarItem6.Caption = "[PHR06] REPORT CHECK WEIGHT IN STOCK LESS THAN DATABASE"
        Me.NavBarItem6.Name = "NavBarItem6"
        '
        'NavBarItem7
        '
        Me.NavBarItem7.Caption = "[PHR07] REPORT CHECK WEIGHT IN STOCK MORE THAN DATABASE"
        Me.NavBarItem7.Name = "NavBarItem7"
        '
        'NavBarGroup38
        '
        Me.NavBarGroup38.Caption = "MANAGE STOCK"
        Me.NavBarGroup38.Expanded = True
        Me.NavBarGroup38.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTALTAFEN03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTALTAFEN01)})
        Me.NavBarGroup38.Name = "NavBarGroup38"
        '
        'LblBOI
        '
        Me.LblBOI.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBOI.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblBOI.Appearance.Options.UseFont = True
        Me.LblBOI.Appearance.Options.UseForeColor = True
        Me.LblBOI.Location = New System.Drawing.Point(817, 11)
        Me.LblBOI.Name = "LblBOI"
        Me.LblBOI.Size = New System.Drawing.Size(75, 33)
        Me.LblBOI.TabIndex = 14
        Me.LblBOI.Text = "(BOI)"
        Me.LblBOI.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.Resources.LORROZA_Logo
        Me.PictureBox2.Location = New System.Drawing.Point(894, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'NavPHR05
        '
        Me.NavPHR05.Caption = "[PHR04] REPORT CHECK QUANTITIES "
        Me.NavPHR05.Name = "NavPHR05"
        '
        'LblVersion
        '
        Me.LblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblVersion.BackColor = System.Drawing.Color.Transparent
        Me.LblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblVersion.Location = New System.Drawing.Point(512, 707)
        Me.LblVersion.Name = "LblVersion"
        Me.LblVersion.Size = New System.Drawing.Size(503, 19)
        Me.LblVersion.TabIndex = 10
        Me.LblVersion.Text = "Version"
        Me.LblVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = My.Resources.Resources.Header
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1016, 49)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Black"
        '
        'LblUserName
        '
        Me.LblUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblUserName.BackColor = System.Drawing.Color.Transparent
        Me.LblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblUserName.Location = New System.Drawing.Point(3, 707)
        Me.LblUserName.Name = "LblUserName"
        Me.LblUserName.Size = New System.Drawing.Size(503, 19)
        Me.LblUserName.TabIndex = 9
        Me.LblUserName.Text = "username"
        '
        'NavPHR03
        '
        Me.NavPHR03.Caption = "[PHR03] REPORT CHECK NOT EXIST IN STOCK"
        Me.NavPHR03.Name = "NavPHR03"
        '
        'NavAdjFG
        '
        Me.NavAdjFG.Caption = "[TALTAFEN08] ADJUST F/G"
        Me.NavAdjFG.Name = "NavAdjFG"
        '
        'NavAdjMat
        '
        Me.NavAdjMat.Caption = "[TALTAFEN07] ADJUST MAT-NO"
        Me.NavAdjMat.Name = "NavAdjMat"
        '
        'NavDelMat
        '
        Me.NavDelMat.Caption = "[TALTAFEN09] DELETE MAT-NO"
        Me.NavDelMat.Name = "NavDelMat"
        '
        'NavAddFG
        '
        Me.NavAddFG.Caption = "[TALTAFEN06] ADD F/G"
        Me.NavAddFG.Name = "NavAddFG"
        '
        'NavDelFG
        '
        Me.NavDelFG.Caption = "[TALTAFEN10] DELETE F/G"
        Me.NavDelFG.Name = "NavDelFG"
        '
        'NavPHR02
        '
        Me.NavPHR02.Caption = "[PHR02] REPORT CHECK NOT EXIST IN DATABASE"
        Me.NavPHR02.Name = "NavPHR02"
        '
        'NavBarControl14
        '
        Me.NavBarControl14.ActiveGroup = Me.NavBarGroup27
        Me.NavBarControl14.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl14.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl14.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup27})
        Me.NavBarControl14.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPHR01, Me.NavPHR02, Me.NavPHR03, Me.NavPHR05, Me.NavPHR07})
        Me.NavBarControl14.Location = New System.Drawing.Point(828, 524)
        Me.NavBarControl14.Name = "NavBarControl14"
        Me.NavBarControl14.Size = New System.Drawing.Size(126, 76)
        Me.NavBarControl14.TabIndex = 1
        Me.NavBarControl14.Text = "NavBarControl14"
        Me.NavBarControl14.Visible = False
        '
        'NavBarGroup27
        '
        Me.NavBarGroup27.Caption = "REPORT CHECK STOCK"
        Me.NavBarGroup27.Expanded = True
        Me.NavBarGroup27.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR05), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR07)})
        Me.NavBarGroup27.Name = "NavBarGroup27"
        '
        'NavPHR01
        '
        Me.NavPHR01.Caption = "[PHR01] REPORT STOCK AREA"
        Me.NavPHR01.Name = "NavPHR01"
        '
        'NavAddMat
        '
        Me.NavAddMat.Caption = "[TALTAFEN05] ADD MAT-NO"
        Me.NavAddMat.Name = "NavAddMat"
        '
        'NavBarGroup37
        '
        Me.NavBarGroup37.Caption = "ADJUST STOCK PROGRAM"
        Me.NavBarGroup37.Expanded = True
        Me.NavBarGroup37.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAddMat), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAddFG), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAdjMat), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAdjFG), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavDelMat), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavDelFG)})
        Me.NavBarGroup37.Name = "NavBarGroup37"
        '
        'NavBarControl17
        '
        Me.NavBarControl17.ActiveGroup = Me.NavBarGroup37
        Me.NavBarControl17.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl17.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl17.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup37})
        Me.NavBarControl17.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavAddMat, Me.NavAddFG, Me.NavAdjMat, Me.NavAdjFG, Me.NavDelMat, Me.NavDelFG})
        Me.NavBarControl17.Location = New System.Drawing.Point(698, 524)
        Me.NavBarControl17.Name = "NavBarControl17"
        Me.NavBarControl17.Size = New System.Drawing.Size(124, 76)
        Me.NavBarControl17.TabIndex = 2
        Me.NavBarControl17.Text = "NavBarControl17"
        Me.NavBarControl17.Visible = False
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.NavBarControl17)
        Me.XtraTabPage5.Controls.Add(Me.NavBarControl14)
        Me.XtraTabPage5.Controls.Add(Me.NavBarControl18)
        Me.XtraTabPage5.Controls.Add(Me.NavBarControl13)
        Me.XtraTabPage5.Image = CType(resources.GetObject("XtraTabPage5.Image"), System.Drawing.Image)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage5.Text = "Inventory Physical Check"
        '
        'NavBarGroup35
        '
        Me.NavBarGroup35.Caption = "FINISH GOODS REPORT"
        Me.NavBarGroup35.Expanded = True
        Me.NavBarGroup35.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010C), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR036), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM11), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM12), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM16), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM17), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM18), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM22), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM23), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM24), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM25)})
        Me.NavBarGroup35.Name = "NavBarGroup35"
        '
        'NavCSR010C
        '
        Me.NavCSR010C.Caption = "[CSR010C] FINSIH GOODS WITH REMARK  BY CUSTOMER"
        Me.NavCSR010C.Name = "NavCSR010C"
        Me.NavCSR010C.Visible = False
        '
        'NavCSR036
        '
        Me.NavCSR036.Caption = "[CSR036]  FINSIH GOODS STOCK BALANCE"
        Me.NavCSR036.Name = "NavCSR036"
        Me.NavCSR036.Visible = False
        '
        'NavCSRM11
        '
        Me.NavCSRM11.Caption = "[CSRM11] F/G REMAINING REPORT BY CUSTOMER"
        Me.NavCSRM11.Name = "NavCSRM11"
        Me.NavCSRM11.Visible = False
        '
        'NavCSRM12
        '
        Me.NavCSRM12.Caption = "[CSRM12] F/G REMAINING REPORT BY PO.NO"
        Me.NavCSRM12.Name = "NavCSRM12"
        Me.NavCSRM12.Visible = False
        '
        'NavCSRM13
        '
        Me.NavCSRM13.Caption = "[CSRM13] F/G REMAINING REPORT BY SPEC,SIZE"
        Me.NavCSRM13.Name = "NavCSRM13"
        Me.NavCSRM13.Visible = False
        '
        'NavCSRM16
        '
        Me.NavCSRM16.Caption = "[CSRM16] F/G STOCK USED REPORT BY CUSTOMER"
        Me.NavCSRM16.Name = "NavCSRM16"
        Me.NavCSRM16.Visible = False
        '
        'NavCSRM17
        '
        Me.NavCSRM17.Caption = "[CSRM17] F/G STOCK USED REPORT BY PO.NO"
        Me.NavCSRM17.Name = "NavCSRM17"
        Me.NavCSRM17.Visible = False
        '
        'NavCSRM18
        '
        Me.NavCSRM18.Caption = "[CSRM18] F/G STOCK USED REPORT BY SPEC,SIZE"
        Me.NavCSRM18.Name = "NavCSRM18"
        Me.NavCSRM18.Visible = False
        '
        'NavCSRM22
        '
        Me.NavCSRM22.Caption = "[CSRM22] UNCLOSE P/O LIST"
        Me.NavCSRM22.Name = "NavCSRM22"
        Me.NavCSRM22.Visible = False
        '
        'NavCSRM23
        '
        Me.NavCSRM23.Caption = "[CSRM23]COST OR GOOD - EXPENSE REGARDING THE CARGO FOR LORROZA"
        Me.NavCSRM23.Name = "NavCSRM23"
        '
        'NavCSRM24
        '
        Me.NavCSRM24.Caption = "[CSRM24] INVOICE LIST BY SUPPLY"
        Me.NavCSRM24.Name = "NavCSRM24"
        '
        'NavCSRM25
        '
        Me.NavCSRM25.Caption = "[CSRM25] F/G STOCK BALANCE"
        Me.NavCSRM25.Name = "NavCSRM25"
        Me.NavCSRM25.Visible = False
        '
        'NavBarControl16
        '
        Me.NavBarControl16.ActiveGroup = Me.NavBarGroup35
        Me.NavBarControl16.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl16.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl16.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup35, Me.NavBarGroup30, Me.NavBarGroup11})
        Me.NavBarControl16.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSRPO1, Me.NavCSRPO2, Me.NavCSR010C, Me.NavCSR036, Me.NavCSRM11, Me.NavCSRM12, Me.NavCSRM13, Me.NavCSRM16, Me.NavCSRM17, Me.NavCSRM18, Me.NavCSRM22, Me.NavCSRM23, Me.NavCSRM24, Me.NavCSRM25, Me.NavCSA001, Me.NavCSA002, Me.NavCSA003, Me.NavCSA004, Me.NavCSA005, Me.NavCSA006, Me.NavCSA007, Me.NavCSA008, Me.NavCSA009, Me.NavCSA010, Me.NavCSINC, Me.NavCSRM36, Me.NavCSA011, Me.NavCSA012, Me.NavCSRM39_1, Me.NavCSRM43, Me.NavCSRM45, Me.NavCSA013, Me.NavBarItem32, Me.NavCSRM21, Me.NavBarCSA009E})
        Me.NavBarControl16.Location = New System.Drawing.Point(337, 0)
        Me.NavBarControl16.Name = "NavBarControl16"
        Me.NavBarControl16.Size = New System.Drawing.Size(399, 600)
        Me.NavBarControl16.TabIndex = 3
        Me.NavBarControl16.Text = "NavBarControl15"
        '
        'NavBarGroup30
        '
        Me.NavBarGroup30.Caption = "P/O REPORT"
        Me.NavBarGroup30.Expanded = True
        Me.NavBarGroup30.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRPO1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRPO2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM43), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM45), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM21)})
        Me.NavBarGroup30.Name = "NavBarGroup30"
        '
        'NavCSRPO1
        '
        Me.NavCSRPO1.Caption = "[CSRPO1] P/O BALANCE REPORT"
        Me.NavCSRPO1.Name = "NavCSRPO1"
        Me.NavCSRPO1.Visible = False
        '
        'NavCSRPO2
        '
        Me.NavCSRPO2.Caption = "[CSRPO2] CUSTOMER P/O BALANCE REPORT"
        Me.NavCSRPO2.Name = "NavCSRPO2"
        Me.NavCSRPO2.Visible = False
        '
        'NavCSRM43
        '
        Me.NavCSRM43.Caption = "[CSRM43] NO P/O CLOSE REPORT"
        Me.NavCSRM43.Name = "NavCSRM43"
        Me.NavCSRM43.Visible = False
        '
        'NavCSRM45
        '
        Me.NavCSRM45.Caption = "[CSRM45] P/O LIST EXCEL"
        Me.NavCSRM45.Name = "NavCSRM45"
        '
        'NavCSRM21
        '
        Me.NavCSRM21.Caption = "[CSRM21] P/O LIST"
        Me.NavCSRM21.Name = "NavCSRM21"
        '
        'NavBarGroup11
        '
        Me.NavBarGroup11.Caption = "INVENTORY ACCOUNT REPORT"
        Me.NavBarGroup11.Expanded = True
        Me.NavBarGroup11.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA003), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA004), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA006), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA008), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA009), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA010), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA011), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA012), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA013), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSINC), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM36), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM39_1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarCSA009E)})
        Me.NavBarGroup11.Name = "NavBarGroup11"
    End Sub

End Class
