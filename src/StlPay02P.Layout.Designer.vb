Partial Class StlPay02P
    Inherits CALRENOR.SC.UI.SCView

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StlPay02P))
        Me.dlgSaveExcel = New System.Windows.Forms.SaveFileDialog
        Me.Label8 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label9 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label
        Me.INV_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.OP_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.OP_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.DETAIL_SUMMARY = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.MBL_HBL_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.CUST_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.T_VAT_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label19 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label16 = New CALRENOR.SC.UI.SCControls.Label
        Me.TF_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.T_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label13 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label10 = New CALRENOR.SC.UI.SCControls.Label
        Me.T_FRT_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.T_OTH_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button
        Me.btnPrint = New CALRENOR.SC.UI.SCControls.Button
        Me.btnExcel = New CALRENOR.SC.UI.SCControls.Button
        Me.btnSave = New CALRENOR.SC.UI.SCControls.Button
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.DEPT_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.DEPT_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.Label31 = New CALRENOR.SC.UI.SCControls.Label
        Me.PRE_SLIP_YYMM = New CALRENOR.SC.UI.SCControls.MaskedTextBox
        Me.INS_USR = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.Label5 = New CALRENOR.SC.UI.SCControls.Label
        Me.INS_USR_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label
        Me.btnBuyingSlip = New CALRENOR.SC.UI.SCControls.Button
        Me.Label29 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label35 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label27 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label38 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label39 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label41 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label30 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label28 = New CALRENOR.SC.UI.SCControls.Label
        Me.PERF_CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.CUST_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.TO_YMD = New CALRENOR.SC.UI.SCControls.DateBox
        Me.FR_YMD = New CALRENOR.SC.UI.SCControls.DateBox
        Me.EX_IM_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.SLIP_YN = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.REQ_SVC = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.INV_GRP_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.MNGT_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.SLIP_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.WG2 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand25 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand26 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand27 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand28 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand29 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer(Me.components)
        Me.btnDelete = New CALRENOR.SC.UI.SCControls.Button
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.LabelFor = Nothing
        Me.Label8.Location = New System.Drawing.Point(347, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 14)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Customer Type"
        Me.Localizer1.SetWordID(Me.Label8, "Customer Type")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.LabelFor = Nothing
        Me.Label4.Location = New System.Drawing.Point(710, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Invoice No"
        Me.Localizer1.SetWordID(Me.Label4, "Invoice No")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.LabelFor = Nothing
        Me.Label9.Location = New System.Drawing.Point(5, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 14)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Detail/Summary"
        Me.Localizer1.SetWordID(Me.Label9, "Detail/Summary")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.LabelFor = Nothing
        Me.Label2.Location = New System.Drawing.Point(74, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "OP"
        Me.Localizer1.SetWordID(Me.Label2, "OP")
        '
        'INV_NO
        '
        Me.INV_NO.DefVal = ""
        Me.INV_NO.IsDataStateAware = False
        Me.INV_NO.Location = New System.Drawing.Point(779, 75)
        Me.INV_NO.MaxLength = 20
        Me.INV_NO.Name = "INV_NO"
        Me.INV_NO.NextFocus = "INS_USR"
        Me.INV_NO.RequiredFor = ""
        Me.INV_NO.Size = New System.Drawing.Size(149, 22)
        Me.INV_NO.TabIndex = 11
        Me.INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'OP_NM
        '
        Me.OP_NM.DefVal = ""
        Me.OP_NM.IsDataStateAware = False
        Me.OP_NM.Location = New System.Drawing.Point(192, 52)
        Me.OP_NM.MaxLength = 30
        Me.OP_NM.Name = "OP_NM"
        Me.OP_NM.NextFocus = ""
        Me.OP_NM.ReadOnly = True
        Me.OP_NM.RequiredFor = ""
        Me.OP_NM.Size = New System.Drawing.Size(144, 22)
        Me.OP_NM.TabIndex = 17
        Me.OP_NM.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'OP_CD
        '
        Me.OP_CD.AutoSuggestion = False
        Me.OP_CD.CodeType = "CALRENOR.CodeService.User"
        Me.OP_CD.DataParams = ""
        Me.OP_CD.DefVal = ""
        Me.OP_CD.DisplayParams = "Code:@OP_CD,Name:@OP_NM"
        Me.OP_CD.EditPopup = ""
        Me.OP_CD.IconVisible = True
        Me.OP_CD.IsDataStateAware = False
        Me.OP_CD.KeepIntegrity = True
        Me.OP_CD.Location = New System.Drawing.Point(101, 52)
        Me.OP_CD.MaxLength = 10
        Me.OP_CD.Name = "OP_CD"
        Me.OP_CD.NextFocus = "CUST_TYPE"
        Me.OP_CD.RequiredFor = ""
        Me.OP_CD.SearchPopup = "CodeMaster"
        Me.OP_CD.Size = New System.Drawing.Size(83, 22)
        Me.OP_CD.SuppressValidateCode = False
        Me.OP_CD.TabIndex = 6
        Me.OP_CD.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.OP_CD.ValidateKeys = "UserCode:@OP_CD"
        '
        'DETAIL_SUMMARY
        '
        Me.DETAIL_SUMMARY.CodeType = ""
        Me.DETAIL_SUMMARY.ColumnWidths = ""
        Me.DETAIL_SUMMARY.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.AutoStartLoadingOnDrop
        Me.DETAIL_SUMMARY.DataParams = ""
        Me.DETAIL_SUMMARY.DefVal = "D"
        Me.DETAIL_SUMMARY.DisplayMember = "NAME"
        Me.DETAIL_SUMMARY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DETAIL_SUMMARY.FormattingEnabled = True
        Me.DETAIL_SUMMARY.IsDataStateAware = False
        Me.DETAIL_SUMMARY.ItemDelimiter = ","
        Me.DETAIL_SUMMARY.ItemTextList = "Detail,Summary"
        Me.DETAIL_SUMMARY.ItemValueList = "D,S"
        Me.DETAIL_SUMMARY.KeepIntegrity = True
        Me.DETAIL_SUMMARY.Location = New System.Drawing.Point(101, 75)
        Me.DETAIL_SUMMARY.Name = "DETAIL_SUMMARY"
        Me.DETAIL_SUMMARY.NextFocus = "SLIP_NO"
        Me.DETAIL_SUMMARY.NullText = "--Select--"
        Me.DETAIL_SUMMARY.RequiredFor = ""
        Me.DETAIL_SUMMARY.SearchKeys = ""
        Me.DETAIL_SUMMARY.Size = New System.Drawing.Size(95, 22)
        Me.DETAIL_SUMMARY.TabIndex = 9
        Me.DETAIL_SUMMARY.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.DETAIL_SUMMARY.ValueMember = "CODE"
        '
        'MBL_HBL_TYPE
        '
        Me.MBL_HBL_TYPE.CodeType = ""
        Me.MBL_HBL_TYPE.ColumnWidths = ""
        Me.MBL_HBL_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.AutoStartLoadingOnDrop
        Me.MBL_HBL_TYPE.DataParams = ""
        Me.MBL_HBL_TYPE.DefVal = "M"
        Me.MBL_HBL_TYPE.DisplayMember = "NAME"
        Me.MBL_HBL_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MBL_HBL_TYPE.FormattingEnabled = True
        Me.MBL_HBL_TYPE.IsDataStateAware = False
        Me.MBL_HBL_TYPE.ItemDelimiter = ","
        Me.MBL_HBL_TYPE.ItemTextList = "Master,House"
        Me.MBL_HBL_TYPE.ItemValueList = "M,H"
        Me.MBL_HBL_TYPE.KeepIntegrity = True
        Me.MBL_HBL_TYPE.Location = New System.Drawing.Point(779, 52)
        Me.MBL_HBL_TYPE.Name = "MBL_HBL_TYPE"
        Me.MBL_HBL_TYPE.NextFocus = "DETAIL_SUMMARY"
        Me.MBL_HBL_TYPE.NullText = "--Select--"
        Me.MBL_HBL_TYPE.RequiredFor = ""
        Me.MBL_HBL_TYPE.SearchKeys = ""
        Me.MBL_HBL_TYPE.Size = New System.Drawing.Size(84, 22)
        Me.MBL_HBL_TYPE.TabIndex = 8
        Me.MBL_HBL_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.MBL_HBL_TYPE.ValueMember = "CODE"
        '
        'CUST_TYPE
        '
        Me.CUST_TYPE.CodeType = ""
        Me.CUST_TYPE.ColumnWidths = ""
        Me.CUST_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.AutoStartLoadingOnDrop
        Me.CUST_TYPE.DataParams = ""
        Me.CUST_TYPE.DefVal = ""
        Me.CUST_TYPE.DisplayMember = "NAME"
        Me.CUST_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CUST_TYPE.FormattingEnabled = True
        Me.CUST_TYPE.IsDataStateAware = False
        Me.CUST_TYPE.ItemDelimiter = ","
        Me.CUST_TYPE.ItemTextList = "Customer,Carrier,Forwarder,CoLoad"
        Me.CUST_TYPE.ItemValueList = "N,C,F,L"
        Me.CUST_TYPE.KeepIntegrity = True
        Me.CUST_TYPE.Location = New System.Drawing.Point(442, 52)
        Me.CUST_TYPE.Name = "CUST_TYPE"
        Me.CUST_TYPE.NextFocus = "MBL_HBL_TYPE"
        Me.CUST_TYPE.NullText = "--Select--"
        Me.CUST_TYPE.RequiredFor = ""
        Me.CUST_TYPE.SearchKeys = ""
        Me.CUST_TYPE.Size = New System.Drawing.Size(84, 22)
        Me.CUST_TYPE.TabIndex = 7
        Me.CUST_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.CUST_TYPE.ValueMember = "CODE"
        '
        'WG1
        '
        Me.WG1.AllowClientBinding = True
        Me.WG1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG1.DeleteRowConfirmation = True
        Me.WG1.DisplayCurrentRow = False
        Me.WG1.IsDataStateAware = True
        Me.WG1.Location = New System.Drawing.Point(3, 114)
        Me.WG1.MainView = Me.GV1
        Me.WG1.Name = "WG1"
        Me.WG1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.WG1.SaveLayout = False
        Me.WG1.Size = New System.Drawing.Size(1246, 456)
        Me.WG1.TabIndex = 19
        Me.WG1.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV1})
        '
        'GV1
        '
        Me.GV1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn34, Me.GridColumn33, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn32, Me.GridColumn24, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23})
        Me.GV1.GridControl = Me.WG1
        Me.GV1.Name = "GV1"
        Me.GV1.OptionsView.ColumnAutoWidth = False
        Me.GV1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "SEQ"
        Me.GridColumn1.FieldName = "SEQ"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 42
        Me.Localizer1.SetWordID(Me.GridColumn1, "SEQ")
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "ETD/ETA"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn2.FieldName = "ETD_ETA"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 78
        Me.Localizer1.SetWordID(Me.GridColumn2, "ETD/ETA")
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "9999-99-99"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.Caption = "S/R No"
        Me.GridColumn34.FieldName = "SR_NO"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.OptionsColumn.ReadOnly = True
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 4
        Me.GridColumn34.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn34, "S/R No")
        '
        'GridColumn33
        '
        Me.GridColumn33.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn33.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn33.Caption = "M B/L No"
        Me.GridColumn33.FieldName = "MBL_NO"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.OptionsColumn.ReadOnly = True
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 5
        Me.GridColumn33.Width = 99
        Me.Localizer1.SetWordID(Me.GridColumn33, "M B/L No")
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "H B/L No"
        Me.GridColumn3.FieldName = "MNGT_NO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        Me.GridColumn3.Width = 96
        Me.Localizer1.SetWordID(Me.GridColumn3, "MBL No")
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.FieldName = "MH_TYPE"
        Me.GridColumn4.Name = "GridColumn4"
        Me.Localizer1.SetWordID(Me.GridColumn4, "GridColumn4")
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.FieldName = "REQ_SVC"
        Me.GridColumn5.Name = "GridColumn5"
        Me.Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "Invoice No"
        Me.GridColumn6.FieldName = "INV_NO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        Me.GridColumn6.Width = 80
        Me.Localizer1.SetWordID(Me.GridColumn6, "Invoice No")
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "PL_CONFIRM"
        Me.GridColumn32.FieldName = "PL_CONFIRM"
        Me.GridColumn32.Name = "GridColumn32"
        Me.Localizer1.SetWordID(Me.GridColumn32, "PL_CONFIRM")
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.Caption = "PL CONFIRM"
        Me.GridColumn24.FieldName = "PL_CONFIRM_NM"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.OptionsColumn.ReadOnly = True
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 9
        Me.GridColumn24.Width = 79
        Me.Localizer1.SetWordID(Me.GridColumn24, "PL CON")
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "ORG CI/No"
        Me.GridColumn7.FieldName = "ORG_CI_NO"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 10
        Me.GridColumn7.Width = 80
        Me.Localizer1.SetWordID(Me.GridColumn7, "ORG CI/No")
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "C/I No"
        Me.GridColumn8.FieldName = "CI_NO"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 11
        Me.GridColumn8.Width = 80
        Me.Localizer1.SetWordID(Me.GridColumn8, "C/I No")
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "CUSTOMER"
        Me.GridColumn9.FieldName = "CUST_CD"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.Localizer1.SetWordID(Me.GridColumn9, "GridColumn9")
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "Customer Name"
        Me.GridColumn10.FieldName = "CUST_NM"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 182
        Me.Localizer1.SetWordID(Me.GridColumn10, "Customer Name")
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "Port"
        Me.GridColumn11.FieldName = "PORT_CD"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 12
        Me.GridColumn11.Width = 64
        Me.Localizer1.SetWordID(Me.GridColumn11, "Port")
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "CNTR"
        Me.GridColumn12.FieldName = "CNTR_TYPE"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 13
        Me.GridColumn12.Width = 54
        Me.Localizer1.SetWordID(Me.GridColumn12, "CNTR")
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "QTY"
        Me.GridColumn13.DisplayFormat.FormatString = "###,###,##0.000"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "PKG"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 14
        Me.GridColumn13.Width = 62
        Me.Localizer1.SetWordID(Me.GridColumn13, "Package")
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "Unit Price"
        Me.GridColumn14.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "UNIT_PRC"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 15
        Me.GridColumn14.Width = 68
        Me.Localizer1.SetWordID(Me.GridColumn14, "Unit Price")
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "Freight Amount"
        Me.GridColumn15.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "FRT_LOC_AMT"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 16
        Me.GridColumn15.Width = 97
        Me.Localizer1.SetWordID(Me.GridColumn15, "Freight Amount")
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "Other Charge"
        Me.GridColumn16.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "OTH_AMT"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 17
        Me.GridColumn16.Width = 91
        Me.Localizer1.SetWordID(Me.GridColumn16, "Other Charge")
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "WFG Charge"
        Me.GridColumn17.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn17.FieldName = "WFG_AMT"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.ReadOnly = True
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 18
        Me.Localizer1.SetWordID(Me.GridColumn17, "WFG Charge")
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "VAT"
        Me.GridColumn18.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn18.FieldName = "VAT_AMT"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 19
        Me.Localizer1.SetWordID(Me.GridColumn18, "VAT")
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "Total(Loc)"
        Me.GridColumn19.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn19.FieldName = "TOT_LOC_AMT"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.ReadOnly = True
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 20
        Me.Localizer1.SetWordID(Me.GridColumn19, "Total(Loc)")
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "Total(Foreign)"
        Me.GridColumn20.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn20.FieldName = "TOT_AMT"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.ReadOnly = True
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 21
        Me.GridColumn20.Width = 96
        Me.Localizer1.SetWordID(Me.GridColumn20, "Total(Foreign)")
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "Inv Group No"
        Me.GridColumn21.FieldName = "INV_GRP_NO"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 7
        Me.GridColumn21.Width = 99
        Me.Localizer1.SetWordID(Me.GridColumn21, "Group No")
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "Slip No"
        Me.GridColumn22.FieldName = "SLIP_NO"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.OptionsColumn.ReadOnly = True
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 22
        Me.Localizer1.SetWordID(Me.GridColumn22, "Slip No")
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "Create User"
        Me.GridColumn23.FieldName = "INS_USER"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.ReadOnly = True
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 23
        Me.GridColumn23.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn23, "Create User")
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.T_VAT_AMT)
        Me.PanelControl1.Controls.Add(Me.Label19)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.Label16)
        Me.PanelControl1.Controls.Add(Me.TF_AMT)
        Me.PanelControl1.Controls.Add(Me.T_AMT)
        Me.PanelControl1.Controls.Add(Me.Label13)
        Me.PanelControl1.Controls.Add(Me.Label10)
        Me.PanelControl1.Controls.Add(Me.T_FRT_LOC_AMT)
        Me.PanelControl1.Controls.Add(Me.T_OTH_AMT)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 576)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1246, 33)
        Me.PanelControl1.TabIndex = 2
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        '
        'T_VAT_AMT
        '
        Me.T_VAT_AMT.AllowSpace = False
        Me.T_VAT_AMT.BindingPropertyName = "Text"
        Me.T_VAT_AMT.DefVal = ""
        Me.T_VAT_AMT.Format = "###,##0.##"
        Me.T_VAT_AMT.IsDataStateAware = True
        Me.T_VAT_AMT.Location = New System.Drawing.Point(546, 5)
        Me.T_VAT_AMT.Name = "T_VAT_AMT"
        Me.T_VAT_AMT.NextFocus = "WG2"
        Me.T_VAT_AMT.ReadOnly = True
        Me.T_VAT_AMT.RequiredFor = ""
        Me.T_VAT_AMT.Size = New System.Drawing.Size(147, 22)
        Me.T_VAT_AMT.TabIndex = 2
        Me.T_VAT_AMT.Text = "0"
        Me.T_VAT_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_VAT_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.T_VAT_AMT.Value = 0.0!
        '
        'Label19
        '
        Me.Label19.LabelFor = Nothing
        Me.Label19.Location = New System.Drawing.Point(769, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 29)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Local Total"
        Me.Localizer1.SetWordID(Me.Label19, "Local Total")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(997, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 14)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Total(F)"
        Me.Localizer1.SetWordID(Me.Label3, "Total(F)")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.LabelFor = Nothing
        Me.Label16.Location = New System.Drawing.Point(509, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 14)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "VAT"
        Me.Localizer1.SetWordID(Me.Label16, "VAT")
        '
        'TF_AMT
        '
        Me.TF_AMT.AllowSpace = False
        Me.TF_AMT.BindingPropertyName = "Text"
        Me.TF_AMT.DefVal = ""
        Me.TF_AMT.Format = "###,##0.##"
        Me.TF_AMT.IsDataStateAware = True
        Me.TF_AMT.Location = New System.Drawing.Point(1057, 5)
        Me.TF_AMT.Name = "TF_AMT"
        Me.TF_AMT.NextFocus = "WG2"
        Me.TF_AMT.ReadOnly = True
        Me.TF_AMT.RequiredFor = ""
        Me.TF_AMT.Size = New System.Drawing.Size(139, 22)
        Me.TF_AMT.TabIndex = 4
        Me.TF_AMT.Text = "0"
        Me.TF_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TF_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.TF_AMT.Value = 0.0!
        '
        'T_AMT
        '
        Me.T_AMT.AllowSpace = False
        Me.T_AMT.BindingPropertyName = "Text"
        Me.T_AMT.DefVal = ""
        Me.T_AMT.Format = "###,##0.##"
        Me.T_AMT.IsDataStateAware = True
        Me.T_AMT.Location = New System.Drawing.Point(815, 5)
        Me.T_AMT.Name = "T_AMT"
        Me.T_AMT.NextFocus = "WG2"
        Me.T_AMT.ReadOnly = True
        Me.T_AMT.RequiredFor = ""
        Me.T_AMT.Size = New System.Drawing.Size(143, 22)
        Me.T_AMT.TabIndex = 3
        Me.T_AMT.Text = "0"
        Me.T_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.T_AMT.Value = 0.0!
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.LabelFor = Nothing
        Me.Label13.Location = New System.Drawing.Point(261, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 14)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Other"
        Me.Localizer1.SetWordID(Me.Label13, "Other")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.LabelFor = Nothing
        Me.Label10.Location = New System.Drawing.Point(22, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 14)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Freight"
        Me.Localizer1.SetWordID(Me.Label10, "Freight")
        '
        'T_FRT_LOC_AMT
        '
        Me.T_FRT_LOC_AMT.AllowSpace = False
        Me.T_FRT_LOC_AMT.BindingPropertyName = "Text"
        Me.T_FRT_LOC_AMT.DefVal = ""
        Me.T_FRT_LOC_AMT.Format = "###,##0.##"
        Me.T_FRT_LOC_AMT.IsDataStateAware = True
        Me.T_FRT_LOC_AMT.Location = New System.Drawing.Point(77, 5)
        Me.T_FRT_LOC_AMT.Name = "T_FRT_LOC_AMT"
        Me.T_FRT_LOC_AMT.NextFocus = "WG2"
        Me.T_FRT_LOC_AMT.ReadOnly = True
        Me.T_FRT_LOC_AMT.RequiredFor = ""
        Me.T_FRT_LOC_AMT.Size = New System.Drawing.Size(144, 22)
        Me.T_FRT_LOC_AMT.TabIndex = 0
        Me.T_FRT_LOC_AMT.Text = "0"
        Me.T_FRT_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_FRT_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.T_FRT_LOC_AMT.Value = 0.0!
        '
        'T_OTH_AMT
        '
        Me.T_OTH_AMT.AllowSpace = False
        Me.T_OTH_AMT.BindingPropertyName = "Text"
        Me.T_OTH_AMT.DefVal = ""
        Me.T_OTH_AMT.Format = "###,##0.##"
        Me.T_OTH_AMT.IsDataStateAware = True
        Me.T_OTH_AMT.Location = New System.Drawing.Point(309, 5)
        Me.T_OTH_AMT.Name = "T_OTH_AMT"
        Me.T_OTH_AMT.NextFocus = "WG2"
        Me.T_OTH_AMT.ReadOnly = True
        Me.T_OTH_AMT.RequiredFor = ""
        Me.T_OTH_AMT.Size = New System.Drawing.Size(144, 22)
        Me.T_OTH_AMT.TabIndex = 1
        Me.T_OTH_AMT.Text = "0"
        Me.T_OTH_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_OTH_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.T_OTH_AMT.Value = 0.0!
        '
        'btnSearch
        '
        Me.btnSearch.Action = "SearchData"
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.ButtonType = CALRENOR.SC.UI.ButtonTypes.btnRetrieve
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(730, 5)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(87, 25)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Se&arch"
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        '
        'btnPrint
        '
        Me.btnPrint.Action = "PrintData"
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.ButtonType = CALRENOR.SC.UI.ButtonTypes.btnPrint
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(821, 5)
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
        Me.btnExcel.ButtonType = CALRENOR.SC.UI.ButtonTypes.btnExcel
        Me.btnExcel.Image = CType(resources.GetObject("btnExcel.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(912, 5)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(87, 25)
        Me.btnExcel.TabIndex = 2
        Me.btnExcel.Text = "&Excel"
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        '
        'btnSave
        '
        Me.btnSave.Action = ""
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.ButtonType = CALRENOR.SC.UI.ButtonTypes.btnNew
        Me.btnSave.Location = New System.Drawing.Point(1003, 5)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(122, 25)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Group No Create"
        Me.Localizer1.SetWordID(Me.btnSave, "Group No Create")
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.DEPT_NM)
        Me.PanelControl3.Controls.Add(Me.DEPT_CD)
        Me.PanelControl3.Controls.Add(Me.Label31)
        Me.PanelControl3.Controls.Add(Me.PRE_SLIP_YYMM)
        Me.PanelControl3.Controls.Add(Me.INS_USR)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.INS_USR_NM)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.btnBuyingSlip)
        Me.PanelControl3.Controls.Add(Me.Label29)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.Label35)
        Me.PanelControl3.Controls.Add(Me.Label27)
        Me.PanelControl3.Controls.Add(Me.Label38)
        Me.PanelControl3.Controls.Add(Me.Label39)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.Label41)
        Me.PanelControl3.Controls.Add(Me.Label30)
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Controls.Add(Me.Label28)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.PERF_CUST_NM)
        Me.PanelControl3.Controls.Add(Me.CUST_CD)
        Me.PanelControl3.Controls.Add(Me.TO_YMD)
        Me.PanelControl3.Controls.Add(Me.FR_YMD)
        Me.PanelControl3.Controls.Add(Me.EX_IM_TYPE)
        Me.PanelControl3.Controls.Add(Me.SLIP_YN)
        Me.PanelControl3.Controls.Add(Me.REQ_SVC)
        Me.PanelControl3.Controls.Add(Me.MBL_HBL_TYPE)
        Me.PanelControl3.Controls.Add(Me.DETAIL_SUMMARY)
        Me.PanelControl3.Controls.Add(Me.OP_NM)
        Me.PanelControl3.Controls.Add(Me.INV_GRP_NO)
        Me.PanelControl3.Controls.Add(Me.MNGT_NO)
        Me.PanelControl3.Controls.Add(Me.OP_CD)
        Me.PanelControl3.Controls.Add(Me.SLIP_NO)
        Me.PanelControl3.Controls.Add(Me.INV_NO)
        Me.PanelControl3.Controls.Add(Me.CUST_TYPE)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1246, 104)
        Me.PanelControl3.TabIndex = 0
        Me.Localizer1.SetWordID(Me.PanelControl3, "")
        '
        'DEPT_NM
        '
        Me.DEPT_NM.DefVal = ""
        Me.DEPT_NM.IsDataStateAware = True
        Me.DEPT_NM.Location = New System.Drawing.Point(1064, 52)
        Me.DEPT_NM.MaxLength = 30
        Me.DEPT_NM.Name = "DEPT_NM"
        Me.DEPT_NM.NextFocus = "WG1"
        Me.DEPT_NM.ReadOnly = True
        Me.DEPT_NM.RequiredFor = ""
        Me.DEPT_NM.Size = New System.Drawing.Size(166, 22)
        Me.DEPT_NM.TabIndex = 19
        Me.DEPT_NM.TextCasing = CALRENOR.SC.UI.TextCasings.None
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
        Me.DEPT_CD.Location = New System.Drawing.Point(981, 52)
        Me.DEPT_CD.MaxLength = 10
        Me.DEPT_CD.Name = "DEPT_CD"
        Me.DEPT_CD.NextFocus = "PRE_SLIP_YYMM"
        Me.DEPT_CD.RequiredFor = ""
        Me.DEPT_CD.SearchPopup = "CodeMaster"
        Me.DEPT_CD.Size = New System.Drawing.Size(81, 22)
        Me.DEPT_CD.SuppressValidateCode = False
        Me.DEPT_CD.TabIndex = 13
        Me.DEPT_CD.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.DEPT_CD.ValidateKeys = ""
        '
        'Label31
        '
        Me.Label31.LabelFor = Nothing
        Me.Label31.Location = New System.Drawing.Point(905, 55)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 14)
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "Dept Code"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Localizer1.SetWordID(Me.Label31, "Dept Code")
        '
        'PRE_SLIP_YYMM
        '
        Me.PRE_SLIP_YYMM.DefVal = Nothing
        Me.PRE_SLIP_YYMM.IsDataStateAware = True
        Me.PRE_SLIP_YYMM.Location = New System.Drawing.Point(1064, 75)
        Me.PRE_SLIP_YYMM.Mask = "####-##"
        Me.PRE_SLIP_YYMM.Name = "PRE_SLIP_YYMM"
        Me.PRE_SLIP_YYMM.NextFocus = "FR_YMD"
        Me.PRE_SLIP_YYMM.RequiredFor = ""
        Me.PRE_SLIP_YYMM.Size = New System.Drawing.Size(66, 22)
        Me.PRE_SLIP_YYMM.TabIndex = 14
        Me.PRE_SLIP_YYMM.TextCasing = CALRENOR.SC.UI.TextCasings.None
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
        Me.INS_USR.Location = New System.Drawing.Point(981, 28)
        Me.INS_USR.MaxLength = 10
        Me.INS_USR.Name = "INS_USR"
        Me.INS_USR.NextFocus = "DEPT_CD"
        Me.INS_USR.RequiredFor = ""
        Me.INS_USR.SearchPopup = "CodeMaster"
        Me.INS_USR.Size = New System.Drawing.Size(81, 22)
        Me.INS_USR.SuppressValidateCode = False
        Me.INS_USR.TabIndex = 12
        Me.INS_USR.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.INS_USR.ValidateKeys = "UserCode:@INS_USR"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.LabelFor = Nothing
        Me.Label5.Location = New System.Drawing.Point(956, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 14)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "* Account Month"
        Me.Localizer1.SetWordID(Me.Label5, "* Account Month")
        '
        'INS_USR_NM
        '
        Me.INS_USR_NM.DefVal = ""
        Me.INS_USR_NM.IsDataStateAware = True
        Me.INS_USR_NM.Location = New System.Drawing.Point(1064, 28)
        Me.INS_USR_NM.MaxLength = 50
        Me.INS_USR_NM.Name = "INS_USR_NM"
        Me.INS_USR_NM.NextFocus = ""
        Me.INS_USR_NM.ReadOnly = True
        Me.INS_USR_NM.RequiredFor = ""
        Me.INS_USR_NM.Size = New System.Drawing.Size(166, 22)
        Me.INS_USR_NM.TabIndex = 18
        Me.INS_USR_NM.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.LabelFor = Nothing
        Me.Label6.Location = New System.Drawing.Point(925, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 14)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "USER ID"
        Me.Localizer1.SetWordID(Me.Label6, "USER ID")
        '
        'btnBuyingSlip
        '
        Me.btnBuyingSlip.Action = ""
        Me.btnBuyingSlip.ButtonType = CALRENOR.SC.UI.ButtonTypes.btnNew
        Me.btnBuyingSlip.Location = New System.Drawing.Point(628, 27)
        Me.btnBuyingSlip.Name = "btnBuyingSlip"
        Me.btnBuyingSlip.Size = New System.Drawing.Size(78, 23)
        Me.btnBuyingSlip.TabIndex = 15
        Me.btnBuyingSlip.Text = "Buying Slip"
        Me.Localizer1.SetWordID(Me.btnBuyingSlip, "Buying Slip")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.LabelFor = Nothing
        Me.Label29.Location = New System.Drawing.Point(327, 31)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(111, 14)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Payment Group No"
        Me.Localizer1.SetWordID(Me.Label29, "Payment Group No")
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.LabelFor = Nothing
        Me.Label35.Location = New System.Drawing.Point(716, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(59, 14)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "Customer"
        Me.Localizer1.SetWordID(Me.Label35, "Customer")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.LabelFor = Nothing
        Me.Label27.Location = New System.Drawing.Point(693, 55)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 14)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "Master/House"
        Me.Localizer1.SetWordID(Me.Label27, "Master/House")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.LabelFor = Nothing
        Me.Label38.Location = New System.Drawing.Point(719, 31)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 14)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Slip(Y/N)"
        Me.Localizer1.SetWordID(Me.Label38, "Slip(Y/N)")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.LabelFor = Nothing
        Me.Label39.Location = New System.Drawing.Point(342, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 14)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "* Payment Date"
        Me.Localizer1.SetWordID(Me.Label39, "Payment Date")
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.LabelFor = Nothing
        Me.Label41.Location = New System.Drawing.Point(40, 8)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(57, 14)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "* Service"
        Me.Localizer1.SetWordID(Me.Label41, "* Service")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.LabelFor = Nothing
        Me.Label30.Location = New System.Drawing.Point(35, 31)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(62, 14)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Master No"
        Me.Localizer1.SetWordID(Me.Label30, "Master No")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(545, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "~"
        Me.Localizer1.SetWordID(Me.Label1, "~")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.LabelFor = Nothing
        Me.Label28.Location = New System.Drawing.Point(394, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(44, 14)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Slip No"
        Me.Localizer1.SetWordID(Me.Label28, "Slip No")
        '
        'PERF_CUST_NM
        '
        Me.PERF_CUST_NM.DefVal = ""
        Me.PERF_CUST_NM.IsDataStateAware = False
        Me.PERF_CUST_NM.Location = New System.Drawing.Point(866, 4)
        Me.PERF_CUST_NM.MaxLength = 30
        Me.PERF_CUST_NM.Name = "PERF_CUST_NM"
        Me.PERF_CUST_NM.NextFocus = ""
        Me.PERF_CUST_NM.ReadOnly = True
        Me.PERF_CUST_NM.RequiredFor = ""
        Me.PERF_CUST_NM.Size = New System.Drawing.Size(172, 22)
        Me.PERF_CUST_NM.TabIndex = 16
        Me.PERF_CUST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'CUST_CD
        '
        Me.CUST_CD.AutoSuggestion = False
        Me.CUST_CD.CodeType = "CALRENOR.CodeService.Customer"
        Me.CUST_CD.DataParams = "Type:'ALL'"
        Me.CUST_CD.DefVal = ""
        Me.CUST_CD.DisplayParams = "Code:@CUST_CD,Name:@PERF_CUST_NM"
        Me.CUST_CD.EditPopup = ""
        Me.CUST_CD.IconVisible = True
        Me.CUST_CD.IsDataStateAware = False
        Me.CUST_CD.KeepIntegrity = True
        Me.CUST_CD.Location = New System.Drawing.Point(779, 4)
        Me.CUST_CD.MaxLength = 10
        Me.CUST_CD.Name = "CUST_CD"
        Me.CUST_CD.NextFocus = "MNGT_NO"
        Me.CUST_CD.RequiredFor = ""
        Me.CUST_CD.SearchPopup = "CodeMaster"
        Me.CUST_CD.Size = New System.Drawing.Size(83, 22)
        Me.CUST_CD.SuppressValidateCode = False
        Me.CUST_CD.TabIndex = 2
        Me.CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.CUST_CD.ValidateKeys = "CustomerCode:@CUST_CD"
        '
        'TO_YMD
        '
        Me.TO_YMD.IconVisible = True
        Me.TO_YMD.IsDataStateAware = False
        Me.TO_YMD.Location = New System.Drawing.Point(563, 4)
        Me.TO_YMD.Name = "TO_YMD"
        Me.TO_YMD.NextFocus = "CUST_CD"
        Me.TO_YMD.RequiredFor = ""
        Me.TO_YMD.Size = New System.Drawing.Size(98, 22)
        Me.TO_YMD.TabIndex = 1
        Me.Localizer1.SetWordID(Me.TO_YMD, "")
        '
        'FR_YMD
        '
        Me.FR_YMD.IconVisible = True
        Me.FR_YMD.IsDataStateAware = False
        Me.FR_YMD.Location = New System.Drawing.Point(442, 4)
        Me.FR_YMD.Name = "FR_YMD"
        Me.FR_YMD.NextFocus = "TO_YMD"
        Me.FR_YMD.RequiredFor = ""
        Me.FR_YMD.Size = New System.Drawing.Size(98, 22)
        Me.FR_YMD.TabIndex = 0
        Me.Localizer1.SetWordID(Me.FR_YMD, "")
        '
        'EX_IM_TYPE
        '
        Me.EX_IM_TYPE.CodeType = ""
        Me.EX_IM_TYPE.ColumnWidths = ""
        Me.EX_IM_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.AutoStartLoadingOnDrop
        Me.EX_IM_TYPE.DataParams = ""
        Me.EX_IM_TYPE.DefVal = "E"
        Me.EX_IM_TYPE.DisplayMember = "NAME"
        Me.EX_IM_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EX_IM_TYPE.FormattingEnabled = True
        Me.EX_IM_TYPE.IsDataStateAware = False
        Me.EX_IM_TYPE.ItemDelimiter = ","
        Me.EX_IM_TYPE.ItemTextList = "Export,Import"
        Me.EX_IM_TYPE.ItemValueList = "E,I"
        Me.EX_IM_TYPE.KeepIntegrity = True
        Me.EX_IM_TYPE.Location = New System.Drawing.Point(216, 4)
        Me.EX_IM_TYPE.Name = "EX_IM_TYPE"
        Me.EX_IM_TYPE.NextFocus = "FR_YMD"
        Me.EX_IM_TYPE.NullText = "--Select--"
        Me.EX_IM_TYPE.RequiredFor = ""
        Me.EX_IM_TYPE.SearchKeys = ""
        Me.EX_IM_TYPE.Size = New System.Drawing.Size(84, 22)
        Me.EX_IM_TYPE.TabIndex = 15
        Me.EX_IM_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.EX_IM_TYPE.ValueMember = "CODE"
        '
        'SLIP_YN
        '
        Me.SLIP_YN.CodeType = ""
        Me.SLIP_YN.ColumnWidths = ""
        Me.SLIP_YN.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.AutoStartLoadingOnDrop
        Me.SLIP_YN.DataParams = ""
        Me.SLIP_YN.DefVal = "N"
        Me.SLIP_YN.DisplayMember = "NAME"
        Me.SLIP_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SLIP_YN.FormattingEnabled = True
        Me.SLIP_YN.IsDataStateAware = False
        Me.SLIP_YN.ItemDelimiter = ","
        Me.SLIP_YN.ItemTextList = "Yes,No"
        Me.SLIP_YN.ItemValueList = "Y,N"
        Me.SLIP_YN.KeepIntegrity = True
        Me.SLIP_YN.Location = New System.Drawing.Point(779, 28)
        Me.SLIP_YN.Name = "SLIP_YN"
        Me.SLIP_YN.NextFocus = "OP_CD"
        Me.SLIP_YN.NullText = "--Select--"
        Me.SLIP_YN.RequiredFor = ""
        Me.SLIP_YN.SearchKeys = ""
        Me.SLIP_YN.Size = New System.Drawing.Size(84, 22)
        Me.SLIP_YN.TabIndex = 5
        Me.SLIP_YN.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.SLIP_YN.ValueMember = "CODE"
        '
        'REQ_SVC
        '
        Me.REQ_SVC.CodeType = "CALRENOR.CodeService.ServiceType"
        Me.REQ_SVC.ColumnWidths = ""
        Me.REQ_SVC.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.ManualStartLoading
        Me.REQ_SVC.DataParams = ""
        Me.REQ_SVC.DefVal = "AIR"
        Me.REQ_SVC.DisplayMember = "NAME"
        Me.REQ_SVC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.REQ_SVC.FormattingEnabled = True
        Me.REQ_SVC.IsDataStateAware = False
        Me.REQ_SVC.ItemDelimiter = ","
        Me.REQ_SVC.ItemTextList = ""
        Me.REQ_SVC.ItemValueList = ""
        Me.REQ_SVC.KeepIntegrity = True
        Me.REQ_SVC.Location = New System.Drawing.Point(101, 4)
        Me.REQ_SVC.Name = "REQ_SVC"
        Me.REQ_SVC.NextFocus = "EX_IM_TYPE"
        Me.REQ_SVC.NullText = "--Select--"
        Me.REQ_SVC.RequiredFor = ""
        Me.REQ_SVC.SearchKeys = ""
        Me.REQ_SVC.Size = New System.Drawing.Size(84, 22)
        Me.REQ_SVC.TabIndex = 14
        Me.REQ_SVC.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.REQ_SVC.ValueMember = "CODE"
        '
        'INV_GRP_NO
        '
        Me.INV_GRP_NO.DefVal = ""
        Me.INV_GRP_NO.IsDataStateAware = False
        Me.INV_GRP_NO.Location = New System.Drawing.Point(442, 28)
        Me.INV_GRP_NO.MaxLength = 20
        Me.INV_GRP_NO.Name = "INV_GRP_NO"
        Me.INV_GRP_NO.NextFocus = "SLIP_YN"
        Me.INV_GRP_NO.RequiredFor = ""
        Me.INV_GRP_NO.Size = New System.Drawing.Size(181, 22)
        Me.INV_GRP_NO.TabIndex = 4
        Me.INV_GRP_NO.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'MNGT_NO
        '
        Me.MNGT_NO.DefVal = ""
        Me.MNGT_NO.IsDataStateAware = False
        Me.MNGT_NO.Location = New System.Drawing.Point(101, 28)
        Me.MNGT_NO.MaxLength = 20
        Me.MNGT_NO.Name = "MNGT_NO"
        Me.MNGT_NO.NextFocus = "INV_GRP_NO"
        Me.MNGT_NO.RequiredFor = ""
        Me.MNGT_NO.Size = New System.Drawing.Size(181, 22)
        Me.MNGT_NO.TabIndex = 3
        Me.MNGT_NO.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'SLIP_NO
        '
        Me.SLIP_NO.DefVal = ""
        Me.SLIP_NO.IsDataStateAware = False
        Me.SLIP_NO.Location = New System.Drawing.Point(442, 75)
        Me.SLIP_NO.MaxLength = 20
        Me.SLIP_NO.Name = "SLIP_NO"
        Me.SLIP_NO.NextFocus = "INV_NO"
        Me.SLIP_NO.RequiredFor = ""
        Me.SLIP_NO.Size = New System.Drawing.Size(181, 22)
        Me.SLIP_NO.TabIndex = 10
        Me.SLIP_NO.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'WG2
        '
        Me.WG2.AllowClientBinding = True
        Me.WG2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG2.DeleteRowConfirmation = True
        Me.WG2.DisplayCurrentRow = False
        Me.WG2.IsDataStateAware = True
        Me.WG2.Location = New System.Drawing.Point(3, 114)
        Me.WG2.MainView = Me.GV2
        Me.WG2.Name = "WG2"
        Me.WG2.SaveLayout = False
        Me.WG2.Size = New System.Drawing.Size(1246, 456)
        Me.WG2.TabIndex = 1
        Me.WG2.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.WG2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV2})
        '
        'GV2
        '
        Me.GV2.Appearance.BandPanel.Options.UseTextOptions = True
        Me.GV2.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GV2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand3, Me.GridBand24, Me.GridBand25, Me.GridBand26, Me.GridBand27, Me.GridBand28, Me.GridBand29})
        Me.GV2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31})
        Me.GV2.GridControl = Me.WG2
        Me.GV2.Name = "GV2"
        Me.GV2.OptionsPrint.AutoWidth = False
        Me.GV2.OptionsView.ShowColumnHeaders = False
        Me.GV2.OptionsView.ShowGroupPanel = False
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "Seq"
        Me.GridBand3.Columns.Add(Me.GridColumn25)
        Me.GridBand3.MinWidth = 20
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Width = 44
        Me.Localizer1.SetWordID(Me.GridBand3, "Seq")
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "GridColumn1"
        Me.GridColumn25.FieldName = "SEQ"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.Width = 44
        Me.Localizer1.SetWordID(Me.GridColumn25, "GridColumn1")
        '
        'GridBand24
        '
        Me.GridBand24.Caption = "Customer"
        Me.GridBand24.Columns.Add(Me.GridColumn26)
        Me.GridBand24.MinWidth = 20
        Me.GridBand24.Name = "GridBand24"
        Me.GridBand24.Width = 89
        Me.Localizer1.SetWordID(Me.GridBand24, "Customer")
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "GridColumn2"
        Me.GridColumn26.FieldName = "CUST_CD"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.Width = 89
        Me.Localizer1.SetWordID(Me.GridColumn26, "GridColumn2")
        '
        'GridBand25
        '
        Me.GridBand25.Caption = "Customer Name"
        Me.GridBand25.Columns.Add(Me.GridColumn27)
        Me.GridBand25.MinWidth = 20
        Me.GridBand25.Name = "GridBand25"
        Me.GridBand25.Width = 251
        Me.Localizer1.SetWordID(Me.GridBand25, "Customer Name")
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "GridColumn3"
        Me.GridColumn27.FieldName = "CUST_NM"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.Width = 251
        Me.Localizer1.SetWordID(Me.GridColumn27, "GridColumn3")
        '
        'GridBand26
        '
        Me.GridBand26.Caption = "Freight Amount"
        Me.GridBand26.Columns.Add(Me.GridColumn28)
        Me.GridBand26.MinWidth = 20
        Me.GridBand26.Name = "GridBand26"
        Me.GridBand26.Width = 129
        Me.Localizer1.SetWordID(Me.GridBand26, "Freight Amount")
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn28.Caption = "GridColumn4"
        Me.GridColumn28.FieldName = "FRT_LOC_AMT"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.Width = 129
        Me.Localizer1.SetWordID(Me.GridColumn28, "GridColumn4")
        '
        'GridBand27
        '
        Me.GridBand27.Caption = "Other Charge"
        Me.GridBand27.Columns.Add(Me.GridColumn29)
        Me.GridBand27.MinWidth = 20
        Me.GridBand27.Name = "GridBand27"
        Me.GridBand27.Width = 128
        Me.Localizer1.SetWordID(Me.GridBand27, "Other Charge")
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn29.Caption = "GridColumn5"
        Me.GridColumn29.FieldName = "OTH_AMT"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.Width = 128
        Me.Localizer1.SetWordID(Me.GridColumn29, "GridColumn5")
        '
        'GridBand28
        '
        Me.GridBand28.Caption = "VAT"
        Me.GridBand28.Columns.Add(Me.GridColumn30)
        Me.GridBand28.MinWidth = 20
        Me.GridBand28.Name = "GridBand28"
        Me.GridBand28.Width = 90
        Me.Localizer1.SetWordID(Me.GridBand28, "VAT")
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn30.Caption = "GridColumn6"
        Me.GridColumn30.FieldName = "VAT_AMT"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.Width = 90
        Me.Localizer1.SetWordID(Me.GridColumn30, "GridColumn6")
        '
        'GridBand29
        '
        Me.GridBand29.Caption = "Total"
        Me.GridBand29.Columns.Add(Me.GridColumn31)
        Me.GridBand29.MinWidth = 20
        Me.GridBand29.Name = "GridBand29"
        Me.GridBand29.Width = 148
        Me.Localizer1.SetWordID(Me.GridBand29, "Total")
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn31.Caption = "GridColumn7"
        Me.GridColumn31.FieldName = "TOT_LOC_AMT"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.Width = 148
        Me.Localizer1.SetWordID(Me.GridColumn31, "GridColumn7")
        '
        'palAutoButton
        '
        Me.palAutoButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.palAutoButton.Controls.Add(Me.btnDelete)
        Me.palAutoButton.Controls.Add(Me.btnSave)
        Me.palAutoButton.Controls.Add(Me.btnSearch)
        Me.palAutoButton.Controls.Add(Me.btnPrint)
        Me.palAutoButton.Controls.Add(Me.btnExcel)
        Me.palAutoButton.Location = New System.Drawing.Point(6, 5)
        Me.palAutoButton.Name = "palAutoButton"
        Me.palAutoButton.Size = New System.Drawing.Size(1251, 32)
        Me.palAutoButton.TabIndex = 22
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PanelControl3)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Controls.Add(Me.WG2)
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1253, 615)
        Me.Panel1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Me.Localizer1.SetWordID(Me.Label8, "Customer Type")
        Me.Localizer1.SetWordID(Me.Label4, "Invoice No")
        Me.Localizer1.SetWordID(Me.Label9, "Detail/Summary")
        Me.Localizer1.SetWordID(Me.Label2, "OP")
        Me.Localizer1.SetWordID(Me.INV_NO, "")
        Me.Localizer1.SetWordID(Me.OP_NM, "")
        Me.Localizer1.SetWordID(Me.OP_CD, "")
        Me.Localizer1.SetWordID(Me.DETAIL_SUMMARY, "Detail")
        Me.Localizer1.SetWordID(Me.MBL_HBL_TYPE, "Master")
        Me.Localizer1.SetWordID(Me.CUST_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.WG1, "")
        Me.Localizer1.SetWordID(Me.GridColumn1, "SEQ")
        Me.Localizer1.SetWordID(Me.GridColumn2, "ETD/ETA")
        Me.Localizer1.SetWordID(Me.GridColumn34, "S/R No")
        Me.Localizer1.SetWordID(Me.GridColumn33, "M B/L No")
        Me.Localizer1.SetWordID(Me.GridColumn3, "MBL No")
        Me.Localizer1.SetWordID(Me.GridColumn4, "GridColumn4")
        Me.Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        Me.Localizer1.SetWordID(Me.GridColumn6, "Invoice No")
        Me.Localizer1.SetWordID(Me.GridColumn32, "PL_CONFIRM")
        Me.Localizer1.SetWordID(Me.GridColumn24, "PL CON")
        Me.Localizer1.SetWordID(Me.GridColumn7, "ORG CI/No")
        Me.Localizer1.SetWordID(Me.GridColumn8, "C/I No")
        Me.Localizer1.SetWordID(Me.GridColumn9, "GridColumn9")
        Me.Localizer1.SetWordID(Me.GridColumn10, "Customer Name")
        Me.Localizer1.SetWordID(Me.GridColumn11, "Port")
        Me.Localizer1.SetWordID(Me.GridColumn12, "CNTR")
        Me.Localizer1.SetWordID(Me.GridColumn13, "Package")
        Me.Localizer1.SetWordID(Me.GridColumn14, "Unit Price")
        Me.Localizer1.SetWordID(Me.GridColumn15, "Freight Amount")
        Me.Localizer1.SetWordID(Me.GridColumn16, "Other Charge")
        Me.Localizer1.SetWordID(Me.GridColumn17, "WFG Charge")
        Me.Localizer1.SetWordID(Me.GridColumn18, "VAT")
        Me.Localizer1.SetWordID(Me.GridColumn19, "Total(Loc)")
        Me.Localizer1.SetWordID(Me.GridColumn20, "Total(Foreign)")
        Me.Localizer1.SetWordID(Me.GridColumn21, "Group No")
        Me.Localizer1.SetWordID(Me.GridColumn22, "Slip No")
        Me.Localizer1.SetWordID(Me.GridColumn23, "Create User")
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        Me.Localizer1.SetWordID(Me.T_VAT_AMT, "0")
        Me.Localizer1.SetWordID(Me.Label19, "Local Total")
        Me.Localizer1.SetWordID(Me.Label3, "Total(F)")
        Me.Localizer1.SetWordID(Me.Label16, "VAT")
        Me.Localizer1.SetWordID(Me.TF_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_AMT, "0")
        Me.Localizer1.SetWordID(Me.Label13, "Other")
        Me.Localizer1.SetWordID(Me.Label10, "Freight")
        Me.Localizer1.SetWordID(Me.T_FRT_LOC_AMT, "0")
        Me.Localizer1.SetWordID(Me.T_OTH_AMT, "0")
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        Me.Localizer1.SetWordID(Me.btnSave, "Group No Create")
        Me.Localizer1.SetWordID(Me.PanelControl3, "")
        Me.Localizer1.SetWordID(Me.DEPT_NM, "")
        Me.Localizer1.SetWordID(Me.DEPT_CD, "")
        Me.Localizer1.SetWordID(Me.Label31, "Dept Code")
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        Me.Localizer1.SetWordID(Me.INS_USR, "")
        Me.Localizer1.SetWordID(Me.Label5, "* Account Month")
        Me.Localizer1.SetWordID(Me.INS_USR_NM, "")
        Me.Localizer1.SetWordID(Me.Label6, "USER ID")
        Me.Localizer1.SetWordID(Me.btnBuyingSlip, "Buying Slip")
        Me.Localizer1.SetWordID(Me.Label29, "Payment Group No")
        Me.Localizer1.SetWordID(Me.Label35, "Customer")
        Me.Localizer1.SetWordID(Me.Label27, "Master/House")
        Me.Localizer1.SetWordID(Me.Label38, "Slip(Y/N)")
        Me.Localizer1.SetWordID(Me.Label39, "Payment Date")
        Me.Localizer1.SetWordID(Me.Label41, "* Service")
        Me.Localizer1.SetWordID(Me.Label30, "Master No")
        Me.Localizer1.SetWordID(Me.Label1, "~")
        Me.Localizer1.SetWordID(Me.Label28, "Slip No")
        Me.Localizer1.SetWordID(Me.PERF_CUST_NM, "")
        Me.Localizer1.SetWordID(Me.CUST_CD, "")
        Me.Localizer1.SetWordID(Me.TO_YMD, "")
        Me.Localizer1.SetWordID(Me.FR_YMD, "")
        Me.Localizer1.SetWordID(Me.EX_IM_TYPE, "Export")
        Me.Localizer1.SetWordID(Me.SLIP_YN, "No")
        Me.Localizer1.SetWordID(Me.REQ_SVC, "--Select--")
        Me.Localizer1.SetWordID(Me.INV_GRP_NO, "")
        Me.Localizer1.SetWordID(Me.MNGT_NO, "")
        Me.Localizer1.SetWordID(Me.SLIP_NO, "")
        Me.Localizer1.SetWordID(Me.WG2, "")
        Me.Localizer1.SetWordID(Me.GridBand3, "Seq")
        Me.Localizer1.SetWordID(Me.GridColumn25, "GridColumn1")
        Me.Localizer1.SetWordID(Me.GridBand24, "Customer")
        Me.Localizer1.SetWordID(Me.GridColumn26, "GridColumn2")
        Me.Localizer1.SetWordID(Me.GridBand25, "Customer Name")
        Me.Localizer1.SetWordID(Me.GridColumn27, "GridColumn3")
        Me.Localizer1.SetWordID(Me.GridBand26, "Freight Amount")
        Me.Localizer1.SetWordID(Me.GridColumn28, "GridColumn4")
        Me.Localizer1.SetWordID(Me.GridBand27, "Other Charge")
        Me.Localizer1.SetWordID(Me.GridColumn29, "GridColumn5")
        Me.Localizer1.SetWordID(Me.GridBand28, "VAT")
        Me.Localizer1.SetWordID(Me.GridColumn30, "GridColumn6")
        Me.Localizer1.SetWordID(Me.GridBand29, "Total")
        Me.Localizer1.SetWordID(Me.GridColumn31, "GridColumn7")
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        Me.Localizer1.SetWordID(Me.Panel1, "")
        Me.Localizer1.SetWordID(Me.btnDelete, "Group-Delete")
        '
        'btnDelete
        '
        Me.btnDelete.Action = ""
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.ButtonType = CALRENOR.SC.UI.ButtonTypes.btnNew
        Me.btnDelete.Location = New System.Drawing.Point(1129, 5)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(117, 25)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Group No Delete"
        Me.Localizer1.SetWordID(Me.btnDelete, "Group-Delete")
        '
        'StlPay02P
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "StlPay02P"
        Me.Text = "Payment List"
        Me.Localizer1.SetWordID(Me, "")
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
