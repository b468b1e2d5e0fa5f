Partial Class CSCTR2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'colOD1
        '
        Me.colOD1.Name = "colOD1"
        '
        'colC11
        '
        Me.colC11.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colC11.AppearanceCell.Options.UseFont = True
        Me.colC11.Caption = "C1"
        Me.colC11.FieldName = "C1"
        Me.colC11.Name = "colC11"
        '
        'colC21
        '
        Me.colC21.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colC21.AppearanceCell.Options.UseFont = True
        Me.colC21.Caption = "C2"
        Me.colC21.FieldName = "C2"
        Me.colC21.Name = "colC21"
        '
        'colSP1
        '
        Me.colSP1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSP1.AppearanceCell.Options.UseFont = True
        Me.colSP1.Caption = "SP"
        Me.colSP1.FieldName = "SP"
        Me.colSP1.Name = "colSP1"
        '
        'colT2_C1
        '
        Me.colT2_C1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colT2_C1.AppearanceCell.Options.UseFont = True
        Me.colT2_C1.Caption = "T2_C"
        Me.colT2_C1.FieldName = "T2_C"
        Me.colT2_C1.Name = "colT2_C1"
        '
        'colB2_C1
        '
        Me.colB2_C1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colB2_C1.AppearanceCell.Options.UseFont = True
        Me.colB2_C1.Caption = "B2_C"
        Me.colB2_C1.FieldName = "B2_C"
        Me.colB2_C1.Name = "colB2_C1"
        '
        'colC1_C1
        '
        Me.colC1_C1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colC1_C1.AppearanceCell.Options.UseFont = True
        Me.colC1_C1.Caption = "C1_C"
        Me.colC1_C1.FieldName = "C1_C"
        Me.colC1_C1.Name = "colC1_C1"
        '
        'colC2_C1
        '
        Me.colC2_C1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colC2_C1.AppearanceCell.Options.UseFont = True
        Me.colC2_C1.Caption = "C2_C"
        Me.colC2_C1.FieldName = "C2_C"
        Me.colC2_C1.Name = "colC2_C1"
        '
        'colMC_SIZE1
        '
        Me.colMC_SIZE1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMC_SIZE1.AppearanceCell.Options.UseFont = True
        Me.colMC_SIZE1.Caption = "MC_SIZE"
        Me.colMC_SIZE1.FieldName = "MC_SIZE"
        Me.colMC_SIZE1.Name = "colMC_SIZE1"
        '
        'colCUT_MACHINE2
        '
        Me.colCUT_MACHINE2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCUT_MACHINE2.AppearanceCell.Options.UseFont = True
        Me.colCUT_MACHINE2.Caption = "CUT_MACHINE"
        Me.colCUT_MACHINE2.FieldName = "CUT_MACHINE"
        Me.colCUT_MACHINE2.Name = "colCUT_MACHINE2"
        '
        'colCUST_CODE1
        '
        Me.colCUST_CODE1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCUST_CODE1.AppearanceCell.Options.UseFont = True
        Me.colCUST_CODE1.Caption = "CUST_CODE"
        Me.colCUST_CODE1.FieldName = "CUST_CODE"
        Me.colCUST_CODE1.Name = "colCUST_CODE1"
        '
        'colACTUAL_CUST_DATE
        '
        Me.colACTUAL_CUST_DATE.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colACTUAL_CUST_DATE.AppearanceCell.Options.UseFont = True
        Me.colACTUAL_CUST_DATE.Caption = "ACTUAL_CUST_DATE"
        Me.colACTUAL_CUST_DATE.FieldName = "ACTUAL_CUST_DATE"
        Me.colACTUAL_CUST_DATE.Name = "colACTUAL_CUST_DATE"
        '
        'colMAT_SPEC1
        '
        Me.colMAT_SPEC1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAT_SPEC1.AppearanceCell.Options.UseFont = True
        Me.colMAT_SPEC1.Caption = "MAT_SPEC"
        Me.colMAT_SPEC1.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC1.Name = "colMAT_SPEC1"
        '
        'colHEAT_NO1
        '
        Me.colHEAT_NO1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colHEAT_NO1.AppearanceCell.Options.UseFont = True
        Me.colHEAT_NO1.Caption = "HEAT_NO"
        Me.colHEAT_NO1.FieldName = "HEAT_NO"
        Me.colHEAT_NO1.Name = "colHEAT_NO1"
        '
        'colColumn92
        '
        Me.colColumn92.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colColumn92.AppearanceCell.Options.UseFont = True
        Me.colColumn92.Caption = "Column92"
        Me.colColumn92.FieldName = "Column92"
        Me.colColumn92.Name = "colColumn92"
        '
        'GridBand11
        '
        Me.GridBand11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand11.AppearanceHeader.Options.UseFont = True
        Me.GridBand11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand11.Caption = "MEASUREMENT"
        Me.GridBand11.Columns.Add(Me.colT11)
        Me.GridBand11.Columns.Add(Me.colW11)
        Me.GridBand11.Columns.Add(Me.colW21)
        Me.GridBand11.Columns.Add(Me.colL1)
        Me.GridBand11.Columns.Add(Me.colL2)
        Me.GridBand11.Columns.Add(Me.colP1)
        Me.GridBand11.Columns.Add(Me.colP2)
        Me.GridBand11.Columns.Add(Me.colBURR)
        Me.GridBand11.Columns.Add(Me.colB11)
        Me.GridBand11.Columns.Add(Me.colWAVE)
        Me.GridBand11.Columns.Add(Me.colFLATNESS)
        Me.GridBand11.MinWidth = 20
        Me.GridBand11.Name = "GridBand11"
        Me.GridBand11.OptionsBand.AllowPress = False
        Me.GridBand11.Width = 789
        '
        'colT11
        '
        Me.colT11.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colT11.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colT11.AppearanceCell.Options.UseBackColor = True
        Me.colT11.AppearanceCell.Options.UseFont = True
        Me.colT11.Caption = "T1"
        Me.colT11.FieldName = "T1"
        Me.colT11.Name = "colT11"
        Me.colT11.Visible = True
        '
        'colW11
        '
        Me.colW11.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colW11.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colW11.AppearanceCell.Options.UseBackColor = True
        Me.colW11.AppearanceCell.Options.UseFont = True
        Me.colW11.Caption = "W1"
        Me.colW11.FieldName = "W1"
        Me.colW11.Name = "colW11"
        Me.colW11.Visible = True
        '
        'colW21
        '
        Me.colW21.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colW21.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colW21.AppearanceCell.Options.UseBackColor = True
        Me.colW21.AppearanceCell.Options.UseFont = True
        Me.colW21.Caption = "W2"
        Me.colW21.FieldName = "W2"
        Me.colW21.Name = "colW21"
        Me.colW21.Visible = True
        '
        'colL1
        '
        Me.colL1.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colL1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colL1.AppearanceCell.Options.UseBackColor = True
        Me.colL1.AppearanceCell.Options.UseFont = True
        Me.colL1.Caption = "L1"
        Me.colL1.FieldName = "L1"
        Me.colL1.Name = "colL1"
        Me.colL1.Visible = True
        '
        'colL2
        '
        Me.colL2.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colL2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colL2.AppearanceCell.Options.UseBackColor = True
        Me.colL2.AppearanceCell.Options.UseFont = True
        Me.colL2.Caption = "L2"
        Me.colL2.FieldName = "L2"
        Me.colL2.Name = "colL2"
        Me.colL2.Visible = True
        '
        'colP1
        '
        Me.colP1.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colP1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP1.AppearanceCell.Options.UseBackColor = True
        Me.colP1.AppearanceCell.Options.UseFont = True
        Me.colP1.Caption = "P1"
        Me.colP1.FieldName = "P1"
        Me.colP1.Name = "colP1"
        Me.colP1.Visible = True
        '
        'colP2
        '
        Me.colP2.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colP2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP2.AppearanceCell.Options.UseBackColor = True
        Me.colP2.AppearanceCell.Options.UseFont = True
        Me.colP2.Caption = "P2"
        Me.colP2.FieldName = "P2"
        Me.colP2.Name = "colP2"
        Me.colP2.Visible = True
        '
        'colBURR
        '
        Me.colBURR.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colBURR.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBURR.AppearanceCell.Options.UseBackColor = True
        Me.colBURR.AppearanceCell.Options.UseFont = True
        Me.colBURR.Caption = "BURR"
        Me.colBURR.FieldName = "BURR"
        Me.colBURR.Name = "colBURR"
        '
        'colB11
        '
        Me.colB11.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colB11.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colB11.AppearanceCell.Options.UseBackColor = True
        Me.colB11.AppearanceCell.Options.UseFont = True
        Me.colB11.Caption = "BURR"
        Me.colB11.FieldName = "B1"
        Me.colB11.Name = "colB11"
        Me.colB11.Visible = True
        '
        'colWAVE
        '
        Me.colWAVE.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colWAVE.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWAVE.AppearanceCell.Options.UseBackColor = True
        Me.colWAVE.AppearanceCell.Options.UseFont = True
        Me.colWAVE.Caption = "WAVE"
        Me.colWAVE.FieldName = "WAVE"
        Me.colWAVE.Name = "colWAVE"
        Me.colWAVE.Visible = True
        '
        'colFLATNESS
        '
        Me.colFLATNESS.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colFLATNESS.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colFLATNESS.AppearanceCell.Options.UseBackColor = True
        Me.colFLATNESS.AppearanceCell.Options.UseFont = True
        Me.colFLATNESS.Caption = "FLATNESS"
        Me.colFLATNESS.FieldName = "FLATNESS"
        Me.colFLATNESS.Name = "colFLATNESS"
        Me.colFLATNESS.Visible = True
        Me.colFLATNESS.Width = 114
        '
        'GridBand12
        '
        Me.GridBand12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand12.AppearanceHeader.Options.UseFont = True
        Me.GridBand12.Caption = "END COIL"
        Me.GridBand12.MinWidth = 20
        Me.GridBand12.Name = "GridBand12"
        Me.GridBand12.Visible = False
        Me.GridBand12.Width = 100
        '
        'GridBand13
        '
        Me.GridBand13.Caption = "Width"
        Me.GridBand13.MinWidth = 20
        Me.GridBand13.Name = "GridBand13"
        Me.GridBand13.Visible = False
        Me.GridBand13.Width = 50
        '
        'GridBand14
        '
        Me.GridBand14.Caption = "END/Thickness"
        Me.GridBand14.MinWidth = 20
        Me.GridBand14.Name = "GridBand14"
        Me.GridBand14.Visible = False
        Me.GridBand14.Width = 50
        '
        'GridBand15
        '
        Me.GridBand15.Caption = "BOTTOM/Width"
        Me.GridBand15.MinWidth = 20
        Me.GridBand15.Name = "GridBand15"
        Me.GridBand15.Visible = False
        Me.GridBand15.Width = 210
        '
        'GridBand16
        '
        Me.GridBand16.Caption = "CAMBER"
        Me.GridBand16.MinWidth = 20
        Me.GridBand16.Name = "GridBand16"
        Me.GridBand16.Visible = False
        Me.GridBand16.Width = 64
        '
        'GridBand17
        '
        Me.GridBand17.Caption = "TOP/Burr"
        Me.GridBand17.MinWidth = 20
        Me.GridBand17.Name = "GridBand17"
        Me.GridBand17.Visible = False
        Me.GridBand17.Width = 50
        '
        'GridBand18
        '
        Me.GridBand18.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand18.AppearanceHeader.Options.UseFont = True
        Me.GridBand18.Caption = "JUDGEMENT"
        Me.GridBand18.Columns.Add(Me.colPROBLEM)
        Me.GridBand18.Columns.Add(Me.colRANK)
        Me.GridBand18.Columns.Add(Me.colQTY1)
        Me.GridBand18.Columns.Add(Me.colOK_COIL)
        Me.GridBand18.Columns.Add(Me.colNG_COIL)
        Me.GridBand18.Columns.Add(Me.colINSPECTION_REMARK1)
        Me.GridBand18.Columns.Add(Me.colT1_C1)
        Me.GridBand18.Columns.Add(Me.colW1_C1)
        Me.GridBand18.Columns.Add(Me.colW2_C1)
        Me.GridBand18.Columns.Add(Me.colL1_C)
        Me.GridBand18.Columns.Add(Me.colL2_C)
        Me.GridBand18.Columns.Add(Me.colP1_C)
        Me.GridBand18.Columns.Add(Me.colP2_C)
        Me.GridBand18.Columns.Add(Me.colB1_C1)
        Me.GridBand18.Columns.Add(Me.colWAVE_C)
        Me.GridBand18.Columns.Add(Me.colFLATNESS_C)
        Me.GridBand18.MinWidth = 20
        Me.GridBand18.Name = "GridBand18"
        Me.GridBand18.RowCount = 2
        Me.GridBand18.Width = 517
        '
        'colPROBLEM
        '
        Me.colPROBLEM.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPROBLEM.AppearanceCell.Options.UseFont = True
        Me.colPROBLEM.Caption = "PROBLEM"
        Me.colPROBLEM.FieldName = "PROBLEM"
        Me.colPROBLEM.Name = "colPROBLEM"
        Me.colPROBLEM.Visible = True
        Me.colPROBLEM.Width = 115
        '
        'colRANK
        '
        Me.colRANK.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colRANK.AppearanceCell.Options.UseFont = True
        Me.colRANK.Caption = "RANK"
        Me.colRANK.FieldName = "RANK"
        Me.colRANK.Name = "colRANK"
        Me.colRANK.Visible = True
        '
        'colQTY1
        '
        Me.colQTY1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQTY1.AppearanceCell.Options.UseFont = True
        Me.colQTY1.Caption = "QTY"
        Me.colQTY1.FieldName = "QTY"
        Me.colQTY1.Name = "colQTY1"
        Me.colQTY1.Visible = True
        '
        'colOK_COIL
        '
        Me.colOK_COIL.Caption = "OK"
        Me.colOK_COIL.ColumnEdit = Me.RepOK
        Me.colOK_COIL.FieldName = "OK_COIL"
        Me.colOK_COIL.Name = "colOK_COIL"
        Me.colOK_COIL.Visible = True
        '
        'RepOK
        '
        Me.RepOK.AutoHeight = False
        Me.RepOK.Name = "RepOK"
        Me.RepOK.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepOK.ValueChecked = "*"
        Me.RepOK.ValueUnchecked = Nothing
        '
        'colINSPECTION_REMARK1
        '
        Me.colINSPECTION_REMARK1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colINSPECTION_REMARK1.AppearanceCell.Options.UseFont = True
        Me.colINSPECTION_REMARK1.Caption = "REMARK"
        Me.colINSPECTION_REMARK1.FieldName = "INSPECTION_REMARK"
        Me.colINSPECTION_REMARK1.Name = "colINSPECTION_REMARK1"
        Me.colINSPECTION_REMARK1.Visible = True
        Me.colINSPECTION_REMARK1.Width = 102
        '
        'GridBand19
        '
        Me.GridBand19.Caption = "gridBand1"
        Me.GridBand19.Name = "GridBand19"
        Me.GridBand19.Visible = False
        '
        'GridBand20
        '
        Me.GridBand20.Caption = "gridBand2"
        Me.GridBand20.Name = "GridBand20"
        Me.GridBand20.Visible = False
        '
        'colSP_COIL
        '
        Me.colSP_COIL.Caption = "SP"
        Me.colSP_COIL.FieldName = "SP_COIL"
        Me.colSP_COIL.Name = "colSP_COIL"
        Me.colSP_COIL.Visible = True
        '
        'colACTUAL_CUT_DATE1
        '
        Me.colACTUAL_CUT_DATE1.Caption = "ACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE1.FieldName = "ACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE1.Name = "colACTUAL_CUT_DATE1"
        '
        'RepF2
        '
        Me.RepF2.AutoHeight = False
        Me.RepF2.Mask.EditMask = "f2"
        Me.RepF2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepF2.Name = "RepF2"
        '
        'RepF3
        '
        Me.RepF3.AutoHeight = False
        Me.RepF3.Mask.EditMask = "f3"
        Me.RepF3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepF3.Name = "RepF3"
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.BtnSaveInspectionSheet)
        Me.PanelControl14.Controls.Add(Me.LabelControl9)
        Me.PanelControl14.Controls.Add(Me.tbxLengthMc)
        Me.PanelControl14.Controls.Add(Me.ChkTopMelt)
        Me.PanelControl14.Controls.Add(Me.ChkBottomMelt)
        Me.PanelControl14.Controls.Add(Me.ChkExOnFire)
        Me.PanelControl14.Controls.Add(Me.ChkExBeside)
        Me.PanelControl14.Controls.Add(Me.ChkNoFilm)
        Me.PanelControl14.Controls.Add(Me.TbxFilmColor)
        Me.PanelControl14.Controls.Add(Me.ChkFilmColor)
        Me.PanelControl14.Controls.Add(Me.TbxInspectionSheetUserID)
        Me.PanelControl14.Controls.Add(Me.LabelControl8)
        Me.PanelControl14.Controls.Add(Me.TbxOtherSheet)
        Me.PanelControl14.Controls.Add(Me.Label81)
        Me.PanelControl14.Controls.Add(Me.TbxDialGuageSheet)
        Me.PanelControl14.Controls.Add(Me.Label82)
        Me.PanelControl14.Controls.Add(Me.TbxVernierSheet)
        Me.PanelControl14.Controls.Add(Me.Label83)
        Me.PanelControl14.Controls.Add(Me.TbxMicrometerSheet)
        Me.PanelControl14.Controls.Add(Me.Label84)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(997, 51)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl14, Nothing)
        Me.PanelControl14.TabIndex = 0
        Me.PanelControl14.Text = "PanelControl14"
        '
        'BtnSaveInspectionSheet
        '
        Me.BtnSaveInspectionSheet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveInspectionSheet.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveInspectionSheet.Appearance.Options.UseFont = True
        Me.BtnSaveInspectionSheet.Location = New System.Drawing.Point(889, 2)
        Me.BtnSaveInspectionSheet.Name = "BtnSaveInspectionSheet"
        Me.BtnSaveInspectionSheet.Size = New System.Drawing.Size(107, 27)
        Me.BtnSaveInspectionSheet.TabIndex = 17
        Me.BtnSaveInspectionSheet.Text = "SAVE"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(837, 8)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl9.TabIndex = 19
        Me.LabelControl9.Text = "ความยาวที่ตั้งเครื่อง :"
        '
        'tbxLengthMc
        '
        Me.tbxLengthMc.EnterMoveNextControl = True
        Me.tbxLengthMc.Location = New System.Drawing.Point(924, 7)
        Me.tbxLengthMc.Name = "tbxLengthMc"
        Me.tbxLengthMc.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbxLengthMc.Properties.Appearance.Options.UseBackColor = True
        Me.tbxLengthMc.Size = New System.Drawing.Size(82, 20)
        Me.tbxLengthMc.TabIndex = 18
        '
        'ChkTopMelt
        '
        Me.ChkTopMelt.Location = New System.Drawing.Point(732, 27)
        Me.ChkTopMelt.Name = "ChkTopMelt"
        Me.ChkTopMelt.Properties.Caption = "ด้านบนละลาย"
        Me.ChkTopMelt.Size = New System.Drawing.Size(116, 18)
        Me.ChkTopMelt.TabIndex = 16
        '
        'ChkBottomMelt
        '
        Me.ChkBottomMelt.Location = New System.Drawing.Point(577, 27)
        Me.ChkBottomMelt.Name = "ChkBottomMelt"
        Me.ChkBottomMelt.Properties.Caption = "ด้านล่างละลาย"
        Me.ChkBottomMelt.Size = New System.Drawing.Size(116, 18)
        Me.ChkBottomMelt.TabIndex = 15
        '
        'ChkExOnFire
        '
        Me.ChkExOnFire.Location = New System.Drawing.Point(461, 27)
        Me.ChkExOnFire.Name = "ChkExOnFire"
        Me.ChkExOnFire.Properties.Caption = "ตัวอย่างลนไฟ"
        Me.ChkExOnFire.Size = New System.Drawing.Size(116, 18)
        Me.ChkExOnFire.TabIndex = 14
        '
        'ChkExBeside
        '
        Me.ChkExBeside.Location = New System.Drawing.Point(345, 27)
        Me.ChkExBeside.Name = "ChkExBeside"
        Me.ChkExBeside.Properties.Caption = "ติดตัวอย่างข้างแพ็ค"
        Me.ChkExBeside.Size = New System.Drawing.Size(116, 18)
        Me.ChkExBeside.TabIndex = 13
        '
        'ChkNoFilm
        '
        Me.ChkNoFilm.Location = New System.Drawing.Point(249, 27)
        Me.ChkNoFilm.Name = "ChkNoFilm"
        Me.ChkNoFilm.Properties.Caption = "ไม่ติดฟิล์ม"
        Me.ChkNoFilm.Size = New System.Drawing.Size(89, 18)
        Me.ChkNoFilm.TabIndex = 12
        '
        'TbxFilmColor
        '
        Me.TbxFilmColor.EnterMoveNextControl = True
        Me.TbxFilmColor.Location = New System.Drawing.Point(87, 26)
        Me.TbxFilmColor.Name = "TbxFilmColor"
        Me.TbxFilmColor.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxFilmColor.Properties.Appearance.Options.UseBackColor = True
        Me.TbxFilmColor.Size = New System.Drawing.Size(98, 20)
        Me.TbxFilmColor.TabIndex = 11
        '
        'ChkFilmColor
        '
        Me.ChkFilmColor.Location = New System.Drawing.Point(13, 27)
        Me.ChkFilmColor.Name = "ChkFilmColor"
        Me.ChkFilmColor.Properties.Caption = "ติดฟิล์มสี"
        Me.ChkFilmColor.Size = New System.Drawing.Size(68, 18)
        Me.ChkFilmColor.TabIndex = 10
        '
        'TbxInspectionSheetUserID
        '
        Me.TbxInspectionSheetUserID.EnterMoveNextControl = True
        Me.TbxInspectionSheetUserID.Location = New System.Drawing.Point(734, 5)
        Me.TbxInspectionSheetUserID.Name = "TbxInspectionSheetUserID"
        Me.TbxInspectionSheetUserID.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxInspectionSheetUserID.Properties.Appearance.Options.UseBackColor = True
        Me.TbxInspectionSheetUserID.Size = New System.Drawing.Size(80, 20)
        Me.TbxInspectionSheetUserID.TabIndex = 9
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(687, 8)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl8.TabIndex = 8
        Me.LabelControl8.Text = "User ID :"
        '
        'TbxOtherSheet
        '
        Me.TbxOtherSheet.EnterMoveNextControl = True
        Me.TbxOtherSheet.Location = New System.Drawing.Point(579, 5)
        Me.TbxOtherSheet.Name = "TbxOtherSheet"
        Me.TbxOtherSheet.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxOtherSheet.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOtherSheet.Size = New System.Drawing.Size(98, 20)
        Me.TbxOtherSheet.TabIndex = 7
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label81.Location = New System.Drawing.Point(534, 8)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(44, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label81, Nothing)
        Me.Label81.TabIndex = 6
        Me.Label81.Text = "Other :"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDialGuageSheet
        '
        Me.TbxDialGuageSheet.EnterMoveNextControl = True
        Me.TbxDialGuageSheet.Location = New System.Drawing.Point(430, 6)
        Me.TbxDialGuageSheet.Name = "TbxDialGuageSheet"
        Me.TbxDialGuageSheet.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxDialGuageSheet.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDialGuageSheet.Size = New System.Drawing.Size(98, 20)
        Me.TbxDialGuageSheet.TabIndex = 5
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label82.Location = New System.Drawing.Point(358, 9)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(69, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label82, Nothing)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "Dial Gauge :"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxVernierSheet
        '
        Me.TbxVernierSheet.EnterMoveNextControl = True
        Me.TbxVernierSheet.Location = New System.Drawing.Point(251, 6)
        Me.TbxVernierSheet.Name = "TbxVernierSheet"
        Me.TbxVernierSheet.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxVernierSheet.Properties.Appearance.Options.UseBackColor = True
        Me.TbxVernierSheet.Size = New System.Drawing.Size(98, 20)
        Me.TbxVernierSheet.TabIndex = 3
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label83.Location = New System.Drawing.Point(191, 9)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(54, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label83, Nothing)
        Me.Label83.TabIndex = 2
        Me.Label83.Text = "Vernier :"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMicrometerSheet
        '
        Me.TbxMicrometerSheet.EnterMoveNextControl = True
        Me.TbxMicrometerSheet.Location = New System.Drawing.Point(87, 5)
        Me.TbxMicrometerSheet.Name = "TbxMicrometerSheet"
        Me.TbxMicrometerSheet.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxMicrometerSheet.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMicrometerSheet.Size = New System.Drawing.Size(98, 20)
        Me.TbxMicrometerSheet.TabIndex = 1
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label84.Location = New System.Drawing.Point(12, 8)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(69, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label84, Nothing)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "Micrometer :"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.Label89)
        Me.XtraTabPage6.Controls.Add(Me.CboUpperLower)
        Me.XtraTabPage6.Controls.Add(Me.GridControl6)
        Me.XtraTabPage6.Controls.Add(Me.btnKnifeSave)
        Me.XtraTabPage6.Controls.Add(Me.Label88)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckMCUserID)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckOKDetail)
        Me.XtraTabPage6.Controls.Add(Me.Label87)
        Me.XtraTabPage6.Controls.Add(Me.chkROHS)
        Me.XtraTabPage6.Controls.Add(Me.Label78)
        Me.XtraTabPage6.Controls.Add(Me.tbxChkTMax)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage6.Controls.Add(Me.tbxChkSizeT)
        Me.XtraTabPage6.Controls.Add(Me.tbxChkTMin)
        Me.XtraTabPage6.Controls.Add(Me.tbxChkT3)
        Me.XtraTabPage6.Controls.Add(Me.tbxChkT2)
        Me.XtraTabPage6.Controls.Add(Me.tbxChkT1)
        Me.XtraTabPage6.Controls.Add(Me.BtnChkMCSave)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckNGDetail)
        Me.XtraTabPage6.Controls.Add(Me.Label73)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckSPDetail)
        Me.XtraTabPage6.Controls.Add(Me.Label72)
        Me.XtraTabPage6.Controls.Add(Me.RdoCheckAppearance)
        Me.XtraTabPage6.Controls.Add(Me.Label71)
        Me.XtraTabPage6.Controls.Add(Me.Label70)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckLength)
        Me.XtraTabPage6.Controls.Add(Me.Label69)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckWidth)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckT3)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckT2)
        Me.XtraTabPage6.Controls.Add(Me.Label68)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckT1)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckSpec)
        Me.XtraTabPage6.Controls.Add(Me.Label67)
        Me.XtraTabPage6.Controls.Add(Me.Label66)
        Me.XtraTabPage6.Controls.Add(Me.Label65)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckWT)
        Me.XtraTabPage6.Controls.Add(Me.Label64)
        Me.XtraTabPage6.Controls.Add(Me.TbxCheckMatNo)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(997, 409)
        Me.XtraTabPage6.Text = "1. Check MC"
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(438, 87)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label89, Nothing)
        Me.Label89.TabIndex = 54
        Me.Label89.Text = "Upper/Lower :"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboUpperLower
        '
        Me.CboUpperLower.EditValue = ""
        Me.CboUpperLower.EnterMoveNextControl = True
        Me.CboUpperLower.Location = New System.Drawing.Point(512, 84)
        Me.CboUpperLower.Name = "CboUpperLower"
        Me.CboUpperLower.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboUpperLower.Properties.Items.AddRange(New Object() {"LOWER", "UPPER"})
        Me.CboUpperLower.Size = New System.Drawing.Size(116, 20)
        Me.CboUpperLower.TabIndex = 53
        '
        'GridControl6
        '
        Me.GridControl6.DataMember = "KnifeSettingTable"
        Me.GridControl6.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl6.EmbeddedNavigator.Name = ""
        Me.GridControl6.Location = New System.Drawing.Point(118, 246)
        Me.GridControl6.MainView = Me.GridView5
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResKnifeSize, Me.ResFinger, Me.ResProcess})
        Me.GridControl6.Size = New System.Drawing.Size(738, 147)
        Me.GridControl6.TabIndex = 52
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTHICK, Me.colWIDTH2, Me.colQTY2, Me.colKNIFE_SIZE, Me.colSIZE_PLUS, Me.colSIZE_MINUS, Me.colCLEARANCE_CENTER, Me.colCLEARANCE_SIDE, Me.colFINGER, Me.colPROCESS, Me.colKNIFE_SET})
        Me.GridView5.GridControl = Me.GridControl6
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsCustomization.AllowColumnMoving = False
        Me.GridView5.OptionsCustomization.AllowFilter = False
        Me.GridView5.OptionsCustomization.AllowGroup = False
        Me.GridView5.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView5.OptionsView.ColumnAutoWidth = False
        Me.GridView5.OptionsView.ShowDetailButtons = False
        Me.GridView5.OptionsView.ShowFooter = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        '
        'colTHICK
        '
        Me.colTHICK.Caption = "T"
        Me.colTHICK.FieldName = "THICK"
        Me.colTHICK.Name = "colTHICK"
        Me.colTHICK.OptionsColumn.AllowEdit = False
        Me.colTHICK.Visible = True
        Me.colTHICK.VisibleIndex = 0
        Me.colTHICK.Width = 43
        '
        'colWIDTH2
        '
        Me.colWIDTH2.Caption = "W"
        Me.colWIDTH2.FieldName = "WIDTH"
        Me.colWIDTH2.Name = "colWIDTH2"
        Me.colWIDTH2.OptionsColumn.AllowEdit = False
        Me.colWIDTH2.Visible = True
        Me.colWIDTH2.VisibleIndex = 1
        Me.colWIDTH2.Width = 46
        '
        'colQTY2
        '
        Me.colQTY2.Caption = "QTY"
        Me.colQTY2.FieldName = "QTY"
        Me.colQTY2.Name = "colQTY2"
        Me.colQTY2.OptionsColumn.AllowEdit = False
        Me.colQTY2.Visible = True
        Me.colQTY2.VisibleIndex = 2
        Me.colQTY2.Width = 34
        '
        'colKNIFE_SIZE
        '
        Me.colKNIFE_SIZE.Caption = "Knife Size"
        Me.colKNIFE_SIZE.ColumnEdit = Me.ResKnifeSize
        Me.colKNIFE_SIZE.FieldName = "KNIFE_SIZE"
        Me.colKNIFE_SIZE.Name = "colKNIFE_SIZE"
        Me.colKNIFE_SIZE.Visible = True
        Me.colKNIFE_SIZE.VisibleIndex = 3
        Me.colKNIFE_SIZE.Width = 57
        '
        'ResKnifeSize
        '
        Me.ResKnifeSize.AutoHeight = False
    End Sub
End Class
