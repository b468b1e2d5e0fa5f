Partial Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu1))
        Me.NavBarControl11.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSP081L, Me.NavCSP082L, Me.NavCSP08C1L, Me.NavCSP08C2L, Me.NavCSP023A_1L, Me.NavCSP023A_2L, Me.NavCSP023A, Me.NavCSR008D, Me.NavCSR008E, Me.NavCSR008F, Me.NavCSR008G, Me.NavCSR063A, Me.NavCSR066A, Me.NavCSRW03, Me.NavCSR061A, Me.NavCSR039A, Me.NavCSR039B, Me.NavCSR010E, Me.NavCSR010F, Me.NavCSR010I, Me.NavCSR034A, Me.NavCSR034B, Me.NavCSR038I, Me.NavCSR039C, Me.NavCSR039D, Me.NavCSR040})
        Me.NavBarControl11.Location = New System.Drawing.Point(100, 499)
        Me.NavBarControl11.Name = "NavBarControl11"
        Me.NavBarControl11.Size = New System.Drawing.Size(394, 58)
        Me.NavBarControl11.TabIndex = 1
        Me.NavBarControl11.Text = "NavBarControl11"
        Me.NavBarControl11.Visible = False
        '
        'NavBarGroup24
        '
        Me.NavBarGroup24.Caption = "รายงานการส่งสินค้า"
        Me.NavBarGroup24.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008D), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008E), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008F), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008G), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR066A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRW03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR061A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR039A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR039B)})
        Me.NavBarGroup24.Name = "NavBarGroup24"
        '
        'NavCSR008D
        '
        Me.NavCSR008D.Caption = "รายงาน INTERNAL DELIVERY ORDER แบบที่ 1"
        Me.NavCSR008D.Name = "NavCSR008D"
        '
        'NavCSR008E
        '
        Me.NavCSR008E.Caption = "รายงาน INTERNAL DELIVERY ORDER [ OWN STOCK ]"
        Me.NavCSR008E.Name = "NavCSR008E"
        '
        'NavCSR008F
        '
        Me.NavCSR008F.Caption = "รายงาน INTERNAL DELIVERY ORDER [ CONSIGNMENT ]"
        Me.NavCSR008F.Name = "NavCSR008F"
        '
        'NavCSR008G
        '
        Me.NavCSR008G.Caption = "รายงาน INTERNAL DELIVERY ORDER แบบที่ 2"
        Me.NavCSR008G.Name = "NavCSR008G"
        '
        'NavCSR063A
        '
        Me.NavCSR063A.Caption = "รายงาน D/O ตามลูกค้า"
        Me.NavCSR063A.Name = "NavCSR063A"
        '
        'NavCSR066A
        '
        Me.NavCSR066A.Caption = "รายงาน D/O ที่ยังไม่ได้ทำ INVOICE"
        Me.NavCSR066A.Name = "NavCSR066A"
        '
        'NavCSRW03
        '
        Me.NavCSRW03.Caption = "รายงานสรุป  D/O รายวัน"
        Me.NavCSRW03.Name = "NavCSRW03"
        '
        'NavCSR061A
        '
        Me.NavCSR061A.Caption = "รายงาน DAILY INVOICE ISSUE BY CUSTOMER"
        Me.NavCSR061A.Name = "NavCSR061A"
        '
        'NavCSR039A
        '
        Me.NavCSR039A.Caption = "รายงานตรวจสอบสินค้าถึงกำหนดส่ง"
        Me.NavCSR039A.Name = "NavCSR039A"
        '
        'NavCSR039B
        '
        Me.NavCSR039B.Caption = "รายงานตรวจสอบ ORDER สำหรับ SALE"
        Me.NavCSR039B.Name = "NavCSR039B"
        '
        'NavBarGroup23
        '
        Me.NavBarGroup23.Caption = "โปรแกรมพิมพ์ใบส่งสินค้า และใบขนย้ายสินค้า"
        Me.NavBarGroup23.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP081L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP082L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP08C1L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP08C2L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP023A_1L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP023A_2L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP023A)})
        Me.NavBarGroup23.Name = "NavBarGroup23"
        '
        'NavCSP081L
        '
        Me.NavCSP081L.Caption = "โปรแกรมพิมพ์ใบ D/O ขาย FINISH GOODS ชนิด 1 บรรทัด"
        Me.NavCSP081L.Name = "NavCSP081L"
        '
        'NavCSP082L
        '
        Me.NavCSP082L.Caption = "โปรแกรมพิมพ์ใบ D/O ขาย FINISH GOODS ชนิด 2 บรรทัด"
        Me.NavCSP082L.Name = "NavCSP082L"
        '
        'NavCSP08C1L
        '
        Me.NavCSP08C1L.Caption = "โปรแกรมพิมพ์ใบ D/O ขาย MASTER COIL ชนิด 1 บรรทัด"
        Me.NavCSP08C1L.Name = "NavCSP08C1L"
        '
        'NavCSP08C2L
        '
        Me.NavCSP08C2L.Caption = "โปรแกรมพิมพ์ใบ D/O ขาย MASTER COIL ชนิด 2 บรรทัด"
        Me.NavCSP08C2L.Name = "NavCSP08C2L"
        '
        'NavCSP023A_1L
        '
        Me.NavCSP023A_1L.Caption = "โปรแกรมพิมพ์ใบ Internal D/O ชนิด 1 บรรทัด"
        Me.NavCSP023A_1L.Name = "NavCSP023A_1L"
        '
        'NavCSP023A_2L
        '
        Me.NavCSP023A_2L.Caption = "โปรแกรมพิมพ์ใบ Internal D/O ชนิด 2 บรรทัด"
        Me.NavCSP023A_2L.Name = "NavCSP023A_2L"
        '
        'NavCSP023A
        '
        Me.NavCSP023A.Caption = "โปรแกรมพิมพ์ใบ INTERNAL D/O"
        Me.NavCSP023A.Name = "NavCSP023A"
        '
        'NavBarControl10
        '
        Me.NavBarControl10.ActiveGroup = Me.NavBarGroup29
        Me.NavBarControl10.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl10.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl10.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup29, Me.NavBarGroup21, Me.NavBarGroup32, Me.NavBarGroup22, Me.NavBarGroup49})
        Me.NavBarControl10.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSP08, Me.NavCSP08D, Me.NavCSP11, Me.NavCSP21, Me.NavCSP23_1, Me.NavCSP23_2, Me.NavDO2, Me.NavDO3, Me.NavCSCPO, Me.NavCSSOS, Me.NavCSSMOS2, Me.NavCSSMDO, Me.NavCSSMDO2, Me.NavCSSMDO3, Me.NavCSSMDO4, Me.NavCSSMTF1, Me.NavCSSMTF2, Me.NavCSR063_01, Me.NavCSR063_02, Me.NavCSR063_03, Me.NavCSR063_04, Me.NavCSSA, Me.NavCSSAR, Me.NavCSPO_SALE_CLOSE, Me.NavCSP30, Me.NavBarItem33, Me.NavCSR087, Me.NavCSR063_05, Me.NavCSSMTM, Me.NavCSR063_06})
        Me.NavBarControl10.Location = New System.Drawing.Point(129, 20)
        Me.NavBarControl10.Name = "NavBarControl10"
        Me.NavBarControl10.Size = New System.Drawing.Size(365, 449)
        Me.NavBarControl10.TabIndex = 0
        Me.NavBarControl10.Text = "NavBarControl10"
        '
        'NavBarGroup29
        '
        Me.NavBarGroup29.Caption = "CUSTOMER P/O AND ORDER SHEET"
        Me.NavBarGroup29.Expanded = True
        Me.NavBarGroup29.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCPO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMOS2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPO_SALE_CLOSE)})
        Me.NavBarGroup29.Name = "NavBarGroup29"
        '
        'NavCSCPO
        '
        Me.NavCSCPO.Caption = "[CSCPO] MAKE CUSTOMER P/O"
        Me.NavCSCPO.Name = "NavCSCPO"
        '
        'NavCSSMOS2
        '
        Me.NavCSSMOS2.Caption = "[CSSMOS2] MAKE ORDER SHEET"
        Me.NavCSSMOS2.Name = "NavCSSMOS2"
        '
        'NavCSPO_SALE_CLOSE
        '
        Me.NavCSPO_SALE_CLOSE.Caption = "[CSPO_SALE_CLOSE] CLOSE PURCHASE ORDER by SALES"
        Me.NavCSPO_SALE_CLOSE.Name = "NavCSPO_SALE_CLOSE"
        '
        'NavBarGroup21
        '
        Me.NavBarGroup21.Caption = "DELIVERY NOTE PROGRAM"
        Me.NavBarGroup21.Expanded = True
        Me.NavBarGroup21.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMDO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMDO2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMDO4), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMTF1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMTF2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP30), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR087), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMTM)})
        Me.NavBarGroup21.Name = "NavBarGroup21"
        '
        'NavCSSMDO
        '
        Me.NavCSSMDO.Caption = "[CSSMDO] MAKE DELIVERY NOTE"
        Me.NavCSSMDO.Name = "NavCSSMDO"
        '
        'NavCSSMDO2
        '
        Me.NavCSSMDO2.Caption = "[CSSMDO2] MAKE DELIVERY NOTE For SUBCON"
        Me.NavCSSMDO2.Name = "NavCSSMDO2"
        '
        'NavCSSMDO4
        '
        Me.NavCSSMDO4.Caption = "[CSSMDO4] MAKE DELIVERY NOTE For MISC"
        Me.NavCSSMDO4.Name = "NavCSSMDO4"
        '
        'NavCSSMTF1
        '
        Me.NavCSSMTF1.Caption = "[CSSMTF1] MATERIAL TRANSFER SLIP"
        Me.NavCSSMTF1.Name = "NavCSSMTF1"
        '
        'NavCSSMTF2
        '
        Me.NavCSSMTF2.Caption = "[CSSMTF2] FINISH GOODS TRANSFER SLIP"
        Me.NavCSSMTF2.Name = "NavCSSMTF2"
        '
        'NavCSP30
        '
        Me.NavCSP30.Caption = "[CSP30] D/O MASTER SHEET"
        Me.NavCSP30.Name = "NavCSP30"
        '
        'NavCSR087
        '
        Me.NavCSR087.Caption = "[CSR087] D/O MASTER SHEET REPORT"
        Me.NavCSR087.Name = "NavCSR087"
        '
        'NavCSSMTM
        '
        Me.NavCSSMTM.Caption = "[CSSMTM] MAKE TEMPORARY DELIVERY NOTE"
        Me.NavCSSMTM.Name = "NavCSSMTM"
        '
        'NavBarGroup32
        '
        Me.NavBarGroup32.Caption = "DELIVERY NOTE REPORT"
        Me.NavBarGroup32.Expanded = True
        Me.NavBarGroup32.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_04), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_05), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_06)})
        Me.NavBarGroup32.Name = "NavBarGroup32"
        '
        'NavCSR063_01
        '
        Me.NavCSR063_01.Caption = "[CSR063_01] D/O REPORT BY MONTH"
        Me.NavCSR063_01.Name = "NavCSR063_01"
        '
        'NavCSR063_02
        '
        Me.NavCSR063_02.Caption = "[CSR063_02] D/O REPORT BY CUSTOMER"
        Me.NavCSR063_02.Name = "NavCSR063_02"
        '
        'NavCSR063_03
        '
        Me.NavCSR063_03.Caption = "[CSR063_03] D/O REPORT BY MAT SPEC"
        Me.NavCSR063_03.Name = "NavCSR063_03"
        '
        'NavCSR063_04
        '
        Me.NavCSR063_04.Caption = "[CSR063_04] D/O REPORT BY CUT STOCK"
        Me.NavCSR063_04.Name = "NavCSR063_04"
        '
        'NavCSR063_05
        '
        Me.NavCSR063_05.Caption = "[CSR063_05] D/O REPORT BY PRICE"
        Me.NavCSR063_05.Name = "NavCSR063_05"
        '
        'NavCSR063_06
        '
        Me.NavCSR063_06.Caption = "[CSR063_06] TEMP D/O REPORT BY CUSTOMER"
        Me.NavCSR063_06.Name = "NavCSR063_06"
        '
        'NavBarGroup22
        '
        Me.NavBarGroup22.Caption = "ชุดโปรแกรมแก้ไข Delivery Order อื่นๆ"
        Me.NavBarGroup22.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavDO2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavDO3)})
        Me.NavBarGroup22.Name = "NavBarGroup22"
        Me.NavBarGroup22.Visible = False
        '
        'NavDO2
        '
        Me.NavDO2.Caption = "โปรแกรมแก้ไข D/O CUSTOMER"
        Me.NavDO2.Name = "NavDO2"
        '
        'NavDO3
        '
        Me.NavDO3.Caption = "โปรแกรมแก้ไข D/O HEADER"
        Me.NavDO3.Name = "NavDO3"
        '
        'NavBarGroup49
        '
        Me.NavBarGroup49.Caption = "SALE SCRAP"
        Me.NavBarGroup49.Expanded = True
        Me.NavBarGroup49.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSA), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSAR)})
        Me.NavBarGroup49.Name = "NavBarGroup49"
        '
        'NavCSSA
        '
        Me.NavCSSA.Caption = "[CSSA] SCRAP SALE ATTACH SHEET"
        Me.NavCSSA.Name = "NavCSSA"
        '
        'NavCSSAR
        '
        Me.NavCSSAR.Caption = "[CSSAR] SCRAP RETURN SALE ATTACH SHEET"
        Me.NavCSSAR.Name = "NavCSSAR"
        '
        'NavCSP08
        '
        Me.NavCSP08.Caption = "โปรแกรมกรอกทำ D/O ขาย F/G"
        Me.NavCSP08.Name = "NavCSP08"
        '
        'NavCSP08D
        '
        Me.NavCSP08D.Caption = "โปรแกรมกรอกทำ D/O ค่ารถบรรทุก"
        Me.NavCSP08D.Name = "NavCSP08D"
        '
        'NavCSP11
        '
        Me.NavCSP11.Caption = "โปรแกรมกรอกทำ D/O ขาย MASTER COIL"
        Me.NavCSP11.Name = "NavCSP11"
        '
        'NavCSP21
        '
        Me.NavCSP21.Caption = "โปรแกรมกรอกทำ D/O อื่นๆ"
        Me.NavCSP21.Name = "NavCSP21"
        '
        'NavCSP23_1
        '
        Me.NavCSP23_1.Caption = "โปรแกรมกรอกทำ Transfer D/O F/G"
        Me.NavCSP23_1.Name = "NavCSP23_1"
        '
        'NavCSP23_2
        '
        Me.NavCSP23_2.Caption = "โปรแกรมกรอกทำ Transfer D/O M/C"
        Me.NavCSP23_2.Name = "NavCSP23_2"
        '
        'NavCSSOS
        '
        Me.NavCSSOS.Caption = "โปรแกรมกรอกทำ ORDER SHEET"
        Me.NavCSSOS.Name = "NavCSSOS"
        '
        'NavCSSMDO3
        '
        Me.NavCSSMDO3.Caption = "[CSSMDO3] MAKE DELIVERY NOTE For MOTHER COIL"
        Me.NavCSSMDO3.Name = "NavCSSMDO3"
        '
        'NavBarItem33
        '
        Me.NavBarItem33.Caption = "NavBarItem33"
        Me.NavBarItem33.Name = "NavBarItem33"
        '
        'NavCSR026
        '
        Me.NavCSR026.Caption = "โปรแกรมพิมพ์ใบ PACKING CARD ตามหมายเลข"
        Me.NavCSR026.Name = "NavCSR026"
        '
        'NavCSR026B
        '
        Me.NavCSR026B.Caption = "โปรแกรมพิมพ์ใบ PACKING CARD ชั่วคราว"
        Me.NavCSR026B.Name = "NavCSR026B"
        '
        'NavCSR076
        '
        Me.NavCSR076.Caption = "โปรแกรมพิมพ์ PACKING CARD ย่อย"
        Me.NavCSR076.Name = "NavCSR076"
        '
        'NavCSR076A
        '
        Me.NavCSR076A.Caption = "โปรแกรมพิมพ์ PACKING CARD ย่อยของ ELNOLOR"
        Me.NavCSR076A.Name = "NavCSR076A"
        '
        'NavCSR077B
        '
        Me.NavCSR077B.Caption = "โปรแกรมพิมพ์ PACKING CARD ( LANTEBEX )"
        Me.NavCSR077B.Name = "NavCSR077B"
        '
        'NavCSR077D
        '
        Me.NavCSR077D.Caption = "โปรแกรมพิมพ์ PACKING PLAN"
        Me.NavCSR077D.Name = "NavCSR077D"
        '
        'NavBarControl9
        '
        Me.NavBarControl9.ActiveGroup = Me.NavBarGroup18
        Me.NavBarControl9.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl9.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl9.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup18})
        Me.NavBarControl9.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSR038, Me.NavCSR025, Me.NavCSR028, Me.NavCSR029, Me.NavCSR029A, Me.NavCSR031A, Me.NavCSR037, Me.NavCSR084, Me.NavCSR22C, Me.NavCSR23, Me.NavCSR026, Me.NavCSR026B, Me.NavCSR076, Me.NavCSR076A, Me.NavCSR077B, Me.NavCSR077D})
        Me.NavBarControl9.Location = New System.Drawing.Point(684, 18)
        Me.NavBarControl9.Name = "NavBarControl9"
        Me.NavBarControl9.Size = New System.Drawing.Size(315, 58)
        Me.NavBarControl9.TabIndex = 1
        Me.NavBarControl9.Text = "NavBarControl9"
        '
        'NavBarGroup18
        '
        Me.NavBarGroup18.Caption = "CUTTING HISTORY REPORT"
        Me.NavBarGroup18.Expanded = True
        Me.NavBarGroup18.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR038)})
        Me.NavBarGroup18.Name = "NavBarGroup18"
        '
        'NavCSR038
        '
        Me.NavCSR038.Caption = "[CSR038] CUTTING HISTORY REPORT"
        Me.NavCSR038.Name = "NavCSR038"
        '
        'NavCSR025
        '
        Me.NavCSR025.Caption = "รายงาน FINISH GOODS LOADING REPORT"
        Me.NavCSR025.Name = "NavCSR025"
        '
        'NavCSR028
        '
        Me.NavCSR028.Caption = "รายงาน SALE ORDER CHECKING REPORT"
        Me.NavCSR028.Name = "NavCSR028"
        '
        'NavCSR029
        '
        Me.NavCSR029.Caption = "รายงาน ใบสั่งตัดทั้งหมดที่ยังค้างอยู่ตาม LINE แบบที่ 1"
        Me.NavCSR029.Name = "NavCSR029"
        '
        'NavCSR029A
        '
        Me.NavCSR029A.Caption = "รายงาน ใบสั่งตัดทั้งหมดที่ยังค้างอยู่ตาม LINE แบบที่ 2"
        Me.NavCSR029A.Name = "NavCSR029A"
        '
        'NavCSR031A
        '
        Me.NavCSR031A.Caption = "รายงาน DAILY CHECKING SCRAP REPORT"
        Me.NavCSR031A.Name = "NavCSR031A"
        '
        'NavCSR037
        '
        Me.NavCSR037.Caption = "รายงาน ตรวจสอบน้ำหนัก COIL-FINISH GOODS-SCRAP ในขบวนการผลิต"
        Me.NavCSR037.Name = "NavCSR037"
        '
        'NavCSR084
        '
        Me.NavCSR084.Caption = "รายงาน THICK, SIZE BY LINE"
        Me.NavCSR084.Name = "NavCSR084"
        '
        'NavCSR22C
        '
        Me.NavCSR22C.Caption = "รายงาน ใบสั่งตัด CUTTING ORDER"
        Me.NavCSR22C.Name = "NavCSR22C"
        '
        'NavCSR23
        '
        Me.NavCSR23.Caption = "รายงาน SCHEDULE ประจำวัน"
        Me.NavCSR23.Name = "NavCSR23"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.NavBarControl28)
        Me.XtraTabPage3.Controls.Add(Me.NavBarControl22)
        Me.XtraTabPage3.Controls.Add(Me.NavBarControl15)
        Me.XtraTabPage3.Controls.Add(Me.NavBarControl7)
        Me.XtraTabPage3.Controls.Add(Me.NavBarControl9)
        Me.XtraTabPage3.Controls.Add(Me.NavBarControl8)
        Me.XtraTabPage3.Image = CType(resources.GetObject("XtraTabPage3.Image"), System.Drawing.Image)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage3.Text = "Inventory Management"
        '
        'NavBarControl28
        '
        Me.NavBarControl28.ActiveGroup = Me.NavBarGroup55
        Me.NavBarControl28.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl28.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl28.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup55, Me.NavBarGroup56})
        Me.NavBarControl28.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSP31, Me.NavBarItem37, Me.NavBarItem38, Me.NavBarItem39, Me.NavBarItem40, Me.NavBarItem41, Me.NavBarItem42, Me.NavBarItem43, Me.NavBarItem44, Me.NavBarItem51, Me.NavBarItem52, Me.NavBarItem55, Me.NavBarItem56, Me.NavBarItem57, Me.NavBarItem58, Me.NavBarItem59, Me.NavCSP32, Me.NavCSRM60, Me.NavCSRM60_EXCEL, Me.NavCSP33, Me.NavCSP34, Me.NavCSP35, Me.NavCSP36})
        Me.NavBarControl28.Location = New System.Drawing.Point(685, 375)
        Me.NavBarControl28.Name = "NavBarControl28"
        Me.NavBarControl28.Size = New System.Drawing.Size(315, 203)
        Me.NavBarControl28.TabIndex = 6
        Me.NavBarControl28.Text = "NavBarControl28"
        '
        'NavBarGroup55
        '
        Me.NavBarGroup55.Caption = "PLATING SYSTEM"
        Me.NavBarGroup55.Expanded = True
        Me.NavBarGroup55.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP31), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP32), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP33), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM60), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM60_EXCEL)})
        Me.NavBarGroup55.Name = "NavBarGroup55"
        '
        'NavCSP31
        '
        Me.NavCSP31.Caption = "[CSP31] PLATING PURCHASE ORDER"
        Me.NavCSP31.Name = "NavCSP31"
        '
        'NavCSP32
        '
        Me.NavCSP32.Caption = "[CSP32] PLATING RESULT"
        Me.NavCSP32.Name = "NavCSP32"
        '
        'NavCSP33
        '
        Me.NavCSP33.Caption = "[CSP33] PLATING ORDER APPROVE"
        Me.NavCSP33.Name = "NavCSP33"
        '
        'NavCSRM60
        '
        Me.NavCSRM60.Caption = "[CSRM60] PLATING REPORT"
        Me.NavCSRM60.Name = "NavCSRM60"
        '
        'NavCSRM60_EXCEL
        '
        Me.NavCSRM60_EXCEL.Caption = "[CSRM60_EXCEL] PLATING REPORT EXCEL"
        Me.NavCSRM60_EXCEL.Name = "NavCSRM60_EXCEL"
        '
        'NavBarGroup56
        '
        Me.NavBarGroup56.Caption = "OUTSOURCE SYSTEM"
        Me.NavBarGroup56.Expanded = True
        Me.NavBarGroup56.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP34), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP35), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP36)})
        Me.NavBarGroup56.Name = "NavBarGroup56"
        '
        'NavCSP34
        '
        Me.NavCSP34.Caption = "[CSP34] OUTSOURCE PURCHASE ORDER"
        Me.NavCSP34.Name = "NavCSP34"
        '
        'NavCSP35
        '
        Me.NavCSP35.Caption = "[CSP35] OUTSOURCE P/O APPROVE"
        Me.NavCSP35.Name = "NavCSP35"
        '
        'NavCSP36
        '
        Me.NavCSP36.Caption = "[CSP36] OUTSOURCE P/O REPORT EXCEL"
        Me.NavCSP36.Name = "NavCSP36"
        '
        'NavBarItem37
        '
        Me.NavBarItem37.Caption = "รายงาน FINISH GOODS LOADING REPORT"
        Me.NavBarItem37.Name = "NavBarItem37"
        '
        'NavBarItem38
        '
        Me.NavBarItem38.Caption = "รายงาน SALE ORDER CHECKING REPORT"
        Me.NavBarItem38.Name = "NavBarItem38"
        '
        'NavBarItem39
        '
        Me.NavBarItem39.Caption = "รายงาน ใบสั่งตัดทั้งหมดที่ยังค้างอยู่ตาม LINE แบบที่ 1"
        Me.NavBarItem39.Name = "NavBarItem39"
        '
        'NavBarItem40
        '
        Me.NavBarItem40.Caption = "รายงาน ใบสั่งตัดทั้งหมดที่ยังค้างอยู่ตาม LINE แบบที่ 2"
        Me.NavBarItem40.Name = "NavBarItem40"
        '
        'NavBarItem41
        '
        Me.NavBarItem41.Caption = "รายงาน DAILY CHECKING SCRAP REPORT"
        Me.NavBarItem41.Name = "NavBarItem41"
        '
        'NavBarItem42
        '
        Me.NavBarItem42.Caption = "รายงาน ตรวจสอบน้ำหนัก COIL-FINISH GOODS-SCRAP ในขบวนการผลิต"
        Me.NavBarItem42.Name = "NavBarItem42"
        '
        'NavBarItem43
        '
        Me.NavBarItem43.Caption = "รายงาน THICK, SIZE BY LINE"
        Me.NavBarItem43.Name = "NavBarItem43"
        '
        'NavBarItem44
        '
        Me.NavBarItem44.Caption = "รายงาน ใบสั่งตัด CUTTING ORDER"
        Me.NavBarItem44.Name = "NavBarItem44"
        '
        'NavBarItem51
        '
        Me.NavBarItem51.Caption = "รายงาน SCHEDULE ประจำวัน"
        Me.NavBarItem51.Name = "NavBarItem51"
        '
        'NavBarItem52
        '
        Me.NavBarItem52.Caption = "โปรแกรมพิมพ์ใบ PACKING CARD ตามหมายเลข"
        Me.NavBarItem52.Name = "NavBarItem52"
        '
        'NavBarItem55
        '
        Me.NavBarItem55.Caption = "โปรแกรมพิมพ์ใบ PACKING CARD ชั่วคราว"
        Me.NavBarItem55.Name = "NavBarItem55"
        '
        'NavBarItem56
        '
        Me.NavBarItem56.Caption = "โปรแกรมพิมพ์ PACKING CARD ย่อย"
        Me.NavBarItem56.Name = "NavBarItem56"
        '
        'NavBarItem57
        '
        Me.NavBarItem57.Caption = "โปรแกรมพิมพ์ PACKING CARD ย่อยของ ELNOLOR"
        Me.NavBarItem57.Name = "NavBarItem57"
        '
        'NavBarItem58
        '
        Me.NavBarItem58.Caption = "โปรแกรมพิมพ์ PACKING CARD ( LANTEBEX )"
        Me.NavBarItem58.Name = "NavBarItem58"
        '
        'NavBarItem59
        '
        Me.NavBarItem59.Caption = "โปรแกรมพิมพ์ PACKING PLAN"
        Me.NavBarItem59.Name = "NavBarItem59"
        '
        'NavBarControl22
        '
        Me.NavBarControl22.ActiveGroup = Me.NavBarGroup7
        Me.NavBarControl22.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl22.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl22.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup7})
        Me.NavBarControl22.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSBP, Me.NavCSBI, Me.NavCSBB, Me.NavCSBN, Me.NavCSBR01})
        Me.NavBarControl22.Location = New System.Drawing.Point(685, 239)
        Me.NavBarControl22.Name = "NavBarControl22"
        Me.NavBarControl22.Size = New System.Drawing.Size(315, 130)
        Me.NavBarControl22.TabIndex = 5
        Me.NavBarControl22.Text = "NavBarControl22"
        '
        'NavBarGroup7
        '
        Me.NavBarGroup7.Caption = "BOOK RATE"
        Me.NavBarGroup7.Expanded = True
        Me.NavBarGroup7.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSBP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSBI), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSBB), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSBN), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSBR01)})
        Me.NavBarGroup7.Name = "NavBarGroup7"
        '
        'NavCSBP
        '
        Me.NavCSBP.Caption = "[CSBP] BOOK P/O"
        Me.NavCSBP.Name = "NavCSBP"
        '
        'NavCSBI
        '
        Me.NavCSBI.Caption = "[CSBI] BOOK INVOICE"
        Me.NavCSBI.Name = "NavCSBI"
        '
        'NavCSBB
        '
        Me.NavCSBB.Caption = "[CSBB] BOOK BALANCE"
        Me.NavCSBB.Name = "NavCSBB"
        '
        'NavCSBN
        '
        Me.NavCSBN.Caption = "[CSBN] BOOKING NO"
        Me.NavCSBN.Name = "NavCSBN"
        '
        'NavCSBR01
        '
        Me.NavCSBR01.Caption = "[CSBR01] PO BOOKING MANAGEMENT"
        Me.NavCSBR01.Name = "NavCSBR01"
        '
        'NavBarControl15
        '
        Me.NavBarControl15.ActiveGroup = Me.NavBarGroup20
        Me.NavBarControl15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NavBarControl15.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl15.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl15.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup20, Me.NavBarGroup48, Me.NavBarGroup50, Me.NavBarGroup51, Me.NavBarGroup52})
        Me.NavBarControl15.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSP01, Me.NavCSP02, Me.NavCSP03_1, Me.NavCSP03_2, Me.NavCSP26, Me.NavBarItem65, Me.NavBarItem45, Me.NavBarItem46, Me.NavBarItem47, Me.NavBarItem48, Me.NavBarItem49, Me.NavBarItem50, Me.NavSTFG, Me.NavSTMC, Me.NavBarItem53, Me.NavBarItem54, Me.NavCSPO, Me.NavCSP01_SUBCON, Me.NavCSP02_SUBCON, Me.NavCSPO_CLOSE, Me.NavCSPOAP, Me.NavCSP13, Me.NavCS_CLAIM, Me.NavCS_INB, Me.NavSMFIND, Me.NavRF013, Me.NavCSSD, Me.NavCSSP, Me.NavCSMT, Me.NavCSMTC, Me.NavBarItem61, Me.NavBarItem62, Me.NavBarItem63, Me.NavBarItem64, Me.NavMTST, Me.NavCSNCP, Me.NavCSNCP1, Me.NavCSRM48, Me.NavCSRM48_Excel, Me.NavCSNSC, Me.NavCSRM62, Me.NavCSPO2})
        Me.NavBarControl15.Location = New System.Drawing.Point(6, 18)
        Me.NavBarControl15.Name = "NavBarControl15"
        Me.NavBarControl15.Size = New System.Drawing.Size(321, 560)
        Me.NavBarControl15.TabIndex = 4
        Me.NavBarControl15.Text = "NavBarControl5"
        '
        'NavBarGroup20
        '
        Me.NavBarGroup20.Caption = "MATERIAL RECEIVING PROGRAM"
        Me.NavBarGroup20.Expanded = True
        Me.NavBarGroup20.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPO2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP01_SUBCON), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP02_SUBCON), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPOAP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPO_CLOSE), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP26), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCS_CLAIM), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCS_INB)})
        Me.NavBarGroup20.Name = "NavBarGroup20"
        '
        'NavCSPO
        '
        Me.NavCSPO.Caption = "[CSPO] MAKE PURCHASE ORDER"
        Me.NavCSPO.Name = "NavCSPO"
        '
        'NavCSPO2
        '
        Me.NavCSPO2.Caption = "[CSPO2] MAKE PURCHASE ORDER"
        Me.NavCSPO2.Name = "NavCSPO2"
        '
        'NavCSP01
        '
        Me.NavCSP01.Caption = "[CSP01] MASTER COIL RECEIVEING #1"
        Me.NavCSP01.Name = "NavCSP01"
        '
        'NavCSP02
        '
        Me.NavCSP02.Caption = "[CSP02] MASTER COIL RECEIVEING #2"
        Me.NavCSP02.Name = "NavCSP02"
        '
        'NavCSP01_SUBCON
        '
        Me.NavCSP01_SUBCON.Caption = "[CSP01_SUBCON] MASTER COIL RECEIVEING #1 SUBCON"
        Me.NavCSP01_SUBCON.Name = "NavCSP01_SUBCON"
        '
        'NavCSP02_SUBCON
        '
        Me.NavCSP02_SUBCON.Caption = "[CSP02_SUBCON] MASTER COIL RECEIVEING #2 SUBCON"
        Me.NavCSP02_SUBCON.Name = "NavCSP02_SUBCON"
        '
        'NavCSPOAP
        '
        Me.NavCSPOAP.Caption = "[CSPOAP] APPROVE PURCHASE ORDER"
        Me.NavCSPOAP.Name = "NavCSPOAP"
        '
        'NavCSPO_CLOSE
        '
        Me.NavCSPO_CLOSE.Caption = "[CSPO_CLOSE] CLOSE PURCHASE ORDER"
        Me.NavCSPO_CLOSE.Name = "NavCSPO_CLOSE"
        '
        'NavCSP26
        '
        Me.NavCSP26.Caption = "[CSP26] OUT SOURCE RECEIVING"
        Me.NavCSP26.Name = "NavCSP26"
        '
        'NavCSP13
        '
        Me.NavCSP13.Caption = "[CSP13] CHANGE MATCODE, SPEC, SIZE FOR F/G"
        Me.NavCSP13.Name = "NavCSP13"
        '
        'NavCS_CLAIM
        '
        Me.NavCS_CLAIM.Caption = "[CS_CLAIM] SALE RETURN RECEIVING"
        Me.NavCS_CLAIM.Name = "NavCS_CLAIM"
        '
        'NavCS_INB
        '
        Me.NavCS_INB.Caption = "[CSINB] INVENTORY BOOK PROCESS"
        Me.NavCS_INB.Name = "NavCS_INB"
        '
        'NavBarGroup48
        '
        Me.NavBarGroup48.Caption = "CLAIM PROGRAM"
        Me.NavBarGroup48.Expanded = True
        Me.NavBarGroup48.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP03_1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP03_2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSNCP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSNCP1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM48), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM48_Excel), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem45), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem46), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem47), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem48), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSNSC), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM62)})
        Me.NavBarGroup48.Name = "NavBarGroup48"
        '
        'NavCSP03_1
        '
        Me.NavCSP03_1.Caption = "[CSP03_1] FINISH GOODS CLAIM"
        Me.NavCSP03_1.Name = "NavCSP03_1"
        Me.NavCSP03_1.Visible = False
        '
        'NavCSP03_2
        '
        Me.NavCSP03_2.Caption = "[CSP03_2] TRANSFER RECEIVING"
        Me.NavCSP03_2.Name = "NavCSP03_2"
        Me.NavCSP03_2.Visible = False
        '
        'NavCSNCP
        '
        Me.NavCSNCP.Caption = "[CSNCP] NON-CONFORMING PRODUCT"
        Me.NavCSNCP.Name = "NavCSNCP"
        Me.NavCSNCP.Visible = False
        '
        'NavCSNCP1
        '
        Me.NavCSNCP1.Caption = "[CSNCP1] NON-CONFORMING PRODUCT"
        Me.NavCSNCP1.Name = "NavCSNCP1"
        '
        'NavCSRM48
        '
        Me.NavCSRM48.Caption = "[CSRM48] NON - CONFORMING PRODUCT REPORT"
        Me.NavCSRM48.Name = "NavCSRM48"
        Me.NavCSRM48.Visible = False
        '
        'NavCSRM48_Excel
        '
        Me.NavCSRM48_Excel.Caption = "[CSRM48_EXCEL] NON - CONFORMING PRODUCT EXCEL"
        Me.NavCSRM48_Excel.Name = "NavCSRM48_Excel"
        '
        'NavBarItem45
        '
        Me.NavBarItem45.Caption = "F/G NC REPORT"
        Me.NavBarItem45.Name = "NavBarItem45"
        Me.NavBarItem45.Visible = False
        '
        'NavBarItem46
        '
        Me.NavBarItem46.Caption = "R/M NC REPORT"
        Me.NavBarItem46.Name = "NavBarItem46"
        Me.NavBarItem46.Visible = False
        '
        'NavBarItem47
        '
        Me.NavBarItem47.Caption = "F/G CLAIM REPORT - C1"
        Me.NavBarItem47.Name = "NavBarItem47"
        Me.NavBarItem47.Visible = False
        '
        'NavBarItem48
        '
        Me.NavBarItem48.Caption = "F/G CLAIM REPORT - C2"
        Me.NavBarItem48.Name = "NavBarItem48"
        Me.NavBarItem48.Visible = False
        '
        'NavCSNSC
        '
        Me.NavCSNSC.Caption = "[CSNSC] SUPPLIER CLAIM"
        Me.NavCSNSC.Name = "NavCSNSC"
        '
        'NavCSRM62
        '
        Me.NavCSRM62.Caption = "[CSRM62] EXPORT SUPPLIER CLAIM DATA"
        Me.NavCSRM62.Name = "NavCSRM62"
        '
        'NavBarGroup50
        '
        Me.NavBarGroup50.Caption = "STOCK AREA PROGRAM"
        Me.NavBarGroup50.Expanded = True
        Me.NavBarGroup50.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem49), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem50), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSTFG), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSTMC)})
        Me.NavBarGroup50.Name = "NavBarGroup50"
        '
        'NavBarItem49
        '
        Me.NavBarItem49.Caption = "โปรแกรมยกเลิก D/O "
        Me.NavBarItem49.Name = "NavBarItem49"
        Me.NavBarItem49.Visible = False
        '
        'NavBarItem50
        '
        Me.NavBarItem50.Caption = "โปรแกรมกรอกลบ D/O Detail "
        Me.NavBarItem50.Name = "NavBarItem50"
        Me.NavBarItem50.Visible = False
        '
        'NavSTFG
        '
        Me.NavSTFG.Caption = "[STFG] EDIT ST - AREA F/G "
        Me.NavSTFG.Name = "NavSTFG"
        '
        'NavSTMC
        '
        Me.NavSTMC.Caption = "[STMC] EDIT ST - AREA R/M "
        Me.NavSTMC.Name = "NavSTMC"
        '
        'NavBarGroup51
        '
        Me.NavBarGroup51.Caption = "ชุดโปรแกรมคำนวณค่าเหล็ก"
        Me.NavBarGroup51.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem53), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem54)})
        Me.NavBarGroup51.Name = "NavBarGroup51"
        Me.NavBarGroup51.Visible = False
        '
        'NavBarItem53
        '
        Me.NavBarItem53.Caption = "โปรแกรมคำนวณสำหรับเหล็กม้วน (COIL)"
        Me.NavBarItem53.Name = "NavBarItem53"
        '
        'NavBarItem54
        '
        Me.NavBarItem54.Caption = "โปรแกรมคำนวณสำหรับเหล็กแผ่น (SHEET)"
        Me.NavBarItem54.Name = "NavBarItem54"
        '
        'NavBarGroup52
        '
        Me.NavBarGroup52.Caption = "OTHER PROGRAM"
        Me.NavBarGroup52.Expanded = True
        Me.NavBarGroup52.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSMFIND), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF013), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSD), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSMT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSMTC), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavMTST)})
        Me.NavBarGroup52.Name = "NavBarGroup52"
        '
        'NavSMFIND
        '
        Me.NavSMFIND.Caption = "[SEMA] MATERAIL SEARCH"
        Me.NavSMFIND.Name = "NavSMFIND"
        Me.NavSMFIND.Visible = False
        '
        'NavRF013
        '
        Me.NavRF013.Caption = "[CHIV] CHANGE INVOICE NO."
        Me.NavRF013.Name = "NavRF013"
        '
        'NavCSSD
        '
        Me.NavCSSD.Caption = "[CSSD] SCRAP DOWN"
        Me.NavCSSD.Name = "NavCSSD"
        '
        'NavCSSP
        '
        Me.NavCSSP.Caption = "[CSSP] STOCK PRICING"
        Me.NavCSSP.Name = "NavCSSP"
        '
        'NavCSMT
        '
        Me.NavCSMT.Caption = "[CSMT] MATERIAL TRANFER"
        Me.NavCSMT.Name = "NavCSMT"
        '
        'NavCSMTC
        '
        Me.NavCSMTC.Caption = "[CSMTC] MATERIAL TRANFER CUT STOCK"
        Me.NavCSMTC.Name = "NavCSMTC"
        '
        'NavMTST
        '
        Me.NavMTST.Caption = "[MTST] RECENT MATERIAL STOCK"
        Me.NavMTST.Name = "NavMTST"
        '
        'NavBarItem65
        '
        Me.NavBarItem65.Caption = "โปรแกรมโอนสต็อค CONSIGMENT"
        Me.NavBarItem65.Name = "NavBarItem65"
        Me.NavBarItem65.Visible = False
        '
        'NavBarItem61
        '
        Me.NavBarItem61.Caption = "[CSBP] BOOK P/O"
        Me.NavBarItem61.Name = "NavBarItem61"
        '
        'NavBarItem62
        '
        Me.NavBarItem62.Caption = "[CSBI] BOOK INVOICE"
        Me.NavBarItem62.Name = "NavBarItem62"
        '
        'NavBarItem63
        '
        Me.NavBarItem63.Caption = "[CSBB] BOOK BALANCE"
        Me.NavBarItem63.Name = "NavBarItem63"
        '
        'NavBarItem64
        '
        Me.NavBarItem64.Caption = "[CSBN] BOOKING NO"
        Me.NavBarItem64.Name = "NavBarItem64"
        '
        'NavBarControl7
        '
        Me.NavBarControl7.ActiveGroup = Me.NavBarGroup15
        Me.NavBarControl7.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl7.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl7.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup13, Me.NavBarGroup14, Me.NavBarGroup15})
    End Sub

End Class
