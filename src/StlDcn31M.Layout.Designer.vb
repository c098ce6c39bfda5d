Partial Class StlDcn31M
    Inherits CALRENOR.SC.UI.SCView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StlDcn31M))
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button()
        Me.Label22 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label21 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_INV_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label20 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_HBL_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.S_MBL_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label19 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_REQ_SVC = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.btnSave = New CALRENOR.SC.UI.SCControls.Button()
        Me.btnDelete = New CALRENOR.SC.UI.SCControls.Button()
        Me.btnPrint = New CALRENOR.SC.UI.SCControls.Button()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_SR_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid()
        Me.GV1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PL_CONFIRM_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label18 = New CALRENOR.SC.UI.SCControls.Label()
        Me.PL_CONFIRM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.DEPT_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.DEPT_CD = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.Label27 = New CALRENOR.SC.UI.SCControls.Label()
        Me.SR_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.PRE_SLIP_YYMM = New CALRENOR.SC.UI.SCControls.MaskedTextBox()
        Me.Label10 = New CALRENOR.SC.UI.SCControls.Label()
        Me.SLIP_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.IFLAG = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.REQ_SVC = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.HBL_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.ADD_YN = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.Label33 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label11 = New CALRENOR.SC.UI.SCControls.Label()
        Me.INV_YMD = New CALRENOR.SC.UI.SCControls.DateBox()
        Me.CUST_PIC_CD = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.Label8 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label7 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label5 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label()
        Me.CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.CUST_CD = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.INV_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.CURR_CD = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.PTN_INV_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.CUST_PIC_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.MBL_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label9 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label12 = New CALRENOR.SC.UI.SCControls.Label()
        Me.lblBalance = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label15 = New CALRENOR.SC.UI.SCControls.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.T_BAL_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_CR_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_DR_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.Label35 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label13 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label34 = New CALRENOR.SC.UI.SCControls.Label()
        Me.T_BAL_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_CR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_DR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.TAX_RMK = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label17 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label14 = New CALRENOR.SC.UI.SCControls.Label()
        Me.RMK = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label16 = New CALRENOR.SC.UI.SCControls.Label()
        Me.BANK_INFO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label()
        Me.WG2 = New CALRENOR.SC.UI.SCControls.WebGrid()
        Me.GV2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand27 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand26 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand33 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand21 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand22 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand23 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand25 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand28 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand29 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand30 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand31 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand32 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palAutoButton.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSearch
        '
        Me.btnSearch.Action = "SearchData"
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.ButtonType = CALRENOR.SC.UI.ButtonTypes.Search
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(874, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(87, 25)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Se&arch"
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.LabelFor = Nothing
        Me.Label22.Location = New System.Drawing.Point(845, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 14)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Invoice No"
        Me.Localizer1.SetWordID(Me.Label22, "Invoice No")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.LabelFor = Nothing
        Me.Label21.Location = New System.Drawing.Point(614, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 14)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "House No"
        Me.Localizer1.SetWordID(Me.Label21, "House No")
        '
        'S_INV_NO
        '
        Me.S_INV_NO.DefVal = ""
        Me.S_INV_NO.IsDataStateAware = False
        Me.S_INV_NO.Location = New System.Drawing.Point(917, 5)
        Me.S_INV_NO.MaxLength = 20
        Me.S_INV_NO.Name = "S_INV_NO"
        Me.S_INV_NO.NextFocus = "CUST_PIC_CD"
        Me.S_INV_NO.RequiredFor = ""
        Me.S_INV_NO.Size = New System.Drawing.Size(116, 22)
        Me.S_INV_NO.TabIndex = 4
        Me.S_INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.LabelFor = Nothing
        Me.Label20.Location = New System.Drawing.Point(183, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 14)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Master No"
        Me.Localizer1.SetWordID(Me.Label20, "Master No")
        '
        'S_HBL_NO
        '
        Me.S_HBL_NO.DefVal = ""
        Me.S_HBL_NO.IsDataStateAware = False
        Me.S_HBL_NO.Location = New System.Drawing.Point(680, 5)
        Me.S_HBL_NO.MaxLength = 20
        Me.S_HBL_NO.Name = "S_HBL_NO"
        Me.S_HBL_NO.NextFocus = "S_INV_NO"
        Me.S_HBL_NO.RequiredFor = ""
        Me.S_HBL_NO.Size = New System.Drawing.Size(116, 22)
        Me.S_HBL_NO.TabIndex = 3
        Me.S_HBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'S_MBL_NO
        '
        Me.S_MBL_NO.DefVal = ""
        Me.S_MBL_NO.IsDataStateAware = False
        Me.S_MBL_NO.Location = New System.Drawing.Point(253, 5)
        Me.S_MBL_NO.MaxLength = 20
        Me.S_MBL_NO.Name = "S_MBL_NO"
        Me.S_MBL_NO.NextFocus = "S_SR_NO"
        Me.S_MBL_NO.RequiredFor = ""
        Me.S_MBL_NO.Size = New System.Drawing.Size(116, 22)
        Me.S_MBL_NO.TabIndex = 1
        Me.S_MBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.LabelFor = Nothing
        Me.Label19.Location = New System.Drawing.Point(10, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 14)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "*Service"
        Me.Localizer1.SetWordID(Me.Label19, "*Service")
        '
        'S_REQ_SVC
        '
        Me.S_REQ_SVC.CodeType = "CALRENOR.CodeService.ServiceType"
        Me.S_REQ_SVC.ColumnWidths = ""
        Me.S_REQ_SVC.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Include
        Me.S_REQ_SVC.DataParams = ""
        Me.S_REQ_SVC.DefVal = "AIR"
        Me.S_REQ_SVC.DisplayMember = "NAME"
        Me.S_REQ_SVC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_REQ_SVC.FormattingEnabled = True
        Me.S_REQ_SVC.IsDataStateAware = False
        Me.S_REQ_SVC.ItemDelimiter = ","
        Me.S_REQ_SVC.ItemTextList = ""
        Me.S_REQ_SVC.ItemValueList = ""
        Me.S_REQ_SVC.KeepIntegrity = True
        Me.S_REQ_SVC.Location = New System.Drawing.Point(73, 5)
        Me.S_REQ_SVC.Name = "S_REQ_SVC"
        Me.S_REQ_SVC.NextFocus = "S_MBL_NO"
        Me.S_REQ_SVC.NullText = "--Select--"
        Me.S_REQ_SVC.RequiredFor = ""
        Me.S_REQ_SVC.SearchKeys = ""
        Me.S_REQ_SVC.Size = New System.Drawing.Size(74, 22)
        Me.S_REQ_SVC.TabIndex = 0
        Me.S_REQ_SVC.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.S_REQ_SVC.ValueMember = "CODE"
        '
        'btnSave
        '
        Me.btnSave.Action = "SaveData"
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.ButtonType = CALRENOR.SC.UI.ButtonTypes.Save
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(968, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(87, 25)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "&Save"
        Me.Localizer1.SetWordID(Me.btnSave, "&Save")
        '
        'btnDelete
        '
        Me.btnDelete.Action = "DeleteData"
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.ButtonType = CALRENOR.SC.UI.ButtonTypes.Delete
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(1063, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(87, 25)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "&Delete"
        Me.Localizer1.SetWordID(Me.btnDelete, "&Delete")
        '
        'btnPrint
        '
        Me.btnPrint.Action = "PrintData"
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.ButtonType = CALRENOR.SC.UI.ButtonTypes.Print
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(1157, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(87, 25)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "&Print"
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.Label21)
        Me.PanelControl1.Controls.Add(Me.Label22)
        Me.PanelControl1.Controls.Add(Me.S_REQ_SVC)
        Me.PanelControl1.Controls.Add(Me.S_SR_NO)
        Me.PanelControl1.Controls.Add(Me.S_HBL_NO)
        Me.PanelControl1.Controls.Add(Me.Label19)
        Me.PanelControl1.Controls.Add(Me.S_INV_NO)
        Me.PanelControl1.Controls.Add(Me.S_MBL_NO)
        Me.PanelControl1.Controls.Add(Me.Label20)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1246, 33)
        Me.PanelControl1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.LabelFor = Nothing
        Me.Label2.Location = New System.Drawing.Point(401, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 14)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "S/R No"
        Me.Localizer1.SetWordID(Me.Label2, "S/R No")
        '
        'S_SR_NO
        '
        Me.S_SR_NO.DefVal = ""
        Me.S_SR_NO.IsDataStateAware = False
        Me.S_SR_NO.Location = New System.Drawing.Point(455, 5)
        Me.S_SR_NO.MaxLength = 20
        Me.S_SR_NO.Name = "S_SR_NO"
        Me.S_SR_NO.NextFocus = "S_HBL_NO"
        Me.S_SR_NO.RequiredFor = ""
        Me.S_SR_NO.Size = New System.Drawing.Size(116, 22)
        Me.S_SR_NO.TabIndex = 2
        Me.S_SR_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'WG1
        '
        Me.WG1.AllowClientBinding = True
        Me.WG1.DeleteRowConfirmation = True
        Me.WG1.DisplayCurrentRow = False
        Me.WG1.IsDataStateAware = True
        Me.WG1.Location = New System.Drawing.Point(3, 43)
        Me.WG1.MainView = Me.GV1
        Me.WG1.Name = "WG1"
        Me.WG1.SaveLayout = False
        Me.WG1.Size = New System.Drawing.Size(617, 150)
        Me.WG1.TabIndex = 5
        Me.WG1.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV1})
        '
        'GV1
        '
        Me.GV1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn2, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27})
        Me.GV1.GridControl = Me.WG1
        Me.GV1.Name = "GV1"
        Me.GV1.OptionsBehavior.Editable = False
        Me.GV1.OptionsBehavior.ReadOnly = True
        Me.GV1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "Invoice"
        Me.GridColumn20.FieldName = "INV_NO"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        Me.GridColumn20.Width = 90
        Me.Localizer1.SetWordID(Me.GridColumn20, "Invoice")
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "Customer"
        Me.GridColumn21.FieldName = "CUST_CD"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 1
        Me.GridColumn21.Width = 65
        Me.Localizer1.SetWordID(Me.GridColumn21, "Customer")
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "Customer Name"
        Me.GridColumn22.FieldName = "CUST_NM"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 2
        Me.GridColumn22.Width = 155
        Me.Localizer1.SetWordID(Me.GridColumn22, "Customer Name")
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Curr"
        Me.GridColumn2.FieldName = "CURR_CD"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 49
        Me.Localizer1.SetWordID(Me.GridColumn2, "Curr")
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "Balance Amount"
        Me.GridColumn23.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn23.FieldName = "AMOUNT"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 4
        Me.GridColumn23.Width = 84
        Me.Localizer1.SetWordID(Me.GridColumn23, "Balance Amount")
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "GridColumn24"
        Me.GridColumn24.FieldName = "MBL_NO"
        Me.GridColumn24.Name = "GridColumn24"
        Me.Localizer1.SetWordID(Me.GridColumn24, "GridColumn24")
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "GridColumn25"
        Me.GridColumn25.FieldName = "HBL_NO"
        Me.GridColumn25.Name = "GridColumn25"
        Me.Localizer1.SetWordID(Me.GridColumn25, "GridColumn25")
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "GridColumn26"
        Me.GridColumn26.FieldName = "REQ_SVC"
        Me.GridColumn26.Name = "GridColumn26"
        Me.Localizer1.SetWordID(Me.GridColumn26, "GridColumn26")
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "GridColumn27"
        Me.GridColumn27.FieldName = "SR_NO"
        Me.GridColumn27.Name = "GridColumn27"
        Me.Localizer1.SetWordID(Me.GridColumn27, "GridColumn27")
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PL_CONFIRM_NM)
        Me.PanelControl2.Controls.Add(Me.Label18)
        Me.PanelControl2.Controls.Add(Me.PL_CONFIRM)
        Me.PanelControl2.Controls.Add(Me.DEPT_NM)
        Me.PanelControl2.Controls.Add(Me.DEPT_CD)
        Me.PanelControl2.Controls.Add(Me.Label27)
        Me.PanelControl2.Controls.Add(Me.SR_NO)
        Me.PanelControl2.Controls.Add(Me.PRE_SLIP_YYMM)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.SLIP_NO)
        Me.PanelControl2.Controls.Add(Me.PanelControl5)
        Me.PanelControl2.Controls.Add(Me.ADD_YN)
        Me.PanelControl2.Controls.Add(Me.Label33)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.INV_YMD)
        Me.PanelControl2.Controls.Add(Me.CUST_PIC_CD)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.CUST_NM)
        Me.PanelControl2.Controls.Add(Me.CUST_CD)
        Me.PanelControl2.Controls.Add(Me.INV_NO)
        Me.PanelControl2.Controls.Add(Me.CURR_CD)
        Me.PanelControl2.Controls.Add(Me.PTN_INV_NO)
        Me.PanelControl2.Controls.Add(Me.CUST_PIC_NM)
        Me.PanelControl2.Controls.Add(Me.MBL_NO)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Location = New System.Drawing.Point(624, 43)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(625, 150)
        Me.PanelControl2.TabIndex = 1
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        '
        'PL_CONFIRM_NM
        '
        Me.PL_CONFIRM_NM.BackColor = System.Drawing.SystemColors.Control
        Me.PL_CONFIRM_NM.DefVal = ""
        Me.PL_CONFIRM_NM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PL_CONFIRM_NM.IsDataStateAware = True
        Me.PL_CONFIRM_NM.Location = New System.Drawing.Point(548, 124)
        Me.PL_CONFIRM_NM.MaxLength = 20
        Me.PL_CONFIRM_NM.Name = "PL_CONFIRM_NM"
        Me.PL_CONFIRM_NM.NextFocus = Nothing
        Me.PL_CONFIRM_NM.ReadOnly = True
        Me.PL_CONFIRM_NM.RequiredFor = ""
        Me.PL_CONFIRM_NM.Size = New System.Drawing.Size(66, 22)
        Me.PL_CONFIRM_NM.TabIndex = 59
        Me.PL_CONFIRM_NM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PL_CONFIRM_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.LabelFor = Nothing
        Me.Label18.Location = New System.Drawing.Point(478, 127)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 14)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "PL Confirm"
        Me.Localizer1.SetWordID(Me.Label18, "")
        '
        'PL_CONFIRM
        '
        Me.PL_CONFIRM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL_CONFIRM.DefVal = ""
        Me.PL_CONFIRM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PL_CONFIRM.ForeColor = System.Drawing.Color.Red
        Me.PL_CONFIRM.IsDataStateAware = True
        Me.PL_CONFIRM.Location = New System.Drawing.Point(456, 125)
        Me.PL_CONFIRM.MaxLength = 16
        Me.PL_CONFIRM.Name = "PL_CONFIRM"
        Me.PL_CONFIRM.NextFocus = "CUST_PIC_CD"
        Me.PL_CONFIRM.ReadOnly = True
        Me.PL_CONFIRM.RequiredFor = ""
        Me.PL_CONFIRM.Size = New System.Drawing.Size(16, 21)
        Me.PL_CONFIRM.TabIndex = 60
        Me.PL_CONFIRM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.PL_CONFIRM.Visible = False
        '
        'DEPT_NM
        '
        Me.DEPT_NM.DefVal = ""
        Me.DEPT_NM.IsDataStateAware = True
        Me.DEPT_NM.Location = New System.Drawing.Point(446, 99)
        Me.DEPT_NM.MaxLength = 30
        Me.DEPT_NM.Name = "DEPT_NM"
        Me.DEPT_NM.NextFocus = "WG1"
        Me.DEPT_NM.ReadOnly = True
        Me.DEPT_NM.RequiredFor = ""
        Me.DEPT_NM.Size = New System.Drawing.Size(168, 22)
        Me.DEPT_NM.TabIndex = 12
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
        Me.DEPT_CD.Location = New System.Drawing.Point(369, 99)
        Me.DEPT_CD.MaxLength = 10
        Me.DEPT_CD.Name = "DEPT_CD"
        Me.DEPT_CD.NextFocus = "ADD_YN"
        Me.DEPT_CD.RequiredFor = ""
        Me.DEPT_CD.SearchPopup = "CodeMaster"
        Me.DEPT_CD.Size = New System.Drawing.Size(76, 22)
        Me.DEPT_CD.SuppressValidateCode = False
        Me.DEPT_CD.TabIndex = 5
        Me.DEPT_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.DEPT_CD.ValidateKeys = ""
        '
        'Label27
        '
        Me.Label27.LabelFor = Nothing
        Me.Label27.Location = New System.Drawing.Point(293, 102)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 14)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Dept Code"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Localizer1.SetWordID(Me.Label27, "Dept Code")
        '
        'SR_NO
        '
        Me.SR_NO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SR_NO.DefVal = ""
        Me.SR_NO.IsDataStateAware = True
        Me.SR_NO.Location = New System.Drawing.Point(265, 3)
        Me.SR_NO.MaxLength = 20
        Me.SR_NO.Name = "SR_NO"
        Me.SR_NO.NextFocus = Nothing
        Me.SR_NO.ReadOnly = True
        Me.SR_NO.RequiredFor = ""
        Me.SR_NO.Size = New System.Drawing.Size(35, 22)
        Me.SR_NO.TabIndex = 0
        Me.SR_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.SR_NO.Visible = False
        '
        'PRE_SLIP_YYMM
        '
        Me.PRE_SLIP_YYMM.DefVal = Nothing
        Me.PRE_SLIP_YYMM.IsDataStateAware = True
        Me.PRE_SLIP_YYMM.Location = New System.Drawing.Point(370, 75)
        Me.PRE_SLIP_YYMM.Mask = "####-##"
        Me.PRE_SLIP_YYMM.Name = "PRE_SLIP_YYMM"
        Me.PRE_SLIP_YYMM.NextFocus = "CURR_CD"
        Me.PRE_SLIP_YYMM.RequiredFor = ""
        Me.PRE_SLIP_YYMM.Size = New System.Drawing.Size(75, 22)
        Me.PRE_SLIP_YYMM.TabIndex = 2
        Me.PRE_SLIP_YYMM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.PRE_SLIP_YYMM.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.LabelFor = Nothing
        Me.Label10.Location = New System.Drawing.Point(262, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(103, 14)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Account Month *"
        Me.Localizer1.SetWordID(Me.Label10, "Account Month *")
        '
        'SLIP_NO
        '
        Me.SLIP_NO.BackColor = System.Drawing.SystemColors.Control
        Me.SLIP_NO.DefVal = ""
        Me.SLIP_NO.ForeColor = System.Drawing.Color.Red
        Me.SLIP_NO.IsDataStateAware = True
        Me.SLIP_NO.Location = New System.Drawing.Point(138, 123)
        Me.SLIP_NO.MaxLength = 20
        Me.SLIP_NO.Name = "SLIP_NO"
        Me.SLIP_NO.NextFocus = Nothing
        Me.SLIP_NO.ReadOnly = True
        Me.SLIP_NO.RequiredFor = ""
        Me.SLIP_NO.Size = New System.Drawing.Size(127, 22)
        Me.SLIP_NO.TabIndex = 13
        Me.SLIP_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.IFLAG)
        Me.PanelControl5.Controls.Add(Me.REQ_SVC)
        Me.PanelControl5.Controls.Add(Me.HBL_NO)
        Me.PanelControl5.Location = New System.Drawing.Point(0, 9)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(20, 124)
        Me.PanelControl5.TabIndex = 7
        Me.PanelControl5.Visible = False
        Me.Localizer1.SetWordID(Me.PanelControl5, "")
        '
        'IFLAG
        '
        Me.IFLAG.BackColor = System.Drawing.SystemColors.Window
        Me.IFLAG.DefVal = ""
        Me.IFLAG.IsDataStateAware = True
        Me.IFLAG.Location = New System.Drawing.Point(6, 93)
        Me.IFLAG.MaxLength = 1
        Me.IFLAG.Name = "IFLAG"
        Me.IFLAG.NextFocus = Nothing
        Me.IFLAG.RequiredFor = ""
        Me.IFLAG.Size = New System.Drawing.Size(9, 22)
        Me.IFLAG.TabIndex = 3
        Me.IFLAG.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'REQ_SVC
        '
        Me.REQ_SVC.DefVal = ""
        Me.REQ_SVC.IsDataStateAware = True
        Me.REQ_SVC.Location = New System.Drawing.Point(6, 64)
        Me.REQ_SVC.MaxLength = 20
        Me.REQ_SVC.Name = "REQ_SVC"
        Me.REQ_SVC.NextFocus = Nothing
        Me.REQ_SVC.RequiredFor = ""
        Me.REQ_SVC.Size = New System.Drawing.Size(9, 22)
        Me.REQ_SVC.TabIndex = 2
        Me.REQ_SVC.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'HBL_NO
        '
        Me.HBL_NO.DefVal = ""
        Me.HBL_NO.IsDataStateAware = True
        Me.HBL_NO.Location = New System.Drawing.Point(6, 34)
        Me.HBL_NO.MaxLength = 20
        Me.HBL_NO.Name = "HBL_NO"
        Me.HBL_NO.NextFocus = Nothing
        Me.HBL_NO.RequiredFor = ""
        Me.HBL_NO.Size = New System.Drawing.Size(9, 22)
        Me.HBL_NO.TabIndex = 1
        Me.HBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'ADD_YN
        '
        Me.ADD_YN.CodeType = ""
        Me.ADD_YN.ColumnWidths = ""
        Me.ADD_YN.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.ExcludeDefault
        Me.ADD_YN.DataParams = ""
        Me.ADD_YN.DefVal = "N"
        Me.ADD_YN.DisplayMember = "NAME"
        Me.ADD_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ADD_YN.FormattingEnabled = True
        Me.ADD_YN.IsDataStateAware = True
        Me.ADD_YN.ItemDelimiter = ","
        Me.ADD_YN.ItemTextList = "Yes,No"
        Me.ADD_YN.ItemValueList = "Y,N"
        Me.ADD_YN.KeepIntegrity = True
        Me.ADD_YN.Location = New System.Drawing.Point(370, 123)
        Me.ADD_YN.Name = "ADD_YN"
        Me.ADD_YN.NextFocus = "CUST_PIC_CD"
        Me.ADD_YN.NullText = "--Select--"
        Me.ADD_YN.RequiredFor = ""
        Me.ADD_YN.SearchKeys = ""
        Me.ADD_YN.Size = New System.Drawing.Size(75, 22)
        Me.ADD_YN.TabIndex = 6
        Me.ADD_YN.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.ADD_YN.ValueMember = "CODE"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.LabelFor = Nothing
        Me.Label33.Location = New System.Drawing.Point(483, 79)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 14)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Currency"
        Me.Label33.Visible = False
        Me.Localizer1.SetWordID(Me.Label33, "Currency")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.LabelFor = Nothing
        Me.Label11.Location = New System.Drawing.Point(313, 127)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 14)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Addition"
        Me.Localizer1.SetWordID(Me.Label11, "Addition")
        '
        'INV_YMD
        '
        Me.INV_YMD.IconVisible = True
        Me.INV_YMD.IsDataStateAware = True
        Me.INV_YMD.Location = New System.Drawing.Point(138, 75)
        Me.INV_YMD.Name = "INV_YMD"
        Me.INV_YMD.NextFocus = "PRE_SLIP_YYMM"
        Me.INV_YMD.RequiredFor = ""
        Me.INV_YMD.Size = New System.Drawing.Size(98, 22)
        Me.INV_YMD.TabIndex = 1
        Me.Localizer1.SetWordID(Me.INV_YMD, "")
        '
        'CUST_PIC_CD
        '
        Me.CUST_PIC_CD.AutoSuggestion = False
        Me.CUST_PIC_CD.CodeType = "CALRENOR.CodeService.CustomerPic"
        Me.CUST_PIC_CD.DataParams = "CustomerCode:@CUST_CD"
        Me.CUST_PIC_CD.DefVal = ""
        Me.CUST_PIC_CD.DisplayParams = "Code:@CUST_PIC_CD,Name:@CUST_PIC_NM,EMAIL:@CUST_EMAIL"
        Me.CUST_PIC_CD.EditPopup = ""
        Me.CUST_PIC_CD.IconVisible = True
        Me.CUST_PIC_CD.IsDataStateAware = True
        Me.CUST_PIC_CD.KeepIntegrity = True
        Me.CUST_PIC_CD.Location = New System.Drawing.Point(138, 52)
        Me.CUST_PIC_CD.MaxLength = 10
        Me.CUST_PIC_CD.Name = "CUST_PIC_CD"
        Me.CUST_PIC_CD.NextFocus = "INV_YMD"
        Me.CUST_PIC_CD.RequiredFor = ""
        Me.CUST_PIC_CD.SearchPopup = "CodeMaster"
        Me.CUST_PIC_CD.Size = New System.Drawing.Size(98, 22)
        Me.CUST_PIC_CD.SuppressValidateCode = False
        Me.CUST_PIC_CD.TabIndex = 0
        Me.CUST_PIC_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.CUST_PIC_CD.ValidateKeys = "CustomerCode:@CUST_CD,CustomerPic:@CUST_PIC_CD"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.LabelFor = Nothing
        Me.Label8.Location = New System.Drawing.Point(85, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 14)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Slip No "
        Me.Localizer1.SetWordID(Me.Label8, "Slip No")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.LabelFor = Nothing
        Me.Label7.Location = New System.Drawing.Point(24, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 14)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Partner Invoice No"
        Me.Localizer1.SetWordID(Me.Label7, "Partner Invoice No")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.LabelFor = Nothing
        Me.Label6.Location = New System.Drawing.Point(23, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 14)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Settlement Date *"
        Me.Localizer1.SetWordID(Me.Label6, "Settlement Date *")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.LabelFor = Nothing
        Me.Label5.Location = New System.Drawing.Point(55, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 14)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Partner P.I.C"
        Me.Localizer1.SetWordID(Me.Label5, "Partner P.I.C")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.LabelFor = Nothing
        Me.Label4.Location = New System.Drawing.Point(75, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 14)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Partner *"
        Me.Localizer1.SetWordID(Me.Label4, "Partner *")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(45, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 14)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "D/C Note No *"
        Me.Localizer1.SetWordID(Me.Label3, "D/C Note No *")
        '
        'CUST_NM
        '
        Me.CUST_NM.BackColor = System.Drawing.SystemColors.Control
        Me.CUST_NM.DefVal = ""
        Me.CUST_NM.IsDataStateAware = True
        Me.CUST_NM.Location = New System.Drawing.Point(238, 28)
        Me.CUST_NM.MaxLength = 50
        Me.CUST_NM.Name = "CUST_NM"
        Me.CUST_NM.NextFocus = "CUST_PIC_CD"
        Me.CUST_NM.ReadOnly = True
        Me.CUST_NM.RequiredFor = ""
        Me.CUST_NM.Size = New System.Drawing.Size(376, 22)
        Me.CUST_NM.TabIndex = 10
        Me.CUST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'CUST_CD
        '
        Me.CUST_CD.DefVal = ""
        Me.CUST_CD.IsDataStateAware = True
        Me.CUST_CD.Location = New System.Drawing.Point(138, 28)
        Me.CUST_CD.MaxLength = 50
        Me.CUST_CD.Name = "CUST_CD"
        Me.CUST_CD.NextFocus = "CUST_PIC_CD"
        Me.CUST_CD.ReadOnly = True
        Me.CUST_CD.RequiredFor = ""
        Me.CUST_CD.Size = New System.Drawing.Size(98, 22)
        Me.CUST_CD.TabIndex = 9
        Me.CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'INV_NO
        '
        Me.INV_NO.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.INV_NO.DefVal = ""
        Me.INV_NO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INV_NO.ForeColor = System.Drawing.Color.Red
        Me.INV_NO.IsDataStateAware = True
        Me.INV_NO.Location = New System.Drawing.Point(138, 4)
        Me.INV_NO.MaxLength = 16
        Me.INV_NO.Name = "INV_NO"
        Me.INV_NO.NextFocus = "CUST_PIC_CD"
        Me.INV_NO.ReadOnly = True
        Me.INV_NO.RequiredFor = ""
        Me.INV_NO.Size = New System.Drawing.Size(116, 21)
        Me.INV_NO.TabIndex = 7
        Me.INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'CURR_CD
        '
        Me.CURR_CD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CURR_CD.DefVal = ""
        Me.CURR_CD.IsDataStateAware = True
        Me.CURR_CD.Location = New System.Drawing.Point(542, 75)
        Me.CURR_CD.MaxLength = 3
        Me.CURR_CD.Name = "CURR_CD"
        Me.CURR_CD.NextFocus = "PTN_INV_NO"
        Me.CURR_CD.ReadOnly = True
        Me.CURR_CD.RequiredFor = ""
        Me.CURR_CD.Size = New System.Drawing.Size(72, 22)
        Me.CURR_CD.TabIndex = 3
        Me.CURR_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.CURR_CD.Visible = False
        '
        'PTN_INV_NO
        '
        Me.PTN_INV_NO.DefVal = ""
        Me.PTN_INV_NO.IsDataStateAware = True
        Me.PTN_INV_NO.Location = New System.Drawing.Point(138, 99)
        Me.PTN_INV_NO.MaxLength = 50
        Me.PTN_INV_NO.Name = "PTN_INV_NO"
        Me.PTN_INV_NO.NextFocus = "DEPT_CD"
        Me.PTN_INV_NO.RequiredFor = ""
        Me.PTN_INV_NO.Size = New System.Drawing.Size(127, 22)
        Me.PTN_INV_NO.TabIndex = 4
        Me.PTN_INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'CUST_PIC_NM
        '
        Me.CUST_PIC_NM.DefVal = ""
        Me.CUST_PIC_NM.IsDataStateAware = True
        Me.CUST_PIC_NM.Location = New System.Drawing.Point(238, 52)
        Me.CUST_PIC_NM.MaxLength = 30
        Me.CUST_PIC_NM.Name = "CUST_PIC_NM"
        Me.CUST_PIC_NM.NextFocus = "INV_YMD"
        Me.CUST_PIC_NM.ReadOnly = True
        Me.CUST_PIC_NM.RequiredFor = ""
        Me.CUST_PIC_NM.Size = New System.Drawing.Size(376, 22)
        Me.CUST_PIC_NM.TabIndex = 11
        Me.CUST_PIC_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'MBL_NO
        '
        Me.MBL_NO.DefVal = ""
        Me.MBL_NO.IsDataStateAware = True
        Me.MBL_NO.Location = New System.Drawing.Point(455, 4)
        Me.MBL_NO.MaxLength = 20
        Me.MBL_NO.Name = "MBL_NO"
        Me.MBL_NO.NextFocus = "CUST_PIC_CD"
        Me.MBL_NO.ReadOnly = True
        Me.MBL_NO.RequiredFor = ""
        Me.MBL_NO.Size = New System.Drawing.Size(159, 22)
        Me.MBL_NO.TabIndex = 8
        Me.MBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.LabelFor = Nothing
        Me.Label9.Location = New System.Drawing.Point(388, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 14)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Master No"
        Me.Localizer1.SetWordID(Me.Label9, "Master No")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.LabelFor = Nothing
        Me.Label12.Location = New System.Drawing.Point(58, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 14)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Total Debit "
        Me.Localizer1.SetWordID(Me.Label12, "Total Debit")
        '
        'lblBalance
        '
        Me.lblBalance.AutoSize = True
        Me.lblBalance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalance.ForeColor = System.Drawing.Color.Blue
        Me.lblBalance.LabelFor = Nothing
        Me.lblBalance.Location = New System.Drawing.Point(902, 5)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(58, 21)
        Me.lblBalance.TabIndex = 15
        Me.lblBalance.Text = "DEBIT"
        Me.Localizer1.SetWordID(Me.lblBalance, "DEBIT")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.LabelFor = Nothing
        Me.Label15.Location = New System.Drawing.Point(480, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 14)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Total Credit "
        Me.Localizer1.SetWordID(Me.Label15, "Total Credit")
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.T_BAL_LOC_AMT)
        Me.PanelControl3.Controls.Add(Me.T_CR_LOC_AMT)
        Me.PanelControl3.Controls.Add(Me.T_DR_LOC_AMT)
        Me.PanelControl3.Controls.Add(Me.Label35)
        Me.PanelControl3.Controls.Add(Me.Label13)
        Me.PanelControl3.Controls.Add(Me.Label34)
        Me.PanelControl3.Controls.Add(Me.T_BAL_AMT)
        Me.PanelControl3.Controls.Add(Me.T_CR_AMT)
        Me.PanelControl3.Controls.Add(Me.T_DR_AMT)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.Label12)
        Me.PanelControl3.Controls.Add(Me.lblBalance)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 466)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1247, 34)
        Me.PanelControl3.TabIndex = 3
        Me.Localizer1.SetWordID(Me.PanelControl3, "")
        '
        'T_BAL_LOC_AMT
        '
        Me.T_BAL_LOC_AMT.AllowSpace = False
        Me.T_BAL_LOC_AMT.BackColor = System.Drawing.SystemColors.Window
        Me.T_BAL_LOC_AMT.BindingPropertyName = "Text"
        Me.T_BAL_LOC_AMT.DefVal = ""
        Me.T_BAL_LOC_AMT.ForeColor = System.Drawing.Color.Blue
        Me.T_BAL_LOC_AMT.Format = "###,##0.00"
        Me.T_BAL_LOC_AMT.IsDataStateAware = True
        Me.T_BAL_LOC_AMT.Location = New System.Drawing.Point(1085, 5)
        Me.T_BAL_LOC_AMT.Name = "T_BAL_LOC_AMT"
        Me.T_BAL_LOC_AMT.NextFocus = "WG2"
        Me.T_BAL_LOC_AMT.ReadOnly = True
        Me.T_BAL_LOC_AMT.RequiredFor = ""
        Me.T_BAL_LOC_AMT.Size = New System.Drawing.Size(93, 22)
        Me.T_BAL_LOC_AMT.TabIndex = 5
        Me.T_BAL_LOC_AMT.Text = "0.00"
        Me.T_BAL_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_BAL_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_BAL_LOC_AMT.Value = 0.0R
        '
        'T_CR_LOC_AMT
        '
        Me.T_CR_LOC_AMT.AllowSpace = False
        Me.T_CR_LOC_AMT.BackColor = System.Drawing.SystemColors.Window
        Me.T_CR_LOC_AMT.BindingPropertyName = "Text"
        Me.T_CR_LOC_AMT.DefVal = ""
        Me.T_CR_LOC_AMT.ForeColor = System.Drawing.Color.Red
        Me.T_CR_LOC_AMT.Format = "###,##0.00"
        Me.T_CR_LOC_AMT.IsDataStateAware = True
        Me.T_CR_LOC_AMT.Location = New System.Drawing.Point(671, 5)
        Me.T_CR_LOC_AMT.Name = "T_CR_LOC_AMT"
        Me.T_CR_LOC_AMT.NextFocus = "WG2"
        Me.T_CR_LOC_AMT.ReadOnly = True
        Me.T_CR_LOC_AMT.RequiredFor = ""
        Me.T_CR_LOC_AMT.Size = New System.Drawing.Size(93, 22)
        Me.T_CR_LOC_AMT.TabIndex = 3
        Me.T_CR_LOC_AMT.Text = "0.00"
        Me.T_CR_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_CR_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_CR_LOC_AMT.Value = 0.0R
        '
        'T_DR_LOC_AMT
        '
        Me.T_DR_LOC_AMT.AllowSpace = False
        Me.T_DR_LOC_AMT.BackColor = System.Drawing.SystemColors.Window
        Me.T_DR_LOC_AMT.BindingPropertyName = "Text"
        Me.T_DR_LOC_AMT.DefVal = ""
        Me.T_DR_LOC_AMT.ForeColor = System.Drawing.Color.Red
        Me.T_DR_LOC_AMT.Format = "###,##0.00"
        Me.T_DR_LOC_AMT.IsDataStateAware = True
        Me.T_DR_LOC_AMT.Location = New System.Drawing.Point(242, 5)
        Me.T_DR_LOC_AMT.Name = "T_DR_LOC_AMT"
        Me.T_DR_LOC_AMT.NextFocus = "WG2"
        Me.T_DR_LOC_AMT.ReadOnly = True
        Me.T_DR_LOC_AMT.RequiredFor = ""
        Me.T_DR_LOC_AMT.Size = New System.Drawing.Size(93, 22)
        Me.T_DR_LOC_AMT.TabIndex = 1
        Me.T_DR_LOC_AMT.Text = "0.00"
        Me.T_DR_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_DR_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_DR_LOC_AMT.Value = 0.0R
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.LabelFor = Nothing
        Me.Label35.Location = New System.Drawing.Point(1067, 10)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(12, 14)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "/"
        Me.Localizer1.SetWordID(Me.Label35, "/")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.LabelFor = Nothing
        Me.Label13.Location = New System.Drawing.Point(653, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(12, 14)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "/"
        Me.Localizer1.SetWordID(Me.Label13, "/")
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.LabelFor = Nothing
        Me.Label34.Location = New System.Drawing.Point(224, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(12, 14)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "/"
        Me.Localizer1.SetWordID(Me.Label34, "/")
        '
        'T_BAL_AMT
        '
        Me.T_BAL_AMT.AllowSpace = False
        Me.T_BAL_AMT.BackColor = System.Drawing.SystemColors.Window
        Me.T_BAL_AMT.BindingPropertyName = "Text"
        Me.T_BAL_AMT.DefVal = ""
        Me.T_BAL_AMT.ForeColor = System.Drawing.Color.Blue
        Me.T_BAL_AMT.Format = "###,##0.00"
        Me.T_BAL_AMT.IsDataStateAware = True
        Me.T_BAL_AMT.Location = New System.Drawing.Point(970, 5)
        Me.T_BAL_AMT.Name = "T_BAL_AMT"
        Me.T_BAL_AMT.NextFocus = "WG2"
        Me.T_BAL_AMT.ReadOnly = True
        Me.T_BAL_AMT.RequiredFor = ""
        Me.T_BAL_AMT.Size = New System.Drawing.Size(93, 22)
        Me.T_BAL_AMT.TabIndex = 4
        Me.T_BAL_AMT.Text = "0.00"
        Me.T_BAL_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_BAL_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_BAL_AMT.Value = 0.0R
        '
        'T_CR_AMT
        '
        Me.T_CR_AMT.AllowSpace = False
        Me.T_CR_AMT.BackColor = System.Drawing.SystemColors.Window
        Me.T_CR_AMT.BindingPropertyName = "Text"
        Me.T_CR_AMT.DefVal = ""
        Me.T_CR_AMT.ForeColor = System.Drawing.Color.Red
        Me.T_CR_AMT.Format = "###,##0.00"
        Me.T_CR_AMT.IsDataStateAware = True
        Me.T_CR_AMT.Location = New System.Drawing.Point(556, 5)
        Me.T_CR_AMT.Name = "T_CR_AMT"
        Me.T_CR_AMT.NextFocus = "WG2"
        Me.T_CR_AMT.ReadOnly = True
        Me.T_CR_AMT.RequiredFor = ""
        Me.T_CR_AMT.Size = New System.Drawing.Size(93, 22)
        Me.T_CR_AMT.TabIndex = 2
        Me.T_CR_AMT.Text = "0.00"
        Me.T_CR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_CR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_CR_AMT.Value = 0.0R
        '
        'T_DR_AMT
        '
        Me.T_DR_AMT.AllowSpace = False
        Me.T_DR_AMT.BackColor = System.Drawing.SystemColors.Window
        Me.T_DR_AMT.BindingPropertyName = "Text"
        Me.T_DR_AMT.DefVal = ""
        Me.T_DR_AMT.ForeColor = System.Drawing.Color.Red
        Me.T_DR_AMT.Format = "###,##0.00"
        Me.T_DR_AMT.IsDataStateAware = True
        Me.T_DR_AMT.Location = New System.Drawing.Point(128, 5)
        Me.T_DR_AMT.Name = "T_DR_AMT"
        Me.T_DR_AMT.NextFocus = "WG2"
        Me.T_DR_AMT.ReadOnly = True
        Me.T_DR_AMT.RequiredFor = ""
        Me.T_DR_AMT.Size = New System.Drawing.Size(93, 22)
        Me.T_DR_AMT.TabIndex = 0
        Me.T_DR_AMT.Text = "0.00"
        Me.T_DR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_DR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.T_DR_AMT.Value = 0.0R
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.TAX_RMK)
        Me.PanelControl4.Controls.Add(Me.Label17)
        Me.PanelControl4.Controls.Add(Me.Label14)
        Me.PanelControl4.Controls.Add(Me.RMK)
        Me.PanelControl4.Controls.Add(Me.Label16)
        Me.PanelControl4.Controls.Add(Me.BANK_INFO)
        Me.PanelControl4.Controls.Add(Me.Label1)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 504)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1247, 108)
        Me.PanelControl4.TabIndex = 4
        Me.Localizer1.SetWordID(Me.PanelControl4, "")
        '
        'TAX_RMK
        '
        Me.TAX_RMK.DefVal = ""
        Me.TAX_RMK.IsDataStateAware = True
        Me.TAX_RMK.Location = New System.Drawing.Point(1192, 37)
        Me.TAX_RMK.MaxLength = 500
        Me.TAX_RMK.Multiline = True
        Me.TAX_RMK.Name = "TAX_RMK"
        Me.TAX_RMK.NextFocus = "RMK"
        Me.TAX_RMK.RequiredFor = ""
        Me.TAX_RMK.Size = New System.Drawing.Size(43, 67)
        Me.TAX_RMK.TabIndex = 4
        Me.TAX_RMK.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.TAX_RMK.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.LabelFor = Nothing
        Me.Label17.Location = New System.Drawing.Point(1195, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 14)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Remark"
        Me.Label17.Visible = False
        Me.Localizer1.SetWordID(Me.Label17, "Remark")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.LabelFor = Nothing
        Me.Label14.Location = New System.Drawing.Point(1204, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 14)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Tax"
        Me.Label14.Visible = False
        Me.Localizer1.SetWordID(Me.Label14, "Tax")
        '
        'RMK
        '
        Me.RMK.BackColor = System.Drawing.SystemColors.Window
        Me.RMK.DefVal = ""
        Me.RMK.IsDataStateAware = True
        Me.RMK.Location = New System.Drawing.Point(657, 5)
        Me.RMK.MaxLength = 500
        Me.RMK.Multiline = True
        Me.RMK.Name = "RMK"
        Me.RMK.NextFocus = "WG2"
        Me.RMK.RequiredFor = ""
        Me.RMK.Size = New System.Drawing.Size(521, 97)
        Me.RMK.TabIndex = 1
        Me.RMK.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.LabelFor = Nothing
        Me.Label16.Location = New System.Drawing.Point(602, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 14)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Remark"
        Me.Localizer1.SetWordID(Me.Label16, "Remark")
        '
        'BANK_INFO
        '
        Me.BANK_INFO.DefVal = ""
        Me.BANK_INFO.IsDataStateAware = True
        Me.BANK_INFO.Location = New System.Drawing.Point(53, 5)
        Me.BANK_INFO.MaxLength = 500
        Me.BANK_INFO.Multiline = True
        Me.BANK_INFO.Name = "BANK_INFO"
        Me.BANK_INFO.NextFocus = "WG2"
        Me.BANK_INFO.RequiredFor = ""
        Me.BANK_INFO.Size = New System.Drawing.Size(521, 97)
        Me.BANK_INFO.TabIndex = 0
        Me.BANK_INFO.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(12, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bank"
        Me.Localizer1.SetWordID(Me.Label1, "Bank")
        '
        'WG2
        '
        Me.WG2.AllowClientBinding = True
        Me.WG2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG2.DeleteRowConfirmation = True
        Me.WG2.DisplayCurrentRow = False
        Me.WG2.IsDataStateAware = True
        Me.WG2.Location = New System.Drawing.Point(3, 199)
        Me.WG2.MainView = Me.GV2
        Me.WG2.Name = "WG2"
        Me.WG2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.WG2.SaveLayout = False
        Me.WG2.Size = New System.Drawing.Size(1247, 261)
        Me.WG2.TabIndex = 2
        Me.WG2.TextCasing = CALRENOR.SC.UI.TextCasings.Normal
        Me.WG2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV2})
        '
        'GV2
        '
        Me.GV2.Appearance.BandPanel.Options.UseTextOptions = True
        Me.GV2.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GV2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand1, Me.GridBand2, Me.gridBand27, Me.gridBand26, Me.GridBand3, Me.GridBand4, Me.GridBand5, Me.GridBand6, Me.GridBand7, Me.GridBand8, Me.GridBand9, Me.GridBand10, Me.GridBand11, Me.gridBand33, Me.GridBand12, Me.GridBand13, Me.GridBand16, Me.GridBand19, Me.GridBand20, Me.GridBand21, Me.GridBand22, Me.GridBand23, Me.GridBand24, Me.GridBand25, Me.GridBand28, Me.GridBand29, Me.GridBand30, Me.GridBand31, Me.gridBand32})
        Me.GV2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn29, Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.BandedGridColumn19, Me.BandedGridColumn20, Me.BandedGridColumn21, Me.BandedGridColumn22, Me.BandedGridColumn23, Me.BandedGridColumn24, Me.BandedGridColumn25, Me.BandedGridColumn26, Me.BandedGridColumn27, Me.BandedGridColumn28, Me.BandedGridColumn30})
        Me.GV2.GridControl = Me.WG2
        Me.GV2.Name = "GV2"
        Me.GV2.OptionsBehavior.Editable = False
        Me.GV2.OptionsBehavior.ReadOnly = True
        Me.GV2.OptionsView.ShowColumnHeaders = False
        Me.GV2.OptionsView.ShowGroupPanel = False
        '
        'gridBand1
        '
        Me.gridBand1.Caption = "CHK"
        Me.gridBand1.Columns.Add(Me.BandedGridColumn29)
        Me.gridBand1.Name = "gridBand1"
        Me.gridBand1.Width = 35
        Me.Localizer1.SetWordID(Me.gridBand1, "CHK")
        '
        'BandedGridColumn29
        '
        Me.BandedGridColumn29.Caption = "BandedGridColumn29"
        Me.BandedGridColumn29.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.BandedGridColumn29.FieldName = "CHK"
        Me.BandedGridColumn29.Name = "BandedGridColumn29"
        Me.BandedGridColumn29.Visible = True
        Me.BandedGridColumn29.Width = 35
        Me.Localizer1.SetWordID(Me.BandedGridColumn29, "BandedGridColumn29")
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridBand2
        '
        Me.GridBand2.Caption = "BL No"
        Me.GridBand2.Columns.Add(Me.BandedGridColumn1)
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 84
        Me.Localizer1.SetWordID(Me.GridBand2, "BL No")
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.FieldName = "DISP_BL_NO"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 84
        Me.Localizer1.SetWordID(Me.BandedGridColumn1, "BandedGridColumn1")
        '
        'gridBand27
        '
        Me.gridBand27.Caption = "gridBand27"
        Me.gridBand27.Columns.Add(Me.BandedGridColumn2)
        Me.gridBand27.Name = "gridBand27"
        Me.gridBand27.Visible = False
        Me.gridBand27.Width = 50
        Me.Localizer1.SetWordID(Me.gridBand27, "gridBand27")
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.FieldName = "MNGT_NO"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 50
        Me.Localizer1.SetWordID(Me.BandedGridColumn2, "BandedGridColumn2")
        '
        'gridBand26
        '
        Me.gridBand26.Caption = "gridBand26"
        Me.gridBand26.Columns.Add(Me.BandedGridColumn3)
        Me.gridBand26.Name = "gridBand26"
        Me.gridBand26.Visible = False
        Me.gridBand26.Width = 49
        Me.Localizer1.SetWordID(Me.gridBand26, "gridBand26")
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "BandedGridColumn3"
        Me.BandedGridColumn3.FieldName = "ORGN_HBL_NO"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn3, "BandedGridColumn3")
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "gridBand1"
        Me.GridBand3.Columns.Add(Me.BandedGridColumn4)
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Visible = False
        Me.GridBand3.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand3, "gridBand1")
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "BandedGridColumn4"
        Me.BandedGridColumn4.FieldName = "PERF_YMD"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn4, "BandedGridColumn4")
        '
        'GridBand4
        '
        Me.GridBand4.Caption = "gridBand2"
        Me.GridBand4.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.Visible = False
        Me.GridBand4.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand4, "gridBand2")
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "BandedGridColumn5"
        Me.BandedGridColumn5.FieldName = "INV_SEQ"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn5, "BandedGridColumn5")
        '
        'GridBand5
        '
        Me.GridBand5.Caption = "gridBand3"
        Me.GridBand5.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand5.Name = "GridBand5"
        Me.GridBand5.Visible = False
        Me.GridBand5.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand5, "gridBand3")
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "BandedGridColumn6"
        Me.BandedGridColumn6.FieldName = "FARE_SEQ"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn6, "BandedGridColumn6")
        '
        'GridBand6
        '
        Me.GridBand6.Caption = "Freight"
        Me.GridBand6.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand6.Name = "GridBand6"
        Me.GridBand6.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand6, "Freight")
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.Caption = "BandedGridColumn7"
        Me.BandedGridColumn7.FieldName = "FARE_CD"
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn7, "BandedGridColumn7")
        '
        'GridBand7
        '
        Me.GridBand7.Caption = "Freight Name"
        Me.GridBand7.Columns.Add(Me.BandedGridColumn8)
        Me.GridBand7.Name = "GridBand7"
        Me.GridBand7.Width = 144
        Me.Localizer1.SetWordID(Me.GridBand7, "Freight Name")
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.Caption = "BandedGridColumn8"
        Me.BandedGridColumn8.FieldName = "FARE_NM"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 144
        Me.Localizer1.SetWordID(Me.BandedGridColumn8, "BandedGridColumn8")
        '
        'GridBand8
        '
        Me.GridBand8.Caption = "gridBand6"
        Me.GridBand8.Columns.Add(Me.BandedGridColumn9)
        Me.GridBand8.Name = "GridBand8"
        Me.GridBand8.Visible = False
        Me.GridBand8.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand8, "gridBand6")
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.Caption = "BandedGridColumn9"
        Me.BandedGridColumn9.FieldName = "PKG_UNIT"
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn9, "BandedGridColumn9")
        '
        'GridBand9
        '
        Me.GridBand9.Caption = "QTY"
        Me.GridBand9.Columns.Add(Me.BandedGridColumn10)
        Me.GridBand9.Name = "GridBand9"
        Me.GridBand9.Width = 62
        Me.Localizer1.SetWordID(Me.GridBand9, "QTY")
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn10.Caption = "BandedGridColumn10"
        Me.BandedGridColumn10.FieldName = "PKG"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.Width = 62
        Me.Localizer1.SetWordID(Me.BandedGridColumn10, "BandedGridColumn10")
        '
        'GridBand10
        '
        Me.GridBand10.Caption = "Unit Price"
        Me.GridBand10.Columns.Add(Me.BandedGridColumn11)
        Me.GridBand10.Name = "GridBand10"
        Me.GridBand10.Width = 56
        Me.Localizer1.SetWordID(Me.GridBand10, "Unit Price")
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn11.Caption = "BandedGridColumn11"
        Me.BandedGridColumn11.FieldName = "UNIT_PRC"
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 56
        Me.Localizer1.SetWordID(Me.BandedGridColumn11, "BandedGridColumn11")
        '
        'GridBand11
        '
        Me.GridBand11.Caption = "gridBand9"
        Me.GridBand11.Name = "GridBand11"
        Me.GridBand11.Visible = False
        Me.GridBand11.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand11, "gridBand9")
        '
        'gridBand33
        '
        Me.gridBand33.Caption = "Curr."
        Me.gridBand33.Columns.Add(Me.BandedGridColumn12)
        Me.gridBand33.Name = "gridBand33"
        Me.gridBand33.Width = 40
        Me.Localizer1.SetWordID(Me.gridBand33, "Curr.")
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn12.Caption = "CURR_CD"
        Me.BandedGridColumn12.FieldName = "CURR_CD"
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.Width = 40
        Me.Localizer1.SetWordID(Me.BandedGridColumn12, "BandedGridColumn12")
        '
        'GridBand12
        '
        Me.GridBand12.Caption = "Ex.Rate"
        Me.GridBand12.Columns.Add(Me.BandedGridColumn13)
        Me.GridBand12.Name = "GridBand12"
        Me.GridBand12.Width = 59
        Me.Localizer1.SetWordID(Me.GridBand12, "Ex.Rate")
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn13.Caption = "BandedGridColumn13"
        Me.BandedGridColumn13.FieldName = "EXRT"
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn13.Width = 59
        Me.Localizer1.SetWordID(Me.BandedGridColumn13, "BandedGridColumn13")
        '
        'GridBand13
        '
        Me.GridBand13.Caption = "Debit"
        Me.GridBand13.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand14, Me.GridBand15})
        Me.GridBand13.Name = "GridBand13"
        Me.GridBand13.Width = 197
        Me.Localizer1.SetWordID(Me.GridBand13, "Debit")
        '
        'GridBand14
        '
        Me.GridBand14.Caption = "Foreign"
        Me.GridBand14.Columns.Add(Me.BandedGridColumn14)
        Me.GridBand14.Name = "GridBand14"
        Me.GridBand14.Width = 99
        Me.Localizer1.SetWordID(Me.GridBand14, "Foreign")
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn14.Caption = "BandedGridColumn14"
        Me.BandedGridColumn14.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn14.FieldName = "DR_AMT"
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.Visible = True
        Me.BandedGridColumn14.Width = 99
        Me.Localizer1.SetWordID(Me.BandedGridColumn14, "BandedGridColumn14")
        '
        'GridBand15
        '
        Me.GridBand15.Caption = "Local"
        Me.GridBand15.Columns.Add(Me.BandedGridColumn15)
        Me.GridBand15.Name = "GridBand15"
        Me.GridBand15.Width = 98
        Me.Localizer1.SetWordID(Me.GridBand15, "Local")
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn15.Caption = "BandedGridColumn15"
        Me.BandedGridColumn15.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn15.FieldName = "DR_LOC_AMT"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 98
        Me.Localizer1.SetWordID(Me.BandedGridColumn15, "BandedGridColumn15")
        '
        'GridBand16
        '
        Me.GridBand16.Caption = "Credit"
        Me.GridBand16.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand17, Me.GridBand18})
        Me.GridBand16.Name = "GridBand16"
        Me.GridBand16.Width = 193
        Me.Localizer1.SetWordID(Me.GridBand16, "Credit")
        '
        'GridBand17
        '
        Me.GridBand17.Caption = "Foreign"
        Me.GridBand17.Columns.Add(Me.BandedGridColumn16)
        Me.GridBand17.Name = "GridBand17"
        Me.GridBand17.Width = 96
        Me.Localizer1.SetWordID(Me.GridBand17, "Foreign")
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn16.Caption = "BandedGridColumn16"
        Me.BandedGridColumn16.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn16.FieldName = "CR_AMT"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.Width = 96
        Me.Localizer1.SetWordID(Me.BandedGridColumn16, "BandedGridColumn16")
        '
        'GridBand18
        '
        Me.GridBand18.Caption = "Local"
        Me.GridBand18.Columns.Add(Me.BandedGridColumn17)
        Me.GridBand18.Name = "GridBand18"
        Me.GridBand18.Width = 97
        Me.Localizer1.SetWordID(Me.GridBand18, "Local")
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn17.Caption = "BandedGridColumn17"
        Me.BandedGridColumn17.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn17.FieldName = "CR_LOC_AMT"
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.Visible = True
        Me.BandedGridColumn17.Width = 97
        Me.Localizer1.SetWordID(Me.BandedGridColumn17, "BandedGridColumn17")
        '
        'GridBand19
        '
        Me.GridBand19.Caption = "Freight Remark"
        Me.GridBand19.Columns.Add(Me.BandedGridColumn18)
        Me.GridBand19.Name = "GridBand19"
        Me.GridBand19.Width = 134
        Me.Localizer1.SetWordID(Me.GridBand19, "Freight Remark")
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.Caption = "BandedGridColumn18"
        Me.BandedGridColumn18.FieldName = "FARE_RMK"
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.Visible = True
        Me.BandedGridColumn18.Width = 134
        Me.Localizer1.SetWordID(Me.BandedGridColumn18, "BandedGridColumn18")
        '
        'GridBand20
        '
        Me.GridBand20.Caption = "gridBand16"
        Me.GridBand20.Columns.Add(Me.BandedGridColumn19)
        Me.GridBand20.Name = "GridBand20"
        Me.GridBand20.Visible = False
        Me.GridBand20.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand20, "gridBand16")
        '
        'BandedGridColumn19
        '
        Me.BandedGridColumn19.Caption = "BandedGridColumn19"
        Me.BandedGridColumn19.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn19.FieldName = "FARE_AMT"
        Me.BandedGridColumn19.Name = "BandedGridColumn19"
        Me.BandedGridColumn19.Visible = True
        Me.BandedGridColumn19.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn19, "BandedGridColumn19")
        '
        'GridBand21
        '
        Me.GridBand21.Caption = "gridBand17"
        Me.GridBand21.Columns.Add(Me.BandedGridColumn20)
        Me.GridBand21.Name = "GridBand21"
        Me.GridBand21.Visible = False
        Me.GridBand21.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand21, "gridBand17")
        '
        'BandedGridColumn20
        '
        Me.BandedGridColumn20.Caption = "BandedGridColumn20"
        Me.BandedGridColumn20.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn20.FieldName = "FARE_LOC_AMT"
        Me.BandedGridColumn20.Name = "BandedGridColumn20"
        Me.BandedGridColumn20.Visible = True
        Me.BandedGridColumn20.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn20, "BandedGridColumn20")
        '
        'GridBand22
        '
        Me.GridBand22.Caption = "gridBand18"
        Me.GridBand22.Columns.Add(Me.BandedGridColumn21)
        Me.GridBand22.Name = "GridBand22"
        Me.GridBand22.Visible = False
        Me.GridBand22.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand22, "gridBand18")
        '
        'BandedGridColumn21
        '
        Me.BandedGridColumn21.Caption = "BandedGridColumn21"
        Me.BandedGridColumn21.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn21.FieldName = "FARE_VAT_AMT"
        Me.BandedGridColumn21.Name = "BandedGridColumn21"
        Me.BandedGridColumn21.Visible = True
        Me.BandedGridColumn21.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn21, "BandedGridColumn21")
        '
        'GridBand23
        '
        Me.GridBand23.Caption = "gridBand19"
        Me.GridBand23.Columns.Add(Me.BandedGridColumn22)
        Me.GridBand23.Name = "GridBand23"
        Me.GridBand23.Visible = False
        Me.GridBand23.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand23, "gridBand19")
        '
        'BandedGridColumn22
        '
        Me.BandedGridColumn22.Caption = "BandedGridColumn22"
        Me.BandedGridColumn22.FieldName = "USD_EXRT"
        Me.BandedGridColumn22.Name = "BandedGridColumn22"
        Me.BandedGridColumn22.Visible = True
        Me.BandedGridColumn22.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn22, "BandedGridColumn22")
        '
        'GridBand24
        '
        Me.GridBand24.Caption = "gridBand20"
        Me.GridBand24.Columns.Add(Me.BandedGridColumn23)
        Me.GridBand24.Name = "GridBand24"
        Me.GridBand24.Visible = False
        Me.GridBand24.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand24, "gridBand20")
        '
        'BandedGridColumn23
        '
        Me.BandedGridColumn23.Caption = "BandedGridColumn23"
        Me.BandedGridColumn23.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn23.FieldName = "FARE_USD_AMT"
        Me.BandedGridColumn23.Name = "BandedGridColumn23"
        Me.BandedGridColumn23.Visible = True
        Me.BandedGridColumn23.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn23, "BandedGridColumn23")
        '
        'GridBand25
        '
        Me.GridBand25.Caption = "gridBand21"
        Me.GridBand25.Columns.Add(Me.BandedGridColumn24)
        Me.GridBand25.Name = "GridBand25"
        Me.GridBand25.Visible = False
        Me.GridBand25.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand25, "gridBand21")
        '
        'BandedGridColumn24
        '
        Me.BandedGridColumn24.Caption = "BandedGridColumn24"
        Me.BandedGridColumn24.FieldName = "EX_IM_TYPE"
        Me.BandedGridColumn24.Name = "BandedGridColumn24"
        Me.BandedGridColumn24.Visible = True
        Me.BandedGridColumn24.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn24, "BandedGridColumn24")
        '
        'GridBand28
        '
        Me.GridBand28.Caption = "gridBand22"
        Me.GridBand28.Columns.Add(Me.BandedGridColumn25)
        Me.GridBand28.Name = "GridBand28"
        Me.GridBand28.Visible = False
        Me.GridBand28.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand28, "gridBand22")
        '
        'BandedGridColumn25
        '
        Me.BandedGridColumn25.Caption = "BandedGridColumn25"
        Me.BandedGridColumn25.FieldName = "ISDTRS_YN"
        Me.BandedGridColumn25.Name = "BandedGridColumn25"
        Me.BandedGridColumn25.Visible = True
        Me.BandedGridColumn25.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn25, "BandedGridColumn25")
        '
        'GridBand29
        '
        Me.GridBand29.Caption = "gridBand23"
        Me.GridBand29.Columns.Add(Me.BandedGridColumn26)
        Me.GridBand29.Name = "GridBand29"
        Me.GridBand29.Visible = False
        Me.GridBand29.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand29, "gridBand23")
        '
        'BandedGridColumn26
        '
        Me.BandedGridColumn26.Caption = "BandedGridColumn26"
        Me.BandedGridColumn26.FieldName = "MBL_HBL_TYPE"
        Me.BandedGridColumn26.Name = "BandedGridColumn26"
        Me.BandedGridColumn26.Visible = True
        Me.BandedGridColumn26.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn26, "BandedGridColumn26")
        '
        'GridBand30
        '
        Me.GridBand30.Caption = "gridBand24"
        Me.GridBand30.Columns.Add(Me.BandedGridColumn27)
        Me.GridBand30.Name = "GridBand30"
        Me.GridBand30.Visible = False
        Me.GridBand30.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand30, "gridBand24")
        '
        'BandedGridColumn27
        '
        Me.BandedGridColumn27.Caption = "BandedGridColumn27"
        Me.BandedGridColumn27.FieldName = "SELL_BUY_TYPE"
        Me.BandedGridColumn27.Name = "BandedGridColumn27"
        Me.BandedGridColumn27.Visible = True
        Me.BandedGridColumn27.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn27, "BandedGridColumn27")
        '
        'GridBand31
        '
        Me.GridBand31.Caption = "Service"
        Me.GridBand31.Columns.Add(Me.BandedGridColumn28)
        Me.GridBand31.Name = "GridBand31"
        Me.GridBand31.Width = 49
        Me.Localizer1.SetWordID(Me.GridBand31, "Service")
        '
        'BandedGridColumn28
        '
        Me.BandedGridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn28.Caption = "BandedGridColumn28"
        Me.BandedGridColumn28.FieldName = "REQ_SVC"
        Me.BandedGridColumn28.Name = "BandedGridColumn28"
        Me.BandedGridColumn28.Visible = True
        Me.BandedGridColumn28.Width = 49
        Me.Localizer1.SetWordID(Me.BandedGridColumn28, "BandedGridColumn28")
        '
        'gridBand32
        '
        Me.gridBand32.Caption = "S/R No"
        Me.gridBand32.Columns.Add(Me.BandedGridColumn30)
        Me.gridBand32.Name = "gridBand32"
        Me.gridBand32.Width = 133
        Me.Localizer1.SetWordID(Me.gridBand32, "S/R No")
        '
        'BandedGridColumn30
        '
        Me.BandedGridColumn30.Caption = "SR_NO"
        Me.BandedGridColumn30.FieldName = "SR_NO"
        Me.BandedGridColumn30.Name = "BandedGridColumn30"
        Me.BandedGridColumn30.Visible = True
        Me.BandedGridColumn30.Width = 133
        Me.Localizer1.SetWordID(Me.BandedGridColumn30, "SR_NO")
        '
        'palAutoButton
        '
        Me.palAutoButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.palAutoButton.Controls.Add(Me.btnPrint)
        Me.palAutoButton.Controls.Add(Me.btnSearch)
        Me.palAutoButton.Controls.Add(Me.btnSave)
        Me.palAutoButton.Controls.Add(Me.btnDelete)
        Me.palAutoButton.Location = New System.Drawing.Point(6, 5)
        Me.palAutoButton.Name = "palAutoButton"
        Me.palAutoButton.Size = New System.Drawing.Size(1251, 32)
        Me.palAutoButton.TabIndex = 6
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.WG2)
        Me.Panel1.Controls.Add(Me.PanelControl4)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Controls.Add(Me.PanelControl3)
        Me.Panel1.Controls.Add(Me.PanelControl2)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1253, 617)
        Me.Panel1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Me.Localizer1.SetWordID(Me.Label22, "Invoice No")
        Me.Localizer1.SetWordID(Me.Label21, "House No")
        Me.Localizer1.SetWordID(Me.S_INV_NO, "")
        Me.Localizer1.SetWordID(Me.Label20, "Master No")
        Me.Localizer1.SetWordID(Me.S_HBL_NO, "")
        Me.Localizer1.SetWordID(Me.S_MBL_NO, "")
        Me.Localizer1.SetWordID(Me.Label19, "*Service")
        Me.Localizer1.SetWordID(Me.S_REQ_SVC, "")
        Me.Localizer1.SetWordID(Me.btnSave, "&Save")
        Me.Localizer1.SetWordID(Me.btnDelete, "&Delete")
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        Me.Localizer1.SetWordID(Me.Label2, "S/R No")
        Me.Localizer1.SetWordID(Me.S_SR_NO, "")
        Me.Localizer1.SetWordID(Me.WG1, "")
        Me.Localizer1.SetWordID(Me.GridColumn20, "Invoice")
        Me.Localizer1.SetWordID(Me.GridColumn21, "Customer")
        Me.Localizer1.SetWordID(Me.GridColumn22, "Customer Name")
        Me.Localizer1.SetWordID(Me.GridColumn2, "Curr")
        Me.Localizer1.SetWordID(Me.GridColumn23, "Balance Amount")
        Me.Localizer1.SetWordID(Me.GridColumn24, "GridColumn24")
        Me.Localizer1.SetWordID(Me.GridColumn25, "GridColumn25")
        Me.Localizer1.SetWordID(Me.GridColumn26, "GridColumn26")
        Me.Localizer1.SetWordID(Me.GridColumn27, "GridColumn27")
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        Me.Localizer1.SetWordID(Me.PL_CONFIRM_NM, "")
        Me.Localizer1.SetWordID(Me.Label18, "PL Confirm")
        Me.Localizer1.SetWordID(Me.PL_CONFIRM, "")
        Me.Localizer1.SetWordID(Me.DEPT_NM, "")
        Me.Localizer1.SetWordID(Me.DEPT_CD, "")
        Me.Localizer1.SetWordID(Me.Label27, "Dept Code")
        Me.Localizer1.SetWordID(Me.SR_NO, "")
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        Me.Localizer1.SetWordID(Me.Label10, "Account Month *")
        Me.Localizer1.SetWordID(Me.SLIP_NO, "")
        Me.Localizer1.SetWordID(Me.PanelControl5, "")
        Me.Localizer1.SetWordID(Me.IFLAG, "")
        Me.Localizer1.SetWordID(Me.REQ_SVC, "")
        Me.Localizer1.SetWordID(Me.HBL_NO, "")
        Me.Localizer1.SetWordID(Me.ADD_YN, "No")
        Me.Localizer1.SetWordID(Me.Label33, "Currency")
        Me.Localizer1.SetWordID(Me.Label11, "Addition")
        Me.Localizer1.SetWordID(Me.INV_YMD, "")
        Me.Localizer1.SetWordID(Me.CUST_PIC_CD, "")
        Me.Localizer1.SetWordID(Me.Label8, "Slip No")
        Me.Localizer1.SetWordID(Me.Label7, "Partner Invoice No")
        Me.Localizer1.SetWordID(Me.Label6, "Settlement Date *")
        Me.Localizer1.SetWordID(Me.Label5, "Partner P.I.C")
        Me.Localizer1.SetWordID(Me.Label4, "Partner *")
        Me.Localizer1.SetWordID(Me.Label3, "D/C Note No *")
        Me.Localizer1.SetWordID(Me.CUST_NM, "")
        Me.Localizer1.SetWordID(Me.CUST_CD, "")
        Me.Localizer1.SetWordID(Me.INV_NO, "")
        Me.Localizer1.SetWordID(Me.CURR_CD, "")
        Me.Localizer1.SetWordID(Me.PTN_INV_NO, "")
        Me.Localizer1.SetWordID(Me.CUST_PIC_NM, "")
        Me.Localizer1.SetWordID(Me.MBL_NO, "")
        Me.Localizer1.SetWordID(Me.Label9, "Master No")
        Me.Localizer1.SetWordID(Me.Label12, "Total Debit")
        Me.Localizer1.SetWordID(Me.lblBalance, "DEBIT")
        Me.Localizer1.SetWordID(Me.Label15, "Total Credit")
        Me.Localizer1.SetWordID(Me.PanelControl3, "")
        Me.Localizer1.SetWordID(Me.T_BAL_LOC_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_CR_LOC_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_DR_LOC_AMT, "0")
        Me.Localizer1.SetWordID(Me.Label35, "/")
        Me.Localizer1.SetWordID(Me.Label13, "/")
        Me.Localizer1.SetWordID(Me.Label34, "/")
        Me.Localizer1.SetWordID(Me.T_BAL_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_CR_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_DR_AMT, "0")
        Me.Localizer1.SetWordID(Me.PanelControl4, "")
        Me.Localizer1.SetWordID(Me.TAX_RMK, "")
        Me.Localizer1.SetWordID(Me.Label17, "Remark")
        Me.Localizer1.SetWordID(Me.Label14, "Tax")
        Me.Localizer1.SetWordID(Me.RMK, "")
        Me.Localizer1.SetWordID(Me.Label16, "Remark")
        Me.Localizer1.SetWordID(Me.BANK_INFO, "")
        Me.Localizer1.SetWordID(Me.Label1, "Bank")
        Me.Localizer1.SetWordID(Me.WG2, "")
        Me.Localizer1.SetWordID(Me.gridBand1, "CHK")
        Me.Localizer1.SetWordID(Me.BandedGridColumn29, "BandedGridColumn29")
        Me.Localizer1.SetWordID(Me.GridBand2, "BL No")
        Me.Localizer1.SetWordID(Me.BandedGridColumn1, "BandedGridColumn1")
        Me.Localizer1.SetWordID(Me.gridBand27, "gridBand27")
        Me.Localizer1.SetWordID(Me.BandedGridColumn2, "BandedGridColumn2")
        Me.Localizer1.SetWordID(Me.gridBand26, "gridBand26")
        Me.Localizer1.SetWordID(Me.BandedGridColumn3, "BandedGridColumn3")
        Me.Localizer1.SetWordID(Me.GridBand3, "gridBand1")
        Me.Localizer1.SetWordID(Me.BandedGridColumn4, "BandedGridColumn4")
        Me.Localizer1.SetWordID(Me.GridBand4, "gridBand2")
        Me.Localizer1.SetWordID(Me.BandedGridColumn5, "BandedGridColumn5")
        Me.Localizer1.SetWordID(Me.GridBand5, "gridBand3")
        Me.Localizer1.SetWordID(Me.BandedGridColumn6, "BandedGridColumn6")
        Me.Localizer1.SetWordID(Me.GridBand6, "Freight")
        Me.Localizer1.SetWordID(Me.BandedGridColumn7, "BandedGridColumn7")
        Me.Localizer1.SetWordID(Me.GridBand7, "Freight Name")
        Me.Localizer1.SetWordID(Me.BandedGridColumn8, "BandedGridColumn8")
        Me.Localizer1.SetWordID(Me.GridBand8, "gridBand6")
        Me.Localizer1.SetWordID(Me.BandedGridColumn9, "BandedGridColumn9")
        Me.Localizer1.SetWordID(Me.GridBand9, "QTY")
        Me.Localizer1.SetWordID(Me.BandedGridColumn10, "BandedGridColumn10")
        Me.Localizer1.SetWordID(Me.GridBand10, "Unit Price")
        Me.Localizer1.SetWordID(Me.BandedGridColumn11, "BandedGridColumn11")
        Me.Localizer1.SetWordID(Me.GridBand11, "gridBand9")
        Me.Localizer1.SetWordID(Me.gridBand33, "Curr.")
        Me.Localizer1.SetWordID(Me.BandedGridColumn12, "BandedGridColumn12")
        Me.Localizer1.SetWordID(Me.GridBand12, "Ex.Rate")
        Me.Localizer1.SetWordID(Me.BandedGridColumn13, "BandedGridColumn13")
        Me.Localizer1.SetWordID(Me.GridBand13, "Debit")
        Me.Localizer1.SetWordID(Me.GridBand14, "Foreign")
        Me.Localizer1.SetWordID(Me.BandedGridColumn14, "BandedGridColumn14")
        Me.Localizer1.SetWordID(Me.GridBand15, "Local")
        Me.Localizer1.SetWordID(Me.BandedGridColumn15, "BandedGridColumn15")
        Me.Localizer1.SetWordID(Me.GridBand16, "Credit")
        Me.Localizer1.SetWordID(Me.GridBand17, "Foreign")
        Me.Localizer1.SetWordID(Me.BandedGridColumn16, "BandedGridColumn16")
        Me.Localizer1.SetWordID(Me.GridBand18, "Local")
        Me.Localizer1.SetWordID(Me.BandedGridColumn17, "BandedGridColumn17")
        Me.Localizer1.SetWordID(Me.GridBand19, "Freight Remark")
        Me.Localizer1.SetWordID(Me.BandedGridColumn18, "BandedGridColumn18")
        Me.Localizer1.SetWordID(Me.GridBand20, "gridBand16")
        Me.Localizer1.SetWordID(Me.BandedGridColumn19, "BandedGridColumn19")
        Me.Localizer1.SetWordID(Me.GridBand21, "gridBand17")
        Me.Localizer1.SetWordID(Me.BandedGridColumn20, "BandedGridColumn20")
        Me.Localizer1.SetWordID(Me.GridBand22, "gridBand18")
        Me.Localizer1.SetWordID(Me.BandedGridColumn21, "BandedGridColumn21")
        Me.Localizer1.SetWordID(Me.GridBand23, "gridBand19")
        Me.Localizer1.SetWordID(Me.BandedGridColumn22, "BandedGridColumn22")
        Me.Localizer1.SetWordID(Me.GridBand24, "gridBand20")
        Me.Localizer1.SetWordID(Me.BandedGridColumn23, "BandedGridColumn23")
        Me.Localizer1.SetWordID(Me.GridBand25, "gridBand21")
        Me.Localizer1.SetWordID(Me.BandedGridColumn24, "BandedGridColumn24")
        Me.Localizer1.SetWordID(Me.GridBand28, "gridBand22")
        Me.Localizer1.SetWordID(Me.BandedGridColumn25, "BandedGridColumn25")
        Me.Localizer1.SetWordID(Me.GridBand29, "gridBand23")
        Me.Localizer1.SetWordID(Me.BandedGridColumn26, "BandedGridColumn26")
        Me.Localizer1.SetWordID(Me.GridBand30, "gridBand24")
        Me.Localizer1.SetWordID(Me.BandedGridColumn27, "BandedGridColumn27")
        Me.Localizer1.SetWordID(Me.GridBand31, "Service")
        Me.Localizer1.SetWordID(Me.BandedGridColumn28, "BandedGridColumn28")
        Me.Localizer1.SetWordID(Me.gridBand32, "S/R No")
        Me.Localizer1.SetWordID(Me.BandedGridColumn30, "SR_NO")
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'StlDcn31M
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "StlDcn31M"
        Me.Text = "D/C Note Management"
        Me.Localizer1.SetWordID(Me, "")
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
