Partial Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu1))
        '
        'NavCSA001
        '
        Me.NavCSA001.Caption = "[CSA001] MOTHER COIL STOCK IN"
        Me.NavCSA001.Name = "NavCSA001"
        Me.NavCSA001.Visible = False
        '
        'NavCSA002
        '
        Me.NavCSA002.Caption = "[CSA002] MOTHER COIL STOCK USE"
        Me.NavCSA002.Name = "NavCSA002"
        Me.NavCSA002.Visible = False
        '
        'NavCSA003
        '
        Me.NavCSA003.Caption = "[CSA003] MOTHER COIL STOCK REMAIN"
        Me.NavCSA003.Name = "NavCSA003"
        Me.NavCSA003.Visible = False
        '
        'NavCSA004
        '
        Me.NavCSA004.Caption = "[CSA004] MOTHER COIL STOCK BALANCE"
        Me.NavCSA004.Name = "NavCSA004"
        Me.NavCSA004.Visible = False
        '
        'NavCSA005
        '
        Me.NavCSA005.Caption = "[CSA005] FINISH GOODS STOCK IN"
        Me.NavCSA005.Name = "NavCSA005"
        Me.NavCSA005.Visible = False
        '
        'NavCSA006
        '
        Me.NavCSA006.Caption = "[CSA006] FINISH GOODS STOCK USE"
        Me.NavCSA006.Name = "NavCSA006"
        Me.NavCSA006.Visible = False
        '
        'NavCSA007
        '
        Me.NavCSA007.Caption = "[CSA007] FINISH GOODS STOCK REMAIN"
        Me.NavCSA007.Name = "NavCSA007"
        Me.NavCSA007.Visible = False
        '
        'NavCSA008
        '
        Me.NavCSA008.Caption = "[CSA008] FINISH GOODS STOCK BALANCE"
        Me.NavCSA008.Name = "NavCSA008"
        Me.NavCSA008.Visible = False
        '
        'NavCSA009
        '
        Me.NavCSA009.Caption = "[CSA009] MOTHER COIL INVENTORY BOOK SUMMARY REPORT"
        Me.NavCSA009.Name = "NavCSA009"
        '
        'NavCSA010
        '
        Me.NavCSA010.Caption = "[CSA010] FINISHED GOOD INVENTORY BOOK SUMMARY REPORT"
        Me.NavCSA010.Name = "NavCSA010"
        '
        'NavCSA011
        '
        Me.NavCSA011.Caption = "[CSA011] SCRAP INVENTORY BOOK SUMMARY REPORT"
        Me.NavCSA011.Name = "NavCSA011"
        '
        'NavCSA012
        '
        Me.NavCSA012.Caption = "[CSA012] SCRAP STOCK BALANCE"
        Me.NavCSA012.Name = "NavCSA012"
        Me.NavCSA012.Visible = False
        '
        'NavCSA013
        '
        Me.NavCSA013.Caption = "[CSA013] STOCK BALANCE REPORT"
        Me.NavCSA013.Name = "NavCSA013"
        Me.NavCSA013.Visible = False
        '
        'NavCSINC
        '
        Me.NavCSINC.Caption = "[CSINC] INVENTORY BALANCE CHECK"
        Me.NavCSINC.Name = "NavCSINC"
        Me.NavCSINC.Visible = False
        '
        'NavCSRM36
        '
        Me.NavCSRM36.Caption = "[CSRM36] END OF MONTH STOCK "
        Me.NavCSRM36.Name = "NavCSRM36"
        '
        'NavCSRM39_1
        '
        Me.NavCSRM39_1.Caption = "[CSRM39] INVENTORY LIST"
        Me.NavCSRM39_1.Name = "NavCSRM39_1"
        '
        'NavBarCSA009E
        '
        Me.NavBarCSA009E.Caption = "[CSA009E] MOTHER COIL INVENTORY BOOK SUMMARY (SIZE) REPORT"
        Me.NavBarCSA009E.Name = "NavBarCSA009E"
        '
        'NavBarItem32
        '
        Me.NavBarItem32.Caption = "NavBarItem32"
        Me.NavBarItem32.Name = "NavBarItem32"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl26)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl25)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl24)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl23)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl20)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl16)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl6)
        Me.XtraTabPage2.Image = CType(resources.GetObject("XtraTabPage2.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage2.Text = "Inventory Report"
        '
        'NavBarControl26
        '
        Me.NavBarControl26.ActiveGroup = Me.NavBarGroup53
        Me.NavBarControl26.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup53})
        Me.NavBarControl26.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSRM55})
        Me.NavBarControl26.Location = New System.Drawing.Point(742, 125)
        Me.NavBarControl26.Name = "NavBarControl26"
        Me.NavBarControl26.Size = New System.Drawing.Size(256, 55)
        Me.NavBarControl26.TabIndex = 8
        Me.NavBarControl26.Text = "NavBarControl26"
        '
        'NavBarGroup53
        '
        Me.NavBarGroup53.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup53.Appearance.Options.UseFont = True
        Me.NavBarGroup53.Caption = "TEMP MATERIAL REPORT"
        Me.NavBarGroup53.Expanded = True
        Me.NavBarGroup53.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM55)})
        Me.NavBarGroup53.Name = "NavBarGroup53"
        '
        'NavCSRM55
        '
        Me.NavCSRM55.Caption = "[CSRM55] LIST REMAIN TEMP MATERIAL"
        Me.NavCSRM55.Name = "NavCSRM55"
        '
        'NavBarControl25
        '
        Me.NavBarControl25.ActiveGroup = Me.NavBarGroup46
        Me.NavBarControl25.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup46})
        Me.NavBarControl25.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItem35})
        Me.NavBarControl25.Location = New System.Drawing.Point(742, 64)
        Me.NavBarControl25.Name = "NavBarControl25"
        Me.NavBarControl25.Size = New System.Drawing.Size(256, 55)
        Me.NavBarControl25.TabIndex = 7
        Me.NavBarControl25.Text = "NavBarControl25"
        '
        'NavBarGroup46
        '
        Me.NavBarGroup46.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup46.Appearance.Options.UseFont = True
        Me.NavBarGroup46.Caption = "TRANSFER REPORT"
        Me.NavBarGroup46.Expanded = True
        Me.NavBarGroup46.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem35)})
        Me.NavBarGroup46.Name = "NavBarGroup46"
        '
        'NavBarItem35
        '
        Me.NavBarItem35.Caption = "[CSRM54] MATERIAL TRANSFER REPORT"
        Me.NavBarItem35.Name = "NavBarItem35"
        '
        'NavBarControl24
        '
        Me.NavBarControl24.ActiveGroup = Nothing
        Me.NavBarControl24.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup9})
        Me.NavBarControl24.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSRM49, Me.NavCSRM50, Me.NavCSRM51_BF, Me.NavCSRM51_IN, Me.NavCSRM51_OUT, Me.NavCSRM51_BAL, Me.NavCSRM52_BF, Me.NavCSRM52_IN, Me.NavCSRM52_OUT, Me.NavCSRM52_BAL})
        Me.NavBarControl24.Location = New System.Drawing.Point(747, 521)
        Me.NavBarControl24.Name = "NavBarControl24"
        Me.NavBarControl24.Size = New System.Drawing.Size(256, 64)
        Me.NavBarControl24.TabIndex = 6
        Me.NavBarControl24.Text = "NavBarControl24"
        '
        'NavBarGroup9
        '
        Me.NavBarGroup9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup9.Appearance.Options.UseFont = True
        Me.NavBarGroup9.Caption = "SCRAP REPORT"
        Me.NavBarGroup9.Expanded = True
        Me.NavBarGroup9.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM49), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM50), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM51_BF), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM51_IN), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM51_OUT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM51_BAL), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM52_BF), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM52_IN), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM52_OUT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM52_BAL)})
        Me.NavBarGroup9.Name = "NavBarGroup9"
        Me.NavBarGroup9.Visible = False
        '
        'NavCSRM49
        '
        Me.NavCSRM49.Caption = "[CSRM49] INVENTORY BOOK M/C BALANCE REPORT"
        Me.NavCSRM49.Name = "NavCSRM49"
        '
        'NavCSRM50
        '
        Me.NavCSRM50.Caption = "[CSRM50] INVENTORY BOOK F/G BALANCE REPORT"
        Me.NavCSRM50.Name = "NavCSRM50"
        '
        'NavCSRM51_BF
        '
        Me.NavCSRM51_BF.Caption = "[CSRM51_BF] INVENTORY BOOK M/C BALANCE BF REPORT"
        Me.NavCSRM51_BF.Name = "NavCSRM51_BF"
        '
        'NavCSRM51_IN
        '
        Me.NavCSRM51_IN.Caption = "[CSRM51_IN] INVENTORY BOOK M/C BALANCE IN REPORT"
        Me.NavCSRM51_IN.Name = "NavCSRM51_IN"
        '
        'NavCSRM51_OUT
        '
        Me.NavCSRM51_OUT.Caption = "[CSRM51_OUT] INVENTORY BOOK M/C BALANCE OUT REPORT"
        Me.NavCSRM51_OUT.Name = "NavCSRM51_OUT"
        '
        'NavCSRM51_BAL
        '
        Me.NavCSRM51_BAL.Caption = "[CSRM51_BAL] INVENTORY BOOK M/C BALANCE BF REPORT"
        Me.NavCSRM51_BAL.Name = "NavCSRM51_BAL"
        '
        'NavCSRM52_BF
        '
        Me.NavCSRM52_BF.Caption = "[CSRM52_BF] INVENTORY BOOK F/G BALANCE BF REPORT"
        Me.NavCSRM52_BF.Name = "NavCSRM52_BF"
        '
        'NavCSRM52_IN
        '
        Me.NavCSRM52_IN.Caption = "[CSRM52_IN] INVENTORY BOOK F/G BALANCE IN REPORT"
        Me.NavCSRM52_IN.Name = "NavCSRM52_IN"
        '
        'NavCSRM52_OUT
        '
        Me.NavCSRM52_OUT.Caption = "[CSRM52_OUT] INVENTORY BOOK F/G BALANCE OUT REPORT"
        Me.NavCSRM52_OUT.Name = "NavCSRM52_OUT"
        '
        'NavCSRM52_BAL
        '
        Me.NavCSRM52_BAL.Caption = "[CSRM52_BAL] INVENTORY BOOK F/G BALANCE BAL REPORT"
        Me.NavCSRM52_BAL.Name = "NavCSRM52_BAL"
        '
        'NavBarControl23
        '
        Me.NavBarControl23.ActiveGroup = Me.NavBarGroup8
        Me.NavBarControl23.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup8})
        Me.NavBarControl23.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSR088})
        Me.NavBarControl23.Location = New System.Drawing.Point(742, 3)
        Me.NavBarControl23.Name = "NavBarControl23"
        Me.NavBarControl23.Size = New System.Drawing.Size(256, 55)
        Me.NavBarControl23.TabIndex = 5
        Me.NavBarControl23.Text = "NavBarControl23"
        '
        'NavBarGroup8
        '
        Me.NavBarGroup8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup8.Appearance.Options.UseFont = True
        Me.NavBarGroup8.Caption = "SCRAP REPORT"
        Me.NavBarGroup8.Expanded = True
        Me.NavBarGroup8.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR088)})
        Me.NavBarGroup8.Name = "NavBarGroup8"
        '
        'NavCSR088
        '
        Me.NavCSR088.Caption = "[CSR088] SCRAP BY MACHINE REPORT"
        Me.NavCSR088.Name = "NavCSR088"
        '
        'NavBarControl20
        '
        Me.NavBarControl20.ActiveGroup = Nothing
        Me.NavBarControl20.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup5})
        Me.NavBarControl20.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSB001, Me.NavCSB002, Me.NavCSB003, Me.NavCSB004, Me.NavCSB005, Me.NavCSRM44, Me.NavCSB006, Me.NavBarItem8, Me.NavCSB007})
        Me.NavBarControl20.Location = New System.Drawing.Point(742, 373)
        Me.NavBarControl20.Name = "NavBarControl20"
        Me.NavBarControl20.Size = New System.Drawing.Size(256, 69)
        Me.NavBarControl20.TabIndex = 4
        Me.NavBarControl20.Text = "NavBarControl20"
        '
        'NavBarGroup5
        '
        Me.NavBarGroup5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NavBarGroup5.Appearance.Options.UseFont = True
        Me.NavBarGroup5.Caption = "BOOK RATE REPORT"
        Me.NavBarGroup5.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSB001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSB002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSB003), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSB004), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSB005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSB006), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSB007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM44)})
        Me.NavBarGroup5.Name = "NavBarGroup5"
        Me.NavBarGroup5.Visible = False
        '
        'NavCSB001
        '
        Me.NavCSB001.Caption = "[CSB001] BOOK RATE BY PAYMENT DATE REPORT"
        Me.NavCSB001.Name = "NavCSB001"
        '
        'NavCSB002
        '
        Me.NavCSB002.Caption = "[CSB002] BOOK RATE BY P/O REPORT"
        Me.NavCSB002.Name = "NavCSB002"
        '
        'NavCSB003
        '
        Me.NavCSB003.Caption = "[CSB003] STATEMENT OF OUTSTANDING TRANSACTION "
        Me.NavCSB003.Name = "NavCSB003"
        '
        'NavCSB004
        '
        Me.NavCSB004.Caption = "[CSB004] BOOK REPORT BY BOOK DATE"
        Me.NavCSB004.Name = "NavCSB004"
        '
        'NavCSB005
        '
        Me.NavCSB005.Caption = "[CSB005] REMAINING P/O WITHOUT RATE BOOKING"
        Me.NavCSB005.Name = "NavCSB005"
        '
        'NavCSB006
        '
        Me.NavCSB006.Caption = "[CSB006] BOOKING RATE BALANCE"
        Me.NavCSB006.Name = "NavCSB006"
        '
        'NavCSB007
        '
        Me.NavCSB007.Caption = "[CSB007] BOOKING RATE BALANCE UNTILL PRESENT"
        Me.NavCSB007.Name = "NavCSB007"
        '
        'NavCSRM44
        '
        Me.NavCSRM44.Caption = "[CSRM44] BOOKING RATE BALANCE"
        Me.NavCSRM44.Name = "NavCSRM44"
        '
        'NavBarItem8
        '
        Me.NavBarItem8.Caption = "NavBarItem8"
        Me.NavBarItem8.Name = "NavBarItem8"
        '
        'NavBarControl6
        '
        Me.NavBarControl6.ActiveGroup = Me.NavBarGroup28
        Me.NavBarControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NavBarControl6.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl6.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl6.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup28, Me.NavBarGroup10, Me.NavBarGroup12})
        Me.NavBarControl6.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSR002, Me.NavCSR005, Me.NavCSR005A, Me.NavCSR005B, Me.NavCSR007, Me.NavCSR007A, Me.NavCSR033, Me.NavCSR034, Me.NavCSR008, Me.NavCSR008A, Me.NavCSR008C, Me.NavCSR009A, Me.NavCSR010, Me.NavCSR010_SUM, Me.NavCSR010B, Me.NavCSR010D, Me.NavCSR010G, Me.NavCSR010H, Me.NavCSR051, Me.NavCSR053, Me.NavCSR054, Me.NavCSR36, Me.NavCSR43, Me.NavCSR43A, Me.NavCSR001, Me.NavCSR001A, Me.NavCSR001B, Me.NavCSRM01, Me.NavCSRM02, Me.NavCSRM03, Me.NavCSRM06, Me.NavCSRM07, Me.NavCSRM08, Me.NavCSR001C, Me.NavCSRM19, Me.NavCSRM26, Me.NavCSRM28, Me.NavCSRM29, Me.NavCSRM30, Me.NavCSRM31, Me.NavCSRM32, Me.NavCSRM33, Me.NavCSRM53, Me.NavCSRM19_EXCEL, Me.NavCSRM58})
        Me.NavBarControl6.Location = New System.Drawing.Point(3, 3)
        Me.NavBarControl6.Name = "NavBarControl6"
        Me.NavBarControl6.Size = New System.Drawing.Size(328, 582)
        Me.NavBarControl6.TabIndex = 1
        Me.NavBarControl6.Text = "NavBarControl6"
        '
        'NavBarGroup28
        '
        Me.NavBarGroup28.Caption = "MATERIAL RECEIVING REPORT"
        Me.NavBarGroup28.Expanded = True
        Me.NavBarGroup28.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR001A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR001C), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR001B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM19), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM19_EXCEL), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM53)})
        Me.NavBarGroup28.Name = "NavBarGroup28"
        '
        'NavCSR001
        '
        Me.NavCSR001.Caption = "[CSR001] MATERIAL RECEIVING REPORT"
        Me.NavCSR001.Name = "NavCSR001"
        '
        'NavCSR001A
        '
        Me.NavCSR001A.Caption = "[CSR001A] MATERIAL RECEIVING INSTRUCTION"
        Me.NavCSR001A.Name = "NavCSR001A"
        '
        'NavCSR001C
        '
        Me.NavCSR001C.Caption = "[CSR001C] MATERIALS REQUIREMENT / RETURNED SHEET"
        Me.NavCSR001C.Name = "NavCSR001C"
        Me.NavCSR001C.Visible = False
        '
        'NavCSR001B
        '
        Me.NavCSR001B.Caption = "[CSR001B] CSN STOCK REPORT"
        Me.NavCSR001B.Name = "NavCSR001B"
        '
        'NavCSRM19
        '
        Me.NavCSRM19.Caption = "[CSRM19] RECEIVING INSTRUCTION LIST"
        Me.NavCSRM19.Name = "NavCSRM19"
        Me.NavCSRM19.Visible = False
        '
        'NavCSRM19_EXCEL
        '
        Me.NavCSRM19_EXCEL.Caption = "(CSRM19 EXCEL)  RECEIVING INSTRUCTION LIST EXCEL"
        Me.NavCSRM19_EXCEL.Name = "NavCSRM19_EXCEL"
        '
        'NavCSRM53
        '
        Me.NavCSRM53.Caption = "[CSRM53] MATERIAL P/O CLOSE REPORT"
        Me.NavCSRM53.Name = "NavCSRM53"
        '
        'NavBarGroup10
        '
        Me.NavBarGroup10.Caption = "MASTER COIL REPORT"
        Me.NavBarGroup10.Expanded = True
        Me.NavBarGroup10.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR005A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR005B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR007A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR033), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR034), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM06), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM07), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM08), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM26), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM28), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM29), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM30), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM31), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM32), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM33), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM58)})
        Me.NavBarGroup10.Name = "NavBarGroup10"
        '
        'NavCSR002
        '
        Me.NavCSR002.Caption = "[CSR002] MASTER COIL USED REPORT"
        Me.NavCSR002.Name = "NavCSR002"
        '
        'NavCSR005
        '
        Me.NavCSR005.Caption = "[CSR005] MASTER COIL REMAINING REPORT"
        Me.NavCSR005.Name = "NavCSR005"
        Me.NavCSR005.Visible = False
        '
        'NavCSR005A
        '
        Me.NavCSR005A.Caption = "[CSR005A] รายงาน MASTER COIL คงเหลือ (เฉพาะลูกค้า XYZ)"
        Me.NavCSR005A.Name = "NavCSR005A"
        Me.NavCSR005A.Visible = False
        '
        'NavCSR005B
        '
        Me.NavCSR005B.Caption = "[CSR005B]  MASTER COIL REMAINING REPORT TYPE II"
        Me.NavCSR005B.Name = "NavCSR005B"
        Me.NavCSR005B.Visible = False
        '
        'NavCSR007
        '
        Me.NavCSR007.Caption = "[CSR007] MASTER COIL REMAINING BY SPEC,SIZE"
        Me.NavCSR007.Name = "NavCSR007"
        Me.NavCSR007.Visible = False
        '
        'NavCSR007A
        '
        Me.NavCSR007A.Caption = "[CSR007A] MASTER COIL REMAINING BY LC"
        Me.NavCSR007A.Name = "NavCSR007A"
        Me.NavCSR007A.Visible = False
        '
        'NavCSR033
        '
        Me.NavCSR033.Caption = "[CSR033] MASTER COIL STOCK BALANCE TYPE I"
        Me.NavCSR033.Name = "NavCSR033"
        Me.NavCSR033.Visible = False
        '
        'NavCSR034
        '
        Me.NavCSR034.Caption = "[CSR034]  MASTER COIL STOCK BALANCE TYPE II"
        Me.NavCSR034.Name = "NavCSR034"
        Me.NavCSR034.Visible = False
        '
        'NavCSRM01
        '
        Me.NavCSRM01.Caption = "[CSRM01] MATERIAL REMAINING REPORT BY CUSTOMER "
        Me.NavCSRM01.Name = "NavCSRM01"
        Me.NavCSRM01.Visible = False
        '
        'NavCSRM02
        '
        Me.NavCSRM02.Caption = "[CSRM02] MATERIAL REMAINING REPORT BY PO.NO"
        Me.NavCSRM02.Name = "NavCSRM02"
        Me.NavCSRM02.Visible = False
        '
        'NavCSRM03
        '
        Me.NavCSRM03.Caption = "[CSRM03] MATERIAL REMAINING BY SPEC,SIZE"
        Me.NavCSRM03.Name = "NavCSRM03"
        Me.NavCSRM03.Visible = False
        '
        'NavCSRM06
        '
        Me.NavCSRM06.Caption = "[CSRM06] MATERIAL STOCK USED REPORT BY CUSTOMER"
        Me.NavCSRM06.Name = "NavCSRM06"
        Me.NavCSRM06.Visible = False
        '
        'NavCSRM07
        '
        Me.NavCSRM07.Caption = "[CSRM07] MATERIAL STOCK USED REPORT BY PO.NO"
        Me.NavCSRM07.Name = "NavCSRM07"
        Me.NavCSRM07.Visible = False
        '
        'NavCSRM08
        '
        Me.NavCSRM08.Caption = "[CSRM08] MATERIAL STOCK USED REPORT BY SPEC,SIZE"
        Me.NavCSRM08.Name = "NavCSRM08"
        Me.NavCSRM08.Visible = False
        '
        'NavCSRM26
        '
        Me.NavCSRM26.Caption = "[CSRM26] MOTHER COIL NOT YET RECEIVED"
        Me.NavCSRM26.Name = "NavCSRM26"
        Me.NavCSRM26.Visible = False
        '
        'NavCSRM28
        '
        Me.NavCSRM28.Caption = "[CSRM28] MATERIAL STOCK REPORT"
        Me.NavCSRM28.Name = "NavCSRM28"
        '
        'NavCSRM29
        '
        Me.NavCSRM29.Caption = "[CSRM29] INVENTORY STOCK REPORT"
        Me.NavCSRM29.Name = "NavCSRM29"
        Me.NavCSRM29.Visible = False
        '
        'NavCSRM30
        '
        Me.NavCSRM30.Caption = "[CSRM30] INVENTORY BOOK SUMMARY REPORT"
        Me.NavCSRM30.Name = "NavCSRM30"
        '
        'NavCSRM31
        '
        Me.NavCSRM31.Caption = "[CSRM31] INVENTORY STOCK REPORT"
        Me.NavCSRM31.Name = "NavCSRM31"
        '
        'NavCSRM32
        '
        Me.NavCSRM32.Caption = "[CSRM32] CUTTING ORDER RESULT LIST REPORT"
        Me.NavCSRM32.Name = "NavCSRM32"
        '
        'NavCSRM33
        '
        Me.NavCSRM33.Caption = "[CSRM33] INVENTORY BOOK COMMODITY SUMMARY"
        Me.NavCSRM33.Name = "NavCSRM33"
        Me.NavCSRM33.Visible = False
        '
        'NavCSRM58
        '
        Me.NavCSRM58.Caption = "[CSRM58 EXCEL] CUTTING ORDER MEASUREMENT DATA"
        Me.NavCSRM58.Name = "NavCSRM58"
        '
        'NavBarGroup12
        '
        Me.NavBarGroup12.Caption = "รายงานเหล็กอื่นๆ"
        Me.NavBarGroup12.Expanded = True
        Me.NavBarGroup12.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR051), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR053), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR054), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR36), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR43), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR43A)})
        Me.NavBarGroup12.Name = "NavBarGroup12"
        Me.NavBarGroup12.Visible = False
        '
        'NavCSR051
        '
        Me.NavCSR051.Caption = "รายงาน RECUT"
        Me.NavCSR051.Name = "NavCSR051"
        '
        'NavCSR053
        '
        Me.NavCSR053.Caption = "รายงาน SEMI-FINISH GOODS"
        Me.NavCSR053.Name = "NavCSR053"
        '
        'NavCSR054
        '
        Me.NavCSR054.Caption = "รายงาน REWIND COIL"
        Me.NavCSR054.Name = "NavCSR054"
        '
        'NavCSR36
        '
        Me.NavCSR36.Caption = "รายงาน DEFECT LIST"
        Me.NavCSR36.Name = "NavCSR36"
        '
        'NavCSR43
        '
        Me.NavCSR43.Caption = "รายงาน SCRAP LIST ON DATE"
        Me.NavCSR43.Name = "NavCSR43"
        '
        'NavCSR43A
        '
        Me.NavCSR43A.Caption = "รายงาน SCRAP LIST ON DATE ( +INV NO.)"
        Me.NavCSR43A.Name = "NavCSR43A"
        '
        'NavCSR008
        '
        Me.NavCSR008.Caption = "[CSR008] FINSIH GOODS USED REPORT TYPE I"
        Me.NavCSR008.Name = "NavCSR008"
        Me.NavCSR008.Visible = False
        '
        'NavCSR008A
        '
        Me.NavCSR008A.Caption = "[CSR008A] FINSIH GOODS USED REPORT TYPE II"
        Me.NavCSR008A.Name = "NavCSR008A"
        Me.NavCSR008A.Visible = False
        '
        'NavCSR008C
        '
        Me.NavCSR008C.Caption = "[CSR008C] FINSIH GOODS USED REPORT TYPE III"
        Me.NavCSR008C.Name = "NavCSR008C"
        Me.NavCSR008C.Visible = False
        '
        'NavCSR009A
        '
        Me.NavCSR009A.Caption = "รายงาน FINSIH GOODS คงเหลือ แบบที่ 1"
        Me.NavCSR009A.Name = "NavCSR009A"
        Me.NavCSR009A.Visible = False
        '
        'NavCSR010
        '
        Me.NavCSR010.Caption = "รายงาน FINSIH GOODS คงเหลือ ตามเครื่องจักร"
        Me.NavCSR010.Name = "NavCSR010"
        Me.NavCSR010.Visible = False
        '
        'NavCSR010_SUM
        '
        Me.NavCSR010_SUM.Caption = "รายงาน FINSIH GOODS คงเหลือ ตามเครื่องจักร แบบที่ 2"
        Me.NavCSR010_SUM.Name = "NavCSR010_SUM"
        Me.NavCSR010_SUM.Visible = False
        '
        'NavCSR010B
        '
        Me.NavCSR010B.Caption = "รายงาน FINSIH GOODS ที่มี REMARK คงเหลือ ตามเครื่องจักร"
        Me.NavCSR010B.Name = "NavCSR010B"
        Me.NavCSR010B.Visible = False
        '
        'NavCSR010D
        '
        Me.NavCSR010D.Caption = "[CSR010D] FINSIH GOODS DEFECT "
        Me.NavCSR010D.Name = "NavCSR010D"
        Me.NavCSR010D.Visible = False
        '
        'NavCSR010G
        '
        Me.NavCSR010G.Caption = "[CSR010G] FINSIH GOODS TOP-END "
        Me.NavCSR010G.Name = "NavCSR010G"
        Me.NavCSR010G.Visible = False
        '
        'NavCSR010H
        '
        Me.NavCSR010H.Caption = "รายงาน FINSIH GOODS คงเหลือ แบบที่ 2"
        Me.NavCSR010H.Name = "NavCSR010H"
        Me.NavCSR010H.Visible = False
        '
        'NavPF009
        '
        Me.NavPF009.Caption = "[PF009] TRANSACTION DATA - NEW SPEC / SIZE / QTY"
        Me.NavPF009.Name = "NavPF009"
        '
        'NavPF001
        '
        Me.NavPF001.Caption = "[PF001] TRANSACTION DATA - MASTER COIL"
        Me.NavPF001.Name = "NavPF001"
        '
        'NavPF008
        '
        Me.NavPF008.Caption = "[PF008] TRANSACTION DATA - SPLIT PACK / CLAIM / RECUT"
        Me.NavPF008.Name = "NavPF008"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "MANAGE TRANSACTION DATA"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF004), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF008), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF010), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF009), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem34)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavPF002
        '
        Me.NavPF002.Caption = "[PF002] TRANSACTION DATA - MASTER COIL USAGE"
        Me.NavPF002.Name = "NavPF002"
        '
        'NavPF004
        '
        Me.NavPF004.Caption = "[PF004] TRANSACTION DATA - PLANNING"
        Me.NavPF004.Name = "NavPF004"
        '
        'NavPF005
        '
        Me.NavPF005.Caption = "[PF005] TRANSACTION DATA - FINISH GOODS"
        Me.NavPF005.Name = "NavPF005"
        '
        'NavPF010
        '
        Me.NavPF010.Caption = "[PF010] TRANSACTION DATA - TEMP MATERIAL"
        Me.NavPF010.Name = "NavPF010"
        '
        'NavBarItem34
        '
        Me.NavBarItem34.Caption = "TEST"
        Me.NavBarItem34.Name = "NavBarItem34"
        Me.NavBarItem34.Visible = False
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPF001, Me.NavPF002, Me.NavPF004, Me.NavPF005, Me.NavPF008, Me.NavPF009, Me.NavPF010, Me.NavBarItem34})
        Me.NavBarControl1.Location = New System.Drawing.Point(75, 20)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.Size = New System.Drawing.Size(393, 187)
        Me.NavBarControl1.TabIndex = 0
        '
        'NavRFR010
        '
        Me.NavRFR010.Caption = "[RFR010] REPORT - DELIVERY PLACE"
        Me.NavRFR010.Name = "NavRFR010"
        '
        'NavRF012
        '
        Me.NavRF012.Caption = "[RF012] MASTER DATA - STOCK AREA"
        Me.NavRF012.Name = "NavRF012"
        '
        'NavRFR009
        '
        Me.NavRFR009.Caption = "[RFR009] REPORT - WAREHOUSE CODE"
        Me.NavRFR009.Name = "NavRFR009"
        '
        'NavRFR011
        '
        Me.NavRFR011.Caption = "[RFR011] REPORT - MATERIAL SIZE"
        Me.NavRFR011.Name = "NavRFR011"
        '
        'NavRFR008
        '
        Me.NavRFR008.Caption = "[RFR008] REPORT - SUPPLIER"
        Me.NavRFR008.Name = "NavRFR008"
        '
        'NavRFR012
        '
        Me.NavRFR012.Caption = "[RFR012] REPORT - STOCK AREA"
        Me.NavRFR012.Name = "NavRFR012"
        '
        'NavRFFIND
        '
        Me.NavRFFIND.Caption = "RF PROCESS SEARCH"
        Me.NavRFFIND.Name = "NavRFFIND"
        '
        'NavBarControl3
        '
        Me.NavBarControl3.ActiveGroup = Me.NavBarGroup3
        Me.NavBarControl3.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl3.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl3.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup3})
        Me.NavBarControl3.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavRFFIND, Me.NavPFFIND, Me.NavSEFIND, Me.NavRF017, Me.NavRF018})
        Me.NavBarControl3.Location = New System.Drawing.Point(75, 341)
        Me.NavBarControl3.Name = "NavBarControl3"
        Me.NavBarControl3.Size = New System.Drawing.Size(393, 133)
        Me.NavBarControl3.TabIndex = 0
        '
        'NavBarGroup3
        '
        Me.NavBarGroup3.Caption = "OTHER DATA MANAGEMENT"
        Me.NavBarGroup3.Expanded = True
        Me.NavBarGroup3.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPFFIND), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFFIND), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSEFIND), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF017), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF018)})
        Me.NavBarGroup3.Name = "NavBarGroup3"
        '
        'NavPFFIND
        '
        Me.NavPFFIND.Caption = "PF PROCESS SEARCH"
        Me.NavPFFIND.Name = "NavPFFIND"
        '
        'NavSEFIND
        '
        Me.NavSEFIND.Caption = "[RF014] SE PROCESS SEARCH"
        Me.NavSEFIND.Name = "NavSEFIND"
        '
        'NavRF017
        '
        Me.NavRF017.Caption = "[RF017] MASTER DATA - SCRAP PRICE"
        Me.NavRF017.Name = "NavRF017"
        '
        'NavRF018
        '
        Me.NavRF018.Caption = "[RF018] MASTER DATA - CANCEL INVOICE"
        Me.NavRF018.Name = "NavRF018"
        '
        'NavRFR007
        '
        Me.NavRFR007.Caption = "[RFR007] REPORT - CUTTING PROCESS"
        Me.NavRFR007.Name = "NavRFR007"
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Caption = "MASTER DATA REPORT"
        Me.NavBarGroup4.Expanded = True
        Me.NavBarGroup4.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR003), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR003A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR004), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR006), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR008), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR009), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR010), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR011), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR012), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR013)})
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'NavRFR001
        '
        Me.NavRFR001.Caption = "[RFR001] REPORT - MACHINE"
        Me.NavRFR001.Name = "NavRFR001"
        '
        'NavRFR002
        '
        Me.NavRFR002.Caption = "[RFR002] REPORT - CUSTOMER"
        Me.NavRFR002.Name = "NavRFR002"
        '
        'NavRFR003
        '
        Me.NavRFR003.Caption = "[RFR003] REPORT - MATERIAL CODE"
        Me.NavRFR003.Name = "NavRFR003"
        '
        'NavRFR003A
        '
        Me.NavRFR003A.Caption = "[RFR003A] REPORT - MATERIAL SPEC"
        Me.NavRFR003A.Name = "NavRFR003A"
        '
        'NavRFR004
        '
        Me.NavRFR004.Caption = "[RFR004] REPORT - MAKER"
        Me.NavRFR004.Name = "NavRFR004"
        '
        'NavRFR005
        '
        Me.NavRFR005.Caption = "[RFR005] REPORT - PACKAGE TYPE"
        Me.NavRFR005.Name = "NavRFR005"
        '
        'NavRFR006
        '
        Me.NavRFR006.Caption = "[RFR006] REPORT - PARTCODE"
        Me.NavRFR006.Name = "NavRFR006"
        '
        'NavRFR013
        '
        Me.NavRFR013.Caption = "[RER013] REPORT - CUSTOMER CREDIT"
        Me.NavRFR013.Name = "NavRFR013"
        '
        'NavBarControl4
        '
        Me.NavBarControl4.ActiveGroup = Me.NavBarGroup4
        Me.NavBarControl4.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl4.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl4.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup4})
        Me.NavBarControl4.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavRFR001, Me.NavRFR002, Me.NavRFR003, Me.NavRFR003A, Me.NavRFR004, Me.NavRFR005, Me.NavRFR006, Me.NavRFR009, Me.NavRFR011, Me.NavRFR012, Me.NavRFR007, Me.NavRFR008, Me.NavRFR010, Me.NavRFR013})
        Me.NavBarControl4.Location = New System.Drawing.Point(493, 301)
        Me.NavBarControl4.Name = "NavBarControl4"
        Me.NavBarControl4.Size = New System.Drawing.Size(393, 260)
        Me.NavBarControl4.TabIndex = 0
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl27)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl21)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl4)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl3)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl2)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl1)
        Me.XtraTabPage1.Image = CType(resources.GetObject("XtraTabPage1.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage1.Text = "Master Data"
        '
        'NavBarControl27
        '
        Me.NavBarControl27.ActiveGroup = Me.NavBarGroup54
        Me.NavBarControl27.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl27.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl27.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup54})
        Me.NavBarControl27.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavEX006, Me.NavEX010})
        Me.NavBarControl27.Location = New System.Drawing.Point(75, 480)
        Me.NavBarControl27.Name = "NavBarControl27"
        Me.NavBarControl27.Size = New System.Drawing.Size(393, 74)
        Me.NavBarControl27.TabIndex = 2
    End Sub
End Class
