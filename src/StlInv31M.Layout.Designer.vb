Partial Class StlInv31M
    Inherits CALRENOR.SC.UI.SCView

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StlInv31M))
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button()
        Me.WG2 = New CALRENOR.SC.UI.SCControls.WebGrid()
        Me.bgv2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemCodeBoxEdit1 = New CALRENOR.SC.UI.SCControls.RepositoryItemCodeBoxEdit()
        Me.Label22 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label21 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_INV_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label20 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_HBL_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label19 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_REQ_SVC = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.btnSave = New CALRENOR.SC.UI.SCControls.Button()
        Me.btnDelete = New CALRENOR.SC.UI.SCControls.Button()
        Me.btnPrint = New CALRENOR.SC.UI.SCControls.Button()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.S_MBL_NO = New CALRENOR.SC.UI.SCControls.MaskedTextBox()
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label()
        Me.DivLgdInfo = New DevExpress.XtraEditors.PanelControl()
        Me.CONFIRM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.SEND_YN = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.CARRIER1_CODE = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.BILG_RSN_CD = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.BILG_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.CARRIER2_CODE = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.OPT_ITEM3 = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.CI_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.TO_SUBINVENTORY_CODE = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.FROM_SUBINVENTORY_CODE = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.WAREHOUSE_CODE = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.OPT_ITEM5 = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.OPT_ITEM4 = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.Label26 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label24 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label31 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label18 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label25 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label29 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label23 = New CALRENOR.SC.UI.SCControls.Label()
        Me.S_SR_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid()
        Me.GV1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.DEPT_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.DEPT_CD = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.Label27 = New CALRENOR.SC.UI.SCControls.Label()
        Me.PL_CONFIRM_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.SR_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.PRE_SLIP_YYMM = New CALRENOR.SC.UI.SCControls.MaskedTextBox()
        Me.TAX_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.ADD_YN = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.IFLAG = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.REQ_SVC = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.HBL_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label8 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label11 = New CALRENOR.SC.UI.SCControls.Label()
        Me.INV_YMD = New CALRENOR.SC.UI.SCControls.DateBox()
        Me.CUST_PIC_CD = New CALRENOR.SC.UI.SCControls.CodeBox()
        Me.Label33 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label7 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label5 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label()
        Me.CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.CUST_CD = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.PL_CONFIRM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.OFFICE_CD = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.INV_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.CUST_EMAIL = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.CUST_PIC_NM = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.MBL_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label9 = New CALRENOR.SC.UI.SCControls.Label()
        Me.FARE_GRP_GB = New CALRENOR.SC.UI.SCControls.ComboBox()
        Me.Label12 = New CALRENOR.SC.UI.SCControls.Label()
        Me.SLIP_NO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label13 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label14 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label15 = New CALRENOR.SC.UI.SCControls.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.T_VAT_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_FARE_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_EXCHG_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.T_FARE_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRemarkUpdate = New CALRENOR.SC.UI.SCControls.Button()
        Me.TAX_RMK = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.RMK = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label10 = New CALRENOR.SC.UI.SCControls.Label()
        Me.Label16 = New CALRENOR.SC.UI.SCControls.Label()
        Me.BANK_INFO = New CALRENOR.SC.UI.SCControls.TextBox()
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label()
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.CHK_ALL = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCodeBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DivLgdInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DivLgdInfo.SuspendLayout()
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
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palAutoButton.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.CHK_ALL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnSearch.Location = New System.Drawing.Point(883, 4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(87, 25)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Se&arch"
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        '
        'WG2
        '
        Me.WG2.AllowClientBinding = True
        Me.WG2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG2.DeleteRowConfirmation = True
        Me.WG2.DisplayCurrentRow = False
        Me.WG2.IsDataStateAware = True
        Me.WG2.Location = New System.Drawing.Point(6, 5)
        Me.WG2.MainView = Me.bgv2
        Me.WG2.Name = "WG2"
        Me.WG2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemCodeBoxEdit1})
        Me.WG2.SaveLayout = False
        Me.WG2.Size = New System.Drawing.Size(1235, 248)
        Me.WG2.TabIndex = 5
        Me.WG2.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.WG2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.bgv2})
        '
        'bgv2
        '
        Me.bgv2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.gridBand3, Me.GridBand7, Me.GridBand8, Me.GridBand10, Me.GridBand11, Me.GridBand12, Me.GridBand13, Me.GridBand14, Me.GridBand15, Me.GridBand16, Me.GridBand9, Me.gridBand17, Me.gridBand18, Me.GridBand24})
        Me.bgv2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn1, Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.BandedGridColumn19, Me.BandedGridColumn20, Me.BandedGridColumn21, Me.BandedGridColumn22, Me.BandedGridColumn23, Me.BandedGridColumn24, Me.BandedGridColumn25, Me.BandedGridColumn26, Me.BandedGridColumn27, Me.BandedGridColumn28, Me.BandedGridColumn29})
        Me.bgv2.GridControl = Me.WG2
        Me.bgv2.Name = "bgv2"
        Me.bgv2.OptionsView.ShowColumnHeaders = False
        Me.bgv2.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.Caption = "CHK"
        Me.GridBand1.Columns.Add(Me.GridColumn1)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.OptionsBand.AllowSize = False
        Me.GridBand1.Width = 45
        Me.Localizer1.SetWordID(Me.GridBand1, "CHK")
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "CHK"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn1.FieldName = "CHK"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.Width = 45
        Me.Localizer1.SetWordID(Me.GridColumn1, "CHK")
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridBand2
        '
        Me.GridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand2.Caption = "BL No"
        Me.GridBand2.Columns.Add(Me.BandedGridColumn1)
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.OptionsBand.AllowSize = False
        Me.GridBand2.Width = 102
        Me.Localizer1.SetWordID(Me.GridBand2, "BL No")
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.FieldName = "MNGT_NO"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn1.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 102
        Me.Localizer1.SetWordID(Me.BandedGridColumn1, "BandedGridColumn1")
        '
        'gridBand3
        '
        Me.gridBand3.AppearanceHeader.ForeColor = System.Drawing.Color.Red
        Me.gridBand3.AppearanceHeader.Options.UseForeColor = True
        Me.gridBand3.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand3.Caption = "Item Name for Tax Invoice"
        Me.gridBand3.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand6, Me.gridBand4, Me.gridBand5})
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.OptionsBand.AllowSize = False
        Me.gridBand3.Width = 196
        Me.Localizer1.SetWordID(Me.gridBand3, "Item Name for Tax Invoice")
        '
        'gridBand6
        '
        Me.gridBand6.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand6.Columns.Add(Me.BandedGridColumn27)
        Me.gridBand6.Name = "gridBand6"
        Me.gridBand6.OptionsBand.AllowSize = False
        Me.gridBand6.Width = 44
        Me.Localizer1.SetWordID(Me.gridBand6, "")
        '
        'BandedGridColumn27
        '
        Me.BandedGridColumn27.Caption = "Fare CHK"
        Me.BandedGridColumn27.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.BandedGridColumn27.FieldName = "FARE_CHK"
        Me.BandedGridColumn27.Name = "BandedGridColumn27"
        Me.BandedGridColumn27.Visible = True
        Me.BandedGridColumn27.Width = 44
        Me.Localizer1.SetWordID(Me.BandedGridColumn27, "Fare CHK")
        '
        'gridBand4
        '
        Me.gridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand4.Caption = "Code"
        Me.gridBand4.Columns.Add(Me.BandedGridColumn25)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.Width = 37
        Me.Localizer1.SetWordID(Me.gridBand4, "Code")
        '
        'BandedGridColumn25
        '
        Me.BandedGridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn25.Caption = "Fare Group"
        Me.BandedGridColumn25.FieldName = "FARE_GRP_GB"
        Me.BandedGridColumn25.Name = "BandedGridColumn25"
        Me.BandedGridColumn25.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn25.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn25.Visible = True
        Me.BandedGridColumn25.Width = 37
        Me.Localizer1.SetWordID(Me.BandedGridColumn25, "Fare Group")
        '
        'gridBand5
        '
        Me.gridBand5.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand5.Caption = "Name"
        Me.gridBand5.Columns.Add(Me.BandedGridColumn26)
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.Width = 115
        Me.Localizer1.SetWordID(Me.gridBand5, "Name")
        '
        'BandedGridColumn26
        '
        Me.BandedGridColumn26.Caption = "Fare Group Name"
        Me.BandedGridColumn26.FieldName = "FARE_GRP_GB_NM"
        Me.BandedGridColumn26.Name = "BandedGridColumn26"
        Me.BandedGridColumn26.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn26.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn26.Visible = True
        Me.BandedGridColumn26.Width = 115
        Me.Localizer1.SetWordID(Me.BandedGridColumn26, "Fare Group Name")
        '
        'GridBand7
        '
        Me.GridBand7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand7.Caption = "Freight"
        Me.GridBand7.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand7.Name = "GridBand7"
        Me.GridBand7.Width = 71
        Me.Localizer1.SetWordID(Me.GridBand7, "Freight")
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn6.Caption = "BandedGridColumn6"
        Me.BandedGridColumn6.FieldName = "FARE_CD"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn6.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 71
        Me.Localizer1.SetWordID(Me.BandedGridColumn6, "BandedGridColumn6")
        '
        'GridBand8
        '
        Me.GridBand8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand8.Caption = "Freight Name"
        Me.GridBand8.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand8.Name = "GridBand8"
        Me.GridBand8.Width = 119
        Me.Localizer1.SetWordID(Me.GridBand8, "Freight Name")
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.Caption = "BandedGridColumn7"
        Me.BandedGridColumn7.FieldName = "FARE_NM"
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn7.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 119
        Me.Localizer1.SetWordID(Me.BandedGridColumn7, "BandedGridColumn7")
        '
        'GridBand10
        '
        Me.GridBand10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand10.Caption = "QTY"
        Me.GridBand10.Columns.Add(Me.BandedGridColumn9)
        Me.GridBand10.Name = "GridBand10"
        Me.GridBand10.Width = 58
        Me.Localizer1.SetWordID(Me.GridBand10, "QTY")
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn9.Caption = "BandedGridColumn9"
        Me.BandedGridColumn9.FieldName = "PKG"
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn9.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.Width = 58
        Me.Localizer1.SetWordID(Me.BandedGridColumn9, "BandedGridColumn9")
        '
        'GridBand11
        '
        Me.GridBand11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand11.Caption = "Unit Price"
        Me.GridBand11.Columns.Add(Me.BandedGridColumn10)
        Me.GridBand11.Name = "GridBand11"
        Me.GridBand11.Width = 58
        Me.Localizer1.SetWordID(Me.GridBand11, "Unit Price")
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn10.Caption = "BandedGridColumn10"
        Me.BandedGridColumn10.FieldName = "UNIT_PRC"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn10.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.Width = 58
        Me.Localizer1.SetWordID(Me.BandedGridColumn10, "BandedGridColumn10")
        '
        'GridBand12
        '
        Me.GridBand12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand12.Caption = "Curr."
        Me.GridBand12.Columns.Add(Me.BandedGridColumn11)
        Me.GridBand12.Name = "GridBand12"
        Me.GridBand12.Width = 52
        Me.Localizer1.SetWordID(Me.GridBand12, "Curr.")
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn11.Caption = "BandedGridColumn11"
        Me.BandedGridColumn11.FieldName = "CURR_CD"
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn11.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 52
        Me.Localizer1.SetWordID(Me.BandedGridColumn11, "BandedGridColumn11")
        '
        'GridBand13
        '
        Me.GridBand13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand13.Caption = "Ex Rate"
        Me.GridBand13.Columns.Add(Me.BandedGridColumn12)
        Me.GridBand13.Name = "GridBand13"
        Me.GridBand13.Width = 52
        Me.Localizer1.SetWordID(Me.GridBand13, "Ex Rate")
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn12.Caption = "BandedGridColumn12"
        Me.BandedGridColumn12.FieldName = "EXRT"
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn12.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.Width = 52
        Me.Localizer1.SetWordID(Me.BandedGridColumn12, "BandedGridColumn12")
        '
        'GridBand14
        '
        Me.GridBand14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand14.Caption = "Amount"
        Me.GridBand14.Columns.Add(Me.BandedGridColumn13)
        Me.GridBand14.Name = "GridBand14"
        Me.GridBand14.Width = 79
        Me.Localizer1.SetWordID(Me.GridBand14, "Amount")
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn13.Caption = "BandedGridColumn13"
        Me.BandedGridColumn13.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn13.FieldName = "FARE_AMT"
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn13.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn13.Width = 79
        Me.Localizer1.SetWordID(Me.BandedGridColumn13, "BandedGridColumn13")
        '
        'GridBand15
        '
        Me.GridBand15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand15.Caption = "Local Amount"
        Me.GridBand15.Columns.Add(Me.BandedGridColumn14)
        Me.GridBand15.Name = "GridBand15"
        Me.GridBand15.Width = 85
        Me.Localizer1.SetWordID(Me.GridBand15, "Local Amount")
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn14.Caption = "BandedGridColumn14"
        Me.BandedGridColumn14.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn14.FieldName = "FARE_LOC_AMT"
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn14.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn14.Visible = True
        Me.BandedGridColumn14.Width = 85
        Me.Localizer1.SetWordID(Me.BandedGridColumn14, "BandedGridColumn14")
        '
        'GridBand16
        '
        Me.GridBand16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand16.Caption = "VAT"
        Me.GridBand16.Columns.Add(Me.BandedGridColumn15)
        Me.GridBand16.Name = "GridBand16"
        Me.GridBand16.Width = 50
        Me.Localizer1.SetWordID(Me.GridBand16, "VAT")
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn15.Caption = "BandedGridColumn15"
        Me.BandedGridColumn15.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn15.FieldName = "FARE_VAT_AMT"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn15.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 50
        Me.Localizer1.SetWordID(Me.BandedGridColumn15, "BandedGridColumn15")
        '
        'GridBand9
        '
        Me.GridBand9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand9.Caption = "Service"
        Me.GridBand9.Columns.Add(Me.BandedGridColumn24)
        Me.GridBand9.Name = "GridBand9"
        Me.GridBand9.Width = 48
        Me.Localizer1.SetWordID(Me.GridBand9, "Service")
        '
        'BandedGridColumn24
        '
        Me.BandedGridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn24.Caption = "BandedGridColumn24"
        Me.BandedGridColumn24.FieldName = "REQ_SVC"
        Me.BandedGridColumn24.Name = "BandedGridColumn24"
        Me.BandedGridColumn24.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn24.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn24.Visible = True
        Me.BandedGridColumn24.Width = 48
        Me.Localizer1.SetWordID(Me.BandedGridColumn24, "BandedGridColumn24")
        '
        'gridBand17
        '
        Me.gridBand17.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand17.Caption = "TAX No"
        Me.gridBand17.Columns.Add(Me.BandedGridColumn28)
        Me.gridBand17.Name = "gridBand17"
        Me.gridBand17.Width = 75
        Me.Localizer1.SetWordID(Me.gridBand17, "TAX No")
        '
        'BandedGridColumn28
        '
        Me.BandedGridColumn28.Caption = "TAX_BILL_NO"
        Me.BandedGridColumn28.FieldName = "TAX_BILL_NO"
        Me.BandedGridColumn28.Name = "BandedGridColumn28"
        Me.BandedGridColumn28.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn28.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn28.Visible = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn28, "TAX_BILL_NO")
        '
        'gridBand18
        '
        Me.gridBand18.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand18.Caption = "S/R No"
        Me.gridBand18.Columns.Add(Me.BandedGridColumn29)
        Me.gridBand18.Name = "gridBand18"
        Me.gridBand18.Width = 75
        Me.Localizer1.SetWordID(Me.gridBand18, "S/R No")
        '
        'BandedGridColumn29
        '
        Me.BandedGridColumn29.Caption = "SR_NO"
        Me.BandedGridColumn29.FieldName = "SR_NO"
        Me.BandedGridColumn29.Name = "BandedGridColumn29"
        Me.BandedGridColumn29.Visible = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn29, "SR_NO")
        '
        'GridBand24
        '
        Me.GridBand24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand24.Caption = "Freight Remark"
        Me.GridBand24.Columns.Add(Me.BandedGridColumn23)
        Me.GridBand24.Name = "GridBand24"
        Me.GridBand24.Width = 151
        Me.Localizer1.SetWordID(Me.GridBand24, "Freight Remark")
        '
        'BandedGridColumn23
        '
        Me.BandedGridColumn23.Caption = "BandedGridColumn23"
        Me.BandedGridColumn23.FieldName = "FARE_RMK"
        Me.BandedGridColumn23.Name = "BandedGridColumn23"
        Me.BandedGridColumn23.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn23.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn23.Visible = True
        Me.BandedGridColumn23.Width = 151
        Me.Localizer1.SetWordID(Me.BandedGridColumn23, "BandedGridColumn23")
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.FieldName = "ORGN_HBL_NO"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn2.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn2, "BandedGridColumn2")
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "BandedGridColumn3"
        Me.BandedGridColumn3.FieldName = "PERF_YMD"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn3.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn3, "BandedGridColumn3")
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "BandedGridColumn4"
        Me.BandedGridColumn4.FieldName = "INV_SEQ"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn4.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn4, "BandedGridColumn4")
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "BandedGridColumn5"
        Me.BandedGridColumn5.FieldName = "FARE_SEQ"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn5, "BandedGridColumn5")
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.Caption = "BandedGridColumn8"
        Me.BandedGridColumn8.FieldName = "PKG_UNIT"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn8.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn8, "BandedGridColumn8")
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.Caption = "BandedGridColumn16"
        Me.BandedGridColumn16.FieldName = "USD_EXRT"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn16.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn16, "BandedGridColumn16")
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.Caption = "BandedGridColumn17"
        Me.BandedGridColumn17.FieldName = "FARE_USD_AMT"
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn17.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn17, "BandedGridColumn17")
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.Caption = "BandedGridColumn18"
        Me.BandedGridColumn18.FieldName = "EX_IM_TYPE"
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn18.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn18, "BandedGridColumn18")
        '
        'BandedGridColumn19
        '
        Me.BandedGridColumn19.Caption = "BandedGridColumn19"
        Me.BandedGridColumn19.FieldName = "ISDTRS_YN"
        Me.BandedGridColumn19.Name = "BandedGridColumn19"
        Me.BandedGridColumn19.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn19.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn19, "BandedGridColumn19")
        '
        'BandedGridColumn20
        '
        Me.BandedGridColumn20.Caption = "BandedGridColumn20"
        Me.BandedGridColumn20.FieldName = "MBL_HBL_TYPE"
        Me.BandedGridColumn20.Name = "BandedGridColumn20"
        Me.BandedGridColumn20.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn20.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn20, "BandedGridColumn20")
        '
        'BandedGridColumn21
        '
        Me.BandedGridColumn21.Caption = "BandedGridColumn21"
        Me.BandedGridColumn21.FieldName = "FROM_CUST_CD"
        Me.BandedGridColumn21.Name = "BandedGridColumn21"
        Me.BandedGridColumn21.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn21.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn21, "BandedGridColumn21")
        '
        'BandedGridColumn22
        '
        Me.BandedGridColumn22.Caption = "BandedGridColumn22"
        Me.BandedGridColumn22.FieldName = "FROM_CUST_NM"
        Me.BandedGridColumn22.Name = "BandedGridColumn22"
        Me.BandedGridColumn22.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn22.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.BandedGridColumn22, "BandedGridColumn22")
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        Me.RepositoryItemDateEdit1.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'RepositoryItemCodeBoxEdit1
        '
        Me.RepositoryItemCodeBoxEdit1.AutoHeight = False
        Me.RepositoryItemCodeBoxEdit1.AutoSuggestion = False
        Me.RepositoryItemCodeBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemCodeBoxEdit1.CodeType = ""
        Me.RepositoryItemCodeBoxEdit1.DataParams = ""
        Me.RepositoryItemCodeBoxEdit1.DisplayParams = ""
        Me.RepositoryItemCodeBoxEdit1.EditPopup = ""
        Me.RepositoryItemCodeBoxEdit1.KeepIntegrity = True
        Me.RepositoryItemCodeBoxEdit1.Name = "RepositoryItemCodeBoxEdit1"
        Me.RepositoryItemCodeBoxEdit1.NextFocus = Nothing
        Me.RepositoryItemCodeBoxEdit1.SearchPopup = "CodeMaster"
        Me.RepositoryItemCodeBoxEdit1.SuppressValidateCode = False
        Me.RepositoryItemCodeBoxEdit1.ValidateKeys = ""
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
        Me.S_INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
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
        Me.S_HBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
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
        Me.S_REQ_SVC.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.LoadingDefault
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
        Me.S_REQ_SVC.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.S_REQ_SVC.ValueMember = "CODE"
        '
        'btnSave
        '
        Me.btnSave.Action = "SaveData"
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.ButtonType = CALRENOR.SC.UI.ButtonTypes.Save
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(974, 4)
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
        Me.btnDelete.Location = New System.Drawing.Point(1065, 4)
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
        Me.btnPrint.Location = New System.Drawing.Point(1156, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(87, 25)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "&Print"
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.S_MBL_NO)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.Label21)
        Me.PanelControl1.Controls.Add(Me.Label22)
        Me.PanelControl1.Controls.Add(Me.S_REQ_SVC)
        Me.PanelControl1.Controls.Add(Me.DivLgdInfo)
        Me.PanelControl1.Controls.Add(Me.S_SR_NO)
        Me.PanelControl1.Controls.Add(Me.S_HBL_NO)
        Me.PanelControl1.Controls.Add(Me.Label19)
        Me.PanelControl1.Controls.Add(Me.S_INV_NO)
        Me.PanelControl1.Controls.Add(Me.Label20)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1247, 33)
        Me.PanelControl1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        '
        'S_MBL_NO
        '
        Me.S_MBL_NO.DefVal = Nothing
        Me.S_MBL_NO.IsDataStateAware = True
        Me.S_MBL_NO.Location = New System.Drawing.Point(255, 5)
        Me.S_MBL_NO.Name = "S_MBL_NO"
        Me.S_MBL_NO.NextFocus = Nothing
        Me.S_MBL_NO.RequiredFor = ""
        Me.S_MBL_NO.Size = New System.Drawing.Size(116, 22)
        Me.S_MBL_NO.TabIndex = 1
        Me.S_MBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.S_MBL_NO.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.Localizer1.SetWordID(Me.S_MBL_NO, "")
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
        'DivLgdInfo
        '
        Me.DivLgdInfo.Controls.Add(Me.CONFIRM)
        Me.DivLgdInfo.Controls.Add(Me.SEND_YN)
        Me.DivLgdInfo.Controls.Add(Me.CARRIER1_CODE)
        Me.DivLgdInfo.Controls.Add(Me.BILG_RSN_CD)
        Me.DivLgdInfo.Controls.Add(Me.BILG_TYPE)
        Me.DivLgdInfo.Controls.Add(Me.CARRIER2_CODE)
        Me.DivLgdInfo.Controls.Add(Me.OPT_ITEM3)
        Me.DivLgdInfo.Controls.Add(Me.CI_NO)
        Me.DivLgdInfo.Controls.Add(Me.TO_SUBINVENTORY_CODE)
        Me.DivLgdInfo.Controls.Add(Me.FROM_SUBINVENTORY_CODE)
        Me.DivLgdInfo.Controls.Add(Me.WAREHOUSE_CODE)
        Me.DivLgdInfo.Controls.Add(Me.OPT_ITEM5)
        Me.DivLgdInfo.Controls.Add(Me.OPT_ITEM4)
        Me.DivLgdInfo.Controls.Add(Me.Label26)
        Me.DivLgdInfo.Controls.Add(Me.Label24)
        Me.DivLgdInfo.Controls.Add(Me.Label31)
        Me.DivLgdInfo.Controls.Add(Me.Label18)
        Me.DivLgdInfo.Controls.Add(Me.Label25)
        Me.DivLgdInfo.Controls.Add(Me.Label29)
        Me.DivLgdInfo.Controls.Add(Me.Label23)
        Me.DivLgdInfo.Location = New System.Drawing.Point(1145, 2)
        Me.DivLgdInfo.Name = "DivLgdInfo"
        Me.DivLgdInfo.Size = New System.Drawing.Size(93, 29)
        Me.DivLgdInfo.TabIndex = 2
        Me.DivLgdInfo.Visible = False
        Me.Localizer1.SetWordID(Me.DivLgdInfo, "")
        '
        'CONFIRM
        '
        Me.CONFIRM.DefVal = ""
        Me.CONFIRM.IsDataStateAware = True
        Me.CONFIRM.Location = New System.Drawing.Point(968, 20)
        Me.CONFIRM.Name = "CONFIRM"
        Me.CONFIRM.NextFocus = "WAREHOUSE_CODE"
        Me.CONFIRM.RequiredFor = ""
        Me.CONFIRM.Size = New System.Drawing.Size(114, 22)
        Me.CONFIRM.TabIndex = 7
        Me.CONFIRM.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'SEND_YN
        '
        Me.SEND_YN.DefVal = ""
        Me.SEND_YN.IsDataStateAware = True
        Me.SEND_YN.Location = New System.Drawing.Point(818, 20)
        Me.SEND_YN.Name = "SEND_YN"
        Me.SEND_YN.NextFocus = "CONFIRM"
        Me.SEND_YN.RequiredFor = ""
        Me.SEND_YN.Size = New System.Drawing.Size(110, 22)
        Me.SEND_YN.TabIndex = 6
        Me.SEND_YN.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'CARRIER1_CODE
        '
        Me.CARRIER1_CODE.DefVal = ""
        Me.CARRIER1_CODE.IsDataStateAware = True
        Me.CARRIER1_CODE.Location = New System.Drawing.Point(525, 20)
        Me.CARRIER1_CODE.Name = "CARRIER1_CODE"
        Me.CARRIER1_CODE.NextFocus = "CARRIER2_CODE"
        Me.CARRIER1_CODE.RequiredFor = ""
        Me.CARRIER1_CODE.Size = New System.Drawing.Size(116, 22)
        Me.CARRIER1_CODE.TabIndex = 4
        Me.CARRIER1_CODE.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'BILG_RSN_CD
        '
        Me.BILG_RSN_CD.CodeType = "CALRENOR.CodeService.LgdAddReason"
        Me.BILG_RSN_CD.ColumnWidths = ""
        Me.BILG_RSN_CD.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.NoneDefaultItem
        Me.BILG_RSN_CD.DataParams = ""
        Me.BILG_RSN_CD.DefVal = ""
        Me.BILG_RSN_CD.DisplayMember = "NAME"
        Me.BILG_RSN_CD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BILG_RSN_CD.FormattingEnabled = True
        Me.BILG_RSN_CD.IsDataStateAware = True
        Me.BILG_RSN_CD.ItemDelimiter = ","
        Me.BILG_RSN_CD.ItemTextList = ""
        Me.BILG_RSN_CD.ItemValueList = ""
        Me.BILG_RSN_CD.KeepIntegrity = True
        Me.BILG_RSN_CD.Location = New System.Drawing.Point(570, 70)
        Me.BILG_RSN_CD.Name = "BILG_RSN_CD"
        Me.BILG_RSN_CD.NextFocus = "SLIP_NO"
        Me.BILG_RSN_CD.NullText = "--Select--"
        Me.BILG_RSN_CD.RequiredFor = ""
        Me.BILG_RSN_CD.SearchKeys = ""
        Me.BILG_RSN_CD.Size = New System.Drawing.Size(136, 22)
        Me.BILG_RSN_CD.TabIndex = 12
        Me.BILG_RSN_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.BILG_RSN_CD.ValueMember = "CODE"
        '
        'BILG_TYPE
        '
        Me.BILG_TYPE.CodeType = ""
        Me.BILG_TYPE.ColumnWidths = ""
        Me.BILG_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.NoneDefaultItem
        Me.BILG_TYPE.DataParams = ""
        Me.BILG_TYPE.DefVal = ""
        Me.BILG_TYPE.DisplayMember = "NAME"
        Me.BILG_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BILG_TYPE.FormattingEnabled = True
        Me.BILG_TYPE.IsDataStateAware = True
        Me.BILG_TYPE.ItemDelimiter = ","
        Me.BILG_TYPE.ItemTextList = "NOR 정상,ADD 추가,BAC 감소,RET 소급,ETC 기타"
        Me.BILG_TYPE.ItemValueList = "NOR,ADD,BAC,RET,ETC"
        Me.BILG_TYPE.KeepIntegrity = True
        Me.BILG_TYPE.Location = New System.Drawing.Point(483, 70)
        Me.BILG_TYPE.Name = "BILG_TYPE"
        Me.BILG_TYPE.NextFocus = "BILG_RSN_CD"
        Me.BILG_TYPE.NullText = "--Select--"
        Me.BILG_TYPE.RequiredFor = ""
        Me.BILG_TYPE.SearchKeys = ""
        Me.BILG_TYPE.Size = New System.Drawing.Size(74, 22)
        Me.BILG_TYPE.TabIndex = 11
        Me.BILG_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.BILG_TYPE.ValueMember = "CODE"
        '
        'CARRIER2_CODE
        '
        Me.CARRIER2_CODE.DefVal = ""
        Me.CARRIER2_CODE.IsDataStateAware = True
        Me.CARRIER2_CODE.Location = New System.Drawing.Point(667, 20)
        Me.CARRIER2_CODE.Name = "CARRIER2_CODE"
        Me.CARRIER2_CODE.NextFocus = "SEND_YN"
        Me.CARRIER2_CODE.RequiredFor = ""
        Me.CARRIER2_CODE.Size = New System.Drawing.Size(125, 22)
        Me.CARRIER2_CODE.TabIndex = 5
        Me.CARRIER2_CODE.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'OPT_ITEM3
        '
        Me.OPT_ITEM3.DefVal = ""
        Me.OPT_ITEM3.IsDataStateAware = True
        Me.OPT_ITEM3.Location = New System.Drawing.Point(4, 3)
        Me.OPT_ITEM3.Name = "OPT_ITEM3"
        Me.OPT_ITEM3.NextFocus = "OPT_ITEM4"
        Me.OPT_ITEM3.RequiredFor = ""
        Me.OPT_ITEM3.Size = New System.Drawing.Size(14, 22)
        Me.OPT_ITEM3.TabIndex = 0
        Me.OPT_ITEM3.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'CI_NO
        '
        Me.CI_NO.DefVal = ""
        Me.CI_NO.IsDataStateAware = True
        Me.CI_NO.Location = New System.Drawing.Point(413, 20)
        Me.CI_NO.Name = "CI_NO"
        Me.CI_NO.NextFocus = "CARRIER1_CODE"
        Me.CI_NO.RequiredFor = ""
        Me.CI_NO.Size = New System.Drawing.Size(90, 22)
        Me.CI_NO.TabIndex = 3
        Me.CI_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'TO_SUBINVENTORY_CODE
        '
        Me.TO_SUBINVENTORY_CODE.DefVal = ""
        Me.TO_SUBINVENTORY_CODE.IsDataStateAware = True
        Me.TO_SUBINVENTORY_CODE.Location = New System.Drawing.Point(74, 3)
        Me.TO_SUBINVENTORY_CODE.MaxLength = 50
        Me.TO_SUBINVENTORY_CODE.Name = "TO_SUBINVENTORY_CODE"
        Me.TO_SUBINVENTORY_CODE.NextFocus = "BILG_TYPE"
        Me.TO_SUBINVENTORY_CODE.RequiredFor = ""
        Me.TO_SUBINVENTORY_CODE.Size = New System.Drawing.Size(14, 22)
        Me.TO_SUBINVENTORY_CODE.TabIndex = 10
        Me.TO_SUBINVENTORY_CODE.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'FROM_SUBINVENTORY_CODE
        '
        Me.FROM_SUBINVENTORY_CODE.DefVal = ""
        Me.FROM_SUBINVENTORY_CODE.IsDataStateAware = True
        Me.FROM_SUBINVENTORY_CODE.Location = New System.Drawing.Point(60, 3)
        Me.FROM_SUBINVENTORY_CODE.MaxLength = 50
        Me.FROM_SUBINVENTORY_CODE.Name = "FROM_SUBINVENTORY_CODE"
        Me.FROM_SUBINVENTORY_CODE.NextFocus = "TO_SUBINVENTORY_CODE"
        Me.FROM_SUBINVENTORY_CODE.RequiredFor = ""
        Me.FROM_SUBINVENTORY_CODE.Size = New System.Drawing.Size(14, 22)
        Me.FROM_SUBINVENTORY_CODE.TabIndex = 9
        Me.FROM_SUBINVENTORY_CODE.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'WAREHOUSE_CODE
        '
        Me.WAREHOUSE_CODE.DefVal = ""
        Me.WAREHOUSE_CODE.IsDataStateAware = True
        Me.WAREHOUSE_CODE.Location = New System.Drawing.Point(46, 3)
        Me.WAREHOUSE_CODE.MaxLength = 50
        Me.WAREHOUSE_CODE.Name = "WAREHOUSE_CODE"
        Me.WAREHOUSE_CODE.NextFocus = "FROM_SUBINVENTORY_CODE"
        Me.WAREHOUSE_CODE.RequiredFor = ""
        Me.WAREHOUSE_CODE.Size = New System.Drawing.Size(14, 22)
        Me.WAREHOUSE_CODE.TabIndex = 8
        Me.WAREHOUSE_CODE.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'OPT_ITEM5
        '
        Me.OPT_ITEM5.DefVal = ""
        Me.OPT_ITEM5.IsDataStateAware = True
        Me.OPT_ITEM5.Location = New System.Drawing.Point(32, 3)
        Me.OPT_ITEM5.MaxLength = 50
        Me.OPT_ITEM5.Name = "OPT_ITEM5"
        Me.OPT_ITEM5.NextFocus = "CI_NO"
        Me.OPT_ITEM5.ReadOnly = True
        Me.OPT_ITEM5.RequiredFor = ""
        Me.OPT_ITEM5.Size = New System.Drawing.Size(14, 22)
        Me.OPT_ITEM5.TabIndex = 2
        Me.OPT_ITEM5.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'OPT_ITEM4
        '
        Me.OPT_ITEM4.AutoSuggestion = False
        Me.OPT_ITEM4.CodeType = "CALRENOR.CodeService.Iata"
        Me.OPT_ITEM4.DataParams = "''"
        Me.OPT_ITEM4.DefVal = ""
        Me.OPT_ITEM4.DisplayParams = "Code:@OPT_ITEM4,Name:@OPT_ITEM5"
        Me.OPT_ITEM4.EditPopup = ""
        Me.OPT_ITEM4.IconVisible = True
        Me.OPT_ITEM4.IsDataStateAware = True
        Me.OPT_ITEM4.KeepIntegrity = True
        Me.OPT_ITEM4.Location = New System.Drawing.Point(18, 3)
        Me.OPT_ITEM4.Name = "OPT_ITEM4"
        Me.OPT_ITEM4.NextFocus = "CI_NO"
        Me.OPT_ITEM4.RequiredFor = ""
        Me.OPT_ITEM4.SearchPopup = "CodeMaster"
        Me.OPT_ITEM4.Size = New System.Drawing.Size(14, 22)
        Me.OPT_ITEM4.SuppressValidateCode = False
        Me.OPT_ITEM4.TabIndex = 1
        Me.OPT_ITEM4.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.OPT_ITEM4.ValidateKeys = "IataCode:@OPT_ITEM4"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.LabelFor = Nothing
        Me.Label26.Location = New System.Drawing.Point(1009, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 14)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Confirm"
        Me.Localizer1.SetWordID(Me.Label26, "Confirm")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.LabelFor = Nothing
        Me.Label24.Location = New System.Drawing.Point(706, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 14)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Carrier#2"
        Me.Localizer1.SetWordID(Me.Label24, "Carrier#2")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.LabelFor = Nothing
        Me.Label31.Location = New System.Drawing.Point(479, 53)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(68, 14)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Billing Type"
        Me.Localizer1.SetWordID(Me.Label31, "Billing Type")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.LabelFor = Nothing
        Me.Label18.Location = New System.Drawing.Point(426, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 14)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "C/I No"
        Me.Localizer1.SetWordID(Me.Label18, "C/I No")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.LabelFor = Nothing
        Me.Label25.Location = New System.Drawing.Point(861, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 14)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Send"
        Me.Localizer1.SetWordID(Me.Label25, "Send")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.LabelFor = Nothing
        Me.Label29.Location = New System.Drawing.Point(569, 53)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(102, 14)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Add billing reason"
        Me.Localizer1.SetWordID(Me.Label29, "Add billing reason")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.LabelFor = Nothing
        Me.Label23.Location = New System.Drawing.Point(548, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(57, 14)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Carrier#1"
        Me.Localizer1.SetWordID(Me.Label23, "Carrier#1")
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
        Me.S_SR_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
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
        Me.WG1.Size = New System.Drawing.Size(600, 150)
        Me.WG1.TabIndex = 6
        Me.WG1.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV1})
        '
        'GV1
        '
        Me.GV1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27})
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
        Me.GridColumn20.Width = 112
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
        Me.GridColumn21.Width = 97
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
        Me.GridColumn22.Width = 251
        Me.Localizer1.SetWordID(Me.GridColumn22, "Customer Name")
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "Amount"
        Me.GridColumn23.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn23.FieldName = "AMOUNT"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 3
        Me.GridColumn23.Width = 104
        Me.Localizer1.SetWordID(Me.GridColumn23, "Amount")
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
        Me.PanelControl2.Controls.Add(Me.DEPT_NM)
        Me.PanelControl2.Controls.Add(Me.DEPT_CD)
        Me.PanelControl2.Controls.Add(Me.Label27)
        Me.PanelControl2.Controls.Add(Me.PL_CONFIRM_NM)
        Me.PanelControl2.Controls.Add(Me.SR_NO)
        Me.PanelControl2.Controls.Add(Me.PRE_SLIP_YYMM)
        Me.PanelControl2.Controls.Add(Me.TAX_NO)
        Me.PanelControl2.Controls.Add(Me.ADD_YN)
        Me.PanelControl2.Controls.Add(Me.PanelControl5)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.INV_YMD)
        Me.PanelControl2.Controls.Add(Me.CUST_PIC_CD)
        Me.PanelControl2.Controls.Add(Me.Label33)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.CUST_NM)
        Me.PanelControl2.Controls.Add(Me.CUST_CD)
        Me.PanelControl2.Controls.Add(Me.PL_CONFIRM)
        Me.PanelControl2.Controls.Add(Me.OFFICE_CD)
        Me.PanelControl2.Controls.Add(Me.INV_NO)
        Me.PanelControl2.Controls.Add(Me.CUST_EMAIL)
        Me.PanelControl2.Controls.Add(Me.CUST_PIC_NM)
        Me.PanelControl2.Controls.Add(Me.MBL_NO)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Location = New System.Drawing.Point(609, 43)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(639, 150)
        Me.PanelControl2.TabIndex = 1
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        '
        'DEPT_NM
        '
        Me.DEPT_NM.DefVal = ""
        Me.DEPT_NM.IsDataStateAware = True
        Me.DEPT_NM.Location = New System.Drawing.Point(194, 123)
        Me.DEPT_NM.MaxLength = 30
        Me.DEPT_NM.Name = "DEPT_NM"
        Me.DEPT_NM.NextFocus = "WG1"
        Me.DEPT_NM.ReadOnly = True
        Me.DEPT_NM.RequiredFor = ""
        Me.DEPT_NM.Size = New System.Drawing.Size(152, 22)
        Me.DEPT_NM.TabIndex = 11
        Me.DEPT_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Default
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
        Me.DEPT_CD.Location = New System.Drawing.Point(117, 123)
        Me.DEPT_CD.MaxLength = 10
        Me.DEPT_CD.Name = "DEPT_CD"
        Me.DEPT_CD.NextFocus = "CUST_PIC_CD"
        Me.DEPT_CD.RequiredFor = ""
        Me.DEPT_CD.SearchPopup = "CodeMaster"
        Me.DEPT_CD.Size = New System.Drawing.Size(76, 22)
        Me.DEPT_CD.SuppressValidateCode = False
        Me.DEPT_CD.TabIndex = 5
        Me.DEPT_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.DEPT_CD.ValidateKeys = ""
        '
        'Label27
        '
        Me.Label27.LabelFor = Nothing
        Me.Label27.Location = New System.Drawing.Point(41, 126)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 14)
        Me.Label27.TabIndex = 55
        Me.Label27.Text = "Dept Code"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Localizer1.SetWordID(Me.Label27, "Dept Code")
        '
        'PL_CONFIRM_NM
        '
        Me.PL_CONFIRM_NM.BackColor = System.Drawing.SystemColors.Control
        Me.PL_CONFIRM_NM.DefVal = ""
        Me.PL_CONFIRM_NM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PL_CONFIRM_NM.IsDataStateAware = True
        Me.PL_CONFIRM_NM.Location = New System.Drawing.Point(560, 123)
        Me.PL_CONFIRM_NM.MaxLength = 20
        Me.PL_CONFIRM_NM.Name = "PL_CONFIRM_NM"
        Me.PL_CONFIRM_NM.NextFocus = Nothing
        Me.PL_CONFIRM_NM.ReadOnly = True
        Me.PL_CONFIRM_NM.RequiredFor = ""
        Me.PL_CONFIRM_NM.Size = New System.Drawing.Size(66, 22)
        Me.PL_CONFIRM_NM.TabIndex = 0
        Me.PL_CONFIRM_NM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PL_CONFIRM_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'SR_NO
        '
        Me.SR_NO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SR_NO.DefVal = ""
        Me.SR_NO.Enabled = False
        Me.SR_NO.IsDataStateAware = True
        Me.SR_NO.Location = New System.Drawing.Point(261, 3)
        Me.SR_NO.MaxLength = 20
        Me.SR_NO.Name = "SR_NO"
        Me.SR_NO.NextFocus = Nothing
        Me.SR_NO.ReadOnly = True
        Me.SR_NO.RequiredFor = ""
        Me.SR_NO.Size = New System.Drawing.Size(20, 22)
        Me.SR_NO.TabIndex = 0
        Me.SR_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.SR_NO.Visible = False
        '
        'PRE_SLIP_YYMM
        '
        Me.PRE_SLIP_YYMM.DefVal = Nothing
        Me.PRE_SLIP_YYMM.IsDataStateAware = True
        Me.PRE_SLIP_YYMM.Location = New System.Drawing.Point(398, 99)
        Me.PRE_SLIP_YYMM.Mask = "####-##"
        Me.PRE_SLIP_YYMM.Name = "PRE_SLIP_YYMM"
        Me.PRE_SLIP_YYMM.NextFocus = "ADD_YN"
        Me.PRE_SLIP_YYMM.RequiredFor = ""
        Me.PRE_SLIP_YYMM.Size = New System.Drawing.Size(76, 22)
        Me.PRE_SLIP_YYMM.TabIndex = 3
        Me.PRE_SLIP_YYMM.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.PRE_SLIP_YYMM.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        '
        'TAX_NO
        '
        Me.TAX_NO.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TAX_NO.DefVal = ""
        Me.TAX_NO.Enabled = False
        Me.TAX_NO.IsDataStateAware = True
        Me.TAX_NO.Location = New System.Drawing.Point(287, 4)
        Me.TAX_NO.MaxLength = 20
        Me.TAX_NO.Name = "TAX_NO"
        Me.TAX_NO.NextFocus = "OPT_ITEM3"
        Me.TAX_NO.ReadOnly = True
        Me.TAX_NO.RequiredFor = ""
        Me.TAX_NO.Size = New System.Drawing.Size(17, 22)
        Me.TAX_NO.TabIndex = 10
        Me.TAX_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.TAX_NO.Visible = False
        '
        'ADD_YN
        '
        Me.ADD_YN.CodeType = ""
        Me.ADD_YN.ColumnWidths = ""
        Me.ADD_YN.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.NoneDefaultItem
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
        Me.ADD_YN.Location = New System.Drawing.Point(560, 99)
        Me.ADD_YN.Name = "ADD_YN"
        Me.ADD_YN.NextFocus = "DEPT_CD"
        Me.ADD_YN.NullText = "--Select--"
        Me.ADD_YN.RequiredFor = ""
        Me.ADD_YN.SearchKeys = ""
        Me.ADD_YN.Size = New System.Drawing.Size(66, 22)
        Me.ADD_YN.TabIndex = 4
        Me.ADD_YN.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.ADD_YN.ValueMember = "CODE"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.IFLAG)
        Me.PanelControl5.Controls.Add(Me.REQ_SVC)
        Me.PanelControl5.Controls.Add(Me.HBL_NO)
        Me.PanelControl5.Location = New System.Drawing.Point(5, 15)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(11, 129)
        Me.PanelControl5.TabIndex = 8
        Me.PanelControl5.Visible = False
        Me.Localizer1.SetWordID(Me.PanelControl5, "")
        '
        'IFLAG
        '
        Me.IFLAG.DefVal = ""
        Me.IFLAG.IsDataStateAware = True
        Me.IFLAG.Location = New System.Drawing.Point(2, 98)
        Me.IFLAG.MaxLength = 1
        Me.IFLAG.Name = "IFLAG"
        Me.IFLAG.NextFocus = Nothing
        Me.IFLAG.RequiredFor = ""
        Me.IFLAG.Size = New System.Drawing.Size(6, 22)
        Me.IFLAG.TabIndex = 3
        Me.IFLAG.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'REQ_SVC
        '
        Me.REQ_SVC.DefVal = ""
        Me.REQ_SVC.IsDataStateAware = True
        Me.REQ_SVC.Location = New System.Drawing.Point(2, 69)
        Me.REQ_SVC.MaxLength = 20
        Me.REQ_SVC.Name = "REQ_SVC"
        Me.REQ_SVC.NextFocus = Nothing
        Me.REQ_SVC.RequiredFor = ""
        Me.REQ_SVC.Size = New System.Drawing.Size(6, 22)
        Me.REQ_SVC.TabIndex = 2
        Me.REQ_SVC.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'HBL_NO
        '
        Me.HBL_NO.DefVal = ""
        Me.HBL_NO.IsDataStateAware = True
        Me.HBL_NO.Location = New System.Drawing.Point(2, 39)
        Me.HBL_NO.MaxLength = 20
        Me.HBL_NO.Name = "HBL_NO"
        Me.HBL_NO.NextFocus = Nothing
        Me.HBL_NO.RequiredFor = ""
        Me.HBL_NO.Size = New System.Drawing.Size(6, 22)
        Me.HBL_NO.TabIndex = 1
        Me.HBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.LabelFor = Nothing
        Me.Label8.Location = New System.Drawing.Point(490, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 14)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "PL Confirm"
        Me.Localizer1.SetWordID(Me.Label8, "")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.LabelFor = Nothing
        Me.Label11.Location = New System.Drawing.Point(503, 103)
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
        Me.INV_YMD.Location = New System.Drawing.Point(117, 99)
        Me.INV_YMD.Name = "INV_YMD"
        Me.INV_YMD.NextFocus = "PRE_SLIP_YYMM"
        Me.INV_YMD.RequiredFor = ""
        Me.INV_YMD.Size = New System.Drawing.Size(116, 22)
        Me.INV_YMD.TabIndex = 2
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
        Me.CUST_PIC_CD.Location = New System.Drawing.Point(117, 52)
        Me.CUST_PIC_CD.MaxLength = 10
        Me.CUST_PIC_CD.Name = "CUST_PIC_CD"
        Me.CUST_PIC_CD.NextFocus = "CUST_EMAIL"
        Me.CUST_PIC_CD.RequiredFor = ""
        Me.CUST_PIC_CD.SearchPopup = "CodeMaster"
        Me.CUST_PIC_CD.Size = New System.Drawing.Size(116, 22)
        Me.CUST_PIC_CD.SuppressValidateCode = False
        Me.CUST_PIC_CD.TabIndex = 0
        Me.CUST_PIC_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.CUST_PIC_CD.ValidateKeys = "CustomerCode:@CUST_CD,CustomerPic:@CUST_PIC_CD"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.LabelFor = Nothing
        Me.Label33.Location = New System.Drawing.Point(284, 102)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(109, 14)
        Me.Label33.TabIndex = 15
        Me.Label33.Text = "Tax Issue Month *"
        Me.Localizer1.SetWordID(Me.Label33, "Tax Issue Month *")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.LabelFor = Nothing
        Me.Label7.Location = New System.Drawing.Point(25, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 14)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Invoice Date *"
        Me.Localizer1.SetWordID(Me.Label7, "Invoice Date *")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.LabelFor = Nothing
        Me.Label6.Location = New System.Drawing.Point(18, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 14)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Customer E-mail"
        Me.Localizer1.SetWordID(Me.Label6, "Customer E-mail")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.LabelFor = Nothing
        Me.Label5.Location = New System.Drawing.Point(23, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 14)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Customer P.I.C"
        Me.Localizer1.SetWordID(Me.Label5, "Customer P.I.C")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.LabelFor = Nothing
        Me.Label4.Location = New System.Drawing.Point(42, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 14)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Customer *"
        Me.Localizer1.SetWordID(Me.Label4, "Customer *")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(36, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 14)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Invoice No *"
        Me.Localizer1.SetWordID(Me.Label3, "Invoice No *")
        '
        'CUST_NM
        '
        Me.CUST_NM.DefVal = ""
        Me.CUST_NM.IsDataStateAware = True
        Me.CUST_NM.Location = New System.Drawing.Point(235, 28)
        Me.CUST_NM.MaxLength = 25
        Me.CUST_NM.Name = "CUST_NM"
        Me.CUST_NM.NextFocus = "CUST_PIC_CD"
        Me.CUST_NM.ReadOnly = True
        Me.CUST_NM.RequiredFor = ""
        Me.CUST_NM.Size = New System.Drawing.Size(391, 22)
        Me.CUST_NM.TabIndex = 8
        Me.CUST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'CUST_CD
        '
        Me.CUST_CD.DefVal = ""
        Me.CUST_CD.IsDataStateAware = True
        Me.CUST_CD.Location = New System.Drawing.Point(117, 28)
        Me.CUST_CD.MaxLength = 25
        Me.CUST_CD.Name = "CUST_CD"
        Me.CUST_CD.NextFocus = "CUST_PIC_CD"
        Me.CUST_CD.ReadOnly = True
        Me.CUST_CD.RequiredFor = ""
        Me.CUST_CD.Size = New System.Drawing.Size(116, 22)
        Me.CUST_CD.TabIndex = 7
        Me.CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'PL_CONFIRM
        '
        Me.PL_CONFIRM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL_CONFIRM.DefVal = ""
        Me.PL_CONFIRM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PL_CONFIRM.ForeColor = System.Drawing.Color.Red
        Me.PL_CONFIRM.IsDataStateAware = True
        Me.PL_CONFIRM.Location = New System.Drawing.Point(468, 124)
        Me.PL_CONFIRM.MaxLength = 16
        Me.PL_CONFIRM.Name = "PL_CONFIRM"
        Me.PL_CONFIRM.NextFocus = "CUST_PIC_CD"
        Me.PL_CONFIRM.ReadOnly = True
        Me.PL_CONFIRM.RequiredFor = ""
        Me.PL_CONFIRM.Size = New System.Drawing.Size(16, 21)
        Me.PL_CONFIRM.TabIndex = 6
        Me.PL_CONFIRM.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.PL_CONFIRM.Visible = False
        '
        'OFFICE_CD
        '
        Me.OFFICE_CD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OFFICE_CD.DefVal = ""
        Me.OFFICE_CD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OFFICE_CD.ForeColor = System.Drawing.Color.Red
        Me.OFFICE_CD.IsDataStateAware = True
        Me.OFFICE_CD.Location = New System.Drawing.Point(239, 4)
        Me.OFFICE_CD.MaxLength = 16
        Me.OFFICE_CD.Name = "OFFICE_CD"
        Me.OFFICE_CD.NextFocus = "CUST_PIC_CD"
        Me.OFFICE_CD.ReadOnly = True
        Me.OFFICE_CD.RequiredFor = ""
        Me.OFFICE_CD.Size = New System.Drawing.Size(16, 21)
        Me.OFFICE_CD.TabIndex = 6
        Me.OFFICE_CD.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.OFFICE_CD.Visible = False
        '
        'INV_NO
        '
        Me.INV_NO.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.INV_NO.DefVal = ""
        Me.INV_NO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INV_NO.ForeColor = System.Drawing.Color.Red
        Me.INV_NO.IsDataStateAware = True
        Me.INV_NO.Location = New System.Drawing.Point(117, 4)
        Me.INV_NO.MaxLength = 16
        Me.INV_NO.Name = "INV_NO"
        Me.INV_NO.NextFocus = "CUST_PIC_CD"
        Me.INV_NO.ReadOnly = True
        Me.INV_NO.RequiredFor = ""
        Me.INV_NO.Size = New System.Drawing.Size(116, 21)
        Me.INV_NO.TabIndex = 6
        Me.INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'CUST_EMAIL
        '
        Me.CUST_EMAIL.DefVal = ""
        Me.CUST_EMAIL.IsDataStateAware = True
        Me.CUST_EMAIL.Location = New System.Drawing.Point(117, 75)
        Me.CUST_EMAIL.MaxLength = 50
        Me.CUST_EMAIL.Name = "CUST_EMAIL"
        Me.CUST_EMAIL.NextFocus = "INV_YMD"
        Me.CUST_EMAIL.RequiredFor = ""
        Me.CUST_EMAIL.Size = New System.Drawing.Size(509, 22)
        Me.CUST_EMAIL.TabIndex = 1
        Me.CUST_EMAIL.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'CUST_PIC_NM
        '
        Me.CUST_PIC_NM.DefVal = ""
        Me.CUST_PIC_NM.IsDataStateAware = True
        Me.CUST_PIC_NM.Location = New System.Drawing.Point(235, 52)
        Me.CUST_PIC_NM.MaxLength = 30
        Me.CUST_PIC_NM.Name = "CUST_PIC_NM"
        Me.CUST_PIC_NM.NextFocus = "CUST_EMAIL"
        Me.CUST_PIC_NM.ReadOnly = True
        Me.CUST_PIC_NM.RequiredFor = ""
        Me.CUST_PIC_NM.Size = New System.Drawing.Size(391, 22)
        Me.CUST_PIC_NM.TabIndex = 9
        Me.CUST_PIC_NM.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'MBL_NO
        '
        Me.MBL_NO.DefVal = ""
        Me.MBL_NO.IsDataStateAware = True
        Me.MBL_NO.Location = New System.Drawing.Point(489, 4)
        Me.MBL_NO.MaxLength = 20
        Me.MBL_NO.Name = "MBL_NO"
        Me.MBL_NO.NextFocus = "CUST_PIC_CD"
        Me.MBL_NO.ReadOnly = True
        Me.MBL_NO.RequiredFor = ""
        Me.MBL_NO.Size = New System.Drawing.Size(137, 22)
        Me.MBL_NO.TabIndex = 6
        Me.MBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.LabelFor = Nothing
        Me.Label9.Location = New System.Drawing.Point(422, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 14)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Master No"
        Me.Localizer1.SetWordID(Me.Label9, "Master No")
        '
        'FARE_GRP_GB
        '
        Me.FARE_GRP_GB.CodeType = "CALRENOR.CodeService.FareGroup"
        Me.FARE_GRP_GB.ColumnWidths = ""
        Me.FARE_GRP_GB.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.NoneDefaultItem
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
        Me.FARE_GRP_GB.Location = New System.Drawing.Point(214, 28)
        Me.FARE_GRP_GB.Name = "FARE_GRP_GB"
        Me.FARE_GRP_GB.NextFocus = ""
        Me.FARE_GRP_GB.NullText = "--Select--"
        Me.FARE_GRP_GB.RequiredFor = ""
        Me.FARE_GRP_GB.SearchKeys = ""
        Me.FARE_GRP_GB.Size = New System.Drawing.Size(153, 21)
        Me.FARE_GRP_GB.TabIndex = 25
        Me.FARE_GRP_GB.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.FARE_GRP_GB.ValueMember = "CODE"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.LabelFor = Nothing
        Me.Label12.Location = New System.Drawing.Point(12, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 14)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Slip No "
        Me.Localizer1.SetWordID(Me.Label12, "Slip No")
        '
        'SLIP_NO
        '
        Me.SLIP_NO.BackColor = System.Drawing.Color.White
        Me.SLIP_NO.DefVal = ""
        Me.SLIP_NO.ForeColor = System.Drawing.Color.Red
        Me.SLIP_NO.IsDataStateAware = True
        Me.SLIP_NO.Location = New System.Drawing.Point(68, 5)
        Me.SLIP_NO.MaxLength = 20
        Me.SLIP_NO.Name = "SLIP_NO"
        Me.SLIP_NO.NextFocus = "T_FARE_AMT"
        Me.SLIP_NO.ReadOnly = True
        Me.SLIP_NO.RequiredFor = ""
        Me.SLIP_NO.Size = New System.Drawing.Size(156, 22)
        Me.SLIP_NO.TabIndex = 0
        Me.SLIP_NO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.LabelFor = Nothing
        Me.Label13.Location = New System.Drawing.Point(986, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 14)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Except VAT "
        Me.Localizer1.SetWordID(Me.Label13, "Except VAT")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.LabelFor = Nothing
        Me.Label14.Location = New System.Drawing.Point(631, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 14)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "TTL Loc Amount "
        Me.Localizer1.SetWordID(Me.Label14, "TTL Loc Amount")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.LabelFor = Nothing
        Me.Label15.Location = New System.Drawing.Point(303, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 14)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "TTL Amount "
        Me.Localizer1.SetWordID(Me.Label15, "TTL Amount")
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.T_VAT_AMT)
        Me.PanelControl3.Controls.Add(Me.T_FARE_LOC_AMT)
        Me.PanelControl3.Controls.Add(Me.T_EXCHG_AMT)
        Me.PanelControl3.Controls.Add(Me.T_FARE_AMT)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.Label12)
        Me.PanelControl3.Controls.Add(Me.SLIP_NO)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.Label13)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 463)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1246, 34)
        Me.PanelControl3.TabIndex = 3
        Me.Localizer1.SetWordID(Me.PanelControl3, "")
        '
        'T_VAT_AMT
        '
        Me.T_VAT_AMT.AllowSpace = False
        Me.T_VAT_AMT.BackColor = System.Drawing.Color.White
        Me.T_VAT_AMT.BindingPropertyName = "Text"
        Me.T_VAT_AMT.DefVal = ""
        Me.T_VAT_AMT.ForeColor = System.Drawing.Color.Red
        Me.T_VAT_AMT.Format = "###,##0.00"
        Me.T_VAT_AMT.IsDataStateAware = True
        Me.T_VAT_AMT.Location = New System.Drawing.Point(1068, 5)
        Me.T_VAT_AMT.Name = "T_VAT_AMT"
        Me.T_VAT_AMT.NextFocus = "BANK_INFO"
        Me.T_VAT_AMT.ReadOnly = True
        Me.T_VAT_AMT.RequiredFor = ""
        Me.T_VAT_AMT.Size = New System.Drawing.Size(156, 22)
        Me.T_VAT_AMT.TabIndex = 3
        Me.T_VAT_AMT.Text = "0.00"
        Me.T_VAT_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_VAT_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.T_VAT_AMT.Value = 0.0R
        '
        'T_FARE_LOC_AMT
        '
        Me.T_FARE_LOC_AMT.AllowSpace = False
        Me.T_FARE_LOC_AMT.BackColor = System.Drawing.Color.White
        Me.T_FARE_LOC_AMT.BindingPropertyName = "Text"
        Me.T_FARE_LOC_AMT.DefVal = ""
        Me.T_FARE_LOC_AMT.ForeColor = System.Drawing.Color.Red
        Me.T_FARE_LOC_AMT.Format = "###,##0.00"
        Me.T_FARE_LOC_AMT.IsDataStateAware = True
        Me.T_FARE_LOC_AMT.Location = New System.Drawing.Point(738, 5)
        Me.T_FARE_LOC_AMT.Name = "T_FARE_LOC_AMT"
        Me.T_FARE_LOC_AMT.NextFocus = "T_VAT_AMT"
        Me.T_FARE_LOC_AMT.ReadOnly = True
        Me.T_FARE_LOC_AMT.RequiredFor = ""
        Me.T_FARE_LOC_AMT.Size = New System.Drawing.Size(156, 22)
        Me.T_FARE_LOC_AMT.TabIndex = 2
        Me.T_FARE_LOC_AMT.Text = "0.00"
        Me.T_FARE_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_FARE_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.T_FARE_LOC_AMT.Value = 0.0R
        '
        'T_EXCHG_AMT
        '
        Me.T_EXCHG_AMT.AllowSpace = False
        Me.T_EXCHG_AMT.BackColor = System.Drawing.SystemColors.Window
        Me.T_EXCHG_AMT.BindingPropertyName = "Text"
        Me.T_EXCHG_AMT.DefVal = ""
        Me.T_EXCHG_AMT.ForeColor = System.Drawing.Color.Red
        Me.T_EXCHG_AMT.Format = "###,##0.00"
        Me.T_EXCHG_AMT.IsDataStateAware = True
        Me.T_EXCHG_AMT.Location = New System.Drawing.Point(550, 6)
        Me.T_EXCHG_AMT.Name = "T_EXCHG_AMT"
        Me.T_EXCHG_AMT.NextFocus = "T_FARE_LOC_AMT"
        Me.T_EXCHG_AMT.ReadOnly = True
        Me.T_EXCHG_AMT.RequiredFor = ""
        Me.T_EXCHG_AMT.Size = New System.Drawing.Size(75, 22)
        Me.T_EXCHG_AMT.TabIndex = 1
        Me.T_EXCHG_AMT.Text = "0.00"
        Me.T_EXCHG_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_EXCHG_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.T_EXCHG_AMT.Value = 0.0R
        Me.T_EXCHG_AMT.Visible = False
        '
        'T_FARE_AMT
        '
        Me.T_FARE_AMT.AllowSpace = False
        Me.T_FARE_AMT.BackColor = System.Drawing.Color.White
        Me.T_FARE_AMT.BindingPropertyName = "Text"
        Me.T_FARE_AMT.DefVal = ""
        Me.T_FARE_AMT.ForeColor = System.Drawing.Color.Red
        Me.T_FARE_AMT.Format = "###,##0.00"
        Me.T_FARE_AMT.IsDataStateAware = True
        Me.T_FARE_AMT.Location = New System.Drawing.Point(388, 5)
        Me.T_FARE_AMT.Name = "T_FARE_AMT"
        Me.T_FARE_AMT.NextFocus = "T_FARE_LOC_AMT"
        Me.T_FARE_AMT.ReadOnly = True
        Me.T_FARE_AMT.RequiredFor = ""
        Me.T_FARE_AMT.Size = New System.Drawing.Size(156, 22)
        Me.T_FARE_AMT.TabIndex = 1
        Me.T_FARE_AMT.Text = "0.00"
        Me.T_FARE_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_FARE_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        Me.T_FARE_AMT.Value = 0.0R
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.btnRemarkUpdate)
        Me.PanelControl4.Controls.Add(Me.TAX_RMK)
        Me.PanelControl4.Controls.Add(Me.RMK)
        Me.PanelControl4.Controls.Add(Me.Label10)
        Me.PanelControl4.Controls.Add(Me.Label16)
        Me.PanelControl4.Controls.Add(Me.BANK_INFO)
        Me.PanelControl4.Controls.Add(Me.Label1)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 504)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1246, 108)
        Me.PanelControl4.TabIndex = 4
        Me.Localizer1.SetWordID(Me.PanelControl4, "")
        '
        'btnRemarkUpdate
        '
        Me.btnRemarkUpdate.Action = "SaveData"
        Me.btnRemarkUpdate.ButtonType = CALRENOR.SC.UI.ButtonTypes.Save
        Me.btnRemarkUpdate.Image = CType(resources.GetObject("btnRemarkUpdate.Image"), System.Drawing.Image)
        Me.btnRemarkUpdate.Location = New System.Drawing.Point(1137, 5)
        Me.btnRemarkUpdate.Name = "btnRemarkUpdate"
        Me.btnRemarkUpdate.Size = New System.Drawing.Size(101, 97)
        Me.btnRemarkUpdate.TabIndex = 32
        Me.btnRemarkUpdate.Text = "&Save"
        Me.Localizer1.SetWordID(Me.btnRemarkUpdate, "Remark Update")
        '
        'TAX_RMK
        '
        Me.TAX_RMK.DefVal = ""
        Me.TAX_RMK.IsDataStateAware = True
        Me.TAX_RMK.Location = New System.Drawing.Point(435, 5)
        Me.TAX_RMK.MaxLength = 500
        Me.TAX_RMK.Multiline = True
        Me.TAX_RMK.Name = "TAX_RMK"
        Me.TAX_RMK.NextFocus = "RMK"
        Me.TAX_RMK.RequiredFor = ""
        Me.TAX_RMK.Size = New System.Drawing.Size(314, 97)
        Me.TAX_RMK.TabIndex = 1
        Me.TAX_RMK.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'RMK
        '
        Me.RMK.DefVal = ""
        Me.RMK.IsDataStateAware = True
        Me.RMK.Location = New System.Drawing.Point(817, 5)
        Me.RMK.MaxLength = 500
        Me.RMK.Multiline = True
        Me.RMK.Name = "RMK"
        Me.RMK.NextFocus = "RMK"
        Me.RMK.RequiredFor = ""
        Me.RMK.Size = New System.Drawing.Size(314, 97)
        Me.RMK.TabIndex = 1
        Me.RMK.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.LabelFor = Nothing
        Me.Label10.Location = New System.Drawing.Point(385, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 14)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Tax"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Localizer1.SetWordID(Me.Label10, "Tax")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.LabelFor = Nothing
        Me.Label16.Location = New System.Drawing.Point(764, 48)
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
        Me.BANK_INFO.NextFocus = "RMK"
        Me.BANK_INFO.RequiredFor = ""
        Me.BANK_INFO.Size = New System.Drawing.Size(314, 97)
        Me.BANK_INFO.TabIndex = 0
        Me.BANK_INFO.TextCasing = CALRENOR.SC.UI.TextCasings.Default
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(15, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bank"
        Me.Localizer1.SetWordID(Me.Label1, "Bank")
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
        Me.palAutoButton.TabIndex = 7
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.CHK_ALL)
        Me.PanelControl6.Controls.Add(Me.FARE_GRP_GB)
        Me.PanelControl6.Controls.Add(Me.WG2)
        Me.PanelControl6.Location = New System.Drawing.Point(3, 199)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(1246, 258)
        Me.PanelControl6.TabIndex = 9
        Me.Localizer1.SetWordID(Me.PanelControl6, "")
        '
        'CHK_ALL
        '
        Me.CHK_ALL.Location = New System.Drawing.Point(185, 29)
        Me.CHK_ALL.Name = "CHK_ALL"
        Me.CHK_ALL.Properties.Caption = ""
        Me.CHK_ALL.Size = New System.Drawing.Size(18, 19)
        Me.CHK_ALL.TabIndex = 26
        Me.Localizer1.SetWordID(Me.CHK_ALL, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.PanelControl6)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Controls.Add(Me.PanelControl2)
        Me.Panel1.Controls.Add(Me.PanelControl4)
        Me.Panel1.Controls.Add(Me.PanelControl3)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1253, 618)
        Me.Panel1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Me.Localizer1.SetWordID(Me.WG2, "")
        Me.Localizer1.SetWordID(Me.GridBand1, "CHK")
        Me.Localizer1.SetWordID(Me.GridColumn1, "CHK")
        Me.Localizer1.SetWordID(Me.GridBand2, "BL No")
        Me.Localizer1.SetWordID(Me.BandedGridColumn1, "BandedGridColumn1")
        Me.Localizer1.SetWordID(Me.gridBand3, "Item Name for Tax Invoice")
        Me.Localizer1.SetWordID(Me.gridBand6, "")
        Me.Localizer1.SetWordID(Me.BandedGridColumn27, "Fare CHK")
        Me.Localizer1.SetWordID(Me.gridBand4, "Code")
        Me.Localizer1.SetWordID(Me.BandedGridColumn25, "Fare Group")
        Me.Localizer1.SetWordID(Me.gridBand5, "Name")
        Me.Localizer1.SetWordID(Me.BandedGridColumn26, "Fare Group Name")
        Me.Localizer1.SetWordID(Me.GridBand7, "Freight")
        Me.Localizer1.SetWordID(Me.BandedGridColumn6, "BandedGridColumn6")
        Me.Localizer1.SetWordID(Me.GridBand8, "Freight Name")
        Me.Localizer1.SetWordID(Me.BandedGridColumn7, "BandedGridColumn7")
        Me.Localizer1.SetWordID(Me.GridBand10, "QTY")
        Me.Localizer1.SetWordID(Me.BandedGridColumn9, "BandedGridColumn9")
        Me.Localizer1.SetWordID(Me.GridBand11, "Unit Price")
        Me.Localizer1.SetWordID(Me.BandedGridColumn10, "BandedGridColumn10")
        Me.Localizer1.SetWordID(Me.GridBand12, "Curr.")
        Me.Localizer1.SetWordID(Me.BandedGridColumn11, "BandedGridColumn11")
        Me.Localizer1.SetWordID(Me.GridBand13, "Ex Rate")
        Me.Localizer1.SetWordID(Me.BandedGridColumn12, "BandedGridColumn12")
        Me.Localizer1.SetWordID(Me.GridBand14, "Amount")
        Me.Localizer1.SetWordID(Me.BandedGridColumn13, "BandedGridColumn13")
        Me.Localizer1.SetWordID(Me.GridBand15, "Local Amount")
        Me.Localizer1.SetWordID(Me.BandedGridColumn14, "BandedGridColumn14")
        Me.Localizer1.SetWordID(Me.GridBand16, "VAT")
        Me.Localizer1.SetWordID(Me.BandedGridColumn15, "BandedGridColumn15")
        Me.Localizer1.SetWordID(Me.GridBand9, "Service")
        Me.Localizer1.SetWordID(Me.BandedGridColumn24, "BandedGridColumn24")
        Me.Localizer1.SetWordID(Me.gridBand17, "TAX No")
        Me.Localizer1.SetWordID(Me.BandedGridColumn28, "TAX_BILL_NO")
        Me.Localizer1.SetWordID(Me.gridBand18, "S/R No")
        Me.Localizer1.SetWordID(Me.BandedGridColumn29, "SR_NO")
        Me.Localizer1.SetWordID(Me.GridBand24, "Freight Remark")
        Me.Localizer1.SetWordID(Me.BandedGridColumn23, "BandedGridColumn23")
        Me.Localizer1.SetWordID(Me.BandedGridColumn2, "BandedGridColumn2")
        Me.Localizer1.SetWordID(Me.BandedGridColumn3, "BandedGridColumn3")
        Me.Localizer1.SetWordID(Me.BandedGridColumn4, "BandedGridColumn4")
        Me.Localizer1.SetWordID(Me.BandedGridColumn5, "BandedGridColumn5")
        Me.Localizer1.SetWordID(Me.BandedGridColumn8, "BandedGridColumn8")
        Me.Localizer1.SetWordID(Me.BandedGridColumn16, "BandedGridColumn16")
        Me.Localizer1.SetWordID(Me.BandedGridColumn17, "BandedGridColumn17")
        Me.Localizer1.SetWordID(Me.BandedGridColumn18, "BandedGridColumn18")
        Me.Localizer1.SetWordID(Me.BandedGridColumn19, "BandedGridColumn19")
        Me.Localizer1.SetWordID(Me.BandedGridColumn20, "BandedGridColumn20")
        Me.Localizer1.SetWordID(Me.BandedGridColumn21, "BandedGridColumn21")
        Me.Localizer1.SetWordID(Me.BandedGridColumn22, "BandedGridColumn22")
        Me.Localizer1.SetWordID(Me.Label22, "Invoice No")
        Me.Localizer1.SetWordID(Me.Label21, "House No")
        Me.Localizer1.SetWordID(Me.S_INV_NO, "")
        Me.Localizer1.SetWordID(Me.Label20, "Master No")
        Me.Localizer1.SetWordID(Me.S_HBL_NO, "")
        Me.Localizer1.SetWordID(Me.Label19, "*Service")
        Me.Localizer1.SetWordID(Me.S_REQ_SVC, "")
        Me.Localizer1.SetWordID(Me.btnSave, "&Save")
        Me.Localizer1.SetWordID(Me.btnDelete, "&Delete")
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        Me.Localizer1.SetWordID(Me.S_MBL_NO, "")
        Me.Localizer1.SetWordID(Me.Label2, "S/R No")
        Me.Localizer1.SetWordID(Me.DivLgdInfo, "")
        Me.Localizer1.SetWordID(Me.CONFIRM, "")
        Me.Localizer1.SetWordID(Me.SEND_YN, "")
        Me.Localizer1.SetWordID(Me.CARRIER1_CODE, "")
        Me.Localizer1.SetWordID(Me.BILG_RSN_CD, "--Select--")
        Me.Localizer1.SetWordID(Me.BILG_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.CARRIER2_CODE, "")
        Me.Localizer1.SetWordID(Me.OPT_ITEM3, "")
        Me.Localizer1.SetWordID(Me.CI_NO, "")
        Me.Localizer1.SetWordID(Me.TO_SUBINVENTORY_CODE, "")
        Me.Localizer1.SetWordID(Me.FROM_SUBINVENTORY_CODE, "")
        Me.Localizer1.SetWordID(Me.WAREHOUSE_CODE, "")
        Me.Localizer1.SetWordID(Me.OPT_ITEM5, "")
        Me.Localizer1.SetWordID(Me.OPT_ITEM4, "")
        Me.Localizer1.SetWordID(Me.Label26, "Confirm")
        Me.Localizer1.SetWordID(Me.Label24, "Carrier#2")
        Me.Localizer1.SetWordID(Me.Label31, "Billing Type")
        Me.Localizer1.SetWordID(Me.Label18, "C/I No")
        Me.Localizer1.SetWordID(Me.Label25, "Send")
        Me.Localizer1.SetWordID(Me.Label29, "Add billing reason")
        Me.Localizer1.SetWordID(Me.Label23, "Carrier#1")
        Me.Localizer1.SetWordID(Me.S_SR_NO, "")
        Me.Localizer1.SetWordID(Me.WG1, "")
        Me.Localizer1.SetWordID(Me.GridColumn20, "Invoice")
        Me.Localizer1.SetWordID(Me.GridColumn21, "Customer")
        Me.Localizer1.SetWordID(Me.GridColumn22, "Customer Name")
        Me.Localizer1.SetWordID(Me.GridColumn23, "Amount")
        Me.Localizer1.SetWordID(Me.GridColumn24, "GridColumn24")
        Me.Localizer1.SetWordID(Me.GridColumn25, "GridColumn25")
        Me.Localizer1.SetWordID(Me.GridColumn26, "GridColumn26")
        Me.Localizer1.SetWordID(Me.GridColumn27, "GridColumn27")
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        Me.Localizer1.SetWordID(Me.DEPT_NM, "")
        Me.Localizer1.SetWordID(Me.DEPT_CD, "")
        Me.Localizer1.SetWordID(Me.Label27, "Dept Code")
        Me.Localizer1.SetWordID(Me.PL_CONFIRM_NM, "")
        Me.Localizer1.SetWordID(Me.SR_NO, "")
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        Me.Localizer1.SetWordID(Me.TAX_NO, "")
        Me.Localizer1.SetWordID(Me.ADD_YN, "No")
        Me.Localizer1.SetWordID(Me.PanelControl5, "")
        Me.Localizer1.SetWordID(Me.IFLAG, "")
        Me.Localizer1.SetWordID(Me.REQ_SVC, "")
        Me.Localizer1.SetWordID(Me.HBL_NO, "")
        Me.Localizer1.SetWordID(Me.Label8, "PL Confirm")
        Me.Localizer1.SetWordID(Me.Label11, "Addition")
        Me.Localizer1.SetWordID(Me.INV_YMD, "")
        Me.Localizer1.SetWordID(Me.CUST_PIC_CD, "")
        Me.Localizer1.SetWordID(Me.Label33, "Tax Issue Month *")
        Me.Localizer1.SetWordID(Me.Label7, "Invoice Date *")
        Me.Localizer1.SetWordID(Me.Label6, "Customer E-mail")
        Me.Localizer1.SetWordID(Me.Label5, "Customer P.I.C")
        Me.Localizer1.SetWordID(Me.Label4, "Customer *")
        Me.Localizer1.SetWordID(Me.Label3, "Invoice No *")
        Me.Localizer1.SetWordID(Me.CUST_NM, "")
        Me.Localizer1.SetWordID(Me.CUST_CD, "")
        Me.Localizer1.SetWordID(Me.PL_CONFIRM, "")
        Me.Localizer1.SetWordID(Me.OFFICE_CD, "")
        Me.Localizer1.SetWordID(Me.INV_NO, "")
        Me.Localizer1.SetWordID(Me.CUST_EMAIL, "")
        Me.Localizer1.SetWordID(Me.CUST_PIC_NM, "")
        Me.Localizer1.SetWordID(Me.MBL_NO, "")
        Me.Localizer1.SetWordID(Me.Label9, "Master No")
        Me.Localizer1.SetWordID(Me.FARE_GRP_GB, "--Select--")
        Me.Localizer1.SetWordID(Me.Label12, "Slip No")
        Me.Localizer1.SetWordID(Me.SLIP_NO, "")
        Me.Localizer1.SetWordID(Me.Label13, "Except VAT")
        Me.Localizer1.SetWordID(Me.Label14, "TTL Loc Amount")
        Me.Localizer1.SetWordID(Me.Label15, "TTL Amount")
        Me.Localizer1.SetWordID(Me.PanelControl3, "")
        Me.Localizer1.SetWordID(Me.T_VAT_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_FARE_LOC_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_EXCHG_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_FARE_AMT, "0")
        Me.Localizer1.SetWordID(Me.PanelControl4, "")
        Me.Localizer1.SetWordID(Me.btnRemarkUpdate, "Remark Update")
        Me.Localizer1.SetWordID(Me.TAX_RMK, "")
        Me.Localizer1.SetWordID(Me.RMK, "")
        Me.Localizer1.SetWordID(Me.Label10, "Tax")
        Me.Localizer1.SetWordID(Me.Label16, "Remark")
        Me.Localizer1.SetWordID(Me.BANK_INFO, "")
        Me.Localizer1.SetWordID(Me.Label1, "Bank")
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        Me.Localizer1.SetWordID(Me.PanelControl6, "")
        Me.Localizer1.SetWordID(Me.CHK_ALL, "")
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'StlInv31M
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "StlInv31M"
        Me.Text = "Invoice Management"
        Me.Localizer1.SetWordID(Me, "")
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCodeBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.DivLgdInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DivLgdInfo.ResumeLayout(False)
        Me.DivLgdInfo.PerformLayout()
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
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.CHK_ALL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
