Partial Class CSCTR2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TbxMatNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNo.TabIndex = 8
        Me.TbxMatNo.TabStop = False
        Me.TbxOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(333, 5)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxOrderSheetNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOrderSheetNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxOrderSheetNo.Properties.Mask.EditMask = "(OS|BS|ES)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxOrderSheetNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderSheetNo.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(546, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label1, Nothing)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Job No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(455, 9)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label23, Nothing)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "(OSYYMM999)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(230, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label4, Nothing)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Order Sheet No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(708, 154)
        Me.XtraTabPage2.Text = "ORDER SHEET"
        '
        'GridControl3
        '
        Me.GridControl3.DataMember = "Table3"
        Me.GridControl3.DataSource = Me.DataSet1
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.GridControl3.EmbeddedNavigator.Name = ""
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(708, 154)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colUSE_QTY, Me.colUSE_WT, Me.colCUT_MACHINE})
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "ORDER SHEET NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 0
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 2
        '
        'colUSE_QTY
        '
        Me.colUSE_QTY.Caption = "USE QTY"
        Me.colUSE_QTY.FieldName = "USE_QTY"
        Me.colUSE_QTY.Name = "colUSE_QTY"
        Me.colUSE_QTY.Visible = True
        Me.colUSE_QTY.VisibleIndex = 3
        '
        'colUSE_WT
        '
        Me.colUSE_WT.Caption = "USE WT"
        Me.colUSE_WT.FieldName = "USE_WT"
        Me.colUSE_WT.Name = "colUSE_WT"
        Me.colUSE_WT.Visible = True
        Me.colUSE_WT.VisibleIndex = 4
        '
        'colCUT_MACHINE
        '
        Me.colCUT_MACHINE.Caption = "CUT MACHINE"
        Me.colCUT_MACHINE.FieldName = "CUT_MACHINE"
        Me.colCUT_MACHINE.Name = "colCUT_MACHINE"
        Me.colCUT_MACHINE.Visible = True
        Me.colCUT_MACHINE.VisibleIndex = 1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(708, 154)
        Me.XtraTabPage3.Text = "MATERIAL"
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.TbxMatQTY)
        Me.PanelControl5.Controls.Add(Me.TbxMatUseQTY)
        Me.PanelControl5.Controls.Add(Me.Label57)
        Me.PanelControl5.Controls.Add(Me.lblMatQTY)
        Me.PanelControl5.Controls.Add(Me.Label31)
        Me.PanelControl5.Controls.Add(Me.Label40)
        Me.PanelControl5.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl5.Controls.Add(Me.Label44)
        Me.PanelControl5.Controls.Add(Me.Label16)
        Me.PanelControl5.Controls.Add(Me.TbxMatAlloy)
        Me.PanelControl5.Controls.Add(Me.TbxPalleteNo)
        Me.PanelControl5.Controls.Add(Me.TbxEYE)
        Me.PanelControl5.Controls.Add(Me.TbxPONo)
        Me.PanelControl5.Controls.Add(Me.Label27)
        Me.PanelControl5.Controls.Add(Me.Label17)
        Me.PanelControl5.Controls.Add(Me.TbxMatOD)
        Me.PanelControl5.Controls.Add(Me.Label18)
        Me.PanelControl5.Controls.Add(Me.Label59)
        Me.PanelControl5.Controls.Add(Me.Label19)
        Me.PanelControl5.Controls.Add(Me.TbxMatTemper)
        Me.PanelControl5.Controls.Add(Me.Label60)
        Me.PanelControl5.Controls.Add(Me.TbxMatID)
        Me.PanelControl5.Controls.Add(Me.Label28)
        Me.PanelControl5.Controls.Add(Me.Label20)
        Me.PanelControl5.Controls.Add(Me.Label45)
        Me.PanelControl5.Controls.Add(Me.TbxMatRemainWt)
        Me.PanelControl5.Controls.Add(Me.Label41)
        Me.PanelControl5.Controls.Add(Me.TbxCutL)
        Me.PanelControl5.Controls.Add(Me.TbxMatRemainQty)
        Me.PanelControl5.Controls.Add(Me.Label42)
        Me.PanelControl5.Controls.Add(Me.TbxUseWt)
        Me.PanelControl5.Controls.Add(Me.Label46)
        Me.PanelControl5.Controls.Add(Me.TbxScrapTo)
        Me.PanelControl5.Controls.Add(Me.Label43)
        Me.PanelControl5.Controls.Add(Me.TbxUseQty)
        Me.PanelControl5.Controls.Add(Me.TbxCondition)
        Me.PanelControl5.Controls.Add(Me.TbxUseL)
        Me.PanelControl5.Controls.Add(Me.TbxMatSize)
        Me.PanelControl5.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(699, 145)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl5, Nothing)
        Me.PanelControl5.TabIndex = 27
        Me.PanelControl5.Text = "PanelControl5"
        '
        'TbxMatQTY
        '
        Me.TbxMatQTY.Location = New System.Drawing.Point(622, 11)
        Me.TbxMatQTY.Name = "TbxMatQTY"
        Me.TbxMatQTY.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxMatQTY.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatQTY.Properties.ReadOnly = True
        Me.TbxMatQTY.Size = New System.Drawing.Size(66, 20)
        Me.TbxMatQTY.TabIndex = 28
        Me.TbxMatQTY.TabStop = False
        '
        'TbxMatUseQTY
        '
        Me.TbxMatUseQTY.Location = New System.Drawing.Point(622, 37)
        Me.TbxMatUseQTY.Name = "TbxMatUseQTY"
        Me.TbxMatUseQTY.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxMatUseQTY.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatUseQTY.Properties.Mask.EditMask = "d"
        Me.TbxMatUseQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMatUseQTY.Properties.ReadOnly = True
        Me.TbxMatUseQTY.Size = New System.Drawing.Size(66, 20)
        Me.TbxMatUseQTY.TabIndex = 30
        Me.TbxMatUseQTY.TabStop = False
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(568, 41)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(52, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label57, Nothing)
        Me.Label57.TabIndex = 29
        Me.Label57.Text = "Use Qty :"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMatQTY
        '
        Me.lblMatQTY.Location = New System.Drawing.Point(561, 15)
        Me.lblMatQTY.Name = "lblMatQTY"
        Me.lblMatQTY.Size = New System.Drawing.Size(59, 16)
        Me.ToolTipController1.SetSuperTip(Me.lblMatQTY, Nothing)
        Me.lblMatQTY.TabIndex = 27
        Me.lblMatQTY.Text = "Mat Qty :"
        Me.lblMatQTY.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(579, 89)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label31, Nothing)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "EYE :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label40.Location = New System.Drawing.Point(14, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(69, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label40, Nothing)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "Pallet No. :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Location = New System.Drawing.Point(89, 62)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxMatSpec.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSpec.Properties.ReadOnly = True
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 3
        Me.TbxMatSpec.TabStop = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(221, 116)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(66, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label44, Nothing)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "ALLOY :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(24, 92)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label16, Nothing)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Scrap To :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatAlloy
        '
        Me.TbxMatAlloy.Location = New System.Drawing.Point(293, 112)
        Me.TbxMatAlloy.Name = "TbxMatAlloy"
        Me.TbxMatAlloy.Properties.ReadOnly = True
        Me.TbxMatAlloy.Size = New System.Drawing.Size(105, 20)
        Me.TbxMatAlloy.TabIndex = 9
        Me.TbxMatAlloy.TabStop = False
        '
        'TbxPalleteNo
        '
        Me.TbxPalleteNo.Location = New System.Drawing.Point(89, 11)
        Me.TbxPalleteNo.Name = "TbxPalleteNo"
        Me.TbxPalleteNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxPalleteNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPalleteNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPalleteNo.Properties.Appearance.Options.UseFont = True
        Me.TbxPalleteNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPalleteNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPalleteNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPalleteNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPalleteNo.Properties.ReadOnly = True
        Me.TbxPalleteNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPalleteNo.TabIndex = 5
        Me.TbxPalleteNo.TabStop = False
        '
        'TbxEYE
        '
        Me.TbxEYE.Location = New System.Drawing.Point(622, 85)
        Me.TbxEYE.Name = "TbxEYE"
        Me.TbxEYE.Properties.ReadOnly = True
        Me.TbxEYE.Size = New System.Drawing.Size(66, 20)
        Me.TbxEYE.TabIndex = 9
        Me.TbxEYE.TabStop = False
        '
        'TbxPONo
        '
        Me.TbxPONo.Location = New System.Drawing.Point(89, 36)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPONo.Properties.Appearance.Options.UseFont = True
        Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo.Properties.ReadOnly = True
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 5
        Me.TbxPONo.TabStop = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(586, 65)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label27, Nothing)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "OD :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(216, 91)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label17, Nothing)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Cut L :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatOD
        '
        Me.TbxMatOD.Location = New System.Drawing.Point(622, 61)
        Me.TbxMatOD.Name = "TbxMatOD"
        Me.TbxMatOD.Properties.ReadOnly = True
        Me.TbxMatOD.Size = New System.Drawing.Size(66, 20)
        Me.TbxMatOD.TabIndex = 9
        Me.TbxMatOD.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(416, 90)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label18, Nothing)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "Use L :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(399, 15)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(66, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label59, Nothing)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "Remain Wt :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(235, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label19, Nothing)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Use Qty :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatTemper
        '
        Me.TbxMatTemper.Location = New System.Drawing.Point(89, 114)
        Me.TbxMatTemper.Name = "TbxMatTemper"
        Me.TbxMatTemper.Properties.ReadOnly = True
        Me.TbxMatTemper.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatTemper.TabIndex = 4
        Me.TbxMatTemper.TabStop = False
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(216, 14)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(71, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label60, Nothing)
        Me.Label60.TabIndex = 24
        Me.Label60.Text = "Remain Qty :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatID
        '
        Me.TbxMatID.Location = New System.Drawing.Point(471, 61)
        Me.TbxMatID.Name = "TbxMatID"
        Me.TbxMatID.Properties.ReadOnly = True
        Me.TbxMatID.Size = New System.Drawing.Size(88, 20)
        Me.TbxMatID.TabIndex = 4
        Me.TbxMatID.TabStop = False
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(431, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label28, Nothing)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "ID :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(413, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label20, Nothing)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Use Wt :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(17, 118)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(66, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label45, Nothing)
        Me.Label45.TabIndex = 24
        Me.Label45.Text = "TEMPER :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatRemainWt
        '
        Me.TbxMatRemainWt.Location = New System.Drawing.Point(471, 11)
        Me.TbxMatRemainWt.Name = "TbxMatRemainWt"
        Me.TbxMatRemainWt.Properties.ReadOnly = True
        Me.TbxMatRemainWt.Size = New System.Drawing.Size(88, 20)
        Me.TbxMatRemainWt.TabIndex = 6
        Me.TbxMatRemainWt.TabStop = False
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(4, 40)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(83, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label41, Nothing)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Purchase No. :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCutL
        '
        Me.TbxCutL.Location = New System.Drawing.Point(293, 86)
        Me.TbxCutL.Name = "TbxCutL"
        Me.TbxCutL.Properties.ReadOnly = True
        Me.TbxCutL.Size = New System.Drawing.Size(103, 20)
        Me.TbxCutL.TabIndex = 6
        Me.TbxCutL.TabStop = False
        '
        'TbxMatRemainQty
        '
        Me.TbxMatRemainQty.Location = New System.Drawing.Point(293, 10)
        Me.TbxMatRemainQty.Name = "TbxMatRemainQty"
        Me.TbxMatRemainQty.Properties.ReadOnly = True
        Me.TbxMatRemainQty.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatRemainQty.TabIndex = 1
        Me.TbxMatRemainQty.TabStop = False
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(40, 66)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label42, Nothing)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "Spec :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUseWt
        '
        Me.TbxUseWt.Location = New System.Drawing.Point(471, 37)
        Me.TbxUseWt.Name = "TbxUseWt"
        Me.TbxUseWt.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxUseWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseWt.Properties.ReadOnly = True
        Me.TbxUseWt.Size = New System.Drawing.Size(88, 20)
        Me.TbxUseWt.TabIndex = 7
        Me.TbxUseWt.TabStop = False
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(402, 113)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label46, Nothing)
        Me.Label46.TabIndex = 22
        Me.Label46.Text = "Condition :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapTo
        '
        Me.TbxScrapTo.Location = New System.Drawing.Point(89, 88)
        Me.TbxScrapTo.Name = "TbxScrapTo"
        Me.TbxScrapTo.Properties.ReadOnly = True
        Me.TbxScrapTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxScrapTo.TabIndex = 13
        Me.TbxScrapTo.TabStop = False
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(244, 64)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label43, Nothing)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "Size :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUseQty
        '
        Me.TbxUseQty.Location = New System.Drawing.Point(293, 36)
        Me.TbxUseQty.Name = "TbxUseQty"
        Me.TbxUseQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxUseQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseQty.Properties.Mask.EditMask = "d"
        Me.TbxUseQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseQty.Properties.ReadOnly = True
        Me.TbxUseQty.Size = New System.Drawing.Size(103, 20)
        Me.TbxUseQty.TabIndex = 2
        Me.TbxUseQty.TabStop = False
        '
        'TbxCondition
        '
        Me.TbxCondition.Location = New System.Drawing.Point(471, 109)
        Me.TbxCondition.Name = "TbxCondition"
        Me.TbxCondition.Properties.ReadOnly = True
        Me.TbxCondition.Size = New System.Drawing.Size(223, 20)
        Me.TbxCondition.TabIndex = 10
        Me.TbxCondition.TabStop = False
        '
        'TbxUseL
        '
        Me.TbxUseL.Location = New System.Drawing.Point(471, 86)
        Me.TbxUseL.Name = "TbxUseL"
        Me.TbxUseL.Properties.Mask.EditMask = "f2"
        Me.TbxUseL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseL.Properties.ReadOnly = True
        Me.TbxUseL.Size = New System.Drawing.Size(88, 20)
        Me.TbxUseL.TabIndex = 12
        Me.TbxUseL.TabStop = False
        '
        'TbxMatSize
        '
        Me.TbxMatSize.Location = New System.Drawing.Point(293, 60)
        Me.TbxMatSize.Name = "TbxMatSize"
        Me.TbxMatSize.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxMatSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSize.Properties.ReadOnly = True
        Me.TbxMatSize.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatSize.TabIndex = 8
        Me.TbxMatSize.TabStop = False
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl2.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl2.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl2.Location = New System.Drawing.Point(724, 56)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage4
        Me.XtraTabControl2.Size = New System.Drawing.Size(289, 184)
        Me.XtraTabControl2.TabIndex = 2
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage5})
        Me.XtraTabControl2.Text = "XtraTabControl2"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl10)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(280, 154)
        Me.XtraTabPage4.Text = "SCRAP WT"
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.CheckEndOutFlag)
        Me.PanelControl6.Controls.Add(Me.TbxEnd)
        Me.PanelControl6.Controls.Add(Me.TbxEndWt)
        Me.PanelControl6.Controls.Add(Me.CheckTopOutFlag)
        Me.PanelControl6.Controls.Add(Me.TbxTop)
        Me.PanelControl6.Controls.Add(Me.Label22)
        Me.PanelControl6.Controls.Add(Me.TbxTopWt)
        Me.PanelControl6.Controls.Add(Me.Label61)
        Me.PanelControl6.Controls.Add(Me.Label62)
        Me.PanelControl6.Location = New System.Drawing.Point(100, 99)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(173, 51)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl6, Nothing)
        Me.PanelControl6.TabIndex = 3
        Me.PanelControl6.Text = "PanelControl6"
        Me.PanelControl6.Visible = False
        '
        'CheckEndOutFlag
        '
        Me.CheckEndOutFlag.Location = New System.Drawing.Point(148, 75)
        Me.CheckEndOutFlag.Name = "CheckEndOutFlag"
        Me.CheckEndOutFlag.Properties.Caption = ""
        Me.CheckEndOutFlag.Size = New System.Drawing.Size(15, 18)
        Me.CheckEndOutFlag.TabIndex = 8
        '
        'TbxEnd
        '
        Me.TbxEnd.EnterMoveNextControl = True
        Me.TbxEnd.Location = New System.Drawing.Point(8, 73)
        Me.TbxEnd.Name = "TbxEnd"
        Me.TbxEnd.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxEnd.Properties.Appearance.Options.UseBackColor = True
        Me.TbxEnd.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxEnd.Properties.Mask.EditMask = "SCR\d{7}?-\d{2}?"
        Me.TbxEnd.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEnd.Size = New System.Drawing.Size(105, 20)
        Me.TbxEnd.TabIndex = 6
        '
        'TbxEndWt
        '
        Me.TbxEndWt.EnterMoveNextControl = True
        Me.TbxEndWt.Location = New System.Drawing.Point(112, 73)
        Me.TbxEndWt.Name = "TbxEndWt"
        Me.TbxEndWt.Properties.Mask.EditMask = "f3"
        Me.TbxEndWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEndWt.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEndWt.Size = New System.Drawing.Size(31, 20)
        Me.TbxEndWt.TabIndex = 7
        '
        'CheckTopOutFlag
        '
        Me.CheckTopOutFlag.Location = New System.Drawing.Point(145, 19)
        Me.CheckTopOutFlag.Name = "CheckTopOutFlag"
        Me.CheckTopOutFlag.Properties.Caption = ""
        Me.CheckTopOutFlag.Size = New System.Drawing.Size(22, 18)
        Me.CheckTopOutFlag.TabIndex = 4
        '
        'TbxTop
        '
        Me.TbxTop.EnterMoveNextControl = True
        Me.TbxTop.Location = New System.Drawing.Point(8, 17)
        Me.TbxTop.Name = "TbxTop"
        Me.TbxTop.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxTop.Properties.Appearance.Options.UseBackColor = True
        Me.TbxTop.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxTop.Properties.Mask.EditMask = "SCR\d{7}?-\d{2}?"
        Me.TbxTop.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTop.Size = New System.Drawing.Size(87, 20)
        Me.TbxTop.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(5, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label22, Nothing)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Top End No."
        '
        'TbxTopWt
        '
        Me.TbxTopWt.EnterMoveNextControl = True
        Me.TbxTopWt.Location = New System.Drawing.Point(93, 17)
        Me.TbxTopWt.Name = "TbxTopWt"
        Me.TbxTopWt.Properties.Mask.EditMask = "f3"
        Me.TbxTopWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTopWt.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTopWt.Size = New System.Drawing.Size(50, 20)
        Me.TbxTopWt.TabIndex = 3
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(109, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(29, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label61, Nothing)
        Me.Label61.TabIndex = 2
        Me.Label61.Text = "KGs."
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(140, 3)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(31, 21)
        Me.ToolTipController1.SetSuperTip(Me.Label62, Nothing)
        Me.Label62.TabIndex = 5
        Me.Label62.Text = "OUT"
        '
        'PanelControl10
        '
        Me.PanelControl10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl10.Controls.Add(Me.Label56)
        Me.PanelControl10.Controls.Add(Me.TbxScrapReturnWg)
        Me.PanelControl10.Controls.Add(Me.TbxScrapReturnQty)
        Me.PanelControl10.Controls.Add(Me.TbxScrapReturnNo)
        Me.PanelControl10.Controls.Add(Me.Label21)
        Me.PanelControl10.Controls.Add(Me.ChkScrapReturn)
        Me.PanelControl10.Location = New System.Drawing.Point(100, 47)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(173, 52)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl10, Nothing)
        Me.PanelControl10.TabIndex = 2
        Me.PanelControl10.Text = "PanelControl10"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(134, 6)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(29, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label56, Nothing)
        Me.Label56.TabIndex = 6
        Me.Label56.Text = "KGs."
        '
        'TbxScrapReturnWg
        '
        Me.TbxScrapReturnWg.EnterMoveNextControl = True
        Me.TbxScrapReturnWg.Location = New System.Drawing.Point(128, 22)
        Me.TbxScrapReturnWg.Name = "TbxScrapReturnWg"
        Me.TbxScrapReturnWg.Properties.Mask.EditMask = "f3"
        Me.TbxScrapReturnWg.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapReturnWg.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapReturnWg.Size = New System.Drawing.Size(39, 20)
        Me.TbxScrapReturnWg.TabIndex = 5
        '
        'TbxScrapReturnQty
        '
        Me.TbxScrapReturnQty.EnterMoveNextControl = True
        Me.TbxScrapReturnQty.Location = New System.Drawing.Point(105, 22)
        Me.TbxScrapReturnQty.Name = "TbxScrapReturnQty"
        Me.TbxScrapReturnQty.Properties.Mask.EditMask = "f2"
        Me.TbxScrapReturnQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapReturnQty.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapReturnQty.Size = New System.Drawing.Size(28, 20)
        Me.TbxScrapReturnQty.TabIndex = 3
        '
        'TbxScrapReturnNo
        '
        Me.TbxScrapReturnNo.EnterMoveNextControl = True
        Me.TbxScrapReturnNo.Location = New System.Drawing.Point(6, 22)
        Me.TbxScrapReturnNo.Name = "TbxScrapReturnNo"
        Me.TbxScrapReturnNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxScrapReturnNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxScrapReturnNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxScrapReturnNo.Properties.Mask.EditMask = "RTN\d{7}?-\d{2}?"
        Me.TbxScrapReturnNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapReturnNo.Size = New System.Drawing.Size(100, 20)
        Me.TbxScrapReturnNo.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(112, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label21, Nothing)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Qty"
        '
        'ChkScrapReturn
        '
        Me.ChkScrapReturn.Location = New System.Drawing.Point(6, 3)
        Me.ChkScrapReturn.Name = "ChkScrapReturn"
        Me.ChkScrapReturn.Properties.Caption = "Scrap RTN QUADATO"
        Me.ChkScrapReturn.Size = New System.Drawing.Size(157, 18)
        Me.ChkScrapReturn.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.Label39)
        Me.PanelControl3.Controls.Add(Me.TbxActualScrap)
        Me.PanelControl3.Controls.Add(Me.Label38)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.TbxScrapKGs)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.TbxTopEndKG)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(90, 147)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl3, Nothing)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(63, 116)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label39, Nothing)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "KGs."
        '
        'TbxActualScrap
        '
        Me.TbxActualScrap.Enabled = False
        Me.TbxActualScrap.EnterMoveNextControl = True
        Me.TbxActualScrap.Location = New System.Drawing.Point(10, 113)
        Me.TbxActualScrap.Name = "TbxActualScrap"
        Me.TbxActualScrap.Properties.Mask.EditMask = "f2"
        Me.TbxActualScrap.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxActualScrap.Properties.Mask.ShowPlaceHolders = False
        Me.TbxActualScrap.Size = New System.Drawing.Size(47, 20)
        Me.TbxActualScrap.TabIndex = 7
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(5, 92)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label38, Nothing)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Scrap Subcon"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(5, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label7, Nothing)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Scrap"
        Me.Label7.Visible = False
    End Sub

End Class
