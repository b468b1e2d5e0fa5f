Partial Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'NavBarGroup54
        '
        Me.NavBarGroup54.Caption = "EXPORT"
        Me.NavBarGroup54.Expanded = True
        Me.NavBarGroup54.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavEX006), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavEX010)})
        Me.NavBarGroup54.Name = "NavBarGroup54"
        '
        'NavEX006
        '
        Me.NavEX006.Caption = "[EX006] EXPORT PART CODE"
        Me.NavEX006.Name = "NavEX006"
        '
        'NavEX010
        '
        Me.NavEX010.Caption = "[EX010] EXPORT PRODUCTIVITY DATA"
        Me.NavEX010.Name = "NavEX010"
        '
        'NavBarControl21
        '
        Me.NavBarControl21.ActiveGroup = Me.NavBarGroup6
        Me.NavBarControl21.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl21.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl21.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup6})
        Me.NavBarControl21.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavMatDesc, Me.NavFGDesc, Me.NavTMDesc})
        Me.NavBarControl21.Location = New System.Drawing.Point(75, 210)
        Me.NavBarControl21.Name = "NavBarControl21"
        Me.NavBarControl21.Size = New System.Drawing.Size(393, 110)
        Me.NavBarControl21.TabIndex = 1
        '
        'NavBarGroup6
        '
        Me.NavBarGroup6.Caption = "DESCRIPTION"
        Me.NavBarGroup6.Expanded = True
        Me.NavBarGroup6.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavMatDesc), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavFGDesc), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTMDesc)})
        Me.NavBarGroup6.Name = "NavBarGroup6"
        '
        'NavMatDesc
        '
        Me.NavMatDesc.Caption = "MATERIAL NUMBERING DESCRIPTION"
        Me.NavMatDesc.Name = "NavMatDesc"
        '
        'NavFGDesc
        '
        Me.NavFGDesc.Caption = "FINISH GOODS NUMBERING DESCRIPTION"
        Me.NavFGDesc.Name = "NavFGDesc"
        '
        'NavTMDesc
        '
        Me.NavTMDesc.Caption = "TEMP MATERIAL NUMBERING DESCRIPTION"
        Me.NavTMDesc.Name = "NavTMDesc"
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavRF001, Me.NavRF002, Me.NavRF003, Me.NavRF003A, Me.NavRF004, Me.NavRF005, Me.NavRF006, Me.NavRF007, Me.NavRF009, Me.NavRF011, Me.NavRF012, Me.NavRF008, Me.NavRF010, Me.NavRF019, Me.NavBarItem36, Me.NavRF020, Me.NavRF021})
        Me.NavBarControl2.Location = New System.Drawing.Point(493, 20)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.Size = New System.Drawing.Size(393, 275)
        Me.NavBarControl2.TabIndex = 0
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "MANAGE MASTER DATA"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF003), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF003A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF004), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF006), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF008), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF009), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF010), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF011), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF012), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF019), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF020), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF021)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavRF001
        '
        Me.NavRF001.Caption = "[RF001] MASTER DATA - MACHINE"
        Me.NavRF001.Name = "NavRF001"
        '
        'NavRF002
        '
        Me.NavRF002.Caption = "[RF002] MASTER DATA - CUSTOMER"
        Me.NavRF002.Name = "NavRF002"
        '
        'NavRF003
        '
        Me.NavRF003.Caption = "[RF003] MASTER DATA - MATERIAL CODE"
        Me.NavRF003.Name = "NavRF003"
        '
        'NavRF003A
        '
        Me.NavRF003A.Caption = "[RF003A] MASTER DATA - MATERAIL SPEC"
        Me.NavRF003A.Name = "NavRF003A"
        '
        'NavRF004
        '
        Me.NavRF004.Caption = "[RF004] MASTER DATA - MAKER"
        Me.NavRF004.Name = "NavRF004"
        '
        'NavRF005
        '
        Me.NavRF005.Caption = "[RF005] MASTER DATA - PACKAGE TYPE"
        Me.NavRF005.Name = "NavRF005"
        '
        'NavRF006
        '
        Me.NavRF006.Caption = "[RF006] MASTER DATA - PART CODE"
        Me.NavRF006.Name = "NavRF006"
        '
        'NavRF007
        '
        Me.NavRF007.Caption = "[RF007] MASTER DATA - CUTTING PROCESS"
        Me.NavRF007.Name = "NavRF007"
        '
        'NavRF008
        '
        Me.NavRF008.Caption = "[RF008] MASTER DATA - SUPPLIER"
        Me.NavRF008.Name = "NavRF008"
        '
        'NavRF009
        '
        Me.NavRF009.Caption = "[RF009] MASTER DATA - WAREHOUSE CODE"
        Me.NavRF009.Name = "NavRF009"
        '
        'NavRF010
        '
        Me.NavRF010.Caption = "[RF010] MASTER DATA - DELIVERY PLACE"
        Me.NavRF010.Name = "NavRF010"
        '
        'NavRF011
        '
        Me.NavRF011.Caption = "[RF011] MASTER DATA - MATERIAL SIZE"
        Me.NavRF011.Name = "NavRF011"
        '
        'NavRF019
        '
        Me.NavRF019.Caption = "[RF019] MASTER DATA - Q POINT"
        Me.NavRF019.Name = "NavRF019"
        '
        'NavRF020
        '
        Me.NavRF020.Caption = "[RF020] MASTER DATA - LIMIT SAMPLE"
        Me.NavRF020.Name = "NavRF020"
        '
        'NavRF021
        '
        Me.NavRF021.Caption = "[RF021] MASTER DATA - TIS STANDARD"
        Me.NavRF021.Name = "NavRF021"
        '
        'NavBarItem36
        '
        Me.NavBarItem36.Caption = "NavBarItem36"
        Me.NavBarItem36.Name = "NavBarItem36"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 50)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1012, 659)
        Me.XtraTabControl1.TabIndex = 7
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        '
        'NavFIND3
        '
        Me.NavFIND3.Caption = "โปรแกรมค้นหา MATERIAL CODE"
        Me.NavFIND3.Name = "NavFIND3"
        '
        'NavFIND2
        '
        Me.NavFIND2.Caption = "โปรแกรมค้นหา PART CODE"
        Me.NavFIND2.Name = "NavFIND2"
        '
        'NavBarGroup16
        '
        Me.NavBarGroup16.Caption = "รายงาน PRODUCTIVITY"
        Me.NavBarGroup16.Expanded = True
        Me.NavBarGroup16.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR038)})
        Me.NavBarGroup16.Name = "NavBarGroup16"
        '
        'NavBarGroup17
        '
        Me.NavBarGroup17.Caption = "โปรแกรมพิมพ์สติกเกอร์สำหรับติด FINISH GOODS"
        Me.NavBarGroup17.Expanded = True
        Me.NavBarGroup17.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem10), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem11), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem12), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem14), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem15)})
        Me.NavBarGroup17.Name = "NavBarGroup17"
        '
        'NavBarItem10
        '
        Me.NavBarItem10.Caption = "โปรแกรมพิมพ์ใบ PACKING CARD ตามหมายเลข"
        Me.NavBarItem10.Name = "NavBarItem10"
        '
        'NavBarItem11
        '
        Me.NavBarItem11.Caption = "โปรแกรมพิมพ์ใบ PACKING CARD ชั่วคราว"
        Me.NavBarItem11.Name = "NavBarItem11"
        '
        'NavBarItem12
        '
        Me.NavBarItem12.Caption = "โปรแกรมพิมพ์ PACKING CARD ย่อย"
        Me.NavBarItem12.Name = "NavBarItem12"
        '
        'NavBarItem13
        '
        Me.NavBarItem13.Caption = "โปรแกรมพิมพ์ PACKING CARD ย่อยของ ELNOLOR"
        Me.NavBarItem13.Name = "NavBarItem13"
        '
        'NavBarItem14
        '
        Me.NavBarItem14.Caption = "โปรแกรมพิมพ์ PACKING CARD ( LANTEBEX )"
        Me.NavBarItem14.Name = "NavBarItem14"
        '
        'NavBarItem15
        '
        Me.NavBarItem15.Caption = "โปรแกรมพิมพ์ PACKING PLAN"
        Me.NavBarItem15.Name = "NavBarItem15"
        '
        'NavBarGroup39
        '
        Me.NavBarGroup39.Caption = "รายงาน PRODUCTIVITY"
        Me.NavBarGroup39.Expanded = True
        Me.NavBarGroup39.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem16), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem17), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem18), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem19), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem20), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem21), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem22)})
        Me.NavBarGroup39.Name = "NavBarGroup39"
        '
        'NavBarItem16
        '
        Me.NavBarItem16.Caption = "รายงาน PRODUCTIVITY ACTUAL AND FINISH GOODS (BY MACHINE)"
        Me.NavBarItem16.Name = "NavBarItem16"
        '
        'NavBarItem17
        '
        Me.NavBarItem17.Caption = "รายงาน PRODUCTIVITY ACTUAL AND FINISH GOODS (BY CUSTOMER)"
        Me.NavBarItem17.Name = "NavBarItem17"
        '
        'NavBarItem18
        '
        Me.NavBarItem18.Caption = "รายงาน PRODUCTIVITY BY SPEC (GOODS+DEFECT)"
        Me.NavBarItem18.Name = "NavBarItem18"
        '
        'NavBarItem19
        '
        Me.NavBarItem19.Caption = "รายงาน PRODUCTIVITY PLAN-ACUL"
        Me.NavBarItem19.Name = "NavBarItem19"
        '
        'NavBarItem20
        '
        Me.NavBarItem20.Caption = "รายงาน PRODUCTIVITY AND SCRAP"
        Me.NavBarItem20.Name = "NavBarItem20"
        '
        'NavBarItem21
        '
        Me.NavBarItem21.Caption = "รายงาน DAILY CUTTING ACTUAL แบบที่ 1"
        Me.NavBarItem21.Name = "NavBarItem21"
        '
        'NavBarItem22
        '
        Me.NavBarItem22.Caption = "รายงาน DAILY CUTTING ACTUAL แบบที่ 2"
        Me.NavBarItem22.Name = "NavBarItem22"
        '
        'NavBarGroup40
        '
        Me.NavBarGroup40.Caption = "รายงาน PLANNING"
        Me.NavBarGroup40.Expanded = True
        Me.NavBarGroup40.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem23), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem24), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem25), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem26), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem27), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem28), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem29), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem30), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem31)})
        Me.NavBarGroup40.Name = "NavBarGroup40"
        '
        'NavBarItem23
        '
        Me.NavBarItem23.Caption = "รายงาน FINISH GOODS LOADING REPORT"
        Me.NavBarItem23.Name = "NavBarItem23"
        '
        'NavBarItem24
        '
        Me.NavBarItem24.Caption = "รายงาน SALE ORDER CHECKING REPORT"
        Me.NavBarItem24.Name = "NavBarItem24"
        '
        'NavBarItem25
        '
        Me.NavBarItem25.Caption = "รายงาน ใบสั่งตัดทั้งหมดที่ยังค้างอยู่ตาม LINE แบบที่ 1"
        Me.NavBarItem25.Name = "NavBarItem25"
        '
        'NavBarItem26
        '
        Me.NavBarItem26.Caption = "รายงาน ใบสั่งตัดทั้งหมดที่ยังค้างอยู่ตาม LINE แบบที่ 2"
        Me.NavBarItem26.Name = "NavBarItem26"
        '
        'NavBarItem27
        '
        Me.NavBarItem27.Caption = "รายงาน DAILY CHECKING SCRAP REPORT"
        Me.NavBarItem27.Name = "NavBarItem27"
        '
        'NavBarItem28
        '
        Me.NavBarItem28.Caption = "รายงาน ตรวจสอบน้ำหนัก COIL-FINISH GOODS-SCRAP ในขบวนการผลิต"
        Me.NavBarItem28.Name = "NavBarItem28"
        '
        'NavBarItem29
        '
        Me.NavBarItem29.Caption = "รายงาน THICK, SIZE BY LINE"
        Me.NavBarItem29.Name = "NavBarItem29"
        '
        'NavBarItem30
        '
        Me.NavBarItem30.Caption = "รายงาน ใบสั่งตัด CUTTING ORDER"
        Me.NavBarItem30.Name = "NavBarItem30"
        '
        'NavBarItem31
        '
        Me.NavBarItem31.Caption = "รายงาน SCHEDULE ประจำวัน"
        Me.NavBarItem31.Name = "NavBarItem31"
        '
        'SqlConnection1
        '
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'MainMenu1
        '
        Me.Appearance.BackColor = System.Drawing.Color.Silver
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 727)
        Me.Controls.Add(Me.LblBOI)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LblVersion)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LblUserName)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "MainMenu1"
        Me.Text = "DortaNo 4"
        CType(Me.NavBarControl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.NavBarControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.NavBarControl28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.NavBarControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.NavBarControl26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.NavBarControl27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
