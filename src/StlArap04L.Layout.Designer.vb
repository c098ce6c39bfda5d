Partial Class StlArap04L
    Inherits CALRENOR.SC.UI.SCView

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StlArap04L))
        Me.dlgSaveExcel = New System.Windows.Forms.SaveFileDialog()
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.S_ACCT_NM_TO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.S_ACCT_CD_TO = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.S_ACCT_NM_FM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.S_ACCT_CD_FM = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_BASIC_YMD = New CALRENOR.SC.UI.SCControls.DateBox()
        Me.S_CURR_CD = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.S_INV_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.S_SLIP_YMD_TO = New CALRENOR.SC.UI.SCControls.DateBox()
        Me.S_SLIP_YMD_FM = New CALRENOR.SC.UI.SCControls.DateBox()
        Me.Label7 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label9 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label16 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label5 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label11 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_CUST_CD = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.Label17 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label13 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.OFFICE_CD = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.S_CUST_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.S_REQ_SVC = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.S_SYS = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.S_RPT_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.S_PRT_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid()
        Me.GV1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand25 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand22 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand23 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand26 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.WG2 = New CALRENOR.SC.UI.SCControls.WebGrid()
        Me.GV2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand27 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand28 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand29 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand32 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand33 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand34 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand35 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand36 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand37 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand38 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand39 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand40 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand41 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand42 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand43 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand44 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand45 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand46 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand47 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand48 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand49 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.btnPrint = New CALRENOR.SC.UI.SCControls.Button()
        Me.btnExcel = New CALRENOR.SC.UI.SCControls.Button()
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palAutoButton.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dlgSaveExcel
        '
        Me.dlgSaveExcel.Filter = "Excel File (*.xls)|*.xls|All Files (*.*)|*.*"
        '
        'btnSearch
        '
        Me.btnSearch.Action = "SearchData"
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.ButtonType = CALRENOR.SC.UI.ButtonTypes.Search
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(968, 4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(87, 25)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Se&arch"
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.S_ACCT_NM_TO)
        Me.PanelControl1.Controls.Add(Me.S_ACCT_CD_TO)
        Me.PanelControl1.Controls.Add(Me.S_ACCT_NM_FM)
        Me.PanelControl1.Controls.Add(Me.S_ACCT_CD_FM)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.S_BASIC_YMD)
        Me.PanelControl1.Controls.Add(Me.S_CURR_CD)
        Me.PanelControl1.Controls.Add(Me.S_INV_NO)
        Me.PanelControl1.Controls.Add(Me.S_SLIP_YMD_TO)
        Me.PanelControl1.Controls.Add(Me.S_SLIP_YMD_FM)
        Me.PanelControl1.Controls.Add(Me.Label7)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.Label9)
        Me.PanelControl1.Controls.Add(Me.Label16)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.Label11)
        Me.PanelControl1.Controls.Add(Me.S_CUST_CD)
        Me.PanelControl1.Controls.Add(Me.Label17)
        Me.PanelControl1.Controls.Add(Me.Label13)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.S_CUST_NM)
        Me.PanelControl1.Controls.Add(Me.OFFICE_CD)
        Me.PanelControl1.Controls.Add(Me.S_CUST_TYPE)
        Me.PanelControl1.Controls.Add(Me.S_REQ_SVC)
        Me.PanelControl1.Controls.Add(Me.S_SYS)
        Me.PanelControl1.Controls.Add(Me.S_RPT_TYPE)
        Me.PanelControl1.Controls.Add(Me.S_PRT_TYPE)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1248, 89)
        Me.PanelControl1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        '
        'S_ACCT_NM_TO
        '
        Me.S_ACCT_NM_TO.DefVal = ""
        Me.S_ACCT_NM_TO.IsDataStateAware = True
        Me.S_ACCT_NM_TO.Location = New System.Drawing.Point(911, 34)
        Me.S_ACCT_NM_TO.MaxLength = 30
        Me.S_ACCT_NM_TO.Name = "S_ACCT_NM_TO"
        Me.S_ACCT_NM_TO.NextFocus = Nothing
        Me.S_ACCT_NM_TO.ReadOnly = True
        Me.S_ACCT_NM_TO.RequiredFor = ""
        Me.S_ACCT_NM_TO.Size = New System.Drawing.Size(232, 22)
        Me.S_ACCT_NM_TO.TabIndex = 12
        Me.S_ACCT_NM_TO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'S_ACCT_CD_TO
        '
        Me.S_ACCT_CD_TO.AutoSuggestion = False
        Me.S_ACCT_CD_TO.CodeType = "CALRENOR.CodeService.SlipAcctCode"
        Me.S_ACCT_CD_TO.DataParams = "OfficeCode:@OFFICE_CD"
        Me.S_ACCT_CD_TO.DefVal = ""
        Me.S_ACCT_CD_TO.DisplayParams = "Code:@S_ACCT_CD_TO,Name:@S_ACCT_NM_TO"
        Me.S_ACCT_CD_TO.EditPopup = ""
        Me.S_ACCT_CD_TO.IconVisible = True
        Me.S_ACCT_CD_TO.IsDataStateAware = True
        Me.S_ACCT_CD_TO.KeepIntegrity = True
        Me.S_ACCT_CD_TO.Location = New System.Drawing.Point(823, 34)
        Me.S_ACCT_CD_TO.Name = "S_ACCT_CD_TO"
        Me.S_ACCT_CD_TO.NextFocus = "S_CUST_CD"
        Me.S_ACCT_CD_TO.RequiredFor = ""
        Me.S_ACCT_CD_TO.SearchPopup = "CodeMaster"
        Me.S_ACCT_CD_TO.Size = New System.Drawing.Size(86, 22)
        Me.S_ACCT_CD_TO.SuppressValidateCode = False
        Me.S_ACCT_CD_TO.TabIndex = 4
        Me.S_ACCT_CD_TO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.S_ACCT_CD_TO.ValidateKeys = "SlipAcctCode:@S_ACCT_CD_TO"
        '
        'S_ACCT_NM_FM
        '
        Me.S_ACCT_NM_FM.DefVal = ""
        Me.S_ACCT_NM_FM.IsDataStateAware = True
        Me.S_ACCT_NM_FM.Location = New System.Drawing.Point(568, 34)
        Me.S_ACCT_NM_FM.MaxLength = 30
        Me.S_ACCT_NM_FM.Name = "S_ACCT_NM_FM"
        Me.S_ACCT_NM_FM.NextFocus = Nothing
        Me.S_ACCT_NM_FM.ReadOnly = True
        Me.S_ACCT_NM_FM.RequiredFor = ""
        Me.S_ACCT_NM_FM.Size = New System.Drawing.Size(232, 22)
        Me.S_ACCT_NM_FM.TabIndex = 11
        Me.S_ACCT_NM_FM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'S_ACCT_CD_FM
        '
        Me.S_ACCT_CD_FM.AutoSuggestion = False
        Me.S_ACCT_CD_FM.CodeType = "CALRENOR.CodeService.SlipAcctCode"
        Me.S_ACCT_CD_FM.DataParams = "OfficeCode:@OFFICE_CD"
        Me.S_ACCT_CD_FM.DefVal = ""
        Me.S_ACCT_CD_FM.DisplayParams = "Code:@S_ACCT_CD_FM,Name:@S_ACCT_NM_FM"
        Me.S_ACCT_CD_FM.EditPopup = ""
        Me.S_ACCT_CD_FM.IconVisible = True
        Me.S_ACCT_CD_FM.IsDataStateAware = True
        Me.S_ACCT_CD_FM.KeepIntegrity = True
        Me.S_ACCT_CD_FM.Location = New System.Drawing.Point(480, 34)
        Me.S_ACCT_CD_FM.Name = "S_ACCT_CD_FM"
        Me.S_ACCT_CD_FM.NextFocus = "S_ACCT_CD_TO"
        Me.S_ACCT_CD_FM.RequiredFor = ""
        Me.S_ACCT_CD_FM.SearchPopup = "CodeMaster"
        Me.S_ACCT_CD_FM.Size = New System.Drawing.Size(86, 22)
        Me.S_ACCT_CD_FM.SuppressValidateCode = False
        Me.S_ACCT_CD_FM.TabIndex = 3
        Me.S_ACCT_CD_FM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.S_ACCT_CD_FM.ValidateKeys = "SlipAcctCode:@S_ACCT_CD_FM"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.LabelFor = Nothing
        Me.Label4.Location = New System.Drawing.Point(380, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 14)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "* Account Code"
        Me.Localizer1.SetWordID(Me.Label4, "Account Code")
        '
        'S_BASIC_YMD
        '
        Me.S_BASIC_YMD.IconVisible = True
        Me.S_BASIC_YMD.IsDataStateAware = True
        Me.S_BASIC_YMD.Location = New System.Drawing.Point(1045, 8)
        Me.S_BASIC_YMD.Name = "S_BASIC_YMD"
        Me.S_BASIC_YMD.NextFocus = "S_ACCT_CD_FM"
        Me.S_BASIC_YMD.RequiredFor = ""
        Me.S_BASIC_YMD.Size = New System.Drawing.Size(98, 22)
        Me.S_BASIC_YMD.TabIndex = 2
        Me.Localizer1.SetWordID(Me.S_BASIC_YMD, "")
        '
        'S_CURR_CD
        '
        Me.S_CURR_CD.DefVal = ""
        Me.S_CURR_CD.IsDataStateAware = True
        Me.S_CURR_CD.Location = New System.Drawing.Point(729, 59)
        Me.S_CURR_CD.MaxLength = 3
        Me.S_CURR_CD.Name = "S_CURR_CD"
        Me.S_CURR_CD.NextFocus = "S_SLIP_YMD_FM"
        Me.S_CURR_CD.RequiredFor = ""
        Me.S_CURR_CD.Size = New System.Drawing.Size(71, 22)
        Me.S_CURR_CD.TabIndex = 7
        Me.S_CURR_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'S_INV_NO
        '
        Me.S_INV_NO.DefVal = ""
        Me.S_INV_NO.IsDataStateAware = True
        Me.S_INV_NO.Location = New System.Drawing.Point(480, 59)
        Me.S_INV_NO.MaxLength = 30
        Me.S_INV_NO.Name = "S_INV_NO"
        Me.S_INV_NO.NextFocus = "S_CURR_CD"
        Me.S_INV_NO.RequiredFor = ""
        Me.S_INV_NO.Size = New System.Drawing.Size(145, 22)
        Me.S_INV_NO.TabIndex = 6
        Me.S_INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'S_SLIP_YMD_TO
        '
        Me.S_SLIP_YMD_TO.IconVisible = True
        Me.S_SLIP_YMD_TO.IsDataStateAware = True
        Me.S_SLIP_YMD_TO.Location = New System.Drawing.Point(604, 8)
        Me.S_SLIP_YMD_TO.Name = "S_SLIP_YMD_TO"
        Me.S_SLIP_YMD_TO.NextFocus = "S_BASIC_YMD"
        Me.S_SLIP_YMD_TO.RequiredFor = ""
        Me.S_SLIP_YMD_TO.Size = New System.Drawing.Size(98, 22)
        Me.S_SLIP_YMD_TO.TabIndex = 1
        Me.Localizer1.SetWordID(Me.S_SLIP_YMD_TO, "")
        '
        'S_SLIP_YMD_FM
        '
        Me.S_SLIP_YMD_FM.IconVisible = True
        Me.S_SLIP_YMD_FM.IsDataStateAware = True
        Me.S_SLIP_YMD_FM.Location = New System.Drawing.Point(480, 8)
        Me.S_SLIP_YMD_FM.Name = "S_SLIP_YMD_FM"
        Me.S_SLIP_YMD_FM.NextFocus = "S_SLIP_YMD_TO"
        Me.S_SLIP_YMD_FM.RequiredFor = ""
        Me.S_SLIP_YMD_FM.Size = New System.Drawing.Size(98, 22)
        Me.S_SLIP_YMD_FM.TabIndex = 0
        Me.Localizer1.SetWordID(Me.S_SLIP_YMD_FM, "")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.LabelFor = Nothing
        Me.Label7.Location = New System.Drawing.Point(49, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 14)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "* Office"
        Me.Localizer1.SetWordID(Me.Label7, "Office")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.LabelFor = Nothing
        Me.Label6.Location = New System.Drawing.Point(50, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 14)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Sys/Svc"
        Me.Localizer1.SetWordID(Me.Label6, "Sys/Svc")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(804, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 14)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "~"
        Me.Localizer1.SetWordID(Me.Label3, "~")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.LabelFor = Nothing
        Me.Label9.Location = New System.Drawing.Point(583, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 14)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "~"
        Me.Localizer1.SetWordID(Me.Label9, "~")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.LabelFor = Nothing
        Me.Label16.Location = New System.Drawing.Point(670, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 14)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Currency"
        Me.Localizer1.SetWordID(Me.Label16, "Currency")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(410, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 14)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "* Slip Date"
        Me.Localizer1.SetWordID(Me.Label1, "* Slip Date")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.LabelFor = Nothing
        Me.Label5.Location = New System.Drawing.Point(967, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 14)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "* Basic Date"
        Me.Localizer1.SetWordID(Me.Label5, "Basic Date")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.LabelFor = Nothing
        Me.Label11.Location = New System.Drawing.Point(411, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 14)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Invoice No"
        Me.Localizer1.SetWordID(Me.Label11, "Invoice No.")
        '
        'S_CUST_CD
        '
        Me.S_CUST_CD.AutoSuggestion = False
        Me.S_CUST_CD.CodeType = "CALRENOR.CodeService.Customer"
        Me.S_CUST_CD.DataParams = "Type:'ALL'"
        Me.S_CUST_CD.DefVal = ""
        Me.S_CUST_CD.DisplayParams = "Code:@S_CUST_CD,Name:@S_CUST_NM"
        Me.S_CUST_CD.EditPopup = ""
        Me.S_CUST_CD.IconVisible = True
        Me.S_CUST_CD.IsDataStateAware = True
        Me.S_CUST_CD.KeepIntegrity = True
        Me.S_CUST_CD.Location = New System.Drawing.Point(103, 59)
        Me.S_CUST_CD.MaxLength = 20
        Me.S_CUST_CD.Name = "S_CUST_CD"
        Me.S_CUST_CD.NextFocus = "S_INV_NO"
        Me.S_CUST_CD.RequiredFor = ""
        Me.S_CUST_CD.SearchPopup = "CodeMaster"
        Me.S_CUST_CD.Size = New System.Drawing.Size(81, 22)
        Me.S_CUST_CD.SuppressValidateCode = False
        Me.S_CUST_CD.TabIndex = 5
        Me.S_CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.S_CUST_CD.ValidateKeys = "CustomerCode:@S_CUST_CD"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.LabelFor = Nothing
        Me.Label17.Location = New System.Drawing.Point(1034, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 14)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Report Type"
        Me.Localizer1.SetWordID(Me.Label17, "Report Type")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.LabelFor = Nothing
        Me.Label13.Location = New System.Drawing.Point(809, 63)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 14)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "* Search Type"
        Me.Localizer1.SetWordID(Me.Label13, "Search Type")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.LabelFor = Nothing
        Me.Label2.Location = New System.Drawing.Point(194, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 14)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "/"
        Me.Localizer1.SetWordID(Me.Label2, "/")
        '
        'S_CUST_NM
        '
        Me.S_CUST_NM.DefVal = ""
        Me.S_CUST_NM.IsDataStateAware = True
        Me.S_CUST_NM.Location = New System.Drawing.Point(186, 59)
        Me.S_CUST_NM.MaxLength = 50
        Me.S_CUST_NM.Name = "S_CUST_NM"
        Me.S_CUST_NM.NextFocus = "S_SLIP_YN"
        Me.S_CUST_NM.ReadOnly = True
        Me.S_CUST_NM.RequiredFor = ""
        Me.S_CUST_NM.Size = New System.Drawing.Size(206, 22)
        Me.S_CUST_NM.TabIndex = 18
        Me.S_CUST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'OFFICE_CD
        '
        Me.OFFICE_CD.CodeType = "CALRENOR.CodeService.OfficeUser"
        Me.OFFICE_CD.ColumnWidths = ""
        Me.OFFICE_CD.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.NonInitialField
        Me.OFFICE_CD.DataParams = ""
        Me.OFFICE_CD.DefVal = ""
        Me.OFFICE_CD.DisplayMember = "NAME"
        Me.OFFICE_CD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OFFICE_CD.FormattingEnabled = True
        Me.OFFICE_CD.IsDataStateAware = True
        Me.OFFICE_CD.ItemDelimiter = ","
        Me.OFFICE_CD.ItemTextList = ""
        Me.OFFICE_CD.ItemValueList = ""
        Me.OFFICE_CD.KeepIntegrity = True
        Me.OFFICE_CD.Location = New System.Drawing.Point(103, 8)
        Me.OFFICE_CD.Name = "OFFICE_CD"
        Me.OFFICE_CD.NextFocus = "S_PRT_TYPE"
        Me.OFFICE_CD.NullText = "--Select--"
        Me.OFFICE_CD.RequiredFor = ""
        Me.OFFICE_CD.SearchKeys = ""
        Me.OFFICE_CD.Size = New System.Drawing.Size(289, 22)
        Me.OFFICE_CD.TabIndex = 8
        Me.OFFICE_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.OFFICE_CD.ValueMember = "CODE"
        '
        'S_CUST_TYPE
        '
        Me.S_CUST_TYPE.CodeType = ""
        Me.S_CUST_TYPE.ColumnWidths = ""
        Me.S_CUST_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.InitialField
        Me.S_CUST_TYPE.DataParams = ""
        Me.S_CUST_TYPE.DefVal = "N"
        Me.S_CUST_TYPE.DisplayMember = "NAME"
        Me.S_CUST_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_CUST_TYPE.FormattingEnabled = True
        Me.S_CUST_TYPE.IsDataStateAware = True
        Me.S_CUST_TYPE.ItemDelimiter = ","
        Me.S_CUST_TYPE.ItemTextList = "Customer,Group Customer"
        Me.S_CUST_TYPE.ItemValueList = "N,G"
        Me.S_CUST_TYPE.KeepIntegrity = True
        Me.S_CUST_TYPE.Location = New System.Drawing.Point(13, 59)
        Me.S_CUST_TYPE.Name = "S_CUST_TYPE"
        Me.S_CUST_TYPE.NextFocus = "S_CUST_CD"
        Me.S_CUST_TYPE.NullText = "--Select--"
        Me.S_CUST_TYPE.RequiredFor = ""
        Me.S_CUST_TYPE.SearchKeys = ""
        Me.S_CUST_TYPE.Size = New System.Drawing.Size(86, 22)
        Me.S_CUST_TYPE.TabIndex = 13
        Me.S_CUST_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.S_CUST_TYPE.ValueMember = "CODE"
        '
        'S_REQ_SVC
        '
        Me.S_REQ_SVC.CodeType = "CALRENOR.CodeService.ServiceType"
        Me.S_REQ_SVC.ColumnWidths = ""
        Me.S_REQ_SVC.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.InitialField
        Me.S_REQ_SVC.DataParams = ""
        Me.S_REQ_SVC.DefVal = ""
        Me.S_REQ_SVC.DisplayMember = "NAME"
        Me.S_REQ_SVC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_REQ_SVC.FormattingEnabled = True
        Me.S_REQ_SVC.IsDataStateAware = True
        Me.S_REQ_SVC.ItemDelimiter = ","
        Me.S_REQ_SVC.ItemTextList = ""
        Me.S_REQ_SVC.ItemValueList = ""
        Me.S_REQ_SVC.KeepIntegrity = True
        Me.S_REQ_SVC.Location = New System.Drawing.Point(212, 34)
        Me.S_REQ_SVC.Name = "S_REQ_SVC"
        Me.S_REQ_SVC.NextFocus = "OFFICE_CD"
        Me.S_REQ_SVC.NullText = "--Select--"
        Me.S_REQ_SVC.RequiredFor = ""
        Me.S_REQ_SVC.SearchKeys = ""
        Me.S_REQ_SVC.Size = New System.Drawing.Size(86, 22)
        Me.S_REQ_SVC.TabIndex = 10
        Me.S_REQ_SVC.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.S_REQ_SVC.ValueMember = "CODE"
        '
        'S_SYS
        '
        Me.S_SYS.CodeType = "CALRENOR.CodeService.System"
        Me.S_SYS.ColumnWidths = ""
        Me.S_SYS.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.InitialField
        Me.S_SYS.DataParams = ""
        Me.S_SYS.DefVal = ""
        Me.S_SYS.DisplayMember = "NAME"
        Me.S_SYS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_SYS.FormattingEnabled = True
        Me.S_SYS.IsDataStateAware = True
        Me.S_SYS.ItemDelimiter = ","
        Me.S_SYS.ItemTextList = ""
        Me.S_SYS.ItemValueList = ""
        Me.S_SYS.KeepIntegrity = True
        Me.S_SYS.Location = New System.Drawing.Point(103, 34)
        Me.S_SYS.Name = "S_SYS"
        Me.S_SYS.NextFocus = "S_REQ_SVC"
        Me.S_SYS.NullText = "--Select--"
        Me.S_SYS.RequiredFor = ""
        Me.S_SYS.SearchKeys = ""
        Me.S_SYS.Size = New System.Drawing.Size(86, 22)
        Me.S_SYS.TabIndex = 9
        Me.S_SYS.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.S_SYS.ValueMember = "CODE"
        '
        'S_RPT_TYPE
        '
        Me.S_RPT_TYPE.CodeType = ""
        Me.S_RPT_TYPE.ColumnWidths = ""
        Me.S_RPT_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.InitialField
        Me.S_RPT_TYPE.DataParams = ""
        Me.S_RPT_TYPE.DefVal = "S"
        Me.S_RPT_TYPE.DisplayMember = "NAME"
        Me.S_RPT_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_RPT_TYPE.FormattingEnabled = True
        Me.S_RPT_TYPE.IsDataStateAware = True
        Me.S_RPT_TYPE.ItemDelimiter = ","
        Me.S_RPT_TYPE.ItemTextList = "By Search Type,Combined Statement"
        Me.S_RPT_TYPE.ItemValueList = "S,C"
        Me.S_RPT_TYPE.KeepIntegrity = True
        Me.S_RPT_TYPE.Location = New System.Drawing.Point(1114, 59)
        Me.S_RPT_TYPE.Name = "S_RPT_TYPE"
        Me.S_RPT_TYPE.NextFocus = "btnSearch"
        Me.S_RPT_TYPE.NullText = "--Select--"
        Me.S_RPT_TYPE.RequiredFor = ""
        Me.S_RPT_TYPE.SearchKeys = ""
        Me.S_RPT_TYPE.Size = New System.Drawing.Size(125, 22)
        Me.S_RPT_TYPE.TabIndex = 15
        Me.S_RPT_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.S_RPT_TYPE.ValueMember = "CODE"
        '
        'S_PRT_TYPE
        '
        Me.S_PRT_TYPE.CodeType = ""
        Me.S_PRT_TYPE.ColumnWidths = ""
        Me.S_PRT_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.InitialField
        Me.S_PRT_TYPE.DataParams = ""
        Me.S_PRT_TYPE.DefVal = "D"
        Me.S_PRT_TYPE.DisplayMember = "NAME"
        Me.S_PRT_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_PRT_TYPE.FormattingEnabled = True
        Me.S_PRT_TYPE.IsDataStateAware = True
        Me.S_PRT_TYPE.ItemDelimiter = ","
        Me.S_PRT_TYPE.ItemTextList = "Detail,Summary,Summary B/L"
        Me.S_PRT_TYPE.ItemValueList = "D,S,B"
        Me.S_PRT_TYPE.KeepIntegrity = True
        Me.S_PRT_TYPE.Location = New System.Drawing.Point(900, 59)
        Me.S_PRT_TYPE.Name = "S_PRT_TYPE"
        Me.S_PRT_TYPE.NextFocus = "S_YMD_TYPE"
        Me.S_PRT_TYPE.NullText = "--Select--"
        Me.S_PRT_TYPE.RequiredFor = ""
        Me.S_PRT_TYPE.SearchKeys = ""
        Me.S_PRT_TYPE.Size = New System.Drawing.Size(125, 22)
        Me.S_PRT_TYPE.TabIndex = 14
        Me.S_PRT_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.S_PRT_TYPE.ValueMember = "CODE"
        '
        'WG1
        '
        Me.WG1.AllowClientBinding = True
        Me.WG1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG1.DeleteRowConfirmation = True
        Me.WG1.DisplayCurrentRow = False
        Me.WG1.IsDataStateAware = True
        Me.WG1.Location = New System.Drawing.Point(3, 98)
        Me.WG1.MainView = Me.GV1
        Me.WG1.Name = "WG1"
        Me.WG1.SaveLayout = False
        Me.WG1.Size = New System.Drawing.Size(1248, 510)
        Me.WG1.TabIndex = 20
        Me.WG1.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV1})
        '
        'GV1
        '
        Me.GV1.Appearance.BandPanel.Options.UseTextOptions = True
        Me.GV1.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GV1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand19, Me.GridBand3, Me.gridBand1, Me.gridBand25, Me.GridBand7, Me.GridBand8, Me.gridBand22, Me.gridBand23, Me.gridBand24, Me.GridBand26})
        Me.GV1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.BandedGridColumn1})
        Me.GV1.GridControl = Me.WG1
        Me.GV1.Name = "GV1"
        Me.GV1.OptionsBehavior.Editable = False
        Me.GV1.OptionsBehavior.ReadOnly = True
        Me.GV1.OptionsPrint.AutoWidth = False
        Me.GV1.OptionsPrint.PrintHeader = False
        Me.GV1.OptionsView.ShowColumnHeaders = False
        Me.GV1.OptionsView.ShowFooter = True
        Me.GV1.OptionsView.ShowGroupPanel = False
        '
        'gridBand19
        '
        Me.gridBand19.Caption = "Customer"
        Me.gridBand19.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand18, Me.GridBand2})
        Me.gridBand19.Name = "gridBand19"
        Me.gridBand19.Width = 271
        Me.Localizer1.SetWordID(Me.gridBand19, "Customer")
        '
        'gridBand18
        '
        Me.gridBand18.Caption = "Code"
        Me.gridBand18.Columns.Add(Me.GridColumn1)
        Me.gridBand18.Name = "gridBand18"
        Me.gridBand18.Width = 75
        Me.Localizer1.SetWordID(Me.gridBand18, "Code")
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "CUST_CD"
        Me.GridColumn1.FieldName = "CUST_CD"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "CUST_CD", "Total")})
        Me.GridColumn1.Visible = True
        Me.Localizer1.SetWordID(Me.GridColumn1, "CUST_CD")
        '
        'GridBand2
        '
        Me.GridBand2.Caption = "Name"
        Me.GridBand2.Columns.Add(Me.GridColumn2)
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 196
        Me.Localizer1.SetWordID(Me.GridBand2, "Name")
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "CUST_NM"
        Me.GridColumn2.FieldName = "CUST_NM"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.Width = 196
        Me.Localizer1.SetWordID(Me.GridColumn2, "CUST_NM")
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "B/L No"
        Me.GridBand3.Columns.Add(Me.GridColumn3)
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Width = 132
        Me.Localizer1.SetWordID(Me.GridBand3, "B/L No")
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "B/L No"
        Me.GridColumn3.FieldName = "MNGT_NO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.Width = 132
        Me.Localizer1.SetWordID(Me.GridColumn3, "MNGT_NO")
        '
        'gridBand1
        '
        Me.gridBand1.Caption = "Invoice"
        Me.gridBand1.Columns.Add(Me.BandedGridColumn1)
        Me.gridBand1.Name = "gridBand1"
        Me.gridBand1.Width = 105
        Me.Localizer1.SetWordID(Me.gridBand1, "Invoice")
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn1.Caption = "INV_NO"
        Me.BandedGridColumn1.FieldName = "INV_NO"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 105
        Me.Localizer1.SetWordID(Me.BandedGridColumn1, "INV_NO")
        '
        'gridBand25
        '
        Me.gridBand25.Caption = "Slip"
        Me.gridBand25.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand15, Me.GridBand17, Me.GridBand16})
        Me.gridBand25.Name = "gridBand25"
        Me.gridBand25.Width = 249
        Me.Localizer1.SetWordID(Me.gridBand25, "Slip")
        '
        'GridBand15
        '
        Me.GridBand15.Caption = "No"
        Me.GridBand15.Columns.Add(Me.GridColumn4)
        Me.GridBand15.Name = "GridBand15"
        Me.GridBand15.Width = 125
        Me.Localizer1.SetWordID(Me.GridBand15, "No")
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "SLIP_NO"
        Me.GridColumn4.FieldName = "SLIP_NO"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.Width = 125
        Me.Localizer1.SetWordID(Me.GridColumn4, "SLIP_NO")
        '
        'GridBand17
        '
        Me.GridBand17.Caption = "Seq"
        Me.GridBand17.Columns.Add(Me.GridColumn5)
        Me.GridBand17.Name = "GridBand17"
        Me.GridBand17.Width = 45
        Me.Localizer1.SetWordID(Me.GridBand17, "Seq")
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "SLIP_SEQ"
        Me.GridColumn5.FieldName = "SLIP_SEQ"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.Width = 45
        Me.Localizer1.SetWordID(Me.GridColumn5, "SLIP_SEQ")
        '
        'GridBand16
        '
        Me.GridBand16.Caption = "Date"
        Me.GridBand16.Columns.Add(Me.GridColumn6)
        Me.GridBand16.Name = "GridBand16"
        Me.GridBand16.Width = 79
        Me.Localizer1.SetWordID(Me.GridBand16, "Date")
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "SLIP_YMD"
        Me.GridColumn6.FieldName = "SLIP_YMD"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.Width = 79
        Me.Localizer1.SetWordID(Me.GridColumn6, "SLIP_YMD")
        '
        'GridBand7
        '
        Me.GridBand7.Caption = "Curr"
        Me.GridBand7.Columns.Add(Me.GridColumn7)
        Me.GridBand7.Name = "GridBand7"
        Me.GridBand7.Width = 42
        Me.Localizer1.SetWordID(Me.GridBand7, "Curr")
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "CURR_CD"
        Me.GridColumn7.FieldName = "CURR_CD"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.Width = 42
        Me.Localizer1.SetWordID(Me.GridColumn7, "CURR_CD")
        '
        'GridBand8
        '
        Me.GridBand8.Caption = "Ex.Rate"
        Me.GridBand8.Columns.Add(Me.GridColumn8)
        Me.GridBand8.Name = "GridBand8"
        Me.GridBand8.Width = 80
        Me.Localizer1.SetWordID(Me.GridBand8, "Ex.Rate")
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "EXRT"
        Me.GridColumn8.FieldName = "EXRT"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.Width = 80
        Me.Localizer1.SetWordID(Me.GridColumn8, "EXRT")
        '
        'gridBand22
        '
        Me.gridBand22.Caption = "Issue Amount"
        Me.gridBand22.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand9, Me.GridBand10})
        Me.gridBand22.Name = "gridBand22"
        Me.gridBand22.Width = 200
        Me.Localizer1.SetWordID(Me.gridBand22, "Issue Amount")
        '
        'GridBand9
        '
        Me.GridBand9.Caption = "Foreign"
        Me.GridBand9.Columns.Add(Me.GridColumn10)
        Me.GridBand9.Name = "GridBand9"
        Me.GridBand9.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand9, "Foreign")
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "FCUR_AMT"
        Me.GridColumn10.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "FCUR_AMT"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "FCUR_AMT", "{0:n2}")})
        Me.GridColumn10.Visible = True
        Me.GridColumn10.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn10, "FCUR_AMT")
        '
        'GridBand10
        '
        Me.GridBand10.Caption = "Local"
        Me.GridBand10.Columns.Add(Me.GridColumn9)
        Me.GridBand10.Name = "GridBand10"
        Me.GridBand10.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand10, "Local")
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "LOC_AMT"
        Me.GridColumn9.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "LOC_AMT"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "LOC_AMT", "{0:n2}")})
        Me.GridColumn9.Visible = True
        Me.GridColumn9.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn9, "LOC_AMT")
        '
        'gridBand23
        '
        Me.gridBand23.Caption = "Receipt/Payment"
        Me.gridBand23.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand11, Me.GridBand12})
        Me.gridBand23.Name = "gridBand23"
        Me.gridBand23.Width = 200
        Me.Localizer1.SetWordID(Me.gridBand23, "Receipt/Payment")
        '
        'GridBand11
        '
        Me.GridBand11.Caption = "Foreign"
        Me.GridBand11.Columns.Add(Me.GridColumn12)
        Me.GridBand11.Name = "GridBand11"
        Me.GridBand11.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand11, "Foreign")
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "RNPAY_FCUR_AMT"
        Me.GridColumn12.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "RNPAY_FCUR_AMT"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RNPAY_FCUR_AMT", "{0:n2}")})
        Me.GridColumn12.Visible = True
        Me.GridColumn12.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn12, "RNPAY_FCUR_AMT")
        '
        'GridBand12
        '
        Me.GridBand12.Caption = "Local"
        Me.GridBand12.Columns.Add(Me.GridColumn11)
        Me.GridBand12.Name = "GridBand12"
        Me.GridBand12.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand12, "Local")
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "RNPAY_LOC_AMT"
        Me.GridColumn11.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "RNPAY_LOC_AMT"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RNPAY_LOC_AMT", "{0:n2}")})
        Me.GridColumn11.Visible = True
        Me.GridColumn11.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn11, "RNPAY_LOC_AMT")
        '
        'gridBand24
        '
        Me.gridBand24.Caption = "Balance Amount"
        Me.gridBand24.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand13, Me.GridBand14})
        Me.gridBand24.Name = "gridBand24"
        Me.gridBand24.Width = 200
        Me.Localizer1.SetWordID(Me.gridBand24, "Balance Amount")
        '
        'GridBand13
        '
        Me.GridBand13.Caption = "Foreign"
        Me.GridBand13.Columns.Add(Me.GridColumn14)
        Me.GridBand13.Name = "GridBand13"
        Me.GridBand13.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand13, "Foreign")
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn14.Caption = "BAL_FCUR_AMT"
        Me.GridColumn14.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "BAL_FCUR_AMT"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BAL_FCUR_AMT", "{0:n2}")})
        Me.GridColumn14.Visible = True
        Me.GridColumn14.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn14, "BAL_FCUR_AMT")
        '
        'GridBand14
        '
        Me.GridBand14.Caption = "Local"
        Me.GridBand14.Columns.Add(Me.GridColumn13)
        Me.GridBand14.Name = "GridBand14"
        Me.GridBand14.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand14, "Local")
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "BAL_LOC_AMT"
        Me.GridColumn13.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "BAL_LOC_AMT"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BAL_LOC_AMT", "{0:n2}")})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn13, "BAL_LOC_AMT")
        '
        'GridBand26
        '
        Me.GridBand26.Caption = "Remark"
        Me.GridBand26.Columns.Add(Me.GridColumn15)
        Me.GridBand26.Name = "GridBand26"
        Me.GridBand26.Width = 226
        Me.Localizer1.SetWordID(Me.GridBand26, "Remark")
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "RMK"
        Me.GridColumn15.FieldName = "RMK"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.Width = 226
        Me.Localizer1.SetWordID(Me.GridColumn15, "RMK")
        '
        'WG2
        '
        Me.WG2.AllowClientBinding = True
        Me.WG2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG2.DeleteRowConfirmation = True
        Me.WG2.DisplayCurrentRow = False
        Me.WG2.IsDataStateAware = True
        Me.WG2.Location = New System.Drawing.Point(3, 98)
        Me.WG2.MainView = Me.GV2
        Me.WG2.Name = "WG2"
        Me.WG2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.WG2.SaveLayout = False
        Me.WG2.Size = New System.Drawing.Size(1248, 510)
        Me.WG2.TabIndex = 1
        Me.WG2.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.WG2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV2})
        '
        'GV2
        '
        Me.GV2.Appearance.BandPanel.Options.UseTextOptions = True
        Me.GV2.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GV2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand27, Me.GridBand32, Me.GridBand35, Me.GridBand38, Me.GridBand41, Me.GridBand44, Me.GridBand47})
        Me.GV2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16})
        Me.GV2.GridControl = Me.WG2
        Me.GV2.Name = "GV2"
        Me.GV2.OptionsBehavior.Editable = False
        Me.GV2.OptionsBehavior.ReadOnly = True
        Me.GV2.OptionsPrint.AutoWidth = False
        Me.GV2.OptionsPrint.PrintHeader = False
        Me.GV2.OptionsView.ShowColumnHeaders = False
        Me.GV2.OptionsView.ShowFooter = True
        Me.GV2.OptionsView.ShowGroupPanel = False
        '
        'GridBand27
        '
        Me.GridBand27.Caption = "Customer"
        Me.GridBand27.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand28, Me.GridBand29})
        Me.GridBand27.Name = "GridBand27"
        Me.GridBand27.Width = 209
        Me.Localizer1.SetWordID(Me.GridBand27, "Customer")
        '
        'GridBand28
        '
        Me.GridBand28.Caption = "Code"
        Me.GridBand28.Columns.Add(Me.BandedGridColumn2)
        Me.GridBand28.Name = "GridBand28"
        Me.GridBand28.Width = 52
        Me.Localizer1.SetWordID(Me.GridBand28, "Code")
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn2.FieldName = "CUST_CD"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "CUST_CD", "Total")})
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 52
        Me.Localizer1.SetWordID(Me.BandedGridColumn2, "")
        '
        'GridBand29
        '
        Me.GridBand29.Caption = "Name"
        Me.GridBand29.Columns.Add(Me.BandedGridColumn3)
        Me.GridBand29.Name = "GridBand29"
        Me.GridBand29.Width = 157
        Me.Localizer1.SetWordID(Me.GridBand29, "Name")
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn3.FieldName = "CUST_NM"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.Width = 157
        Me.Localizer1.SetWordID(Me.BandedGridColumn3, "")
        '
        'GridBand32
        '
        Me.GridBand32.Caption = "Total Amount"
        Me.GridBand32.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand33, Me.GridBand34})
        Me.GridBand32.Name = "GridBand32"
        Me.GridBand32.Width = 200
        Me.Localizer1.SetWordID(Me.GridBand32, "Total Amount")
        '
        'GridBand33
        '
        Me.GridBand33.Caption = "Foreign"
        Me.GridBand33.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand33.Name = "GridBand33"
        Me.GridBand33.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand33, "Foreign")
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn5.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.FieldName = "TOT_FCUR_AMT"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TOT_FCUR_AMT", "{0:n2}")})
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn5, "")
        '
        'GridBand34
        '
        Me.GridBand34.Caption = "Local"
        Me.GridBand34.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand34.Name = "GridBand34"
        Me.GridBand34.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand34, "Local")
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn6.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn6.FieldName = "TOT_LOC_AMT"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TOT_LOC_AMT", "{0:n2}")})
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn6, "")
        '
        'GridBand35
        '
        Me.GridBand35.Caption = "1 Month"
        Me.GridBand35.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand36, Me.GridBand37})
        Me.GridBand35.Name = "GridBand35"
        Me.GridBand35.Width = 200
        Me.Localizer1.SetWordID(Me.GridBand35, "1 Month")
        '
        'GridBand36
        '
        Me.GridBand36.Caption = "Foreign"
        Me.GridBand36.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand36.Name = "GridBand36"
        Me.GridBand36.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand36, "Foreign")
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn7.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn7.FieldName = "MON1_FCUR_AMT"
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON1_FCUR_AMT", "{0:n2}")})
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn7, "")
        '
        'GridBand37
        '
        Me.GridBand37.Caption = "Local"
        Me.GridBand37.Columns.Add(Me.BandedGridColumn8)
        Me.GridBand37.Name = "GridBand37"
        Me.GridBand37.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand37, "Local")
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn8.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn8.FieldName = "MON1_LOC_AMT"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON1_LOC_AMT", "{0:n2}")})
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn8, "")
        '
        'GridBand38
        '
        Me.GridBand38.Caption = "2 Month"
        Me.GridBand38.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand39, Me.GridBand40})
        Me.GridBand38.Name = "GridBand38"
        Me.GridBand38.Width = 200
        Me.Localizer1.SetWordID(Me.GridBand38, "2 Month")
        '
        'GridBand39
        '
        Me.GridBand39.Caption = "Foreign"
        Me.GridBand39.Columns.Add(Me.BandedGridColumn9)
        Me.GridBand39.Name = "GridBand39"
        Me.GridBand39.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand39, "Foreign")
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn9.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn9.FieldName = "MON2_FCUR_AMT"
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON2_FCUR_AMT", "{0:n2}")})
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn9, "")
        '
        'GridBand40
        '
        Me.GridBand40.Caption = "Local"
        Me.GridBand40.Columns.Add(Me.BandedGridColumn10)
        Me.GridBand40.Name = "GridBand40"
        Me.GridBand40.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand40, "Local")
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn10.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn10.FieldName = "MON2_LOC_AMT"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON2_LOC_AMT", "{0:n2}")})
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn10, "")
        '
        'GridBand41
        '
        Me.GridBand41.Caption = "3 Month"
        Me.GridBand41.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand42, Me.GridBand43})
        Me.GridBand41.Name = "GridBand41"
        Me.GridBand41.Width = 200
        Me.Localizer1.SetWordID(Me.GridBand41, "3 Month")
        '
        'GridBand42
        '
        Me.GridBand42.Caption = "Foreign"
        Me.GridBand42.Columns.Add(Me.BandedGridColumn11)
        Me.GridBand42.Name = "GridBand42"
        Me.GridBand42.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand42, "Foreign")
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn11.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn11.FieldName = "MON3_FCUR_AMT"
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON3_FCUR_AMT", "{0:n2}")})
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn11, "")
        '
        'GridBand43
        '
        Me.GridBand43.Caption = "Local"
        Me.GridBand43.Columns.Add(Me.BandedGridColumn12)
        Me.GridBand43.Name = "GridBand43"
        Me.GridBand43.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand43, "Local")
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn12.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.FieldName = "MON3_LOC_AMT"
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON3_LOC_AMT", "{0:n2}")})
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn12, "")
        '
        'GridBand44
        '
        Me.GridBand44.Caption = "4 Month"
        Me.GridBand44.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand45, Me.GridBand46})
        Me.GridBand44.Name = "GridBand44"
        Me.GridBand44.Width = 200
        Me.Localizer1.SetWordID(Me.GridBand44, "4 Month")
        '
        'GridBand45
        '
        Me.GridBand45.Caption = "Foreign"
        Me.GridBand45.Columns.Add(Me.BandedGridColumn13)
        Me.GridBand45.Name = "GridBand45"
        Me.GridBand45.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand45, "Foreign")
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn13.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn13.FieldName = "MON4_FCUR_AMT"
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON4_FCUR_AMT", "{0:n2}")})
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn13.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn13, "")
        '
        'GridBand46
        '
        Me.GridBand46.Caption = "Local"
        Me.GridBand46.Columns.Add(Me.BandedGridColumn14)
        Me.GridBand46.Name = "GridBand46"
        Me.GridBand46.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand46, "Local")
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn14.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn14.FieldName = "MON4_LOC_AMT"
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON4_LOC_AMT", "{0:n2}")})
        Me.BandedGridColumn14.Visible = True
        Me.BandedGridColumn14.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn14, "")
        '
        'GridBand47
        '
        Me.GridBand47.Caption = "4 Over Month"
        Me.GridBand47.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand48, Me.GridBand49})
        Me.GridBand47.Name = "GridBand47"
        Me.GridBand47.Width = 200
        Me.Localizer1.SetWordID(Me.GridBand47, "4 Over Month")
        '
        'GridBand48
        '
        Me.GridBand48.Caption = "Foreign"
        Me.GridBand48.Columns.Add(Me.BandedGridColumn15)
        Me.GridBand48.Name = "GridBand48"
        Me.GridBand48.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand48, "Foreign")
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn15.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn15.FieldName = "MON5_FCUR_AMT"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON5_FCUR_AMT", "{0:n2}")})
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn15, "")
        '
        'GridBand49
        '
        Me.GridBand49.Caption = "Local"
        Me.GridBand49.Columns.Add(Me.BandedGridColumn16)
        Me.GridBand49.Name = "GridBand49"
        Me.GridBand49.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand49, "Local")
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn16.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn16.FieldName = "MON5_LOC_AMT"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MON5_LOC_AMT", "{0:n2}")})
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.Width = 100
        Me.Localizer1.SetWordID(Me.BandedGridColumn16, "")
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'btnPrint
        '
        Me.btnPrint.Action = "PrintData"
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.ButtonType = CALRENOR.SC.UI.ButtonTypes.Print
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(1063, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(87, 25)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "&Print"
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        '
        'btnExcel
        '
        Me.btnExcel.Action = "ExcelData"
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.ButtonType = CALRENOR.SC.UI.ButtonTypes.Excel
        Me.btnExcel.Image = CType(resources.GetObject("btnExcel.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(1157, 4)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(87, 25)
        Me.btnExcel.TabIndex = 2
        Me.btnExcel.Text = "&Excel"
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        '
        'palAutoButton
        '
        Me.palAutoButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.palAutoButton.Controls.Add(Me.btnExcel)
        Me.palAutoButton.Controls.Add(Me.btnSearch)
        Me.palAutoButton.Controls.Add(Me.btnPrint)
        Me.palAutoButton.Location = New System.Drawing.Point(6, 4)
        Me.palAutoButton.Name = "palAutoButton"
        Me.palAutoButton.Size = New System.Drawing.Size(1252, 32)
        Me.palAutoButton.TabIndex = 3
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Controls.Add(Me.WG2)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1254, 615)
        Me.Panel1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        Me.Localizer1.SetWordID(Me.S_ACCT_NM_TO, "")
        Me.Localizer1.SetWordID(Me.S_ACCT_CD_TO, "")
        Me.Localizer1.SetWordID(Me.S_ACCT_NM_FM, "")
        Me.Localizer1.SetWordID(Me.S_ACCT_CD_FM, "")
        Me.Localizer1.SetWordID(Me.Label4, "Account Code")
        Me.Localizer1.SetWordID(Me.S_BASIC_YMD, "")
        Me.Localizer1.SetWordID(Me.S_CURR_CD, "")
        Me.Localizer1.SetWordID(Me.S_INV_NO, "")
        Me.Localizer1.SetWordID(Me.S_SLIP_YMD_TO, "")
        Me.Localizer1.SetWordID(Me.S_SLIP_YMD_FM, "")
        Me.Localizer1.SetWordID(Me.Label7, "Office")
        Me.Localizer1.SetWordID(Me.Label6, "Sys/Svc")
        Me.Localizer1.SetWordID(Me.Label3, "~")
        Me.Localizer1.SetWordID(Me.Label9, "~")
        Me.Localizer1.SetWordID(Me.Label16, "Currency")
        Me.Localizer1.SetWordID(Me.Label1, "* Slip Date")
        Me.Localizer1.SetWordID(Me.Label5, "Basic Date")
        Me.Localizer1.SetWordID(Me.Label11, "Invoice No.")
        Me.Localizer1.SetWordID(Me.S_CUST_CD, "")
        Me.Localizer1.SetWordID(Me.Label17, "Report Type")
        Me.Localizer1.SetWordID(Me.Label13, "Search Type")
        Me.Localizer1.SetWordID(Me.Label2, "/")
        Me.Localizer1.SetWordID(Me.S_CUST_NM, "")
        Me.Localizer1.SetWordID(Me.OFFICE_CD, "--Select--")
        Me.Localizer1.SetWordID(Me.S_CUST_TYPE, "Customer")
        Me.Localizer1.SetWordID(Me.S_REQ_SVC, "--Select--")
        Me.Localizer1.SetWordID(Me.S_SYS, "--Select--")
        Me.Localizer1.SetWordID(Me.S_RPT_TYPE, "By Search Type")
        Me.Localizer1.SetWordID(Me.S_PRT_TYPE, "Detail")
        Me.Localizer1.SetWordID(Me.WG1, "")
        Me.Localizer1.SetWordID(Me.gridBand19, "Customer")
        Me.Localizer1.SetWordID(Me.gridBand18, "Code")
        Me.Localizer1.SetWordID(Me.GridColumn1, "CUST_CD")
        Me.Localizer1.SetWordID(Me.GridBand2, "Name")
        Me.Localizer1.SetWordID(Me.GridColumn2, "CUST_NM")
        Me.Localizer1.SetWordID(Me.GridBand3, "B/L No")
        Me.Localizer1.SetWordID(Me.GridColumn3, "MNGT_NO")
        Me.Localizer1.SetWordID(Me.gridBand1, "Invoice")
        Me.Localizer1.SetWordID(Me.BandedGridColumn1, "INV_NO")
        Me.Localizer1.SetWordID(Me.gridBand25, "Slip")
        Me.Localizer1.SetWordID(Me.GridBand15, "No")
        Me.Localizer1.SetWordID(Me.GridColumn4, "SLIP_NO")
        Me.Localizer1.SetWordID(Me.GridBand17, "Seq")
        Me.Localizer1.SetWordID(Me.GridColumn5, "SLIP_SEQ")
        Me.Localizer1.SetWordID(Me.GridBand16, "Date")
        Me.Localizer1.SetWordID(Me.GridColumn6, "SLIP_YMD")
        Me.Localizer1.SetWordID(Me.GridBand7, "Curr")
        Me.Localizer1.SetWordID(Me.GridColumn7, "CURR_CD")
        Me.Localizer1.SetWordID(Me.GridBand8, "Ex.Rate")
        Me.Localizer1.SetWordID(Me.GridColumn8, "EXRT")
        Me.Localizer1.SetWordID(Me.gridBand22, "Issue Amount")
        Me.Localizer1.SetWordID(Me.GridBand9, "Foreign")
        Me.Localizer1.SetWordID(Me.GridColumn10, "FCUR_AMT")
        Me.Localizer1.SetWordID(Me.GridBand10, "Local")
        Me.Localizer1.SetWordID(Me.GridColumn9, "LOC_AMT")
        Me.Localizer1.SetWordID(Me.gridBand23, "Receipt/Payment")
        Me.Localizer1.SetWordID(Me.GridBand11, "Foreign")
        Me.Localizer1.SetWordID(Me.GridColumn12, "RNPAY_FCUR_AMT")
        Me.Localizer1.SetWordID(Me.GridBand12, "Local")
        Me.Localizer1.SetWordID(Me.GridColumn11, "RNPAY_LOC_AMT")
        Me.Localizer1.SetWordID(Me.gridBand24, "Balance Amount")
        Me.Localizer1.SetWordID(Me.GridBand13, "Foreign")
        Me.Localizer1.SetWordID(Me.GridColumn14, "BAL_FCUR_AMT")
        Me.Localizer1.SetWordID(Me.GridBand14, "Local")
        Me.Localizer1.SetWordID(Me.GridColumn13, "BAL_LOC_AMT")
        Me.Localizer1.SetWordID(Me.GridBand26, "Remark")
        Me.Localizer1.SetWordID(Me.GridColumn15, "RMK")
        Me.Localizer1.SetWordID(Me.WG2, "")
        Me.Localizer1.SetWordID(Me.GridBand27, "Customer")
        Me.Localizer1.SetWordID(Me.GridBand28, "Code")
        Me.Localizer1.SetWordID(Me.BandedGridColumn2, "")
        Me.Localizer1.SetWordID(Me.GridBand29, "Name")
        Me.Localizer1.SetWordID(Me.BandedGridColumn3, "")
        Me.Localizer1.SetWordID(Me.GridBand32, "Total Amount")
        Me.Localizer1.SetWordID(Me.GridBand33, "Foreign")
        Me.Localizer1.SetWordID(Me.BandedGridColumn5, "")
        Me.Localizer1.SetWordID(Me.GridBand34, "Local")
        Me.Localizer1.SetWordID(Me.BandedGridColumn6, "")
        Me.Localizer1.SetWordID(Me.GridBand35, "1 Month")
        Me.Localizer1.SetWordID(Me.GridBand36, "Foreign")
        Me.Localizer1.SetWordID(Me.BandedGridColumn7, "")
        Me.Localizer1.SetWordID(Me.GridBand37, "Local")
        Me.Localizer1.SetWordID(Me.BandedGridColumn8, "")
        Me.Localizer1.SetWordID(Me.GridBand38, "2 Month")
        Me.Localizer1.SetWordID(Me.GridBand39, "Foreign")
        Me.Localizer1.SetWordID(Me.BandedGridColumn9, "")
        Me.Localizer1.SetWordID(Me.GridBand40, "Local")
        Me.Localizer1.SetWordID(Me.BandedGridColumn10, "")
        Me.Localizer1.SetWordID(Me.GridBand41, "3 Month")
        Me.Localizer1.SetWordID(Me.GridBand42, "Foreign")
        Me.Localizer1.SetWordID(Me.BandedGridColumn11, "")
        Me.Localizer1.SetWordID(Me.GridBand43, "Local")
        Me.Localizer1.SetWordID(Me.BandedGridColumn12, "")
        Me.Localizer1.SetWordID(Me.GridBand44, "4 Month")
        Me.Localizer1.SetWordID(Me.GridBand45, "Foreign")
        Me.Localizer1.SetWordID(Me.BandedGridColumn13, "")
        Me.Localizer1.SetWordID(Me.GridBand46, "Local")
        Me.Localizer1.SetWordID(Me.BandedGridColumn14, "")
        Me.Localizer1.SetWordID(Me.GridBand47, "4 Over Month")
        Me.Localizer1.SetWordID(Me.GridBand48, "Foreign")
        Me.Localizer1.SetWordID(Me.BandedGridColumn15, "")
        Me.Localizer1.SetWordID(Me.GridBand49, "Local")
        Me.Localizer1.SetWordID(Me.BandedGridColumn16, "")
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'StlArap04L
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "StlArap04L"
        Me.Text = "AR/AP List"
        Me.Localizer1.SetWordID(Me, "")
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
