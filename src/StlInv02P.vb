Partial Public Class StlInv02P
    Inherits CALRENOR.SC.UI.SCView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StlInv02P))
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.dlgSaveExcel = New System.Windows.Forms.SaveFileDialog()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.DEPT_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.DEPT_CD = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.Label31 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label29 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label28 = New CALRENOR.SC.UI.SCControls.Label()
        Me.PRE_SLIP_YYMM = New CALRENOR.SC.UI.SCControls.MaskedTextBox()
        Me.INS_USR = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.Label26 = New CALRENOR.SC.UI.SCControls.Label()
        Me.INS_USR_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label27 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label8 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label24 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label23 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label22 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label25 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label21 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label7 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label9 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label5 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label()
        Me.btnTax = New CALRENOR.SC.UI.SCControls.Button()
        Me.OTH5 = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.OTH4 = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.OTH3 = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.OTH2 = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.OTH1 = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.INV_GRP_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.POL_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.PORT_CD = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.CUST_CD = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.PRINT_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.CUST_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.TO_TAX_YMD = New CALRENOR.SC.UI.SCControls.DateBox()
        Me.TO_YMD = New CALRENOR.SC.UI.SCControls.DateBox()
        Me.FR_TAX_YMD = New CALRENOR.SC.UI.SCControls.DateBox()
        Me.FR_YMD = New CALRENOR.SC.UI.SCControls.DateBox()
        Me.TAX_YN = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.EX_IM_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.SVC_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.SLIP_YN = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.REQ_SVC = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.FARE_GRP_GB = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.WG_AIR = New CALRENOR.SC.UI.SCControls.WebGrid()
        Me.bgv_AIR = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand35 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand29 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand34 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand36 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gridBand32 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand33 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand37 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand38 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand21 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand22 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand23 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand25 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand26 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand27 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand28 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand30 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand31 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.T_TOT_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_OTH_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_OTH5_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_TOT_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_OTH2_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.Label18 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label15 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label12 = New CALRENOR.SC.UI.SCControls.Label()
        Me.T_OTH4_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.Label20 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label17 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label14 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label19 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label11 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label16 = New CALRENOR.SC.UI.SCControls.Label()
        Me.T_OTH1_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.Label13 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label10 = New CALRENOR.SC.UI.SCControls.Label()
        Me.T_VAT_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_FRT_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_OTH3_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_FRT_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button()
        Me.btnPrint = New CALRENOR.SC.UI.SCControls.Button()
        Me.btnExcel = New CALRENOR.SC.UI.SCControls.Button()
        Me.btnSave = New CALRENOR.SC.UI.SCControls.Button()
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl()
        Me.btnDelete = New CALRENOR.SC.UI.SCControls.Button()
        Me.CHK_ALL = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnRemarkUpdate = New CALRENOR.SC.UI.SCControls.Button()
        Me.TAX_RMK = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label32 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label30 = New CALRENOR.SC.UI.SCControls.Label()
        Me.CHK_ALL_TAX = New DevExpress.XtraEditors.CheckEdit()
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.WG_AIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgv_AIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRadioGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palAutoButton.SuspendLayout()
        CType(Me.CHK_ALL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CHK_ALL_TAX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "9999-99-99"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'dlgSaveExcel
        '
        Me.dlgSaveExcel.Filter = "Excel File (*.xls)|*.xls|All Files (*.*)|*.*"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.DEPT_NM)
        Me.PanelControl2.Controls.Add(Me.DEPT_CD)
        Me.PanelControl2.Controls.Add(Me.Label31)
        Me.PanelControl2.Controls.Add(Me.Label29)
        Me.PanelControl2.Controls.Add(Me.Label28)
        Me.PanelControl2.Controls.Add(Me.PRE_SLIP_YYMM)
        Me.PanelControl2.Controls.Add(Me.INS_USR)
        Me.PanelControl2.Controls.Add(Me.Label26)
        Me.PanelControl2.Controls.Add(Me.INS_USR_NM)
        Me.PanelControl2.Controls.Add(Me.Label27)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label24)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.Label25)
        Me.PanelControl2.Controls.Add(Me.Label21)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.btnTax)
        Me.PanelControl2.Controls.Add(Me.OTH5)
        Me.PanelControl2.Controls.Add(Me.OTH4)
        Me.PanelControl2.Controls.Add(Me.OTH3)
        Me.PanelControl2.Controls.Add(Me.OTH2)
        Me.PanelControl2.Controls.Add(Me.OTH1)
        Me.PanelControl2.Controls.Add(Me.INV_GRP_NO)
        Me.PanelControl2.Controls.Add(Me.POL_NM)
        Me.PanelControl2.Controls.Add(Me.CUST_NM)
        Me.PanelControl2.Controls.Add(Me.PORT_CD)
        Me.PanelControl2.Controls.Add(Me.CUST_CD)
        Me.PanelControl2.Controls.Add(Me.PRINT_TYPE)
        Me.PanelControl2.Controls.Add(Me.CUST_TYPE)
        Me.PanelControl2.Controls.Add(Me.TO_TAX_YMD)
        Me.PanelControl2.Controls.Add(Me.TO_YMD)
        Me.PanelControl2.Controls.Add(Me.FR_TAX_YMD)
        Me.PanelControl2.Controls.Add(Me.FR_YMD)
        Me.PanelControl2.Controls.Add(Me.TAX_YN)
        Me.PanelControl2.Controls.Add(Me.EX_IM_TYPE)
        Me.PanelControl2.Controls.Add(Me.SVC_TYPE)
        Me.PanelControl2.Controls.Add(Me.SLIP_YN)
        Me.PanelControl2.Controls.Add(Me.REQ_SVC)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1246, 104)
        Me.PanelControl2.TabIndex = 0
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        '
        'DEPT_NM
        '
        Me.DEPT_NM.DefVal = ""
        Me.DEPT_NM.IsDataStateAware = True
        Me.DEPT_NM.Location = New System.Drawing.Point(917, 77)
        Me.DEPT_NM.MaxLength = 30
        Me.DEPT_NM.Name = "DEPT_NM"
        Me.DEPT_NM.NextFocus = "WG1"
        Me.DEPT_NM.ReadOnly = True
        Me.DEPT_NM.RequiredFor = ""
        Me.DEPT_NM.Size = New System.Drawing.Size(126, 22)
        Me.DEPT_NM.TabIndex = 25
        Me.DEPT_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'DEPT_CD
        '
        Me.DEPT_CD.AutoSuggestion = True
        Me.DEPT_CD.CodeType = "CALRENOR.CodeService.Organization"
        Me.DEPT_CD.DataParams = ""
        Me.DEPT_CD.DefVal = ""
        Me.DEPT_CD.DisplayParams = "Code:@DEPT_CD,Name:@DEPT_NM"
        Me.DEPT_CD.EditPopup = ""
        Me.DEPT_CD.IconVisible = True
        Me.DEPT_CD.IsDataStateAware = True
        Me.DEPT_CD.KeepIntegrity = True
        Me.DEPT_CD.Location = New System.Drawing.Point(840, 77)
        Me.DEPT_CD.MaxLength = 10
        Me.DEPT_CD.Name = "DEPT_CD"
        Me.DEPT_CD.NextFocus = "PRE_SLIP_YYMM"
        Me.DEPT_CD.RequiredFor = ""
        Me.DEPT_CD.SearchPopup = "CodeMaster"
        Me.DEPT_CD.Size = New System.Drawing.Size(76, 22)
        Me.DEPT_CD.SuppressValidateCode = False
        Me.DEPT_CD.TabIndex = 24
        Me.DEPT_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.DEPT_CD.ValidateKeys = ""
        '
        'Label31
        '
        Me.Label31.LabelFor = Nothing
        Me.Label31.Location = New System.Drawing.Point(764, 81)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 14)
        Me.Label31.TabIndex = 52
        Me.Label31.Text = "Dept Code"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Localizer1.SetWordID(Me.Label31, "Dept Code")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.LabelFor = Nothing
        Me.Label29.Location = New System.Drawing.Point(536, 31)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 14)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "~"
        Me.Localizer1.SetWordID(Me.Label29, "~")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.LabelFor = Nothing
        Me.Label28.Location = New System.Drawing.Point(536, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 14)
        Me.Label28.TabIndex = 27
        Me.Label28.Text = "~"
        Me.Localizer1.SetWordID(Me.Label28, "~")
        '
        'PRE_SLIP_YYMM
        '
        Me.PRE_SLIP_YYMM.DefVal = Nothing
        Me.PRE_SLIP_YYMM.IsDataStateAware = True
        Me.PRE_SLIP_YYMM.Location = New System.Drawing.Point(1163, 77)
        Me.PRE_SLIP_YYMM.Mask = "####-##"
        Me.PRE_SLIP_YYMM.Name = "PRE_SLIP_YYMM"
        Me.PRE_SLIP_YYMM.NextFocus = "FR_YMD"
        Me.PRE_SLIP_YYMM.RequiredFor = ""
        Me.PRE_SLIP_YYMM.Size = New System.Drawing.Size(66, 22)
        Me.PRE_SLIP_YYMM.TabIndex = 26
        Me.PRE_SLIP_YYMM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.PRE_SLIP_YYMM.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        '
        'INS_USR
        '
        Me.INS_USR.AutoSuggestion = False
        Me.INS_USR.CodeType = "CALRENOR.CodeService.User"
        Me.INS_USR.DataParams = ""
        Me.INS_USR.DefVal = ""
        Me.INS_USR.DisplayParams = "Code:@INS_USR,Name:@INS_USR_NM"
        Me.INS_USR.EditPopup = ""
        Me.INS_USR.IconVisible = True
        Me.INS_USR.IsDataStateAware = True
        Me.INS_USR.KeepIntegrity = True
        Me.INS_USR.Location = New System.Drawing.Point(587, 77)
        Me.INS_USR.MaxLength = 10
        Me.INS_USR.Name = "INS_USR"
        Me.INS_USR.NextFocus = "DEPT_CD"
        Me.INS_USR.RequiredFor = ""
        Me.INS_USR.SearchPopup = "CodeMaster"
        Me.INS_USR.Size = New System.Drawing.Size(81, 22)
        Me.INS_USR.SuppressValidateCode = False
        Me.INS_USR.TabIndex = 22
        Me.INS_USR.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.INS_USR.ValidateKeys = "UserCode:@INS_USR"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.LabelFor = Nothing
        Me.Label26.Location = New System.Drawing.Point(1049, 81)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(109, 14)
        Me.Label26.TabIndex = 23
        Me.Label26.Text = "* Tax Issue Month"
        Me.Localizer1.SetWordID(Me.Label26, "Tax Issue Month")
        '
        'INS_USR_NM
        '
        Me.INS_USR_NM.DefVal = ""
        Me.INS_USR_NM.IsDataStateAware = True
        Me.INS_USR_NM.Location = New System.Drawing.Point(670, 77)
        Me.INS_USR_NM.MaxLength = 50
        Me.INS_USR_NM.Name = "INS_USR_NM"
        Me.INS_USR_NM.NextFocus = "HBL_TYPE"
        Me.INS_USR_NM.ReadOnly = True
        Me.INS_USR_NM.RequiredFor = ""
        Me.INS_USR_NM.Size = New System.Drawing.Size(91, 22)
        Me.INS_USR_NM.TabIndex = 23
        Me.INS_USR_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.LabelFor = Nothing
        Me.Label27.Location = New System.Drawing.Point(532, 81)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 14)
        Me.Label27.TabIndex = 22
        Me.Label27.Text = "USER ID"
        Me.Localizer1.SetWordID(Me.Label27, "USER ID")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.LabelFor = Nothing
        Me.Label8.Location = New System.Drawing.Point(351, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 14)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Service Type"
        Me.Localizer1.SetWordID(Me.Label8, "Service Type")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.LabelFor = Nothing
        Me.Label24.Location = New System.Drawing.Point(777, 55)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 14)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "#1"
        Me.Localizer1.SetWordID(Me.Label24, "#1")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.LabelFor = Nothing
        Me.Label23.Location = New System.Drawing.Point(694, 55)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 14)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "#1"
        Me.Localizer1.SetWordID(Me.Label23, "#1")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.LabelFor = Nothing
        Me.Label22.Location = New System.Drawing.Point(615, 55)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 14)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "#1"
        Me.Localizer1.SetWordID(Me.Label22, "#1")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.LabelFor = Nothing
        Me.Label25.Location = New System.Drawing.Point(443, 55)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 14)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "#1"
        Me.Localizer1.SetWordID(Me.Label25, "#1")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.LabelFor = Nothing
        Me.Label21.Location = New System.Drawing.Point(528, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 14)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "#1"
        Me.Localizer1.SetWordID(Me.Label21, "#1")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.LabelFor = Nothing
        Me.Label7.Location = New System.Drawing.Point(348, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 14)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Other Charge"
        Me.Localizer1.SetWordID(Me.Label7, "Other Charge")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.LabelFor = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "INV Group No"
        Me.Localizer1.SetWordID(Me.Label4, "INV Group No")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.LabelFor = Nothing
        Me.Label9.Location = New System.Drawing.Point(839, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 14)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Print Type"
        Me.Localizer1.SetWordID(Me.Label9, "Print Type")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.LabelFor = Nothing
        Me.Label6.Location = New System.Drawing.Point(372, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 14)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Tax Date"
        Me.Localizer1.SetWordID(Me.Label6, "Tax Date")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(14, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 14)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Slip/Tax (Y/N)"
        Me.Localizer1.SetWordID(Me.Label3, "Slip(Y/N)")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.LabelFor = Nothing
        Me.Label5.Location = New System.Drawing.Point(342, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 14)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "* Invoice Date"
        Me.Localizer1.SetWordID(Me.Label5, "* Invoice Date")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.LabelFor = Nothing
        Me.Label2.Location = New System.Drawing.Point(69, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Port"
        Me.Localizer1.SetWordID(Me.Label2, "Port")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(42, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "* Service"
        Me.Localizer1.SetWordID(Me.Label1, "* Service")
        '
        'btnTax
        '
        Me.btnTax.Action = ""
        Me.btnTax.ButtonType = CALRENOR.SC.UI.ButtonTypes.Normal
        Me.btnTax.Location = New System.Drawing.Point(249, 77)
        Me.btnTax.Name = "btnTax"
        Me.btnTax.Size = New System.Drawing.Size(87, 25)
        Me.btnTax.TabIndex = 20
        Me.btnTax.Text = "TAX"
        Me.Localizer1.SetWordID(Me.btnTax, "TAX")
        '
        'OTH5
        '
        Me.OTH5.DefVal = ""
        Me.OTH5.IsDataStateAware = True
        Me.OTH5.Location = New System.Drawing.Point(804, 52)
        Me.OTH5.MaxLength = 20
        Me.OTH5.Name = "OTH5"
        Me.OTH5.NextFocus = "INV_GRP_NO"
        Me.OTH5.RequiredFor = ""
        Me.OTH5.Size = New System.Drawing.Size(48, 22)
        Me.OTH5.TabIndex = 18
        Me.OTH5.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'OTH4
        '
        Me.OTH4.DefVal = ""
        Me.OTH4.IsDataStateAware = True
        Me.OTH4.Location = New System.Drawing.Point(722, 52)
        Me.OTH4.MaxLength = 20
        Me.OTH4.Name = "OTH4"
        Me.OTH4.NextFocus = "OTH5"
        Me.OTH4.RequiredFor = ""
        Me.OTH4.Size = New System.Drawing.Size(48, 22)
        Me.OTH4.TabIndex = 17
        Me.OTH4.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'OTH3
        '
        Me.OTH3.DefVal = ""
        Me.OTH3.IsDataStateAware = True
        Me.OTH3.Location = New System.Drawing.Point(643, 52)
        Me.OTH3.MaxLength = 20
        Me.OTH3.Name = "OTH3"
        Me.OTH3.NextFocus = "OTH4"
        Me.OTH3.RequiredFor = ""
        Me.OTH3.Size = New System.Drawing.Size(48, 22)
        Me.OTH3.TabIndex = 16
        Me.OTH3.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'OTH2
        '
        Me.OTH2.DefVal = ""
        Me.OTH2.IsDataStateAware = True
        Me.OTH2.Location = New System.Drawing.Point(555, 52)
        Me.OTH2.MaxLength = 20
        Me.OTH2.Name = "OTH2"
        Me.OTH2.NextFocus = "OTH3"
        Me.OTH2.RequiredFor = ""
        Me.OTH2.Size = New System.Drawing.Size(48, 22)
        Me.OTH2.TabIndex = 15
        Me.OTH2.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'OTH1
        '
        Me.OTH1.DefVal = ""
        Me.OTH1.IsDataStateAware = True
        Me.OTH1.Location = New System.Drawing.Point(472, 52)
        Me.OTH1.MaxLength = 20
        Me.OTH1.Name = "OTH1"
        Me.OTH1.NextFocus = "OTH2"
        Me.OTH1.RequiredFor = ""
        Me.OTH1.Size = New System.Drawing.Size(48, 22)
        Me.OTH1.TabIndex = 14
        Me.OTH1.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'INV_GRP_NO
        '
        Me.INV_GRP_NO.DefVal = ""
        Me.INV_GRP_NO.IsDataStateAware = True
        Me.INV_GRP_NO.Location = New System.Drawing.Point(105, 77)
        Me.INV_GRP_NO.MaxLength = 20
        Me.INV_GRP_NO.Name = "INV_GRP_NO"
        Me.INV_GRP_NO.NextFocus = "SVC_TYPE"
        Me.INV_GRP_NO.RequiredFor = ""
        Me.INV_GRP_NO.Size = New System.Drawing.Size(138, 22)
        Me.INV_GRP_NO.TabIndex = 19
        Me.INV_GRP_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'POL_NM
        '
        Me.POL_NM.DefVal = ""
        Me.POL_NM.IsDataStateAware = True
        Me.POL_NM.Location = New System.Drawing.Point(196, 28)
        Me.POL_NM.MaxLength = 30
        Me.POL_NM.Name = "POL_NM"
        Me.POL_NM.NextFocus = "FR_TAX_YMD"
        Me.POL_NM.ReadOnly = True
        Me.POL_NM.RequiredFor = ""
        Me.POL_NM.Size = New System.Drawing.Size(156, 22)
        Me.POL_NM.TabIndex = 8
        Me.POL_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'CUST_NM
        '
        Me.CUST_NM.DefVal = ""
        Me.CUST_NM.IsDataStateAware = True
        Me.CUST_NM.Location = New System.Drawing.Point(1001, 4)
        Me.CUST_NM.MaxLength = 30
        Me.CUST_NM.Name = "CUST_NM"
        Me.CUST_NM.NextFocus = "PORT_CD"
        Me.CUST_NM.ReadOnly = True
        Me.CUST_NM.RequiredFor = ""
        Me.CUST_NM.Size = New System.Drawing.Size(193, 22)
        Me.CUST_NM.TabIndex = 6
        Me.CUST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'PORT_CD
        '
        Me.PORT_CD.AutoSuggestion = False
        Me.PORT_CD.CodeType = "CALRENOR.CodeService.Port"
        Me.PORT_CD.DataParams = "Type:'ALL',SeaAir:'',Country:''"
        Me.PORT_CD.DefVal = ""
        Me.PORT_CD.DisplayParams = "Code:@PORT_CD,Name:@POL_NM"
        Me.PORT_CD.EditPopup = ""
        Me.PORT_CD.IconVisible = True
        Me.PORT_CD.IsDataStateAware = True
        Me.PORT_CD.KeepIntegrity = True
        Me.PORT_CD.Location = New System.Drawing.Point(105, 28)
        Me.PORT_CD.MaxLength = 10
        Me.PORT_CD.Name = "PORT_CD"
        Me.PORT_CD.NextFocus = "FR_TAX_YMD"
        Me.PORT_CD.RequiredFor = ""
        Me.PORT_CD.SearchPopup = "CodeMaster"
        Me.PORT_CD.Size = New System.Drawing.Size(83, 22)
        Me.PORT_CD.SuppressValidateCode = False
        Me.PORT_CD.TabIndex = 7
        Me.PORT_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.PORT_CD.ValidateKeys = "PortCode:@PORT_CD"
        '
        'CUST_CD
        '
        Me.CUST_CD.AutoSuggestion = False
        Me.CUST_CD.CodeType = "CALRENOR.CodeService.Customer"
        Me.CUST_CD.DataParams = "Type:'ALL'"
        Me.CUST_CD.DefVal = ""
        Me.CUST_CD.DisplayParams = "Code:@CUST_CD,Name:@CUST_NM"
        Me.CUST_CD.EditPopup = ""
        Me.CUST_CD.IconVisible = True
        Me.CUST_CD.IsDataStateAware = True
        Me.CUST_CD.KeepIntegrity = True
        Me.CUST_CD.Location = New System.Drawing.Point(910, 4)
        Me.CUST_CD.MaxLength = 10
        Me.CUST_CD.Name = "CUST_CD"
        Me.CUST_CD.NextFocus = "PORT_CD"
        Me.CUST_CD.RequiredFor = ""
        Me.CUST_CD.SearchPopup = "CodeMaster"
        Me.CUST_CD.Size = New System.Drawing.Size(83, 22)
        Me.CUST_CD.SuppressValidateCode = False
        Me.CUST_CD.TabIndex = 5
        Me.CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.CUST_CD.ValidateKeys = "CustomerCode:@CUST_CD"
        '
        'PRINT_TYPE
        '
        Me.PRINT_TYPE.CodeType = ""
        Me.PRINT_TYPE.ColumnWidths = ""
        Me.PRINT_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.OnLoad
        Me.PRINT_TYPE.DataParams = ""
        Me.PRINT_TYPE.DefVal = ""
        Me.PRINT_TYPE.DisplayMember = "NAME"
        Me.PRINT_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRINT_TYPE.FormattingEnabled = True
        Me.PRINT_TYPE.IsDataStateAware = True
        Me.PRINT_TYPE.ItemDelimiter = ","
        Me.PRINT_TYPE.ItemTextList = "Detail,Summary"
        Me.PRINT_TYPE.ItemValueList = "D,S"
        Me.PRINT_TYPE.KeepIntegrity = True
        Me.PRINT_TYPE.Location = New System.Drawing.Point(909, 28)
        Me.PRINT_TYPE.Name = "PRINT_TYPE"
        Me.PRINT_TYPE.NextFocus = "SLIP_YN"
        Me.PRINT_TYPE.NullText = "--Select--"
        Me.PRINT_TYPE.RequiredFor = ""
        Me.PRINT_TYPE.SearchKeys = ""
        Me.PRINT_TYPE.Size = New System.Drawing.Size(95, 22)
        Me.PRINT_TYPE.TabIndex = 11
        Me.PRINT_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.PRINT_TYPE.ValueMember = "CODE"
        '
        'CUST_TYPE
        '
        Me.CUST_TYPE.CodeType = ""
        Me.CUST_TYPE.ColumnWidths = ""
        Me.CUST_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.OnLoad
        Me.CUST_TYPE.DataParams = ""
        Me.CUST_TYPE.DefVal = "N"
        Me.CUST_TYPE.DisplayMember = "NAME"
        Me.CUST_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CUST_TYPE.FormattingEnabled = True
        Me.CUST_TYPE.IsDataStateAware = True
        Me.CUST_TYPE.ItemDelimiter = ","
        Me.CUST_TYPE.ItemTextList = "Customer,Group Customer"
        Me.CUST_TYPE.ItemValueList = "N,G"
        Me.CUST_TYPE.KeepIntegrity = True
        Me.CUST_TYPE.Location = New System.Drawing.Point(786, 4)
        Me.CUST_TYPE.Name = "CUST_TYPE"
        Me.CUST_TYPE.NextFocus = "CUST_CD"
        Me.CUST_TYPE.NullText = "--Select--"
        Me.CUST_TYPE.RequiredFor = ""
        Me.CUST_TYPE.SearchKeys = ""
        Me.CUST_TYPE.Size = New System.Drawing.Size(116, 22)
        Me.CUST_TYPE.TabIndex = 4
        Me.CUST_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.CUST_TYPE.ValueMember = "CODE"
        '
        'TO_TAX_YMD
        '
        Me.TO_TAX_YMD.IconVisible = True
        Me.TO_TAX_YMD.IsDataStateAware = True
        Me.TO_TAX_YMD.Location = New System.Drawing.Point(556, 28)
        Me.TO_TAX_YMD.Name = "TO_TAX_YMD"
        Me.TO_TAX_YMD.NextFocus = "PRINT_TYPE"
        Me.TO_TAX_YMD.RequiredFor = ""
        Me.TO_TAX_YMD.Size = New System.Drawing.Size(98, 22)
        Me.TO_TAX_YMD.TabIndex = 10
        Me.Localizer1.SetWordID(Me.TO_TAX_YMD, "")
        '
        'TO_YMD
        '
        Me.TO_YMD.IconVisible = True
        Me.TO_YMD.IsDataStateAware = True
        Me.TO_YMD.Location = New System.Drawing.Point(556, 4)
        Me.TO_YMD.Name = "TO_YMD"
        Me.TO_YMD.NextFocus = "CUST_TYPE"
        Me.TO_YMD.RequiredFor = ""
        Me.TO_YMD.Size = New System.Drawing.Size(98, 22)
        Me.TO_YMD.TabIndex = 3
        Me.Localizer1.SetWordID(Me.TO_YMD, "")
        '
        'FR_TAX_YMD
        '
        Me.FR_TAX_YMD.IconVisible = True
        Me.FR_TAX_YMD.IsDataStateAware = True
        Me.FR_TAX_YMD.Location = New System.Drawing.Point(436, 28)
        Me.FR_TAX_YMD.Name = "FR_TAX_YMD"
        Me.FR_TAX_YMD.NextFocus = "TO_TAX_YMD"
        Me.FR_TAX_YMD.RequiredFor = ""
        Me.FR_TAX_YMD.Size = New System.Drawing.Size(98, 22)
        Me.FR_TAX_YMD.TabIndex = 9
        Me.Localizer1.SetWordID(Me.FR_TAX_YMD, "")
        '
        'FR_YMD
        '
        Me.FR_YMD.IconVisible = True
        Me.FR_YMD.IsDataStateAware = True
        Me.FR_YMD.Location = New System.Drawing.Point(436, 4)
        Me.FR_YMD.Name = "FR_YMD"
        Me.FR_YMD.NextFocus = "TO_YMD"
        Me.FR_YMD.RequiredFor = ""
        Me.FR_YMD.Size = New System.Drawing.Size(98, 22)
        Me.FR_YMD.TabIndex = 2
        Me.Localizer1.SetWordID(Me.FR_YMD, "")
        '
        'TAX_YN
        '
        Me.TAX_YN.CodeType = ""
        Me.TAX_YN.ColumnWidths = ""
        Me.TAX_YN.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.OnLoad
        Me.TAX_YN.DataParams = ""
        Me.TAX_YN.DefVal = "N"
        Me.TAX_YN.DisplayMember = "NAME"
        Me.TAX_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TAX_YN.FormattingEnabled = True
        Me.TAX_YN.IsDataStateAware = True
        Me.TAX_YN.ItemDelimiter = ","
        Me.TAX_YN.ItemTextList = "Yes,No"
        Me.TAX_YN.ItemValueList = "Y,N"
        Me.TAX_YN.KeepIntegrity = True
        Me.TAX_YN.Location = New System.Drawing.Point(177, 52)
        Me.TAX_YN.Name = "TAX_YN"
        Me.TAX_YN.NextFocus = "OTH1"
        Me.TAX_YN.NullText = "--Select--"
        Me.TAX_YN.RequiredFor = ""
        Me.TAX_YN.SearchKeys = ""
        Me.TAX_YN.Size = New System.Drawing.Size(66, 22)
        Me.TAX_YN.TabIndex = 13
        Me.TAX_YN.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.TAX_YN.ValueMember = "CODE"
        '
        'EX_IM_TYPE
        '
        Me.EX_IM_TYPE.CodeType = ""
        Me.EX_IM_TYPE.ColumnWidths = ""
        Me.EX_IM_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.OnLoad
        Me.EX_IM_TYPE.DataParams = ""
        Me.EX_IM_TYPE.DefVal = "E"
        Me.EX_IM_TYPE.DisplayMember = "NAME"
        Me.EX_IM_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EX_IM_TYPE.FormattingEnabled = True
        Me.EX_IM_TYPE.IsDataStateAware = True
        Me.EX_IM_TYPE.ItemDelimiter = ","
        Me.EX_IM_TYPE.ItemTextList = "Export,Import"
        Me.EX_IM_TYPE.ItemValueList = "E,I"
        Me.EX_IM_TYPE.KeepIntegrity = True
        Me.EX_IM_TYPE.Location = New System.Drawing.Point(177, 4)
        Me.EX_IM_TYPE.Name = "EX_IM_TYPE"
        Me.EX_IM_TYPE.NextFocus = "FR_YMD"
        Me.EX_IM_TYPE.NullText = "--Select--"
        Me.EX_IM_TYPE.RequiredFor = ""
        Me.EX_IM_TYPE.SearchKeys = ""
        Me.EX_IM_TYPE.Size = New System.Drawing.Size(66, 22)
        Me.EX_IM_TYPE.TabIndex = 1
        Me.EX_IM_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.EX_IM_TYPE.ValueMember = "CODE"
        '
        'SVC_TYPE
        '
        Me.SVC_TYPE.CodeType = "CALRENOR.CodeService.SeaServiceType"
        Me.SVC_TYPE.ColumnWidths = ""
        Me.SVC_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.OnLoad
        Me.SVC_TYPE.DataParams = ""
        Me.SVC_TYPE.DefVal = ""
        Me.SVC_TYPE.DisplayMember = "NAME"
        Me.SVC_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SVC_TYPE.FormattingEnabled = True
        Me.SVC_TYPE.IsDataStateAware = True
        Me.SVC_TYPE.ItemDelimiter = ","
        Me.SVC_TYPE.ItemTextList = ""
        Me.SVC_TYPE.ItemValueList = ""
        Me.SVC_TYPE.KeepIntegrity = True
        Me.SVC_TYPE.Location = New System.Drawing.Point(436, 77)
        Me.SVC_TYPE.Name = "SVC_TYPE"
        Me.SVC_TYPE.NextFocus = "INS_USR"
        Me.SVC_TYPE.NullText = "--Select--"
        Me.SVC_TYPE.RequiredFor = ""
        Me.SVC_TYPE.SearchKeys = ""
        Me.SVC_TYPE.Size = New System.Drawing.Size(84, 22)
        Me.SVC_TYPE.TabIndex = 21
        Me.SVC_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.SVC_TYPE.ValueMember = "CODE"
        '
        'SLIP_YN
        '
        Me.SLIP_YN.CodeType = ""
        Me.SLIP_YN.ColumnWidths = ""
        Me.SLIP_YN.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.OnLoad
        Me.SLIP_YN.DataParams = ""
        Me.SLIP_YN.DefVal = "N"
        Me.SLIP_YN.DisplayMember = "NAME"
        Me.SLIP_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SLIP_YN.FormattingEnabled = True
        Me.SLIP_YN.IsDataStateAware = True
        Me.SLIP_YN.ItemDelimiter = ","
        Me.SLIP_YN.ItemTextList = "Yes,No"
        Me.SLIP_YN.ItemValueList = "Y,N"
        Me.SLIP_YN.KeepIntegrity = True
        Me.SLIP_YN.Location = New System.Drawing.Point(105, 52)
        Me.SLIP_YN.Name = "SLIP_YN"
        Me.SLIP_YN.NextFocus = "TAX_YN"
        Me.SLIP_YN.NullText = "--Select--"
        Me.SLIP_YN.RequiredFor = ""
        Me.SLIP_YN.SearchKeys = ""
        Me.SLIP_YN.Size = New System.Drawing.Size(65, 22)
        Me.SLIP_YN.TabIndex = 12
        Me.SLIP_YN.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.SLIP_YN.ValueMember = "CODE"
        '
        'REQ_SVC
        '
        Me.REQ_SVC.CodeType = "CALRENOR.CodeService.ServiceType"
        Me.REQ_SVC.ColumnWidths = ""
        Me.REQ_SVC.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.OnLoad
        Me.REQ_SVC.DataParams = ""
        Me.REQ_SVC.DefVal = ""
        Me.REQ_SVC.DisplayMember = "NAME"
        Me.REQ_SVC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.REQ_SVC.FormattingEnabled = True
        Me.REQ_SVC.IsDataStateAware = True
        Me.REQ_SVC.ItemDelimiter = ","
        Me.REQ_SVC.ItemTextList = ""
        Me.REQ_SVC.ItemValueList = ""
        Me.REQ_SVC.KeepIntegrity = True
        Me.REQ_SVC.Location = New System.Drawing.Point(105, 4)
        Me.REQ_SVC.Name = "REQ_SVC"
        Me.REQ_SVC.NextFocus = "EX_IM_TYPE"
        Me.REQ_SVC.NullText = "--Select--"
        Me.REQ_SVC.RequiredFor = ""
        Me.REQ_SVC.SearchKeys = ""
        Me.REQ_SVC.Size = New System.Drawing.Size(65, 22)
        Me.REQ_SVC.TabIndex = 0
        Me.REQ_SVC.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.REQ_SVC.ValueMember = "CODE"
        '
        'FARE_GRP_GB
        '
        Me.FARE_GRP_GB.CodeType = "CALRENOR.CodeService.FareGroup"
        Me.FARE_GRP_GB.ColumnWidths = ""
        Me.FARE_GRP_GB.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.OnLoad
        Me.FARE_GRP_GB.DataParams = ""
        Me.FARE_GRP_GB.DefVal = ""
        Me.FARE_GRP_GB.DisplayMember = "NAME"
        Me.FARE_GRP_GB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FARE_GRP_GB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FARE_GRP_GB.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FARE_GRP_GB.ForeColor = System.Drawing.Color.Black
        Me.FARE_GRP_GB.FormattingEnabled = True
        Me.FARE_GRP_GB.IsDataStateAware = True
        Me.FARE_GRP_GB.ItemDelimiter = ","
        Me.FARE_GRP_GB.ItemHeight = 13
        Me.FARE_GRP_GB.ItemTextList = ""
        Me.FARE_GRP_GB.ItemValueList = ""
        Me.FARE_GRP_GB.KeepIntegrity = True
        Me.FARE_GRP_GB.Location = New System.Drawing.Point(896, 137)
        Me.FARE_GRP_GB.Name = "FARE_GRP_GB"
        Me.FARE_GRP_GB.NextFocus = ""
        Me.FARE_GRP_GB.NullText = "--Select--"
        Me.FARE_GRP_GB.RequiredFor = ""
        Me.FARE_GRP_GB.SearchKeys = ""
        Me.FARE_GRP_GB.Size = New System.Drawing.Size(162, 21)
        Me.FARE_GRP_GB.TabIndex = 25
        Me.FARE_GRP_GB.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.FARE_GRP_GB.ValueMember = "CODE"
        '
        'WG_AIR
        '
        Me.WG_AIR.AllowClientBinding = True
        Me.WG_AIR.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.WG_AIR.DeleteRowConfirmation = True
        Me.WG_AIR.DisplayCurrentRow = False
        Me.WG_AIR.IsDataStateAware = True
        Me.WG_AIR.Location = New System.Drawing.Point(3, 114)
        Me.WG_AIR.MainView = Me.bgv_AIR
        Me.WG_AIR.Name = "WG_AIR"
        Me.WG_AIR.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRadioGroup1, Me.RepositoryItemCheckEdit2})
        Me.WG_AIR.SaveLayout = False
        Me.WG_AIR.Size = New System.Drawing.Size(1246, 407)
        Me.WG_AIR.TabIndex = 3
        Me.WG_AIR.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.WG_AIR.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.bgv_AIR})
        '
        'bgv_AIR
        '
        Me.bgv_AIR.Appearance.BandPanel.Options.UseTextOptions = True
        Me.bgv_AIR.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bgv_AIR.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand16, Me.gridBand1, Me.gridBand2, Me.gridBand6, Me.gridBand7, Me.gridBand8, Me.gridBand35, Me.GridBand29, Me.gridBand34, Me.gridBand37, Me.gridBand38, Me.gridBand9, Me.gridBand10, Me.gridBand11, Me.gridBand12, Me.gridBand13, Me.gridBand14, Me.GridBand17, Me.GridBand19, Me.GridBand20, Me.GridBand21, Me.GridBand22, Me.GridBand23, Me.GridBand24, Me.GridBand25, Me.GridBand26, Me.GridBand30, Me.GridBand31})
        Me.bgv_AIR.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn1, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.BandedGridColumn4, Me.GridColumn28, Me.GridColumn29, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7})
        Me.bgv_AIR.GridControl = Me.WG_AIR
        Me.bgv_AIR.Name = "bgv_AIR"
        Me.bgv_AIR.OptionsBehavior.Editable = False
        Me.bgv_AIR.OptionsBehavior.ReadOnly = True
        Me.bgv_AIR.OptionsPrint.AutoWidth = False
        Me.bgv_AIR.OptionsPrint.PrintHeader = False
        Me.bgv_AIR.OptionsView.ShowColumnHeaders = False
        Me.bgv_AIR.OptionsView.ShowGroupPanel = False
        '
        'gridBand16
        '
        Me.gridBand16.Columns.Add(Me.BandedGridColumn1)
        Me.gridBand16.Name = "gridBand16"
        Me.gridBand16.OptionsBand.AllowSize = False
        Me.gridBand16.Width = 41
        Me.Localizer1.SetWordID(Me.gridBand16, "")
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.BandedGridColumn1.FieldName = "CHK"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 41
        Me.Localizer1.SetWordID(Me.BandedGridColumn1, "")
        '
        'gridBand1
        '
        Me.gridBand1.Caption = "Seq"
        Me.gridBand1.Columns.Add(Me.GridColumn1)
        Me.gridBand1.MinWidth = 20
        Me.gridBand1.Name = "gridBand1"
        Me.gridBand1.OptionsBand.AllowSize = False
        Me.gridBand1.Width = 37
        Me.Localizer1.SetWordID(Me.gridBand1, "Seq")
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "SEQ"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.Width = 37
        Me.Localizer1.SetWordID(Me.GridColumn1, "GridColumn1")
        '
        'gridBand2
        '
        Me.gridBand2.Caption = "Customer"
        Me.gridBand2.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand4, Me.gridBand3, Me.gridBand5})
        Me.gridBand2.MinWidth = 20
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.OptionsBand.AllowSize = False
        Me.gridBand2.Width = 268
        Me.Localizer1.SetWordID(Me.gridBand2, "Customer")
        '
        'gridBand4
        '
        Me.gridBand4.Caption = "Code"
        Me.gridBand4.Columns.Add(Me.GridColumn2)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.OptionsBand.AllowSize = False
        Me.gridBand4.Width = 50
        Me.Localizer1.SetWordID(Me.gridBand4, "Code")
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.FieldName = "CUST_CD"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.Width = 50
        Me.Localizer1.SetWordID(Me.GridColumn2, "GridColumn2")
        '
        'gridBand3
        '
        Me.gridBand3.Caption = "G/Code"
        Me.gridBand3.Columns.Add(Me.GridColumn3)
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.OptionsBand.AllowSize = False
        Me.gridBand3.Width = 50
        Me.Localizer1.SetWordID(Me.gridBand3, "G/Code")
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.FieldName = "FCUST_GRP_CD"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.Width = 50
        Me.Localizer1.SetWordID(Me.GridColumn3, "GridColumn3")
        '
        'gridBand5
        '
        Me.gridBand5.Caption = "Name"
        Me.gridBand5.Columns.Add(Me.GridColumn4)
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.OptionsBand.AllowSize = False
        Me.gridBand5.Width = 168
        Me.Localizer1.SetWordID(Me.gridBand5, "Name")
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.FieldName = "CUST_NM"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.Width = 168
        Me.Localizer1.SetWordID(Me.GridColumn4, "GridColumn4")
        '
        'gridBand6
        '
        Me.gridBand6.Caption = "ETD/ETA"
        Me.gridBand6.Columns.Add(Me.GridColumn5)
        Me.gridBand6.MinWidth = 20
        Me.gridBand6.Name = "gridBand6"
        Me.gridBand6.OptionsBand.AllowSize = False
        Me.gridBand6.Width = 76
        Me.Localizer1.SetWordID(Me.gridBand6, "ETD/ETA")
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn5.FieldName = "ETD_ETA"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.Width = 76
        Me.Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        '
        'gridBand7
        '
        Me.gridBand7.Caption = "B/L No"
        Me.gridBand7.Columns.Add(Me.GridColumn6)
        Me.gridBand7.MinWidth = 20
        Me.gridBand7.Name = "gridBand7"
        Me.gridBand7.OptionsBand.AllowSize = False
        Me.gridBand7.Width = 109
        Me.Localizer1.SetWordID(Me.gridBand7, "B/L No")
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.FieldName = "MNGT_NO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.Width = 109
        Me.Localizer1.SetWordID(Me.GridColumn6, "GridColumn6")
        '
        'gridBand8
        '
        Me.gridBand8.Caption = "Invoice No"
        Me.gridBand8.Columns.Add(Me.GridColumn7)
        Me.gridBand8.MinWidth = 20
        Me.gridBand8.Name = "gridBand8"
        Me.gridBand8.OptionsBand.AllowSize = False
        Me.gridBand8.Width = 120
        Me.Localizer1.SetWordID(Me.gridBand8, "Invoice No")
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "GridColumn7"
        Me.GridColumn7.FieldName = "INV_NO"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.Width = 120
        Me.Localizer1.SetWordID(Me.GridColumn7, "GridColumn7")
        '
        'gridBand35
        '
        Me.gridBand35.Caption = "P/L CONFIRM"
        Me.gridBand35.Columns.Add(Me.BandedGridColumn2)
        Me.gridBand35.Name = "gridBand35"
        Me.gridBand35.OptionsBand.AllowSize = False
        Me.gridBand35.Width = 84
        Me.Localizer1.SetWordID(Me.gridBand35, "P/L CONFIRM")
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn2.Caption = "PL CON"
        Me.BandedGridColumn2.FieldName = "PL_CONFIRM_NM"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 84
        Me.Localizer1.SetWordID(Me.BandedGridColumn2, "PL CON")
        '
        'GridBand29
        '
        Me.GridBand29.Caption = "Inv Group No"
        Me.GridBand29.Columns.Add(Me.GridColumn25)
        Me.GridBand29.Name = "GridBand29"
        Me.GridBand29.OptionsBand.AllowSize = False
        Me.GridBand29.Width = 107
        Me.Localizer1.SetWordID(Me.GridBand29, "Inv Group No")
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "GridColumn25"
        Me.GridColumn25.FieldName = "INV_GRP_NO"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.Width = 107
        Me.Localizer1.SetWordID(Me.GridColumn25, "GridColumn25")
        '
        'gridBand34
        '
        Me.gridBand34.AppearanceHeader.ForeColor = System.Drawing.Color.Red
        Me.gridBand34.AppearanceHeader.Options.UseForeColor = True
        Me.gridBand34.Caption = "Item Name for Tax Invoice"
        Me.gridBand34.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand36, Me.gridBand32, Me.gridBand33})
        Me.gridBand34.Name = "gridBand34"
        Me.gridBand34.OptionsBand.AllowSize = False
        Me.gridBand34.Width = 196
        Me.Localizer1.SetWordID(Me.gridBand34, "Item Name for Tax Invoice")
        '
        'gridBand36
        '
        Me.gridBand36.Columns.Add(Me.BandedGridColumn4)
        Me.gridBand36.Name = "gridBand36"
        Me.gridBand36.Width = 33
        Me.Localizer1.SetWordID(Me.gridBand36, "")
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.BandedGridColumn4.FieldName = "FARE_CHK"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 33
        Me.Localizer1.SetWordID(Me.BandedGridColumn4, "")
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'gridBand32
        '
        Me.gridBand32.Caption = "Code"
        Me.gridBand32.Columns.Add(Me.GridColumn28)
        Me.gridBand32.Name = "gridBand32"
        Me.gridBand32.Width = 45
        Me.Localizer1.SetWordID(Me.gridBand32, "Code")
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.Caption = "Fare Group"
        Me.GridColumn28.FieldName = "FARE_GRP_GB"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.Width = 45
        Me.Localizer1.SetWordID(Me.GridColumn28, "Fare Group")
        '
        'gridBand33
        '
        Me.gridBand33.Caption = "Name"
        Me.gridBand33.Columns.Add(Me.GridColumn29)
        Me.gridBand33.Name = "gridBand33"
        Me.gridBand33.Width = 118
        Me.Localizer1.SetWordID(Me.gridBand33, "Name")
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Fare Group Name"
        Me.GridColumn29.FieldName = "FARE_GRP_GB_NM"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.Width = 118
        Me.Localizer1.SetWordID(Me.GridColumn29, "Fare Group Name")
        '
        'gridBand37
        '
        Me.gridBand37.Caption = "S/R No"
        Me.gridBand37.Columns.Add(Me.BandedGridColumn5)
        Me.gridBand37.Name = "gridBand37"
        Me.gridBand37.Width = 96
        Me.Localizer1.SetWordID(Me.gridBand37, "S/R No")
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "SR_NO"
        Me.BandedGridColumn5.FieldName = "SR_NO"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 96
        Me.Localizer1.SetWordID(Me.BandedGridColumn5, "SR_NO")
        '
        'gridBand38
        '
        Me.gridBand38.Caption = "M B/L No"
        Me.gridBand38.Columns.Add(Me.BandedGridColumn6)
        Me.gridBand38.Name = "gridBand38"
        Me.gridBand38.Width = 96
        Me.Localizer1.SetWordID(Me.gridBand38, "M B/L No")
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "MBL_NO"
        Me.BandedGridColumn6.FieldName = "MBL_NO"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 96
        Me.Localizer1.SetWordID(Me.BandedGridColumn6, "MBL_NO")
        '
        'gridBand9
        '
        Me.gridBand9.Caption = "C/I No"
        Me.gridBand9.Columns.Add(Me.GridColumn8)
        Me.gridBand9.MinWidth = 20
        Me.gridBand9.Name = "gridBand9"
        Me.Localizer1.SetWordID(Me.gridBand9, "C/I No")
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "GridColumn8"
        Me.GridColumn8.FieldName = "CI_NO"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.Width = 70
        Me.Localizer1.SetWordID(Me.GridColumn8, "GridColumn8")
        '
        'gridBand10
        '
        Me.gridBand10.Caption = "Port"
        Me.gridBand10.Columns.Add(Me.GridColumn9)
        Me.gridBand10.MinWidth = 20
        Me.gridBand10.Name = "gridBand10"
        Me.Localizer1.SetWordID(Me.gridBand10, "Port")
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "GridColumn9"
        Me.GridColumn9.FieldName = "PORT_CD"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.Width = 70
        Me.Localizer1.SetWordID(Me.GridColumn9, "GridColumn9")
        '
        'gridBand11
        '
        Me.gridBand11.Caption = "Ex-Rate"
        Me.gridBand11.Columns.Add(Me.GridColumn10)
        Me.gridBand11.MinWidth = 20
        Me.gridBand11.Name = "gridBand11"
        Me.gridBand11.Width = 61
        Me.Localizer1.SetWordID(Me.gridBand11, "Ex-Rate")
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.Caption = "GridColumn10"
        Me.GridColumn10.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "EXRT"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.Width = 61
        Me.Localizer1.SetWordID(Me.GridColumn10, "GridColumn10")
        '
        'gridBand12
        '
        Me.gridBand12.Caption = "QTY"
        Me.gridBand12.Columns.Add(Me.GridColumn11)
        Me.gridBand12.MinWidth = 20
        Me.gridBand12.Name = "gridBand12"
        Me.gridBand12.Width = 61
        Me.Localizer1.SetWordID(Me.gridBand12, "QTY")
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.Caption = "GridColumn11"
        Me.GridColumn11.DisplayFormat.FormatString = "###,###,##0.000"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "PKG"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.Width = 61
        Me.Localizer1.SetWordID(Me.GridColumn11, "GridColumn11")
        '
        'gridBand13
        '
        Me.gridBand13.Caption = "Unit Price"
        Me.gridBand13.Columns.Add(Me.GridColumn12)
        Me.gridBand13.MinWidth = 20
        Me.gridBand13.Name = "gridBand13"
        Me.gridBand13.Width = 61
        Me.Localizer1.SetWordID(Me.gridBand13, "Unit Price")
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn12.Caption = "GridColumn12"
        Me.GridColumn12.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "UNIT_PRC"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.Width = 61
        Me.Localizer1.SetWordID(Me.GridColumn12, "GridColumn12")
        '
        'gridBand14
        '
        Me.gridBand14.Caption = "Curr"
        Me.gridBand14.Columns.Add(Me.GridColumn13)
        Me.gridBand14.MinWidth = 20
        Me.gridBand14.Name = "gridBand14"
        Me.gridBand14.Width = 61
        Me.Localizer1.SetWordID(Me.gridBand14, "Curr")
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "GridColumn13"
        Me.GridColumn13.FieldName = "CURR_CD"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.Width = 61
        Me.Localizer1.SetWordID(Me.GridColumn13, "GridColumn13")
        '
        'GridBand17
        '
        Me.GridBand17.Caption = "Freight"
        Me.GridBand17.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand15, Me.GridBand18})
        Me.GridBand17.MinWidth = 20
        Me.GridBand17.Name = "GridBand17"
        Me.GridBand17.Width = 189
        Me.Localizer1.SetWordID(Me.GridBand17, "Freight")
        '
        'GridBand15
        '
        Me.GridBand15.Caption = "Foreign"
        Me.GridBand15.Columns.Add(Me.GridColumn14)
        Me.GridBand15.Name = "GridBand15"
        Me.GridBand15.Width = 79
        Me.Localizer1.SetWordID(Me.GridBand15, "Foreign")
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn14.Caption = "GridColumn14"
        Me.GridColumn14.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "FRT_AMT"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.Width = 79
        Me.Localizer1.SetWordID(Me.GridColumn14, "GridColumn14")
        '
        'GridBand18
        '
        Me.GridBand18.Caption = "Local"
        Me.GridBand18.Columns.Add(Me.GridColumn15)
        Me.GridBand18.Name = "GridBand18"
        Me.GridBand18.Width = 110
        Me.Localizer1.SetWordID(Me.GridBand18, "Local")
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn15.Caption = "GridColumn15"
        Me.GridColumn15.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "FRT_LOC_AMT"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.Width = 110
        Me.Localizer1.SetWordID(Me.GridColumn15, "GridColumn15")
        '
        'GridBand19
        '
        Me.GridBand19.Caption = "Other1"
        Me.GridBand19.Columns.Add(Me.GridColumn16)
        Me.GridBand19.MinWidth = 20
        Me.GridBand19.Name = "GridBand19"
        Me.GridBand19.Width = 61
        Me.Localizer1.SetWordID(Me.GridBand19, "Other1")
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.Caption = "GridColumn16"
        Me.GridColumn16.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "OTH1_AMT"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.Width = 61
        Me.Localizer1.SetWordID(Me.GridColumn16, "GridColumn16")
        '
        'GridBand20
        '
        Me.GridBand20.Caption = "Other2"
        Me.GridBand20.Columns.Add(Me.GridColumn17)
        Me.GridBand20.MinWidth = 20
        Me.GridBand20.Name = "GridBand20"
        Me.GridBand20.Width = 61
        Me.Localizer1.SetWordID(Me.GridBand20, "Other2")
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn17.Caption = "GridColumn17"
        Me.GridColumn17.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn17.FieldName = "OTH2_AMT"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.Width = 61
        Me.Localizer1.SetWordID(Me.GridColumn17, "GridColumn17")
        '
        'GridBand21
        '
        Me.GridBand21.Caption = "Other3"
        Me.GridBand21.Columns.Add(Me.GridColumn18)
        Me.GridBand21.MinWidth = 20
        Me.GridBand21.Name = "GridBand21"
        Me.GridBand21.Width = 61
        Me.Localizer1.SetWordID(Me.GridBand21, "Other3")
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn18.Caption = "GridColumn18"
        Me.GridColumn18.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn18.FieldName = "OTH3_AMT"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.Width = 61
        Me.Localizer1.SetWordID(Me.GridColumn18, "GridColumn18")
        '
        'GridBand22
        '
        Me.GridBand22.Caption = "Other4"
        Me.GridBand22.Columns.Add(Me.GridColumn19)
        Me.GridBand22.MinWidth = 20
        Me.GridBand22.Name = "GridBand22"
        Me.GridBand22.Width = 61
        Me.Localizer1.SetWordID(Me.GridBand22, "Other4")
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn19.Caption = "GridColumn19"
        Me.GridColumn19.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn19.FieldName = "OTH4_AMT"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.Width = 61
        Me.Localizer1.SetWordID(Me.GridColumn19, "GridColumn19")
        '
        'GridBand23
        '
        Me.GridBand23.Caption = "Other5"
        Me.GridBand23.Columns.Add(Me.GridColumn20)
        Me.GridBand23.MinWidth = 20
        Me.GridBand23.Name = "GridBand23"
        Me.Localizer1.SetWordID(Me.GridBand23, "Other5")
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn20.Caption = "GridColumn20"
        Me.GridColumn20.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn20.FieldName = "OTH5_AMT"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.Width = 70
        Me.Localizer1.SetWordID(Me.GridColumn20, "GridColumn20")
        '
        'GridBand24
        '
        Me.GridBand24.Caption = "Other"
        Me.GridBand24.Columns.Add(Me.GridColumn21)
        Me.GridBand24.Name = "GridBand24"
        Me.Localizer1.SetWordID(Me.GridBand24, "Other")
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn21.Caption = "GridColumn21"
        Me.GridColumn21.FieldName = "OTH_AMT"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.Width = 70
        Me.Localizer1.SetWordID(Me.GridColumn21, "GridColumn21")
        '
        'GridBand25
        '
        Me.GridBand25.Caption = "VAT"
        Me.GridBand25.Columns.Add(Me.GridColumn22)
        Me.GridBand25.Name = "GridBand25"
        Me.GridBand25.Width = 67
        Me.Localizer1.SetWordID(Me.GridBand25, "VAT")
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn22.Caption = "GridColumn22"
        Me.GridColumn22.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn22.FieldName = "VAT_AMT"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.Width = 67
        Me.Localizer1.SetWordID(Me.GridColumn22, "GridColumn22")
        '
        'GridBand26
        '
        Me.GridBand26.Caption = "Total"
        Me.GridBand26.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand27, Me.GridBand28})
        Me.GridBand26.Name = "GridBand26"
        Me.GridBand26.Width = 169
        Me.Localizer1.SetWordID(Me.GridBand26, "Total")
        '
        'GridBand27
        '
        Me.GridBand27.Caption = "Foreign"
        Me.GridBand27.Columns.Add(Me.GridColumn23)
        Me.GridBand27.Name = "GridBand27"
        Me.GridBand27.Width = 83
        Me.Localizer1.SetWordID(Me.GridBand27, "Foreign")
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn23.Caption = "GridColumn23"
        Me.GridColumn23.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn23.FieldName = "TOT_AMT"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.Width = 83
        Me.Localizer1.SetWordID(Me.GridColumn23, "GridColumn23")
        '
        'GridBand28
        '
        Me.GridBand28.Caption = "Local"
        Me.GridBand28.Columns.Add(Me.GridColumn24)
        Me.GridBand28.Name = "GridBand28"
        Me.GridBand28.Width = 86
        Me.Localizer1.SetWordID(Me.GridBand28, "Local")
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn24.Caption = "GridColumn24"
        Me.GridColumn24.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn24.FieldName = "TOT_LOC_AMT"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.Width = 86
        Me.Localizer1.SetWordID(Me.GridColumn24, "GridColumn24")
        '
        'GridBand30
        '
        Me.GridBand30.Caption = "Slip No"
        Me.GridBand30.Columns.Add(Me.GridColumn26)
        Me.GridBand30.Name = "GridBand30"
        Me.GridBand30.Width = 75
        Me.Localizer1.SetWordID(Me.GridBand30, "Slip No")
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "GridColumn26"
        Me.GridColumn26.FieldName = "SLIP_NO"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.Localizer1.SetWordID(Me.GridColumn26, "GridColumn26")
        '
        'GridBand31
        '
        Me.GridBand31.Caption = "Tax No"
        Me.GridBand31.Columns.Add(Me.GridColumn27)
        Me.GridBand31.Name = "GridBand31"
        Me.GridBand31.Width = 60
        Me.Localizer1.SetWordID(Me.GridBand31, "Tax No")
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "GridColumn27"
        Me.GridColumn27.FieldName = "TAX_BILL_NO"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.Width = 60
        Me.Localizer1.SetWordID(Me.GridColumn27, "GridColumn27")
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "BandedGridColumn3"
        Me.BandedGridColumn3.FieldName = "PL_CONFIRM"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.Localizer1.SetWordID(Me.BandedGridColumn3, "BandedGridColumn3")
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.Caption = "TAX_RMK"
        Me.BandedGridColumn7.FieldName = "TAX_RMK"
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.Localizer1.SetWordID(Me.BandedGridColumn7, "TAX_RMK")
        '
        'RepositoryItemRadioGroup1
        '
        Me.RepositoryItemRadioGroup1.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Y"c, "Yes"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N"c, "No")})
        Me.RepositoryItemRadioGroup1.Name = "RepositoryItemRadioGroup1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.T_TOT_LOC_AMT)
        Me.PanelControl1.Controls.Add(Me.T_OTH_AMT)
        Me.PanelControl1.Controls.Add(Me.T_OTH5_AMT)
        Me.PanelControl1.Controls.Add(Me.T_TOT_AMT)
        Me.PanelControl1.Controls.Add(Me.T_OTH2_AMT)
        Me.PanelControl1.Controls.Add(Me.Label18)
        Me.PanelControl1.Controls.Add(Me.Label15)
        Me.PanelControl1.Controls.Add(Me.Label12)
        Me.PanelControl1.Controls.Add(Me.T_OTH4_AMT)
        Me.PanelControl1.Controls.Add(Me.Label20)
        Me.PanelControl1.Controls.Add(Me.Label17)
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Controls.Add(Me.Label19)
        Me.PanelControl1.Controls.Add(Me.Label11)
        Me.PanelControl1.Controls.Add(Me.Label16)
        Me.PanelControl1.Controls.Add(Me.T_OTH1_AMT)
        Me.PanelControl1.Controls.Add(Me.Label13)
        Me.PanelControl1.Controls.Add(Me.Label10)
        Me.PanelControl1.Controls.Add(Me.T_VAT_AMT)
        Me.PanelControl1.Controls.Add(Me.T_FRT_LOC_AMT)
        Me.PanelControl1.Controls.Add(Me.T_OTH3_AMT)
        Me.PanelControl1.Controls.Add(Me.T_FRT_AMT)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 528)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(800, 80)
        Me.PanelControl1.TabIndex = 1
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        '
        'T_TOT_LOC_AMT
        '
        Me.T_TOT_LOC_AMT.AllowSpace = False
        Me.T_TOT_LOC_AMT.BindingPropertyName = "Text"
        Me.T_TOT_LOC_AMT.DefVal = ""
        Me.T_TOT_LOC_AMT.Format = "###,##0.##"
        Me.T_TOT_LOC_AMT.IsDataStateAware = True
        Me.T_TOT_LOC_AMT.Location = New System.Drawing.Point(502, 53)
        Me.T_TOT_LOC_AMT.Name = "T_TOT_LOC_AMT"
        Me.T_TOT_LOC_AMT.NextFocus = "WG_AIR"
        Me.T_TOT_LOC_AMT.ReadOnly = True
        Me.T_TOT_LOC_AMT.RequiredFor = ""
        Me.T_TOT_LOC_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_TOT_LOC_AMT.TabIndex = 10
        Me.T_TOT_LOC_AMT.Text = "0"
        Me.T_TOT_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_TOT_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_TOT_LOC_AMT.Value = 0.0R
        '
        'T_OTH_AMT
        '
        Me.T_OTH_AMT.AllowSpace = False
        Me.T_OTH_AMT.BindingPropertyName = "Text"
        Me.T_OTH_AMT.DefVal = ""
        Me.T_OTH_AMT.Format = "###,##0.##"
        Me.T_OTH_AMT.IsDataStateAware = True
        Me.T_OTH_AMT.Location = New System.Drawing.Point(674, 29)
        Me.T_OTH_AMT.Name = "T_OTH_AMT"
        Me.T_OTH_AMT.NextFocus = "WG_AIR"
        Me.T_OTH_AMT.ReadOnly = True
        Me.T_OTH_AMT.RequiredFor = ""
        Me.T_OTH_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_OTH_AMT.TabIndex = 7
        Me.T_OTH_AMT.Text = "0"
        Me.T_OTH_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_OTH_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_OTH_AMT.Value = 0.0R
        '
        'T_OTH5_AMT
        '
        Me.T_OTH5_AMT.AllowSpace = False
        Me.T_OTH5_AMT.BindingPropertyName = "Text"
        Me.T_OTH5_AMT.DefVal = ""
        Me.T_OTH5_AMT.Format = "###,##0.##"
        Me.T_OTH5_AMT.IsDataStateAware = True
        Me.T_OTH5_AMT.Location = New System.Drawing.Point(502, 29)
        Me.T_OTH5_AMT.Name = "T_OTH5_AMT"
        Me.T_OTH5_AMT.NextFocus = "WG_AIR"
        Me.T_OTH5_AMT.ReadOnly = True
        Me.T_OTH5_AMT.RequiredFor = ""
        Me.T_OTH5_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_OTH5_AMT.TabIndex = 6
        Me.T_OTH5_AMT.Text = "0"
        Me.T_OTH5_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_OTH5_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_OTH5_AMT.Value = 0.0R
        '
        'T_TOT_AMT
        '
        Me.T_TOT_AMT.AllowSpace = False
        Me.T_TOT_AMT.BindingPropertyName = "Text"
        Me.T_TOT_AMT.DefVal = ""
        Me.T_TOT_AMT.Format = "###,##0.##"
        Me.T_TOT_AMT.IsDataStateAware = True
        Me.T_TOT_AMT.Location = New System.Drawing.Point(309, 53)
        Me.T_TOT_AMT.Name = "T_TOT_AMT"
        Me.T_TOT_AMT.NextFocus = "WG_AIR"
        Me.T_TOT_AMT.ReadOnly = True
        Me.T_TOT_AMT.RequiredFor = ""
        Me.T_TOT_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_TOT_AMT.TabIndex = 9
        Me.T_TOT_AMT.Text = "0"
        Me.T_TOT_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_TOT_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_TOT_AMT.Value = 0.0R
        '
        'T_OTH2_AMT
        '
        Me.T_OTH2_AMT.AllowSpace = False
        Me.T_OTH2_AMT.BindingPropertyName = "Text"
        Me.T_OTH2_AMT.DefVal = ""
        Me.T_OTH2_AMT.Format = "###,##0.##"
        Me.T_OTH2_AMT.IsDataStateAware = True
        Me.T_OTH2_AMT.Location = New System.Drawing.Point(674, 5)
        Me.T_OTH2_AMT.Name = "T_OTH2_AMT"
        Me.T_OTH2_AMT.NextFocus = "WG_AIR"
        Me.T_OTH2_AMT.ReadOnly = True
        Me.T_OTH2_AMT.RequiredFor = ""
        Me.T_OTH2_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_OTH2_AMT.TabIndex = 3
        Me.T_OTH2_AMT.Text = "0"
        Me.T_OTH2_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_OTH2_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_OTH2_AMT.Value = 0.0R
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.LabelFor = Nothing
        Me.Label18.Location = New System.Drawing.Point(429, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 14)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Total Local"
        Me.Localizer1.SetWordID(Me.Label18, "Total Local")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.LabelFor = Nothing
        Me.Label15.Location = New System.Drawing.Point(224, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 14)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Total Foreign"
        Me.Localizer1.SetWordID(Me.Label15, "Total Foreign")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.LabelFor = Nothing
        Me.Label12.Location = New System.Drawing.Point(71, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 14)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "VAT"
        Me.Localizer1.SetWordID(Me.Label12, "VAT")
        '
        'T_OTH4_AMT
        '
        Me.T_OTH4_AMT.AllowSpace = False
        Me.T_OTH4_AMT.BindingPropertyName = "Text"
        Me.T_OTH4_AMT.DefVal = ""
        Me.T_OTH4_AMT.Format = "###,##0.##"
        Me.T_OTH4_AMT.IsDataStateAware = True
        Me.T_OTH4_AMT.Location = New System.Drawing.Point(309, 29)
        Me.T_OTH4_AMT.Name = "T_OTH4_AMT"
        Me.T_OTH4_AMT.NextFocus = "WG_AIR"
        Me.T_OTH4_AMT.ReadOnly = True
        Me.T_OTH4_AMT.RequiredFor = ""
        Me.T_OTH4_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_OTH4_AMT.TabIndex = 5
        Me.T_OTH4_AMT.Text = "0"
        Me.T_OTH4_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_OTH4_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_OTH4_AMT.Value = 0.0R
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.LabelFor = Nothing
        Me.Label20.Location = New System.Drawing.Point(630, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 14)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Other"
        Me.Localizer1.SetWordID(Me.Label20, "Other")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.LabelFor = Nothing
        Me.Label17.Location = New System.Drawing.Point(450, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 14)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Other5"
        Me.Localizer1.SetWordID(Me.Label17, "Other5")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.LabelFor = Nothing
        Me.Label14.Location = New System.Drawing.Point(258, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 14)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Other4"
        Me.Localizer1.SetWordID(Me.Label14, "Other4")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.LabelFor = Nothing
        Me.Label19.Location = New System.Drawing.Point(623, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 14)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Other2"
        Me.Localizer1.SetWordID(Me.Label19, "Other2")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.LabelFor = Nothing
        Me.Label11.Location = New System.Drawing.Point(54, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 14)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Other3"
        Me.Localizer1.SetWordID(Me.Label11, "Other3")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.LabelFor = Nothing
        Me.Label16.Location = New System.Drawing.Point(450, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 14)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Other1"
        Me.Localizer1.SetWordID(Me.Label16, "Other1")
        '
        'T_OTH1_AMT
        '
        Me.T_OTH1_AMT.AllowSpace = False
        Me.T_OTH1_AMT.BindingPropertyName = "Text"
        Me.T_OTH1_AMT.DefVal = ""
        Me.T_OTH1_AMT.Format = "###,##0.##"
        Me.T_OTH1_AMT.IsDataStateAware = True
        Me.T_OTH1_AMT.Location = New System.Drawing.Point(502, 5)
        Me.T_OTH1_AMT.Name = "T_OTH1_AMT"
        Me.T_OTH1_AMT.NextFocus = "WG_AIR"
        Me.T_OTH1_AMT.ReadOnly = True
        Me.T_OTH1_AMT.RequiredFor = ""
        Me.T_OTH1_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_OTH1_AMT.TabIndex = 2
        Me.T_OTH1_AMT.Text = "0"
        Me.T_OTH1_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_OTH1_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_OTH1_AMT.Value = 0.0R
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.LabelFor = Nothing
        Me.Label13.Location = New System.Drawing.Point(226, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 14)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Freight Local"
        Me.Localizer1.SetWordID(Me.Label13, "Freight Local")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.LabelFor = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 14)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Freight Foreign"
        Me.Localizer1.SetWordID(Me.Label10, "Freight Foreign")
        '
        'T_VAT_AMT
        '
        Me.T_VAT_AMT.AllowSpace = False
        Me.T_VAT_AMT.BindingPropertyName = "Text"
        Me.T_VAT_AMT.DefVal = ""
        Me.T_VAT_AMT.Format = "###,##0.##"
        Me.T_VAT_AMT.IsDataStateAware = True
        Me.T_VAT_AMT.Location = New System.Drawing.Point(105, 53)
        Me.T_VAT_AMT.Name = "T_VAT_AMT"
        Me.T_VAT_AMT.NextFocus = "WG_AIR"
        Me.T_VAT_AMT.ReadOnly = True
        Me.T_VAT_AMT.RequiredFor = ""
        Me.T_VAT_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_VAT_AMT.TabIndex = 8
        Me.T_VAT_AMT.Text = "0"
        Me.T_VAT_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_VAT_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_VAT_AMT.Value = 0.0R
        '
        'T_FRT_LOC_AMT
        '
        Me.T_FRT_LOC_AMT.AllowSpace = False
        Me.T_FRT_LOC_AMT.BindingPropertyName = "Text"
        Me.T_FRT_LOC_AMT.DefVal = ""
        Me.T_FRT_LOC_AMT.Format = "###,##0.##"
        Me.T_FRT_LOC_AMT.IsDataStateAware = True
        Me.T_FRT_LOC_AMT.Location = New System.Drawing.Point(309, 5)
        Me.T_FRT_LOC_AMT.Name = "T_FRT_LOC_AMT"
        Me.T_FRT_LOC_AMT.NextFocus = "WG_AIR"
        Me.T_FRT_LOC_AMT.ReadOnly = True
        Me.T_FRT_LOC_AMT.RequiredFor = ""
        Me.T_FRT_LOC_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_FRT_LOC_AMT.TabIndex = 1
        Me.T_FRT_LOC_AMT.Text = "0"
        Me.T_FRT_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_FRT_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_FRT_LOC_AMT.Value = 0.0R
        '
        'T_OTH3_AMT
        '
        Me.T_OTH3_AMT.AllowSpace = False
        Me.T_OTH3_AMT.BindingPropertyName = "Text"
        Me.T_OTH3_AMT.DefVal = ""
        Me.T_OTH3_AMT.Format = "###,##0.##"
        Me.T_OTH3_AMT.IsDataStateAware = True
        Me.T_OTH3_AMT.Location = New System.Drawing.Point(105, 29)
        Me.T_OTH3_AMT.Name = "T_OTH3_AMT"
        Me.T_OTH3_AMT.NextFocus = "WG_AIR"
        Me.T_OTH3_AMT.ReadOnly = True
        Me.T_OTH3_AMT.RequiredFor = ""
        Me.T_OTH3_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_OTH3_AMT.TabIndex = 4
        Me.T_OTH3_AMT.Text = "0"
        Me.T_OTH3_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_OTH3_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_OTH3_AMT.Value = 0.0R
        '
        'T_FRT_AMT
        '
        Me.T_FRT_AMT.AllowSpace = False
        Me.T_FRT_AMT.BindingPropertyName = "Text"
        Me.T_FRT_AMT.DefVal = ""
        Me.T_FRT_AMT.Format = "###,##0.##"
        Me.T_FRT_AMT.IsDataStateAware = True
        Me.T_FRT_AMT.Location = New System.Drawing.Point(105, 5)
        Me.T_FRT_AMT.Name = "T_FRT_AMT"
        Me.T_FRT_AMT.NextFocus = "WG_AIR"
        Me.T_FRT_AMT.ReadOnly = True
        Me.T_FRT_AMT.RequiredFor = ""
        Me.T_FRT_AMT.Size = New System.Drawing.Size(116, 22)
        Me.T_FRT_AMT.TabIndex = 0
        Me.T_FRT_AMT.Text = "0"
        Me.T_FRT_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_FRT_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_FRT_AMT.Value = 0.0R
        '
        'btnSearch
        '
        Me.btnSearch.Action = "SearchData"
        Me.btnSearch.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnSearch.ButtonType = CALRENOR.SC.UI.ButtonTypes.Search
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(719, 4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(87, 25)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Se&arch"
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        '
        'btnPrint
        '
        Me.btnPrint.Action = "PrintData"
        Me.btnPrint.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPrint.ButtonType = CALRENOR.SC.UI.ButtonTypes.Print
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(811, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(87, 25)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "&Print"
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        '
        'btnExcel
        '
        Me.btnExcel.Action = "ExcelData"
        Me.btnExcel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnExcel.ButtonType = CALRENOR.SC.UI.ButtonTypes.Excel
        Me.btnExcel.Image = CType(resources.GetObject("btnExcel.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(903, 4)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(87, 25)
        Me.btnExcel.TabIndex = 2
        Me.btnExcel.Text = "&Excel"
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        '
        'btnSave
        '
        Me.btnSave.Action = ""
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnSave.ButtonType = CALRENOR.SC.UI.ButtonTypes.Normal
        Me.btnSave.Location = New System.Drawing.Point(995, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(122, 25)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Group No Create"
        Me.Localizer1.SetWordID(Me.btnSave, "Group No Create")
        '
        'palAutoButton
        '
        Me.palAutoButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.palAutoButton.Controls.Add(Me.btnDelete)
        Me.palAutoButton.Controls.Add(Me.btnSave)
        Me.palAutoButton.Controls.Add(Me.btnSearch)
        Me.palAutoButton.Controls.Add(Me.btnExcel)
        Me.palAutoButton.Controls.Add(Me.btnPrint)
        Me.palAutoButton.Location = New System.Drawing.Point(6, 5)
        Me.palAutoButton.Name = "palAutoButton"
        Me.palAutoButton.Size = New System.Drawing.Size(1251, 32)
        Me.palAutoButton.TabIndex = 1
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'btnDelete
        '
        Me.btnDelete.Action = "DeleteData"
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnDelete.ButtonType = CALRENOR.SC.UI.ButtonTypes.Normal
        Me.btnDelete.Location = New System.Drawing.Point(1122, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(122, 25)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Group No Delete"
        Me.Localizer1.SetWordID(Me.btnDelete, "&Delete")
        '
        'CHK_ALL
        '
        Me.CHK_ALL.Location = New System.Drawing.Point(35, 127)
        Me.CHK_ALL.Name = "CHK_ALL"
        Me.CHK_ALL.Properties.Caption = ""
        Me.CHK_ALL.Size = New System.Drawing.Size(18, 19)
        Me.CHK_ALL.TabIndex = 4
        Me.Localizer1.SetWordID(Me.CHK_ALL, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.btnRemarkUpdate)
        Me.Panel1.Controls.Add(Me.TAX_RMK)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.PanelControl2)
        Me.Panel1.Controls.Add(Me.FARE_GRP_GB)
        Me.Panel1.Controls.Add(Me.CHK_ALL_TAX)
        Me.Panel1.Controls.Add(Me.CHK_ALL)
        Me.Panel1.Controls.Add(Me.WG_AIR)
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1253, 614)
        Me.Panel1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'btnRemarkUpdate
        '
        Me.btnRemarkUpdate.Action = "SaveData"
        Me.btnRemarkUpdate.ButtonType = CALRENOR.SC.UI.ButtonTypes.Save
        Me.btnRemarkUpdate.Image = CType(resources.GetObject("btnRemarkUpdate.Image"), System.Drawing.Image)
        Me.btnRemarkUpdate.Location = New System.Drawing.Point(821, 562)
        Me.btnRemarkUpdate.Name = "btnRemarkUpdate"
        Me.btnRemarkUpdate.Size = New System.Drawing.Size(110, 45)
        Me.btnRemarkUpdate.TabIndex = 31
        Me.btnRemarkUpdate.Text = "&Save"
        Me.Localizer1.SetWordID(Me.btnRemarkUpdate, "Remark Update")
        '
        'TAX_RMK
        '
        Me.TAX_RMK.DefVal = ""
        Me.TAX_RMK.IsDataStateAware = True
        Me.TAX_RMK.Location = New System.Drawing.Point(936, 527)
        Me.TAX_RMK.MaxLength = 500
        Me.TAX_RMK.Multiline = True
        Me.TAX_RMK.Name = "TAX_RMK"
        Me.TAX_RMK.NextFocus = "RMK"
        Me.TAX_RMK.RequiredFor = ""
        Me.TAX_RMK.Size = New System.Drawing.Size(313, 81)
        Me.TAX_RMK.TabIndex = 27
        Me.TAX_RMK.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.LabelFor = Nothing
        Me.Label32.Location = New System.Drawing.Point(871, 544)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 14)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "Remark"
        Me.Localizer1.SetWordID(Me.Label32, "Remark")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.LabelFor = Nothing
        Me.Label30.Location = New System.Drawing.Point(863, 528)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 14)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "Group Tax"
        Me.Localizer1.SetWordID(Me.Label30, "Group Tax")
        '
        'CHK_ALL_TAX
        '
        Me.CHK_ALL_TAX.Location = New System.Drawing.Point(871, 138)
        Me.CHK_ALL_TAX.Name = "CHK_ALL_TAX"
        Me.CHK_ALL_TAX.Properties.Caption = ""
        Me.CHK_ALL_TAX.Size = New System.Drawing.Size(18, 19)
        Me.CHK_ALL_TAX.TabIndex = 4
        Me.Localizer1.SetWordID(Me.CHK_ALL_TAX, "")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        Me.Localizer1.SetWordID(Me.DEPT_NM, "")
        Me.Localizer1.SetWordID(Me.DEPT_CD, "")
        Me.Localizer1.SetWordID(Me.Label31, "Dept Code")
        Me.Localizer1.SetWordID(Me.Label29, "~")
        Me.Localizer1.SetWordID(Me.Label28, "~")
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        Me.Localizer1.SetWordID(Me.INS_USR, "")
        Me.Localizer1.SetWordID(Me.Label26, "Tax Issue Month")
        Me.Localizer1.SetWordID(Me.INS_USR_NM, "")
        Me.Localizer1.SetWordID(Me.Label27, "USER ID")
        Me.Localizer1.SetWordID(Me.Label8, "Service Type")
        Me.Localizer1.SetWordID(Me.Label24, "#1")
        Me.Localizer1.SetWordID(Me.Label23, "#1")
        Me.Localizer1.SetWordID(Me.Label22, "#1")
        Me.Localizer1.SetWordID(Me.Label25, "#1")
        Me.Localizer1.SetWordID(Me.Label21, "#1")
        Me.Localizer1.SetWordID(Me.Label7, "Other Charge")
        Me.Localizer1.SetWordID(Me.Label4, "INV Group No")
        Me.Localizer1.SetWordID(Me.Label9, "Print Type")
        Me.Localizer1.SetWordID(Me.Label6, "Tax Date")
        Me.Localizer1.SetWordID(Me.Label3, "Slip(Y/N)")
        Me.Localizer1.SetWordID(Me.Label5, "* Invoice Date")
        Me.Localizer1.SetWordID(Me.Label2, "Port")
        Me.Localizer1.SetWordID(Me.Label1, "* Service")
        Me.Localizer1.SetWordID(Me.btnTax, "TAX")
        Me.Localizer1.SetWordID(Me.OTH5, "")
        Me.Localizer1.SetWordID(Me.OTH4, "")
        Me.Localizer1.SetWordID(Me.OTH3, "")
        Me.Localizer1.SetWordID(Me.OTH2, "")
        Me.Localizer1.SetWordID(Me.OTH1, "")
        Me.Localizer1.SetWordID(Me.INV_GRP_NO, "")
        Me.Localizer1.SetWordID(Me.POL_NM, "")
        Me.Localizer1.SetWordID(Me.CUST_NM, "")
        Me.Localizer1.SetWordID(Me.PORT_CD, "")
        Me.Localizer1.SetWordID(Me.CUST_CD, "")
        Me.Localizer1.SetWordID(Me.PRINT_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.CUST_TYPE, "Customer")
        Me.Localizer1.SetWordID(Me.TO_TAX_YMD, "")
        Me.Localizer1.SetWordID(Me.TO_YMD, "")
        Me.Localizer1.SetWordID(Me.FR_TAX_YMD, "")
        Me.Localizer1.SetWordID(Me.FR_YMD, "")
        Me.Localizer1.SetWordID(Me.TAX_YN, "No")
        Me.Localizer1.SetWordID(Me.EX_IM_TYPE, "Export")
        Me.Localizer1.SetWordID(Me.SVC_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.SLIP_YN, "No")
        Me.Localizer1.SetWordID(Me.REQ_SVC, "--Select--")
        Me.Localizer1.SetWordID(Me.FARE_GRP_GB, "--Select--")
        Me.Localizer1.SetWordID(Me.WG_AIR, "")
        Me.Localizer1.SetWordID(Me.gridBand16, "")
        Me.Localizer1.SetWordID(Me.BandedGridColumn1, "")
        Me.Localizer1.SetWordID(Me.gridBand1, "Seq")
        Me.Localizer1.SetWordID(Me.GridColumn1, "GridColumn1")
        Me.Localizer1.SetWordID(Me.gridBand2, "Customer")
        Me.Localizer1.SetWordID(Me.gridBand4, "Code")
        Me.Localizer1.SetWordID(Me.GridColumn2, "GridColumn2")
        Me.Localizer1.SetWordID(Me.gridBand3, "G/Code")
        Me.Localizer1.SetWordID(Me.GridColumn3, "GridColumn3")
        Me.Localizer1.SetWordID(Me.gridBand5, "Name")
        Me.Localizer1.SetWordID(Me.GridColumn4, "GridColumn4")
        Me.Localizer1.SetWordID(Me.gridBand6, "ETD/ETA")
        Me.Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        Me.Localizer1.SetWordID(Me.gridBand7, "B/L No")
        Me.Localizer1.SetWordID(Me.GridColumn6, "GridColumn6")
        Me.Localizer1.SetWordID(Me.gridBand8, "Invoice No")
        Me.Localizer1.SetWordID(Me.GridColumn7, "GridColumn7")
        Me.Localizer1.SetWordID(Me.gridBand35, "P/L CONFIRM")
        Me.Localizer1.SetWordID(Me.BandedGridColumn2, "PL CON")
        Me.Localizer1.SetWordID(Me.GridBand29, "Inv Group No")
        Me.Localizer1.SetWordID(Me.GridColumn25, "GridColumn25")
        Me.Localizer1.SetWordID(Me.gridBand34, "Item Name for Tax Invoice")
        Me.Localizer1.SetWordID(Me.gridBand36, "")
        Me.Localizer1.SetWordID(Me.BandedGridColumn4, "")
        Me.Localizer1.SetWordID(Me.gridBand32, "Code")
        Me.Localizer1.SetWordID(Me.GridColumn28, "Fare Group")
        Me.Localizer1.SetWordID(Me.gridBand33, "Name")
        Me.Localizer1.SetWordID(Me.GridColumn29, "Fare Group Name")
        Me.Localizer1.SetWordID(Me.gridBand37, "S/R No")
        Me.Localizer1.SetWordID(Me.BandedGridColumn5, "SR_NO")
        Me.Localizer1.SetWordID(Me.gridBand38, "M B/L No")
        Me.Localizer1.SetWordID(Me.BandedGridColumn6, "MBL_NO")
        Me.Localizer1.SetWordID(Me.gridBand9, "C/I No")
        Me.Localizer1.SetWordID(Me.GridColumn8, "GridColumn8")
        Me.Localizer1.SetWordID(Me.gridBand10, "Port")
        Me.Localizer1.SetWordID(Me.GridColumn9, "GridColumn9")
        Me.Localizer1.SetWordID(Me.gridBand11, "Ex-Rate")
        Me.Localizer1.SetWordID(Me.GridColumn10, "GridColumn10")
        Me.Localizer1.SetWordID(Me.gridBand12, "QTY")
        Me.Localizer1.SetWordID(Me.GridColumn11, "GridColumn11")
        Me.Localizer1.SetWordID(Me.gridBand13, "Unit Price")
        Me.Localizer1.SetWordID(Me.GridColumn12, "GridColumn12")
        Me.Localizer1.SetWordID(Me.gridBand14, "Curr")
        Me.Localizer1.SetWordID(Me.GridColumn13, "GridColumn13")
        Me.Localizer1.SetWordID(Me.GridBand17, "Freight")
        Me.Localizer1.SetWordID(Me.GridBand15, "Foreign")
        Me.Localizer1.SetWordID(Me.GridColumn14, "GridColumn14")
        Me.Localizer1.SetWordID(Me.GridBand18, "Local")
        Me.Localizer1.SetWordID(Me.GridColumn15, "GridColumn15")
        Me.Localizer1.SetWordID(Me.GridBand19, "Other1")
        Me.Localizer1.SetWordID(Me.GridColumn16, "GridColumn16")
        Me.Localizer1.SetWordID(Me.GridBand20, "Other2")
        Me.Localizer1.SetWordID(Me.GridColumn17, "GridColumn17")
        Me.Localizer1.SetWordID(Me.GridBand21, "Other3")
        Me.Localizer1.SetWordID(Me.GridColumn18, "GridColumn18")
        Me.Localizer1.SetWordID(Me.GridBand22, "Other4")
        Me.Localizer1.SetWordID(Me.GridColumn19, "GridColumn19")
        Me.Localizer1.SetWordID(Me.GridBand23, "Other5")
        Me.Localizer1.SetWordID(Me.GridColumn20, "GridColumn20")
        Me.Localizer1.SetWordID(Me.GridBand24, "Other")
        Me.Localizer1.SetWordID(Me.GridColumn21, "GridColumn21")
        Me.Localizer1.SetWordID(Me.GridBand25, "VAT")
        Me.Localizer1.SetWordID(Me.GridColumn22, "GridColumn22")
        Me.Localizer1.SetWordID(Me.GridBand26, "Total")
        Me.Localizer1.SetWordID(Me.GridBand27, "Foreign")
        Me.Localizer1.SetWordID(Me.GridColumn23, "GridColumn23")
        Me.Localizer1.SetWordID(Me.GridBand28, "Local")
        Me.Localizer1.SetWordID(Me.GridColumn24, "GridColumn24")
        Me.Localizer1.SetWordID(Me.GridBand30, "Slip No")
        Me.Localizer1.SetWordID(Me.GridColumn26, "GridColumn26")
        Me.Localizer1.SetWordID(Me.GridBand31, "Tax No")
        Me.Localizer1.SetWordID(Me.GridColumn27, "GridColumn27")
        Me.Localizer1.SetWordID(Me.BandedGridColumn3, "BandedGridColumn3")
        Me.Localizer1.SetWordID(Me.BandedGridColumn7, "TAX_RMK")
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        Me.Localizer1.SetWordID(Me.T_TOT_LOC_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_OTH_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_OTH5_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_TOT_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_OTH2_AMT, "0")
        Me.Localizer1.SetWordID(Me.Label18, "Total Local")
        Me.Localizer1.SetWordID(Me.Label15, "Total Foreign")
        Me.Localizer1.SetWordID(Me.Label12, "VAT")
        Me.Localizer1.SetWordID(Me.T_OTH4_AMT, "0")
        Me.Localizer1.SetWordID(Me.Label20, "Other")
        Me.Localizer1.SetWordID(Me.Label17, "Other5")
        Me.Localizer1.SetWordID(Me.Label14, "Other4")
        Me.Localizer1.SetWordID(Me.Label19, "Other2")
        Me.Localizer1.SetWordID(Me.Label11, "Other3")
        Me.Localizer1.SetWordID(Me.Label16, "Other1")
        Me.Localizer1.SetWordID(Me.T_OTH1_AMT, "0")
        Me.Localizer1.SetWordID(Me.Label13, "Freight Local")
        Me.Localizer1.SetWordID(Me.Label10, "Freight Foreign")
        Me.Localizer1.SetWordID(Me.T_VAT_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_FRT_LOC_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_OTH3_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_FRT_AMT, "0")
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        Me.Localizer1.SetWordID(Me.btnSave, "Group No Create")
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        Me.Localizer1.SetWordID(Me.btnDelete, "&Delete")
        Me.Localizer1.SetWordID(Me.CHK_ALL, "")
        Me.Localizer1.SetWordID(Me.Panel1, "")
        Me.Localizer1.SetWordID(Me.btnRemarkUpdate, "Remark Update")
        Me.Localizer1.SetWordID(Me.TAX_RMK, "")
        Me.Localizer1.SetWordID(Me.Label32, "Remark")
        Me.Localizer1.SetWordID(Me.Label30, "Group Tax")
        Me.Localizer1.SetWordID(Me.CHK_ALL_TAX, "")
        '
        'StlInv02P
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "StlInv02P"
        Me.Text = "Invoice List"
        Me.Localizer1.SetWordID(Me, "")
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.WG_AIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgv_AIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        CType(Me.CHK_ALL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CHK_ALL_TAX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
