Partial Class StlArap01L
    Inherits CALRENOR.SC.UI.SCView

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StlArap01L))
        Me.dlgSaveExcel = New System.Windows.Forms.SaveFileDialog
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.S_BASIC_YMD = New CALRENOR.SC.UI.SCControls.DateBox
        Me.S_CURR_CD = New CALRENOR.SC.UI.SCControls.TextBox
        Me.OFFICE_CD_TEMP_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.OFFICE_CD_TEMP_CD = New CALRENOR.SC.UI.SCControls.TextBox
        Me.S_INV_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.S_INV_YMD_TO = New CALRENOR.SC.UI.SCControls.DateBox
        Me.S_INV_YMD_FM = New CALRENOR.SC.UI.SCControls.DateBox
        Me.Label7 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label9 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label8 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label16 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label5 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label11 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label10 = New CALRENOR.SC.UI.SCControls.Label
        Me.S_SALES_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.S_CUST_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.S_SALES_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label17 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label15 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label14 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label13 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label12 = New CALRENOR.SC.UI.SCControls.Label
        Me.S_CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.OFFICE_CD = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_CUST_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_REQ_SVC = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_ARAP = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_YMD_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_SYS = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_RPT_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_LOC_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_SLIP_YN = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_PRT_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.S_PEND = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.gridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand21 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand22 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand23 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand25 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand26 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.WG2 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
        Me.GridBand27 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand28 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand29 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand30 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand31 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand32 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand33 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand34 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand35 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand36 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand37 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand38 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand39 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand40 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand41 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand42 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand43 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand44 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand45 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand46 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand47 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand48 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand49 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.DETAIL1 = New DevExpress.XtraEditors.PanelControl
        Me.TXT_RNPAY_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_PEND_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label23 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_PEND_FCUR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label30 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_RNPAY_FCUR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label24 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label29 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_INV_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_INV_FCUR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label18 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label19 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label22 = New CALRENOR.SC.UI.SCControls.Label
        Me.SUMMARY1 = New DevExpress.XtraEditors.PanelControl
        Me.TXT_MON12_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.TXT_MON1_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label40 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label31 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label39 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label20 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label38 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_MON6_FCUR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.TXT_TOT_FCUR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label37 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label36 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label21 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_MON13_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.TXT_MON3_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.TXT_MON6_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label35 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_TOT_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label34 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label28 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label33 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label25 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_MON12_FCUR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label27 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_MON13_FCUR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.TXT_MON1_FCUR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label32 = New CALRENOR.SC.UI.SCControls.Label
        Me.TXT_MON3_FCUR_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.Label26 = New CALRENOR.SC.UI.SCControls.Label
        Me.btnPrint = New CALRENOR.SC.UI.SCControls.Button
        Me.btnExcel = New CALRENOR.SC.UI.SCControls.Button
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DETAIL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DETAIL1.SuspendLayout()
        CType(Me.SUMMARY1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SUMMARY1.SuspendLayout()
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
        Me.btnSearch.ButtonType = CALRENOR.SC.UI.ButtonTypes.SearchData
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(968, 4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(87, 25)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Se&arch"
        Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.S_BASIC_YMD)
        Me.PanelControl1.Controls.Add(Me.S_CURR_CD)
        Me.PanelControl1.Controls.Add(Me.OFFICE_CD_TEMP_NM)
        Me.PanelControl1.Controls.Add(Me.OFFICE_CD_TEMP_CD)
        Me.PanelControl1.Controls.Add(Me.S_INV_NO)
        Me.PanelControl1.Controls.Add(Me.S_INV_YMD_TO)
        Me.PanelControl1.Controls.Add(Me.S_INV_YMD_FM)
        Me.PanelControl1.Controls.Add(Me.Label7)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.Label9)
        Me.PanelControl1.Controls.Add(Me.Label8)
        Me.PanelControl1.Controls.Add(Me.Label16)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.Label11)
        Me.PanelControl1.Controls.Add(Me.Label10)
        Me.PanelControl1.Controls.Add(Me.S_SALES_CD)
        Me.PanelControl1.Controls.Add(Me.S_CUST_CD)
        Me.PanelControl1.Controls.Add(Me.S_SALES_NM)
        Me.PanelControl1.Controls.Add(Me.Label17)
        Me.PanelControl1.Controls.Add(Me.Label15)
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Controls.Add(Me.Label13)
        Me.PanelControl1.Controls.Add(Me.Label12)
        Me.PanelControl1.Controls.Add(Me.S_CUST_NM)
        Me.PanelControl1.Controls.Add(Me.OFFICE_CD)
        Me.PanelControl1.Controls.Add(Me.S_CUST_TYPE)
        Me.PanelControl1.Controls.Add(Me.S_REQ_SVC)
        Me.PanelControl1.Controls.Add(Me.S_ARAP)
        Me.PanelControl1.Controls.Add(Me.S_YMD_TYPE)
        Me.PanelControl1.Controls.Add(Me.S_SYS)
        Me.PanelControl1.Controls.Add(Me.S_RPT_TYPE)
        Me.PanelControl1.Controls.Add(Me.S_LOC_TYPE)
        Me.PanelControl1.Controls.Add(Me.S_SLIP_YN)
        Me.PanelControl1.Controls.Add(Me.S_PRT_TYPE)
        Me.PanelControl1.Controls.Add(Me.S_PEND)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1248, 130)
        Me.PanelControl1.TabIndex = 0
        Localizer1.SetWordID(Me.PanelControl1, "")
        '
        'S_BASIC_YMD
        '
        Me.S_BASIC_YMD.IconVisible = True
        Me.S_BASIC_YMD.IsDataStateAware = True
        Me.S_BASIC_YMD.Location = New System.Drawing.Point(112, 54)
        Me.S_BASIC_YMD.Name = "S_BASIC_YMD"
        Me.S_BASIC_YMD.NextFocus = "S_SALES_CD"
        Me.S_BASIC_YMD.RequiredFor = ""
        Me.S_BASIC_YMD.Size = New System.Drawing.Size(98, 22)
        Me.S_BASIC_YMD.TabIndex = 10
        Localizer1.SetWordID(Me.S_BASIC_YMD, "")
        '
        'S_CURR_CD
        '
        Me.S_CURR_CD.DefVal = ""
        Me.S_CURR_CD.IsDataStateAware = True
        Me.S_CURR_CD.Location = New System.Drawing.Point(924, 78)
        Me.S_CURR_CD.MaxLength = 3
        Me.S_CURR_CD.Name = "S_CURR_CD"
        Me.S_CURR_CD.NextFocus = "S_PEND"
        Me.S_CURR_CD.RequiredFor = ""
        Me.S_CURR_CD.Size = New System.Drawing.Size(52, 22)
        Me.S_CURR_CD.TabIndex = 15
        Me.S_CURR_CD.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        '
        'OFFICE_CD_TEMP_NM
        '
        Me.OFFICE_CD_TEMP_NM.DefVal = ""
        Me.OFFICE_CD_TEMP_NM.IsDataStateAware = True
        Me.OFFICE_CD_TEMP_NM.Location = New System.Drawing.Point(782, 6)
        Me.OFFICE_CD_TEMP_NM.MaxLength = 30
        Me.OFFICE_CD_TEMP_NM.Name = "OFFICE_CD_TEMP_NM"
        Me.OFFICE_CD_TEMP_NM.NextFocus = Nothing
        Me.OFFICE_CD_TEMP_NM.ReadOnly = True
        Me.OFFICE_CD_TEMP_NM.RequiredFor = ""
        Me.OFFICE_CD_TEMP_NM.Size = New System.Drawing.Size(30, 22)
        Me.OFFICE_CD_TEMP_NM.TabIndex = 21
        Me.OFFICE_CD_TEMP_NM.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.OFFICE_CD_TEMP_NM.Visible = False
        '
        'OFFICE_CD_TEMP_CD
        '
        Me.OFFICE_CD_TEMP_CD.DefVal = ""
        Me.OFFICE_CD_TEMP_CD.IsDataStateAware = True
        Me.OFFICE_CD_TEMP_CD.Location = New System.Drawing.Point(744, 6)
        Me.OFFICE_CD_TEMP_CD.MaxLength = 30
        Me.OFFICE_CD_TEMP_CD.Name = "OFFICE_CD_TEMP_CD"
        Me.OFFICE_CD_TEMP_CD.NextFocus = Nothing
        Me.OFFICE_CD_TEMP_CD.ReadOnly = True
        Me.OFFICE_CD_TEMP_CD.RequiredFor = ""
        Me.OFFICE_CD_TEMP_CD.Size = New System.Drawing.Size(30, 22)
        Me.OFFICE_CD_TEMP_CD.TabIndex = 20
        Me.OFFICE_CD_TEMP_CD.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.OFFICE_CD_TEMP_CD.Visible = False
        '
        'S_INV_NO
        '
        Me.S_INV_NO.DefVal = ""
        Me.S_INV_NO.IsDataStateAware = True
        Me.S_INV_NO.Location = New System.Drawing.Point(485, 78)
        Me.S_INV_NO.MaxLength = 30
        Me.S_INV_NO.Name = "S_INV_NO"
        Me.S_INV_NO.NextFocus = "S_CURR_CD"
        Me.S_INV_NO.RequiredFor = ""
        Me.S_INV_NO.Size = New System.Drawing.Size(229, 22)
        Me.S_INV_NO.TabIndex = 14
        Me.S_INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        '
        'S_INV_YMD_TO
        '
        Me.S_INV_YMD_TO.IconVisible = True
        Me.S_INV_YMD_TO.IsDataStateAware = True
        Me.S_INV_YMD_TO.Location = New System.Drawing.Point(236, 30)
        Me.S_INV_YMD_TO.Name = "S_INV_YMD_TO"
        Me.S_INV_YMD_TO.NextFocus = "S_CUST_TYPE"
        Me.S_INV_YMD_TO.RequiredFor = ""
        Me.S_INV_YMD_TO.Size = New System.Drawing.Size(98, 22)
        Me.S_INV_YMD_TO.TabIndex = 6
        Localizer1.SetWordID(Me.S_INV_YMD_TO, "")
        '
        'S_INV_YMD_FM
        '
        Me.S_INV_YMD_FM.IconVisible = True
        Me.S_INV_YMD_FM.IsDataStateAware = True
        Me.S_INV_YMD_FM.Location = New System.Drawing.Point(112, 30)
        Me.S_INV_YMD_FM.Name = "S_INV_YMD_FM"
        Me.S_INV_YMD_FM.NextFocus = "S_INV_YMD_TO"
        Me.S_INV_YMD_FM.RequiredFor = ""
        Me.S_INV_YMD_FM.Size = New System.Drawing.Size(98, 22)
        Me.S_INV_YMD_FM.TabIndex = 5
        Localizer1.SetWordID(Me.S_INV_YMD_FM, "")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.LabelFor = Nothing
        Me.Label7.Location = New System.Drawing.Point(440, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 14)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Office"
        Localizer1.SetWordID(Me.Label7, "Office")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.LabelFor = Nothing
        Me.Label6.Location = New System.Drawing.Point(52, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 14)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Sys/Svc"
        Localizer1.SetWordID(Me.Label6, "Sys/Svc")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.LabelFor = Nothing
        Me.Label9.Location = New System.Drawing.Point(215, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 14)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "~"
        Localizer1.SetWordID(Me.Label9, "~")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.LabelFor = Nothing
        Me.Label8.Location = New System.Drawing.Point(61, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 14)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "AR/AP"
        Localizer1.SetWordID(Me.Label8, "AR/AP")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.LabelFor = Nothing
        Me.Label16.Location = New System.Drawing.Point(859, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 14)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Currency"
        Localizer1.SetWordID(Me.Label16, "Currency")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.LabelFor = Nothing
        Me.Label5.Location = New System.Drawing.Point(38, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Basic Date"
        Localizer1.SetWordID(Me.Label5, "Basic Date")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.LabelFor = Nothing
        Me.Label11.Location = New System.Drawing.Point(409, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 14)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Invoice No. "
        Localizer1.SetWordID(Me.Label11, "Invoice No. ")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.LabelFor = Nothing
        Me.Label10.Location = New System.Drawing.Point(419, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 14)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Salesman "
        Localizer1.SetWordID(Me.Label10, "Salesman ")
        '
        'S_SALES_CD
        '
        Me.S_SALES_CD.AutoSuggestion = False
        Me.S_SALES_CD.CodeType = "CALRENOR.CodeService.User"
        Me.S_SALES_CD.DataParams = ""
        Me.S_SALES_CD.DefVal = ""
        Me.S_SALES_CD.DisplayParams = "Code:@S_SALES_CD,Name:@S_SALES_NM"
        Me.S_SALES_CD.EditPopup = ""
        Me.S_SALES_CD.IconVisible = True
        Me.S_SALES_CD.IsDataStateAware = True
        Me.S_SALES_CD.KeepIntegrity = True
        Me.S_SALES_CD.Location = New System.Drawing.Point(485, 54)
        Me.S_SALES_CD.MaxLength = 20
        Me.S_SALES_CD.Name = "S_SALES_CD"
        Me.S_SALES_CD.NextFocus = "S_LOC_TYPE"
        Me.S_SALES_CD.RequiredFor = ""
        Me.S_SALES_CD.SearchPopup = "CodeMaster"
        Me.S_SALES_CD.Size = New System.Drawing.Size(81, 22)
        Me.S_SALES_CD.SuppressValidateCode = False
        Me.S_SALES_CD.TabIndex = 11
        Me.S_SALES_CD.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_SALES_CD.ValidateKeys = "UserCode:@S_SALES_CD"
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
        Me.S_CUST_CD.Location = New System.Drawing.Point(485, 30)
        Me.S_CUST_CD.MaxLength = 20
        Me.S_CUST_CD.Name = "S_CUST_CD"
        Me.S_CUST_CD.NextFocus = "S_SLIP_YN"
        Me.S_CUST_CD.RequiredFor = ""
        Me.S_CUST_CD.SearchPopup = "CodeMaster"
        Me.S_CUST_CD.Size = New System.Drawing.Size(81, 22)
        Me.S_CUST_CD.SuppressValidateCode = False
        Me.S_CUST_CD.TabIndex = 8
        Me.S_CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_CUST_CD.ValidateKeys = "CustomerCode:@S_CUST_CD"
        '
        'S_SALES_NM
        '
        Me.S_SALES_NM.DefVal = ""
        Me.S_SALES_NM.IsDataStateAware = True
        Me.S_SALES_NM.Location = New System.Drawing.Point(574, 54)
        Me.S_SALES_NM.MaxLength = 30
        Me.S_SALES_NM.Name = "S_SALES_NM"
        Me.S_SALES_NM.NextFocus = "S_LOC_TYPE"
        Me.S_SALES_NM.ReadOnly = True
        Me.S_SALES_NM.RequiredFor = ""
        Me.S_SALES_NM.Size = New System.Drawing.Size(200, 22)
        Me.S_SALES_NM.TabIndex = 19
        Me.S_SALES_NM.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.LabelFor = Nothing
        Me.Label17.Location = New System.Drawing.Point(840, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 14)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Report Type"
        Localizer1.SetWordID(Me.Label17, "Report Type")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.LabelFor = Nothing
        Me.Label15.Location = New System.Drawing.Point(822, 57)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 14)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Local/Overseas "
        Localizer1.SetWordID(Me.Label15, "Local/Overseas ")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.LabelFor = Nothing
        Me.Label14.Location = New System.Drawing.Point(849, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 14)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Slip Issued "
        Localizer1.SetWordID(Me.Label14, "Slip Issued ")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.LabelFor = Nothing
        Me.Label13.Location = New System.Drawing.Point(839, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 14)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Search Type "
        Localizer1.SetWordID(Me.Label13, "Search Type ")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.LabelFor = Nothing
        Me.Label12.Location = New System.Drawing.Point(404, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 14)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Pending Y/N "
        Localizer1.SetWordID(Me.Label12, "Pending Y/N ")
        '
        'S_CUST_NM
        '
        Me.S_CUST_NM.DefVal = ""
        Me.S_CUST_NM.IsDataStateAware = True
        Me.S_CUST_NM.Location = New System.Drawing.Point(574, 30)
        Me.S_CUST_NM.MaxLength = 50
        Me.S_CUST_NM.Name = "S_CUST_NM"
        Me.S_CUST_NM.NextFocus = "S_SLIP_YN"
        Me.S_CUST_NM.ReadOnly = True
        Me.S_CUST_NM.RequiredFor = ""
        Me.S_CUST_NM.Size = New System.Drawing.Size(200, 22)
        Me.S_CUST_NM.TabIndex = 18
        Me.S_CUST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        '
        'OFFICE_CD
        '
        Me.OFFICE_CD.CodeType = "CALRENOR.CodeService.Office"
        Me.OFFICE_CD.ColumnWidths = ""
        Me.OFFICE_CD.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.NONE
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
        Me.OFFICE_CD.Location = New System.Drawing.Point(485, 6)
        Me.OFFICE_CD.Name = "OFFICE_CD"
        Me.OFFICE_CD.NextFocus = "S_PRT_TYPE"
        Me.OFFICE_CD.NullText = "--Select--"
        Me.OFFICE_CD.RequiredFor = ""
        Me.OFFICE_CD.SearchKeys = ""
        Me.OFFICE_CD.Size = New System.Drawing.Size(251, 22)
        Me.OFFICE_CD.TabIndex = 2
        Me.OFFICE_CD.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.OFFICE_CD.ValueMember = "CODE"
        '
        'S_CUST_TYPE
        '
        Me.S_CUST_TYPE.CodeType = ""
        Me.S_CUST_TYPE.ColumnWidths = ""
        Me.S_CUST_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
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
        Me.S_CUST_TYPE.Location = New System.Drawing.Point(392, 30)
        Me.S_CUST_TYPE.Name = "S_CUST_TYPE"
        Me.S_CUST_TYPE.NextFocus = "S_CUST_CD"
        Me.S_CUST_TYPE.NullText = "--Select--"
        Me.S_CUST_TYPE.RequiredFor = ""
        Me.S_CUST_TYPE.SearchKeys = ""
        Me.S_CUST_TYPE.Size = New System.Drawing.Size(86, 22)
        Me.S_CUST_TYPE.TabIndex = 7
        Me.S_CUST_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_CUST_TYPE.ValueMember = "CODE"
        '
        'S_REQ_SVC
        '
        Me.S_REQ_SVC.CodeType = "CALRENOR.CodeService.ServiceType"
        Me.S_REQ_SVC.ColumnWidths = ""
        Me.S_REQ_SVC.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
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
        Me.S_REQ_SVC.Location = New System.Drawing.Point(222, 6)
        Me.S_REQ_SVC.Name = "S_REQ_SVC"
        Me.S_REQ_SVC.NextFocus = "OFFICE_CD"
        Me.S_REQ_SVC.NullText = "--Select--"
        Me.S_REQ_SVC.RequiredFor = ""
        Me.S_REQ_SVC.SearchKeys = ""
        Me.S_REQ_SVC.Size = New System.Drawing.Size(86, 22)
        Me.S_REQ_SVC.TabIndex = 1
        Me.S_REQ_SVC.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_REQ_SVC.ValueMember = "CODE"
        '
        'S_ARAP
        '
        Me.S_ARAP.CodeType = ""
        Me.S_ARAP.ColumnWidths = ""
        Me.S_ARAP.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
        Me.S_ARAP.DataParams = ""
        Me.S_ARAP.DefVal = "AR"
        Me.S_ARAP.DisplayMember = "NAME"
        Me.S_ARAP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_ARAP.FormattingEnabled = True
        Me.S_ARAP.IsDataStateAware = True
        Me.S_ARAP.ItemDelimiter = ","
        Me.S_ARAP.ItemTextList = "AR,AP"
        Me.S_ARAP.ItemValueList = "AR,AP"
        Me.S_ARAP.KeepIntegrity = True
        Me.S_ARAP.Location = New System.Drawing.Point(112, 78)
        Me.S_ARAP.Name = "S_ARAP"
        Me.S_ARAP.NextFocus = "S_INV_NO"
        Me.S_ARAP.NullText = "--Select--"
        Me.S_ARAP.RequiredFor = ""
        Me.S_ARAP.SearchKeys = ""
        Me.S_ARAP.Size = New System.Drawing.Size(86, 22)
        Me.S_ARAP.TabIndex = 13
        Me.S_ARAP.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_ARAP.ValueMember = "CODE"
        '
        'S_YMD_TYPE
        '
        Me.S_YMD_TYPE.CodeType = ""
        Me.S_YMD_TYPE.ColumnWidths = ""
        Me.S_YMD_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
        Me.S_YMD_TYPE.DataParams = ""
        Me.S_YMD_TYPE.DefVal = "I"
        Me.S_YMD_TYPE.DisplayMember = "NAME"
        Me.S_YMD_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_YMD_TYPE.FormattingEnabled = True
        Me.S_YMD_TYPE.IsDataStateAware = True
        Me.S_YMD_TYPE.ItemDelimiter = ","
        Me.S_YMD_TYPE.ItemTextList = "Billing Date,Slip Date"
        Me.S_YMD_TYPE.ItemValueList = "I,S"
        Me.S_YMD_TYPE.KeepIntegrity = True
        Me.S_YMD_TYPE.Location = New System.Drawing.Point(14, 30)
        Me.S_YMD_TYPE.Name = "S_YMD_TYPE"
        Me.S_YMD_TYPE.NextFocus = "S_INV_YMD_FM"
        Me.S_YMD_TYPE.NullText = "--Select--"
        Me.S_YMD_TYPE.RequiredFor = ""
        Me.S_YMD_TYPE.SearchKeys = ""
        Me.S_YMD_TYPE.Size = New System.Drawing.Size(86, 22)
        Me.S_YMD_TYPE.TabIndex = 4
        Me.S_YMD_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_YMD_TYPE.ValueMember = "CODE"
        '
        'S_SYS
        '
        Me.S_SYS.CodeType = "CALRENOR.CodeService.System"
        Me.S_SYS.ColumnWidths = ""
        Me.S_SYS.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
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
        Me.S_SYS.Location = New System.Drawing.Point(112, 6)
        Me.S_SYS.Name = "S_SYS"
        Me.S_SYS.NextFocus = "S_REQ_SVC"
        Me.S_SYS.NullText = "--Select--"
        Me.S_SYS.RequiredFor = ""
        Me.S_SYS.SearchKeys = ""
        Me.S_SYS.Size = New System.Drawing.Size(86, 22)
        Me.S_SYS.TabIndex = 0
        Me.S_SYS.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_SYS.ValueMember = "CODE"
        '
        'S_RPT_TYPE
        '
        Me.S_RPT_TYPE.CodeType = ""
        Me.S_RPT_TYPE.ColumnWidths = ""
        Me.S_RPT_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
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
        Me.S_RPT_TYPE.Location = New System.Drawing.Point(924, 101)
        Me.S_RPT_TYPE.Name = "S_RPT_TYPE"
        Me.S_RPT_TYPE.NextFocus = "btnSearch"
        Me.S_RPT_TYPE.NullText = "--Select--"
        Me.S_RPT_TYPE.RequiredFor = ""
        Me.S_RPT_TYPE.SearchKeys = ""
        Me.S_RPT_TYPE.Size = New System.Drawing.Size(125, 22)
        Me.S_RPT_TYPE.TabIndex = 17
        Me.S_RPT_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_RPT_TYPE.ValueMember = "CODE"
        '
        'S_LOC_TYPE
        '
        Me.S_LOC_TYPE.CodeType = ""
        Me.S_LOC_TYPE.ColumnWidths = ""
        Me.S_LOC_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
        Me.S_LOC_TYPE.DataParams = ""
        Me.S_LOC_TYPE.DefVal = "L"
        Me.S_LOC_TYPE.DisplayMember = "NAME"
        Me.S_LOC_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_LOC_TYPE.FormattingEnabled = True
        Me.S_LOC_TYPE.IsDataStateAware = True
        Me.S_LOC_TYPE.ItemDelimiter = ","
        Me.S_LOC_TYPE.ItemTextList = "Local,Overseas"
        Me.S_LOC_TYPE.ItemValueList = "L,F"
        Me.S_LOC_TYPE.KeepIntegrity = True
        Me.S_LOC_TYPE.Location = New System.Drawing.Point(924, 54)
        Me.S_LOC_TYPE.Name = "S_LOC_TYPE"
        Me.S_LOC_TYPE.NextFocus = "S_ARAP"
        Me.S_LOC_TYPE.NullText = "--Select--"
        Me.S_LOC_TYPE.RequiredFor = ""
        Me.S_LOC_TYPE.SearchKeys = ""
        Me.S_LOC_TYPE.Size = New System.Drawing.Size(89, 22)
        Me.S_LOC_TYPE.TabIndex = 12
        Me.S_LOC_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_LOC_TYPE.ValueMember = "CODE"
        '
        'S_SLIP_YN
        '
        Me.S_SLIP_YN.CodeType = ""
        Me.S_SLIP_YN.ColumnWidths = ""
        Me.S_SLIP_YN.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
        Me.S_SLIP_YN.DataParams = ""
        Me.S_SLIP_YN.DefVal = ""
        Me.S_SLIP_YN.DisplayMember = "NAME"
        Me.S_SLIP_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_SLIP_YN.FormattingEnabled = True
        Me.S_SLIP_YN.IsDataStateAware = True
        Me.S_SLIP_YN.ItemDelimiter = ","
        Me.S_SLIP_YN.ItemTextList = "Yes,No"
        Me.S_SLIP_YN.ItemValueList = "Y,N"
        Me.S_SLIP_YN.KeepIntegrity = True
        Me.S_SLIP_YN.Location = New System.Drawing.Point(924, 30)
        Me.S_SLIP_YN.Name = "S_SLIP_YN"
        Me.S_SLIP_YN.NextFocus = "S_BASIC_YMD"
        Me.S_SLIP_YN.NullText = "--Select--"
        Me.S_SLIP_YN.RequiredFor = ""
        Me.S_SLIP_YN.SearchKeys = ""
        Me.S_SLIP_YN.Size = New System.Drawing.Size(89, 22)
        Me.S_SLIP_YN.TabIndex = 9
        Me.S_SLIP_YN.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_SLIP_YN.ValueMember = "CODE"
        '
        'S_PRT_TYPE
        '
        Me.S_PRT_TYPE.CodeType = ""
        Me.S_PRT_TYPE.ColumnWidths = ""
        Me.S_PRT_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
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
        Me.S_PRT_TYPE.Location = New System.Drawing.Point(924, 6)
        Me.S_PRT_TYPE.Name = "S_PRT_TYPE"
        Me.S_PRT_TYPE.NextFocus = "S_YMD_TYPE"
        Me.S_PRT_TYPE.NullText = "--Select--"
        Me.S_PRT_TYPE.RequiredFor = ""
        Me.S_PRT_TYPE.SearchKeys = ""
        Me.S_PRT_TYPE.Size = New System.Drawing.Size(125, 22)
        Me.S_PRT_TYPE.TabIndex = 3
        Me.S_PRT_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_PRT_TYPE.ValueMember = "CODE"
        '
        'S_PEND
        '
        Me.S_PEND.CodeType = ""
        Me.S_PEND.ColumnWidths = ""
        Me.S_PEND.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.WHEN_KEYDOWN
        Me.S_PEND.DataParams = ""
        Me.S_PEND.DefVal = "Y"
        Me.S_PEND.DisplayMember = "NAME"
        Me.S_PEND.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_PEND.FormattingEnabled = True
        Me.S_PEND.IsDataStateAware = True
        Me.S_PEND.ItemDelimiter = ","
        Me.S_PEND.ItemTextList = "Yes,No"
        Me.S_PEND.ItemValueList = "Y,N"
        Me.S_PEND.KeepIntegrity = True
        Me.S_PEND.Location = New System.Drawing.Point(485, 101)
        Me.S_PEND.Name = "S_PEND"
        Me.S_PEND.NextFocus = "S_RPT_TYPE"
        Me.S_PEND.NullText = "--Select--"
        Me.S_PEND.RequiredFor = ""
        Me.S_PEND.SearchKeys = ""
        Me.S_PEND.Size = New System.Drawing.Size(74, 22)
        Me.S_PEND.TabIndex = 16
        Me.S_PEND.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.S_PEND.ValueMember = "CODE"
        '
        'WG1
        '
        Me.WG1.AllowClientBinding = True
        Me.WG1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG1.DeleteRowConfirmation = True
        Me.WG1.DisplayCurrentRow = False
        Me.WG1.IsDataStateAware = True
        Me.WG1.Location = New System.Drawing.Point(3, 140)
        Me.WG1.MainView = Me.GV1
        Me.WG1.Name = "WG1"
        Me.WG1.SaveLayout = False
        Me.WG1.Size = New System.Drawing.Size(1248, 314)
        Me.WG1.TabIndex = 20
        Me.WG1.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV1})
        '
        'GV1
        '
        Me.GV1.Appearance.BandPanel.Options.UseTextOptions = True
        Me.GV1.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GV1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.gridBand19, Me.GridBand3, Me.gridBand20, Me.gridBand21, Me.GridBand7, Me.GridBand8, Me.gridBand22, Me.gridBand23, Me.gridBand24, Me.gridBand25, Me.GridBand17, Me.GridBand26})
        Me.GV1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19})
        Me.GV1.GridControl = Me.WG1
        Me.GV1.Name = "GV1"
        Me.GV1.OptionsBehavior.Editable = False
        Me.GV1.OptionsBehavior.ReadOnly = True
        Me.GV1.OptionsPrint.AutoWidth = False
        Me.GV1.OptionsPrint.PrintHeader = False
        Me.GV1.OptionsView.ShowColumnHeaders = False
        Me.GV1.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Service"
        Me.GridBand1.Columns.Add(Me.GridColumn1)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 47
        Localizer1.SetWordID(Me.GridBand1, "Service")
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "Seq"
        Me.GridColumn1.FieldName = "REQ_SVC"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.Width = 47
        Localizer1.SetWordID(Me.GridColumn1, "Seq")
        '
        'gridBand19
        '
        Me.gridBand19.Caption = "Customer"
        Me.gridBand19.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand18, Me.GridBand2})
        Me.gridBand19.Name = "gridBand19"
        Me.gridBand19.Width = 193
        Localizer1.SetWordID(Me.gridBand19, "Customer")
        '
        'gridBand18
        '
        Me.gridBand18.Caption = "Code"
        Me.gridBand18.Columns.Add(Me.GridColumn2)
        Me.gridBand18.Name = "gridBand18"
        Me.gridBand18.Width = 52
        Localizer1.SetWordID(Me.gridBand18, "Code")
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "D/C Note No"
        Me.GridColumn2.FieldName = "CUST_CD"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.Width = 52
        Localizer1.SetWordID(Me.GridColumn2, "D/C Note No")
        '
        'GridBand2
        '
        Me.GridBand2.Caption = "Name"
        Me.GridBand2.Columns.Add(Me.GridColumn3)
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 141
        Localizer1.SetWordID(Me.GridBand2, "Name")
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "Partner"
        Me.GridColumn3.FieldName = "CUST_NM"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.Width = 141
        Localizer1.SetWordID(Me.GridColumn3, "Partner")
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "B/L No"
        Me.GridBand3.Columns.Add(Me.GridColumn4)
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Width = 114
        Localizer1.SetWordID(Me.GridBand3, "B/L No")
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Master No"
        Me.GridColumn4.FieldName = "MNGT_NO"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.Width = 114
        Localizer1.SetWordID(Me.GridColumn4, "Master No")
        '
        'gridBand20
        '
        Me.gridBand20.Caption = "Invoice"
        Me.gridBand20.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand4, Me.GridBand5})
        Me.gridBand20.Name = "gridBand20"
        Me.gridBand20.Width = 167
        Localizer1.SetWordID(Me.gridBand20, "Invoice")
        '
        'GridBand4
        '
        Me.GridBand4.Caption = "No"
        Me.GridBand4.Columns.Add(Me.GridColumn5)
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.Width = 92
        Localizer1.SetWordID(Me.GridBand4, "No")
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.FieldName = "INV_NO"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.Width = 92
        Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        '
        'GridBand5
        '
        Me.GridBand5.Caption = "Date"
        Me.GridBand5.Columns.Add(Me.GridColumn6)
        Me.GridBand5.Name = "GridBand5"
        Me.GridBand5.Width = 75
        Localizer1.SetWordID(Me.GridBand5, "Date")
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "Amount"
        Me.GridColumn6.FieldName = "INV_YMD"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Localizer1.SetWordID(Me.GridColumn6, "Amount")
        '
        'gridBand21
        '
        Me.gridBand21.Caption = "AR"
        Me.gridBand21.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand6})
        Me.gridBand21.Name = "gridBand21"
        Me.gridBand21.Width = 37
        Localizer1.SetWordID(Me.gridBand21, "AR")
        '
        'GridBand6
        '
        Me.GridBand6.Caption = "AP"
        Me.GridBand6.Columns.Add(Me.GridColumn7)
        Me.GridBand6.Name = "GridBand6"
        Me.GridBand6.Width = 37
        Localizer1.SetWordID(Me.GridBand6, "AP")
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "Amount(Loc)"
        Me.GridColumn7.FieldName = "ARAP"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.Width = 37
        Localizer1.SetWordID(Me.GridColumn7, "Amount(Loc)")
        '
        'GridBand7
        '
        Me.GridBand7.Caption = "Curr"
        Me.GridBand7.Columns.Add(Me.GridColumn8)
        Me.GridBand7.Name = "GridBand7"
        Me.GridBand7.Width = 43
        Localizer1.SetWordID(Me.GridBand7, "Curr")
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "ETD"
        Me.GridColumn8.FieldName = "CURR_CD"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.Width = 43
        Localizer1.SetWordID(Me.GridColumn8, "ETD")
        '
        'GridBand8
        '
        Me.GridBand8.Caption = "Ex.Rate"
        Me.GridBand8.Columns.Add(Me.GridColumn9)
        Me.GridBand8.Name = "GridBand8"
        Me.GridBand8.Width = 64
        Localizer1.SetWordID(Me.GridBand8, "Ex.Rate")
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "ETA"
        Me.GridColumn9.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "EXRT"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.Width = 64
        Localizer1.SetWordID(Me.GridColumn9, "ETA")
        '
        'gridBand22
        '
        Me.gridBand22.Caption = "Invoice Amount"
        Me.gridBand22.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand9, Me.GridBand10})
        Me.gridBand22.Name = "gridBand22"
        Me.gridBand22.Width = 200
        Localizer1.SetWordID(Me.gridBand22, "Invoice Amount")
        '
        'GridBand9
        '
        Me.GridBand9.Caption = "Foreign"
        Me.GridBand9.Columns.Add(Me.GridColumn10)
        Me.GridBand9.Name = "GridBand9"
        Me.GridBand9.Width = 100
        Localizer1.SetWordID(Me.GridBand9, "Foreign")
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "POL"
        Me.GridColumn10.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "INV_FCUR_AMT"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.Width = 100
        Localizer1.SetWordID(Me.GridColumn10, "POL")
        '
        'GridBand10
        '
        Me.GridBand10.Caption = "Local"
        Me.GridBand10.Columns.Add(Me.GridColumn11)
        Me.GridBand10.Name = "GridBand10"
        Me.GridBand10.Width = 100
        Localizer1.SetWordID(Me.GridBand10, "Local")
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "POD"
        Me.GridColumn11.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "INV_LOC_AMT"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.Width = 100
        Localizer1.SetWordID(Me.GridColumn11, "POD")
        '
        'gridBand23
        '
        Me.gridBand23.Caption = "Receipt/Payment"
        Me.gridBand23.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand11, Me.GridBand12})
        Me.gridBand23.Name = "gridBand23"
        Me.gridBand23.Width = 200
        Localizer1.SetWordID(Me.gridBand23, "Receipt/Payment")
        '
        'GridBand11
        '
        Me.GridBand11.Caption = "Foreign"
        Me.GridBand11.Columns.Add(Me.GridColumn12)
        Me.GridBand11.Name = "GridBand11"
        Me.GridBand11.Width = 100
        Localizer1.SetWordID(Me.GridBand11, "Foreign")
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "OFFICE"
        Me.GridColumn12.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "RNPAY_FCUR_AMT"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.Width = 100
        Localizer1.SetWordID(Me.GridColumn12, "OFFICE")
        '
        'GridBand12
        '
        Me.GridBand12.Caption = "Local"
        Me.GridBand12.Columns.Add(Me.GridColumn13)
        Me.GridBand12.Name = "GridBand12"
        Me.GridBand12.Width = 100
        Localizer1.SetWordID(Me.GridBand12, "Local")
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "Slip No"
        Me.GridColumn13.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "RNPAY_LOC_AMT"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.Width = 100
        Localizer1.SetWordID(Me.GridColumn13, "Slip No")
        '
        'gridBand24
        '
        Me.gridBand24.Caption = "Pending/Amount"
        Me.gridBand24.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand13, Me.GridBand14})
        Me.gridBand24.Name = "gridBand24"
        Me.gridBand24.Width = 200
        Localizer1.SetWordID(Me.gridBand24, "Pending/Amount")
        '
        'GridBand13
        '
        Me.GridBand13.Caption = "Foreign"
        Me.GridBand13.Columns.Add(Me.GridColumn14)
        Me.GridBand13.Name = "GridBand13"
        Me.GridBand13.Width = 100
        Localizer1.SetWordID(Me.GridBand13, "Foreign")
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn14.Caption = "GridColumn14"
        Me.GridColumn14.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "PEND_FCUR_AMT"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.Width = 100
        Localizer1.SetWordID(Me.GridColumn14, "GridColumn14")
        '
        'GridBand14
        '
        Me.GridBand14.Caption = "Local"
        Me.GridBand14.Columns.Add(Me.GridColumn15)
        Me.GridBand14.Name = "GridBand14"
        Me.GridBand14.Width = 100
        Localizer1.SetWordID(Me.GridBand14, "Local")
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "Partner Inv No"
        Me.GridColumn15.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "PEND_LOC_AMT"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PEND_LOC_AMT", "{0:#,##}")})
        Me.GridColumn15.Visible = True
        Me.GridColumn15.Width = 100
        Localizer1.SetWordID(Me.GridColumn15, "Partner Inv No")
        '
        'gridBand25
        '
        Me.gridBand25.Caption = "Slip"
        Me.gridBand25.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand15, Me.GridBand16})
        Me.gridBand25.Name = "gridBand25"
        Me.gridBand25.Width = 157
        Localizer1.SetWordID(Me.gridBand25, "Slip")
        '
        'GridBand15
        '
        Me.GridBand15.Caption = "No"
        Me.GridBand15.Columns.Add(Me.GridColumn16)
        Me.GridBand15.Name = "GridBand15"
        Me.GridBand15.Width = 87
        Localizer1.SetWordID(Me.GridBand15, "No")
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "SEA/AIR"
        Me.GridColumn16.FieldName = "SLIP_NO"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.Width = 87
        Localizer1.SetWordID(Me.GridColumn16, "SEA/AIR")
        '
        'GridBand16
        '
        Me.GridBand16.Caption = "Date"
        Me.GridBand16.Columns.Add(Me.GridColumn17)
        Me.GridBand16.Name = "GridBand16"
        Localizer1.SetWordID(Me.GridBand16, "Date")
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "GridColumn17"
        Me.GridColumn17.FieldName = "SLIP_YMD"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.Width = 70
        Localizer1.SetWordID(Me.GridColumn17, "GridColumn17")
        '
        'GridBand17
        '
        Me.GridBand17.Caption = "Tax Bill No"
        Me.GridBand17.Columns.Add(Me.GridColumn18)
        Me.GridBand17.Name = "GridBand17"
        Me.GridBand17.Width = 68
        Localizer1.SetWordID(Me.GridBand17, "Tax Bill No")
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "GridColumn18"
        Me.GridColumn18.FieldName = "TAX_NO"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.Width = 68
        Localizer1.SetWordID(Me.GridColumn18, "GridColumn18")
        '
        'GridBand26
        '
        Me.GridBand26.Caption = "PIC Name"
        Me.GridBand26.Columns.Add(Me.GridColumn19)
        Me.GridBand26.Name = "GridBand26"
        Me.GridBand26.Width = 83
        Localizer1.SetWordID(Me.GridBand26, "PIC Name")
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "GridColumn19"
        Me.GridColumn19.FieldName = "PIC_NM"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.Width = 83
        Localizer1.SetWordID(Me.GridColumn19, "GridColumn19")
        '
        'WG2
        '
        Me.WG2.AllowClientBinding = True
        Me.WG2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG2.DeleteRowConfirmation = True
        Me.WG2.DisplayCurrentRow = False
        Me.WG2.IsDataStateAware = True
        Me.WG2.Location = New System.Drawing.Point(3, 140)
        Me.WG2.MainView = Me.GV2
        Me.WG2.Name = "WG2"
        Me.WG2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.WG2.SaveLayout = False
        Me.WG2.Size = New System.Drawing.Size(1248, 314)
        Me.WG2.TabIndex = 1
        Me.WG2.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.WG2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV2})
        '
        'GV2
        '
        Me.GV2.Appearance.BandPanel.Options.UseTextOptions = True
        Me.GV2.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GV2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand27, Me.GridBand30, Me.GridBand32, Me.GridBand35, Me.GridBand38, Me.GridBand41, Me.GridBand44, Me.GridBand47})
        Me.GV2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16})
        Me.GV2.GridControl = Me.WG2
        Me.GV2.Name = "GV2"
        Me.GV2.OptionsBehavior.Editable = False
        Me.GV2.OptionsBehavior.ReadOnly = True
        Me.GV2.OptionsPrint.AutoWidth = False
        Me.GV2.OptionsPrint.PrintHeader = False
        Me.GV2.OptionsView.ShowColumnHeaders = False
        Me.GV2.OptionsView.ShowGroupPanel = False
        '
        'GridBand27
        '
        Me.GridBand27.Caption = "Customer"
        Me.GridBand27.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand28, Me.GridBand29})
        Me.GridBand27.Name = "GridBand27"
        Me.GridBand27.Width = 209
        Localizer1.SetWordID(Me.GridBand27, "Customer")
        '
        'GridBand28
        '
        Me.GridBand28.Caption = "Code"
        Me.GridBand28.Columns.Add(Me.BandedGridColumn2)
        Me.GridBand28.Name = "GridBand28"
        Me.GridBand28.Width = 52
        Localizer1.SetWordID(Me.GridBand28, "Code")
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn2.FieldName = "CUST_CD"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 52
        Localizer1.SetWordID(Me.BandedGridColumn2, "")
        '
        'GridBand29
        '
        Me.GridBand29.Caption = "Name"
        Me.GridBand29.Columns.Add(Me.BandedGridColumn3)
        Me.GridBand29.Name = "GridBand29"
        Me.GridBand29.Width = 157
        Localizer1.SetWordID(Me.GridBand29, "Name")
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn3.FieldName = "CUST_NM"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.Width = 157
        Localizer1.SetWordID(Me.BandedGridColumn3, "")
        '
        'GridBand30
        '
        Me.GridBand30.Caption = "AR"
        Me.GridBand30.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand31})
        Me.GridBand30.Name = "GridBand30"
        Me.GridBand30.Width = 31
        Localizer1.SetWordID(Me.GridBand30, "AR")
        '
        'GridBand31
        '
        Me.GridBand31.Caption = "AP"
        Me.GridBand31.Columns.Add(Me.BandedGridColumn4)
        Me.GridBand31.Name = "GridBand31"
        Me.GridBand31.Width = 31
        Localizer1.SetWordID(Me.GridBand31, "AP")
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn4.FieldName = "ARAP"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 31
        Localizer1.SetWordID(Me.BandedGridColumn4, "")
        '
        'GridBand32
        '
        Me.GridBand32.Caption = "Total Amount"
        Me.GridBand32.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand33, Me.GridBand34})
        Me.GridBand32.Name = "GridBand32"
        Me.GridBand32.Width = 200
        Localizer1.SetWordID(Me.GridBand32, "Total Amount")
        '
        'GridBand33
        '
        Me.GridBand33.Caption = "Foreign"
        Me.GridBand33.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand33.Name = "GridBand33"
        Me.GridBand33.Width = 100
        Localizer1.SetWordID(Me.GridBand33, "Foreign")
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn5.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.FieldName = "TOT_FCUR_AMT"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn5, "")
        '
        'GridBand34
        '
        Me.GridBand34.Caption = "Local"
        Me.GridBand34.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand34.Name = "GridBand34"
        Me.GridBand34.Width = 100
        Localizer1.SetWordID(Me.GridBand34, "Local")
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
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn6, "")
        '
        'GridBand35
        '
        Me.GridBand35.Caption = "1 Month"
        Me.GridBand35.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand36, Me.GridBand37})
        Me.GridBand35.Name = "GridBand35"
        Me.GridBand35.Width = 200
        Localizer1.SetWordID(Me.GridBand35, "1 Month")
        '
        'GridBand36
        '
        Me.GridBand36.Caption = "Foreign"
        Me.GridBand36.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand36.Name = "GridBand36"
        Me.GridBand36.Width = 100
        Localizer1.SetWordID(Me.GridBand36, "Foreign")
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
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn7, "")
        '
        'GridBand37
        '
        Me.GridBand37.Caption = "Local"
        Me.GridBand37.Columns.Add(Me.BandedGridColumn8)
        Me.GridBand37.Name = "GridBand37"
        Me.GridBand37.Width = 100
        Localizer1.SetWordID(Me.GridBand37, "Local")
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
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn8, "")
        '
        'GridBand38
        '
        Me.GridBand38.Caption = "2~3 Month"
        Me.GridBand38.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand39, Me.GridBand40})
        Me.GridBand38.Name = "GridBand38"
        Me.GridBand38.Width = 200
        Localizer1.SetWordID(Me.GridBand38, "2~3 Month")
        '
        'GridBand39
        '
        Me.GridBand39.Caption = "Foreign"
        Me.GridBand39.Columns.Add(Me.BandedGridColumn9)
        Me.GridBand39.Name = "GridBand39"
        Me.GridBand39.Width = 100
        Localizer1.SetWordID(Me.GridBand39, "Foreign")
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn9.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn9.FieldName = "MON3_FCUR_AMT"
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn9, "")
        '
        'GridBand40
        '
        Me.GridBand40.Caption = "Local"
        Me.GridBand40.Columns.Add(Me.BandedGridColumn10)
        Me.GridBand40.Name = "GridBand40"
        Me.GridBand40.Width = 100
        Localizer1.SetWordID(Me.GridBand40, "Local")
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn10.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn10.FieldName = "MON3_LOC_AMT"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn10, "")
        '
        'GridBand41
        '
        Me.GridBand41.Caption = "4~6 Month"
        Me.GridBand41.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand42, Me.GridBand43})
        Me.GridBand41.Name = "GridBand41"
        Me.GridBand41.Width = 200
        Localizer1.SetWordID(Me.GridBand41, "4~6 Month")
        '
        'GridBand42
        '
        Me.GridBand42.Caption = "Foreign"
        Me.GridBand42.Columns.Add(Me.BandedGridColumn11)
        Me.GridBand42.Name = "GridBand42"
        Me.GridBand42.Width = 100
        Localizer1.SetWordID(Me.GridBand42, "Foreign")
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn11.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn11.FieldName = "MON6_FCUR_AMT"
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn11, "")
        '
        'GridBand43
        '
        Me.GridBand43.Caption = "Local"
        Me.GridBand43.Columns.Add(Me.BandedGridColumn12)
        Me.GridBand43.Name = "GridBand43"
        Me.GridBand43.Width = 100
        Localizer1.SetWordID(Me.GridBand43, "Local")
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn12.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.FieldName = "MON6_LOC_AMT"
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn12, "")
        '
        'GridBand44
        '
        Me.GridBand44.Caption = "7~12 Month"
        Me.GridBand44.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand45, Me.GridBand46})
        Me.GridBand44.Name = "GridBand44"
        Me.GridBand44.Width = 200
        Localizer1.SetWordID(Me.GridBand44, "7~12 Month")
        '
        'GridBand45
        '
        Me.GridBand45.Caption = "Foreign"
        Me.GridBand45.Columns.Add(Me.BandedGridColumn13)
        Me.GridBand45.Name = "GridBand45"
        Me.GridBand45.Width = 100
        Localizer1.SetWordID(Me.GridBand45, "Foreign")
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn13.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn13.FieldName = "MON12_FCUR_AMT"
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn13.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn13, "")
        '
        'GridBand46
        '
        Me.GridBand46.Caption = "Local"
        Me.GridBand46.Columns.Add(Me.BandedGridColumn14)
        Me.GridBand46.Name = "GridBand46"
        Me.GridBand46.Width = 100
        Localizer1.SetWordID(Me.GridBand46, "Local")
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn14.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn14.FieldName = "MON12_LOC_AMT"
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.Visible = True
        Me.BandedGridColumn14.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn14, "")
        '
        'GridBand47
        '
        Me.GridBand47.Caption = "12 Over Month"
        Me.GridBand47.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand48, Me.GridBand49})
        Me.GridBand47.Name = "GridBand47"
        Me.GridBand47.Width = 200
        Localizer1.SetWordID(Me.GridBand47, "12 Over Month")
        '
        'GridBand48
        '
        Me.GridBand48.Caption = "Foreign"
        Me.GridBand48.Columns.Add(Me.BandedGridColumn15)
        Me.GridBand48.Name = "GridBand48"
        Me.GridBand48.Width = 100
        Localizer1.SetWordID(Me.GridBand48, "Foreign")
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn15.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn15.FieldName = "MON13_FCUR_AMT"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn15, "")
        '
        'GridBand49
        '
        Me.GridBand49.Caption = "Local"
        Me.GridBand49.Columns.Add(Me.BandedGridColumn16)
        Me.GridBand49.Name = "GridBand49"
        Me.GridBand49.Width = 100
        Localizer1.SetWordID(Me.GridBand49, "Local")
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn16.DisplayFormat.FormatString = "###,###,##0.00"
        Me.BandedGridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn16.FieldName = "MON13_LOC_AMT"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.Width = 100
        Localizer1.SetWordID(Me.BandedGridColumn16, "")
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'DETAIL1
        '
        Me.DETAIL1.Controls.Add(Me.TXT_RNPAY_LOC_AMT)
        Me.DETAIL1.Controls.Add(Me.Label2)
        Me.DETAIL1.Controls.Add(Me.TXT_PEND_LOC_AMT)
        Me.DETAIL1.Controls.Add(Me.Label23)
        Me.DETAIL1.Controls.Add(Me.Label1)
        Me.DETAIL1.Controls.Add(Me.TXT_PEND_FCUR_AMT)
        Me.DETAIL1.Controls.Add(Me.Label4)
        Me.DETAIL1.Controls.Add(Me.Label30)
        Me.DETAIL1.Controls.Add(Me.TXT_RNPAY_FCUR_AMT)
        Me.DETAIL1.Controls.Add(Me.Label24)
        Me.DETAIL1.Controls.Add(Me.Label29)
        Me.DETAIL1.Controls.Add(Me.TXT_INV_LOC_AMT)
        Me.DETAIL1.Controls.Add(Me.Label3)
        Me.DETAIL1.Controls.Add(Me.TXT_INV_FCUR_AMT)
        Me.DETAIL1.Controls.Add(Me.Label18)
        Me.DETAIL1.Location = New System.Drawing.Point(3, 534)
        Me.DETAIL1.Name = "DETAIL1"
        Me.DETAIL1.Size = New System.Drawing.Size(978, 74)
        Me.DETAIL1.TabIndex = 21
        Localizer1.SetWordID(Me.DETAIL1, "")
        '
        'TXT_RNPAY_LOC_AMT
        '
        Me.TXT_RNPAY_LOC_AMT.AllowSpace = False
        Me.TXT_RNPAY_LOC_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXT_RNPAY_LOC_AMT.BindingPropertyName = "Text"
        Me.TXT_RNPAY_LOC_AMT.DefVal = ""
        Me.TXT_RNPAY_LOC_AMT.Format = "###,##0.00"
        Me.TXT_RNPAY_LOC_AMT.IsDataStateAware = True
        Me.TXT_RNPAY_LOC_AMT.Location = New System.Drawing.Point(489, 46)
        Me.TXT_RNPAY_LOC_AMT.Name = "TXT_RNPAY_LOC_AMT"
        Me.TXT_RNPAY_LOC_AMT.NextFocus = "WG1"
        Me.TXT_RNPAY_LOC_AMT.ReadOnly = True
        Me.TXT_RNPAY_LOC_AMT.RequiredFor = ""
        Me.TXT_RNPAY_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_RNPAY_LOC_AMT.TabIndex = 43
        Me.TXT_RNPAY_LOC_AMT.Text = "0.00"
        Me.TXT_RNPAY_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_RNPAY_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_RNPAY_LOC_AMT.Value = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.LabelFor = Nothing
        Me.Label2.Location = New System.Drawing.Point(121, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 14)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Invoice Amount"
        Localizer1.SetWordID(Me.Label2, "Invoice Amount")
        '
        'TXT_PEND_LOC_AMT
        '
        Me.TXT_PEND_LOC_AMT.AllowSpace = False
        Me.TXT_PEND_LOC_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXT_PEND_LOC_AMT.BindingPropertyName = "Text"
        Me.TXT_PEND_LOC_AMT.DefVal = ""
        Me.TXT_PEND_LOC_AMT.Format = "###,##0.00"
        Me.TXT_PEND_LOC_AMT.IsDataStateAware = True
        Me.TXT_PEND_LOC_AMT.Location = New System.Drawing.Point(807, 46)
        Me.TXT_PEND_LOC_AMT.Name = "TXT_PEND_LOC_AMT"
        Me.TXT_PEND_LOC_AMT.NextFocus = "WG1"
        Me.TXT_PEND_LOC_AMT.ReadOnly = True
        Me.TXT_PEND_LOC_AMT.RequiredFor = ""
        Me.TXT_PEND_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_PEND_LOC_AMT.TabIndex = 46
        Me.TXT_PEND_LOC_AMT.Text = "0.00"
        Me.TXT_PEND_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_PEND_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_PEND_LOC_AMT.Value = 0
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.LabelFor = Nothing
        Me.Label23.Location = New System.Drawing.Point(714, 29)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 14)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Foreign"
        Localizer1.SetWordID(Me.Label23, "Foreign")
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(399, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 14)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Foreign"
        Localizer1.SetWordID(Me.Label1, "Foreign")
        '
        'TXT_PEND_FCUR_AMT
        '
        Me.TXT_PEND_FCUR_AMT.AllowSpace = False
        Me.TXT_PEND_FCUR_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXT_PEND_FCUR_AMT.BindingPropertyName = "Text"
        Me.TXT_PEND_FCUR_AMT.DefVal = ""
        Me.TXT_PEND_FCUR_AMT.Format = "###,##0.00"
        Me.TXT_PEND_FCUR_AMT.IsDataStateAware = True
        Me.TXT_PEND_FCUR_AMT.Location = New System.Drawing.Point(654, 46)
        Me.TXT_PEND_FCUR_AMT.Name = "TXT_PEND_FCUR_AMT"
        Me.TXT_PEND_FCUR_AMT.NextFocus = "WG1"
        Me.TXT_PEND_FCUR_AMT.ReadOnly = True
        Me.TXT_PEND_FCUR_AMT.RequiredFor = ""
        Me.TXT_PEND_FCUR_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_PEND_FCUR_AMT.TabIndex = 47
        Me.TXT_PEND_FCUR_AMT.Text = "0.00"
        Me.TXT_PEND_FCUR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_PEND_FCUR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_PEND_FCUR_AMT.Value = 0
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.LabelFor = Nothing
        Me.Label4.Location = New System.Drawing.Point(68, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 14)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Foreign"
        Localizer1.SetWordID(Me.Label4, "Foreign")
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.LabelFor = Nothing
        Me.Label30.Location = New System.Drawing.Point(440, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(109, 14)
        Me.Label30.TabIndex = 40
        Me.Label30.Text = "Receipt / Payment"
        Localizer1.SetWordID(Me.Label30, "Receipt / Payment")
        '
        'TXT_RNPAY_FCUR_AMT
        '
        Me.TXT_RNPAY_FCUR_AMT.AllowSpace = False
        Me.TXT_RNPAY_FCUR_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXT_RNPAY_FCUR_AMT.BindingPropertyName = "Text"
        Me.TXT_RNPAY_FCUR_AMT.DefVal = ""
        Me.TXT_RNPAY_FCUR_AMT.Format = "###,##0.00"
        Me.TXT_RNPAY_FCUR_AMT.IsDataStateAware = True
        Me.TXT_RNPAY_FCUR_AMT.Location = New System.Drawing.Point(336, 46)
        Me.TXT_RNPAY_FCUR_AMT.Name = "TXT_RNPAY_FCUR_AMT"
        Me.TXT_RNPAY_FCUR_AMT.NextFocus = "WG1"
        Me.TXT_RNPAY_FCUR_AMT.ReadOnly = True
        Me.TXT_RNPAY_FCUR_AMT.RequiredFor = ""
        Me.TXT_RNPAY_FCUR_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_RNPAY_FCUR_AMT.TabIndex = 48
        Me.TXT_RNPAY_FCUR_AMT.Text = "0.00"
        Me.TXT_RNPAY_FCUR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_RNPAY_FCUR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_RNPAY_FCUR_AMT.Value = 0
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.LabelFor = Nothing
        Me.Label24.Location = New System.Drawing.Point(852, 29)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 14)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "Local"
        Localizer1.SetWordID(Me.Label24, "Local")
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.LabelFor = Nothing
        Me.Label29.Location = New System.Drawing.Point(749, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(99, 14)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "Pending Amount"
        Localizer1.SetWordID(Me.Label29, "Pending Amount")
        '
        'TXT_INV_LOC_AMT
        '
        Me.TXT_INV_LOC_AMT.AllowSpace = False
        Me.TXT_INV_LOC_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXT_INV_LOC_AMT.BindingPropertyName = "Text"
        Me.TXT_INV_LOC_AMT.DefVal = ""
        Me.TXT_INV_LOC_AMT.Format = "###,##0.00"
        Me.TXT_INV_LOC_AMT.IsDataStateAware = True
        Me.TXT_INV_LOC_AMT.Location = New System.Drawing.Point(162, 46)
        Me.TXT_INV_LOC_AMT.Name = "TXT_INV_LOC_AMT"
        Me.TXT_INV_LOC_AMT.NextFocus = "WG1"
        Me.TXT_INV_LOC_AMT.ReadOnly = True
        Me.TXT_INV_LOC_AMT.RequiredFor = ""
        Me.TXT_INV_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_INV_LOC_AMT.TabIndex = 45
        Me.TXT_INV_LOC_AMT.Text = "0.00"
        Me.TXT_INV_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_INV_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_INV_LOC_AMT.Value = 0
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(537, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 14)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Local"
        Localizer1.SetWordID(Me.Label3, "Local")
        '
        'TXT_INV_FCUR_AMT
        '
        Me.TXT_INV_FCUR_AMT.AllowSpace = False
        Me.TXT_INV_FCUR_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXT_INV_FCUR_AMT.BindingPropertyName = "Text"
        Me.TXT_INV_FCUR_AMT.DefVal = ""
        Me.TXT_INV_FCUR_AMT.Format = "###,##0.00"
        Me.TXT_INV_FCUR_AMT.IsDataStateAware = True
        Me.TXT_INV_FCUR_AMT.Location = New System.Drawing.Point(9, 46)
        Me.TXT_INV_FCUR_AMT.Name = "TXT_INV_FCUR_AMT"
        Me.TXT_INV_FCUR_AMT.NextFocus = "WG1"
        Me.TXT_INV_FCUR_AMT.ReadOnly = True
        Me.TXT_INV_FCUR_AMT.RequiredFor = ""
        Me.TXT_INV_FCUR_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_INV_FCUR_AMT.TabIndex = 44
        Me.TXT_INV_FCUR_AMT.Text = "0.00"
        Me.TXT_INV_FCUR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_INV_FCUR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_INV_FCUR_AMT.Value = 0
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.LabelFor = Nothing
        Me.Label18.Location = New System.Drawing.Point(205, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 14)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Local"
        Localizer1.SetWordID(Me.Label18, "Local")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.LabelFor = Nothing
        Me.Label19.Location = New System.Drawing.Point(461, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 14)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "1 Month"
        Localizer1.SetWordID(Me.Label19, "1 Month")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.LabelFor = Nothing
        Me.Label22.Location = New System.Drawing.Point(778, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 14)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "2~3 Month"
        Localizer1.SetWordID(Me.Label22, "2~3 Month")
        '
        'SUMMARY1
        '
        Me.SUMMARY1.Controls.Add(Me.TXT_MON12_LOC_AMT)
        Me.SUMMARY1.Controls.Add(Me.TXT_MON1_LOC_AMT)
        Me.SUMMARY1.Controls.Add(Me.Label19)
        Me.SUMMARY1.Controls.Add(Me.Label40)
        Me.SUMMARY1.Controls.Add(Me.Label22)
        Me.SUMMARY1.Controls.Add(Me.Label31)
        Me.SUMMARY1.Controls.Add(Me.Label39)
        Me.SUMMARY1.Controls.Add(Me.Label20)
        Me.SUMMARY1.Controls.Add(Me.Label38)
        Me.SUMMARY1.Controls.Add(Me.TXT_MON6_FCUR_AMT)
        Me.SUMMARY1.Controls.Add(Me.TXT_TOT_FCUR_AMT)
        Me.SUMMARY1.Controls.Add(Me.Label37)
        Me.SUMMARY1.Controls.Add(Me.Label36)
        Me.SUMMARY1.Controls.Add(Me.Label21)
        Me.SUMMARY1.Controls.Add(Me.TXT_MON13_LOC_AMT)
        Me.SUMMARY1.Controls.Add(Me.TXT_MON3_LOC_AMT)
        Me.SUMMARY1.Controls.Add(Me.TXT_MON6_LOC_AMT)
        Me.SUMMARY1.Controls.Add(Me.Label35)
        Me.SUMMARY1.Controls.Add(Me.TXT_TOT_LOC_AMT)
        Me.SUMMARY1.Controls.Add(Me.Label34)
        Me.SUMMARY1.Controls.Add(Me.Label28)
        Me.SUMMARY1.Controls.Add(Me.Label33)
        Me.SUMMARY1.Controls.Add(Me.Label25)
        Me.SUMMARY1.Controls.Add(Me.TXT_MON12_FCUR_AMT)
        Me.SUMMARY1.Controls.Add(Me.Label27)
        Me.SUMMARY1.Controls.Add(Me.TXT_MON13_FCUR_AMT)
        Me.SUMMARY1.Controls.Add(Me.TXT_MON1_FCUR_AMT)
        Me.SUMMARY1.Controls.Add(Me.Label32)
        Me.SUMMARY1.Controls.Add(Me.TXT_MON3_FCUR_AMT)
        Me.SUMMARY1.Controls.Add(Me.Label26)
        Me.SUMMARY1.Location = New System.Drawing.Point(3, 461)
        Me.SUMMARY1.Name = "SUMMARY1"
        Me.SUMMARY1.Size = New System.Drawing.Size(978, 149)
        Me.SUMMARY1.TabIndex = 2
        Localizer1.SetWordID(Me.SUMMARY1, "")
        '
        'TXT_MON12_LOC_AMT
        '
        Me.TXT_MON12_LOC_AMT.AllowSpace = False
        Me.TXT_MON12_LOC_AMT.BindingPropertyName = "Text"
        Me.TXT_MON12_LOC_AMT.DefVal = ""
        Me.TXT_MON12_LOC_AMT.Format = "###,##0.00"
        Me.TXT_MON12_LOC_AMT.IsDataStateAware = True
        Me.TXT_MON12_LOC_AMT.Location = New System.Drawing.Point(489, 121)
        Me.TXT_MON12_LOC_AMT.Name = "TXT_MON12_LOC_AMT"
        Me.TXT_MON12_LOC_AMT.NextFocus = "WG2"
        Me.TXT_MON12_LOC_AMT.ReadOnly = True
        Me.TXT_MON12_LOC_AMT.RequiredFor = ""
        Me.TXT_MON12_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON12_LOC_AMT.TabIndex = 43
        Me.TXT_MON12_LOC_AMT.Text = "0.00"
        Me.TXT_MON12_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON12_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON12_LOC_AMT.Value = 0
        '
        'TXT_MON1_LOC_AMT
        '
        Me.TXT_MON1_LOC_AMT.AllowSpace = False
        Me.TXT_MON1_LOC_AMT.BindingPropertyName = "Text"
        Me.TXT_MON1_LOC_AMT.DefVal = ""
        Me.TXT_MON1_LOC_AMT.Format = "###,##0.00"
        Me.TXT_MON1_LOC_AMT.IsDataStateAware = True
        Me.TXT_MON1_LOC_AMT.Location = New System.Drawing.Point(489, 44)
        Me.TXT_MON1_LOC_AMT.Name = "TXT_MON1_LOC_AMT"
        Me.TXT_MON1_LOC_AMT.NextFocus = "WG2"
        Me.TXT_MON1_LOC_AMT.ReadOnly = True
        Me.TXT_MON1_LOC_AMT.RequiredFor = ""
        Me.TXT_MON1_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON1_LOC_AMT.TabIndex = 43
        Me.TXT_MON1_LOC_AMT.Text = "0.00"
        Me.TXT_MON1_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON1_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON1_LOC_AMT.Value = 0
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.LabelFor = Nothing
        Me.Label40.Location = New System.Drawing.Point(121, 82)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(69, 14)
        Me.Label40.TabIndex = 39
        Me.Label40.Text = "4~6 Month"
        Localizer1.SetWordID(Me.Label40, "4~6 Month")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.LabelFor = Nothing
        Me.Label31.Location = New System.Drawing.Point(121, 5)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(94, 14)
        Me.Label31.TabIndex = 39
        Me.Label31.Text = "Invoice Amount"
        Localizer1.SetWordID(Me.Label31, "Invoice Amount")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.LabelFor = Nothing
        Me.Label39.Location = New System.Drawing.Point(205, 103)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(34, 14)
        Me.Label39.TabIndex = 41
        Me.Label39.Text = "Local"
        Localizer1.SetWordID(Me.Label39, "Local")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.LabelFor = Nothing
        Me.Label20.Location = New System.Drawing.Point(205, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 14)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "Local"
        Localizer1.SetWordID(Me.Label20, "Local")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.LabelFor = Nothing
        Me.Label38.Location = New System.Drawing.Point(450, 82)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(76, 14)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "7~12 Month"
        Localizer1.SetWordID(Me.Label38, "7~12 Month")
        '
        'TXT_MON6_FCUR_AMT
        '
        Me.TXT_MON6_FCUR_AMT.AllowSpace = False
        Me.TXT_MON6_FCUR_AMT.BindingPropertyName = "Text"
        Me.TXT_MON6_FCUR_AMT.DefVal = ""
        Me.TXT_MON6_FCUR_AMT.Format = "###,##0.00"
        Me.TXT_MON6_FCUR_AMT.IsDataStateAware = True
        Me.TXT_MON6_FCUR_AMT.Location = New System.Drawing.Point(9, 121)
        Me.TXT_MON6_FCUR_AMT.Name = "TXT_MON6_FCUR_AMT"
        Me.TXT_MON6_FCUR_AMT.NextFocus = "WG2"
        Me.TXT_MON6_FCUR_AMT.ReadOnly = True
        Me.TXT_MON6_FCUR_AMT.RequiredFor = ""
        Me.TXT_MON6_FCUR_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON6_FCUR_AMT.TabIndex = 44
        Me.TXT_MON6_FCUR_AMT.Text = "0.00"
        Me.TXT_MON6_FCUR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON6_FCUR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON6_FCUR_AMT.Value = 0
        '
        'TXT_TOT_FCUR_AMT
        '
        Me.TXT_TOT_FCUR_AMT.AllowSpace = False
        Me.TXT_TOT_FCUR_AMT.BindingPropertyName = "Text"
        Me.TXT_TOT_FCUR_AMT.DefVal = ""
        Me.TXT_TOT_FCUR_AMT.Format = "###,##0.00"
        Me.TXT_TOT_FCUR_AMT.IsDataStateAware = True
        Me.TXT_TOT_FCUR_AMT.Location = New System.Drawing.Point(9, 44)
        Me.TXT_TOT_FCUR_AMT.Name = "TXT_TOT_FCUR_AMT"
        Me.TXT_TOT_FCUR_AMT.NextFocus = "WG2"
        Me.TXT_TOT_FCUR_AMT.ReadOnly = True
        Me.TXT_TOT_FCUR_AMT.RequiredFor = ""
        Me.TXT_TOT_FCUR_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_TOT_FCUR_AMT.TabIndex = 44
        Me.TXT_TOT_FCUR_AMT.Text = "0.00"
        Me.TXT_TOT_FCUR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_TOT_FCUR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_TOT_FCUR_AMT.Value = 0
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.LabelFor = Nothing
        Me.Label37.Location = New System.Drawing.Point(757, 82)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(90, 14)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "12 Over Month"
        Localizer1.SetWordID(Me.Label37, "12 Over Month")
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.LabelFor = Nothing
        Me.Label36.Location = New System.Drawing.Point(537, 103)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 14)
        Me.Label36.TabIndex = 38
        Me.Label36.Text = "Local"
        Localizer1.SetWordID(Me.Label36, "Local")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.LabelFor = Nothing
        Me.Label21.Location = New System.Drawing.Point(537, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 14)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Local"
        Localizer1.SetWordID(Me.Label21, "Local")
        '
        'TXT_MON13_LOC_AMT
        '
        Me.TXT_MON13_LOC_AMT.AllowSpace = False
        Me.TXT_MON13_LOC_AMT.BindingPropertyName = "Text"
        Me.TXT_MON13_LOC_AMT.DefVal = ""
        Me.TXT_MON13_LOC_AMT.Format = "###,##0.00"
        Me.TXT_MON13_LOC_AMT.IsDataStateAware = True
        Me.TXT_MON13_LOC_AMT.Location = New System.Drawing.Point(807, 121)
        Me.TXT_MON13_LOC_AMT.Name = "TXT_MON13_LOC_AMT"
        Me.TXT_MON13_LOC_AMT.NextFocus = "WG2"
        Me.TXT_MON13_LOC_AMT.ReadOnly = True
        Me.TXT_MON13_LOC_AMT.RequiredFor = ""
        Me.TXT_MON13_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON13_LOC_AMT.TabIndex = 46
        Me.TXT_MON13_LOC_AMT.Text = "0.00"
        Me.TXT_MON13_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON13_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON13_LOC_AMT.Value = 0
        '
        'TXT_MON3_LOC_AMT
        '
        Me.TXT_MON3_LOC_AMT.AllowSpace = False
        Me.TXT_MON3_LOC_AMT.BindingPropertyName = "Text"
        Me.TXT_MON3_LOC_AMT.DefVal = ""
        Me.TXT_MON3_LOC_AMT.Format = "###,##0.00"
        Me.TXT_MON3_LOC_AMT.IsDataStateAware = True
        Me.TXT_MON3_LOC_AMT.Location = New System.Drawing.Point(807, 44)
        Me.TXT_MON3_LOC_AMT.Name = "TXT_MON3_LOC_AMT"
        Me.TXT_MON3_LOC_AMT.NextFocus = "WG2"
        Me.TXT_MON3_LOC_AMT.ReadOnly = True
        Me.TXT_MON3_LOC_AMT.RequiredFor = ""
        Me.TXT_MON3_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON3_LOC_AMT.TabIndex = 46
        Me.TXT_MON3_LOC_AMT.Text = "0.00"
        Me.TXT_MON3_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON3_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON3_LOC_AMT.Value = 0
        '
        'TXT_MON6_LOC_AMT
        '
        Me.TXT_MON6_LOC_AMT.AllowSpace = False
        Me.TXT_MON6_LOC_AMT.BindingPropertyName = "Text"
        Me.TXT_MON6_LOC_AMT.DefVal = ""
        Me.TXT_MON6_LOC_AMT.Format = "###,##0.00"
        Me.TXT_MON6_LOC_AMT.IsDataStateAware = True
        Me.TXT_MON6_LOC_AMT.Location = New System.Drawing.Point(162, 121)
        Me.TXT_MON6_LOC_AMT.Name = "TXT_MON6_LOC_AMT"
        Me.TXT_MON6_LOC_AMT.NextFocus = "WG2"
        Me.TXT_MON6_LOC_AMT.ReadOnly = True
        Me.TXT_MON6_LOC_AMT.RequiredFor = ""
        Me.TXT_MON6_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON6_LOC_AMT.TabIndex = 45
        Me.TXT_MON6_LOC_AMT.Text = "0.00"
        Me.TXT_MON6_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON6_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON6_LOC_AMT.Value = 0
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.LabelFor = Nothing
        Me.Label35.Location = New System.Drawing.Point(714, 103)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(47, 14)
        Me.Label35.TabIndex = 35
        Me.Label35.Text = "Foreign"
        Localizer1.SetWordID(Me.Label35, "Foreign")
        '
        'TXT_TOT_LOC_AMT
        '
        Me.TXT_TOT_LOC_AMT.AllowSpace = False
        Me.TXT_TOT_LOC_AMT.BindingPropertyName = "Text"
        Me.TXT_TOT_LOC_AMT.DefVal = ""
        Me.TXT_TOT_LOC_AMT.Format = "###,##0.00"
        Me.TXT_TOT_LOC_AMT.IsDataStateAware = True
        Me.TXT_TOT_LOC_AMT.Location = New System.Drawing.Point(162, 44)
        Me.TXT_TOT_LOC_AMT.Name = "TXT_TOT_LOC_AMT"
        Me.TXT_TOT_LOC_AMT.NextFocus = "WG2"
        Me.TXT_TOT_LOC_AMT.ReadOnly = True
        Me.TXT_TOT_LOC_AMT.RequiredFor = ""
        Me.TXT_TOT_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_TOT_LOC_AMT.TabIndex = 45
        Me.TXT_TOT_LOC_AMT.Text = "0.00"
        Me.TXT_TOT_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_TOT_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_TOT_LOC_AMT.Value = 0
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.LabelFor = Nothing
        Me.Label34.Location = New System.Drawing.Point(852, 103)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(34, 14)
        Me.Label34.TabIndex = 37
        Me.Label34.Text = "Local"
        Localizer1.SetWordID(Me.Label34, "Local")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.LabelFor = Nothing
        Me.Label28.Location = New System.Drawing.Point(714, 27)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 14)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "Foreign"
        Localizer1.SetWordID(Me.Label28, "Foreign")
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.LabelFor = Nothing
        Me.Label33.Location = New System.Drawing.Point(399, 103)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 14)
        Me.Label33.TabIndex = 34
        Me.Label33.Text = "Foreign"
        Localizer1.SetWordID(Me.Label33, "Foreign")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.LabelFor = Nothing
        Me.Label25.Location = New System.Drawing.Point(852, 27)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 14)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "Local"
        Localizer1.SetWordID(Me.Label25, "Local")
        '
        'TXT_MON12_FCUR_AMT
        '
        Me.TXT_MON12_FCUR_AMT.AllowSpace = False
        Me.TXT_MON12_FCUR_AMT.BindingPropertyName = "Text"
        Me.TXT_MON12_FCUR_AMT.DefVal = ""
        Me.TXT_MON12_FCUR_AMT.Format = "###,##0.00"
        Me.TXT_MON12_FCUR_AMT.IsDataStateAware = True
        Me.TXT_MON12_FCUR_AMT.Location = New System.Drawing.Point(336, 121)
        Me.TXT_MON12_FCUR_AMT.Name = "TXT_MON12_FCUR_AMT"
        Me.TXT_MON12_FCUR_AMT.NextFocus = "WG2"
        Me.TXT_MON12_FCUR_AMT.ReadOnly = True
        Me.TXT_MON12_FCUR_AMT.RequiredFor = ""
        Me.TXT_MON12_FCUR_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON12_FCUR_AMT.TabIndex = 48
        Me.TXT_MON12_FCUR_AMT.Text = "0.00"
        Me.TXT_MON12_FCUR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON12_FCUR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON12_FCUR_AMT.Value = 0
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.LabelFor = Nothing
        Me.Label27.Location = New System.Drawing.Point(399, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 14)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Foreign"
        Localizer1.SetWordID(Me.Label27, "Foreign")
        '
        'TXT_MON13_FCUR_AMT
        '
        Me.TXT_MON13_FCUR_AMT.AllowSpace = False
        Me.TXT_MON13_FCUR_AMT.BindingPropertyName = "Text"
        Me.TXT_MON13_FCUR_AMT.DefVal = ""
        Me.TXT_MON13_FCUR_AMT.Format = "###,##0.00"
        Me.TXT_MON13_FCUR_AMT.IsDataStateAware = True
        Me.TXT_MON13_FCUR_AMT.Location = New System.Drawing.Point(654, 121)
        Me.TXT_MON13_FCUR_AMT.Name = "TXT_MON13_FCUR_AMT"
        Me.TXT_MON13_FCUR_AMT.NextFocus = "WG2"
        Me.TXT_MON13_FCUR_AMT.ReadOnly = True
        Me.TXT_MON13_FCUR_AMT.RequiredFor = ""
        Me.TXT_MON13_FCUR_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON13_FCUR_AMT.TabIndex = 47
        Me.TXT_MON13_FCUR_AMT.Text = "0.00"
        Me.TXT_MON13_FCUR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON13_FCUR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON13_FCUR_AMT.Value = 0
        '
        'TXT_MON1_FCUR_AMT
        '
        Me.TXT_MON1_FCUR_AMT.AllowSpace = False
        Me.TXT_MON1_FCUR_AMT.BindingPropertyName = "Text"
        Me.TXT_MON1_FCUR_AMT.DefVal = ""
        Me.TXT_MON1_FCUR_AMT.Format = "###,##0.00"
        Me.TXT_MON1_FCUR_AMT.IsDataStateAware = True
        Me.TXT_MON1_FCUR_AMT.Location = New System.Drawing.Point(336, 44)
        Me.TXT_MON1_FCUR_AMT.Name = "TXT_MON1_FCUR_AMT"
        Me.TXT_MON1_FCUR_AMT.NextFocus = "WG2"
        Me.TXT_MON1_FCUR_AMT.ReadOnly = True
        Me.TXT_MON1_FCUR_AMT.RequiredFor = ""
        Me.TXT_MON1_FCUR_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON1_FCUR_AMT.TabIndex = 48
        Me.TXT_MON1_FCUR_AMT.Text = "0.00"
        Me.TXT_MON1_FCUR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON1_FCUR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON1_FCUR_AMT.Value = 0
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.LabelFor = Nothing
        Me.Label32.Location = New System.Drawing.Point(68, 103)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 14)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "Foreign"
        Localizer1.SetWordID(Me.Label32, "Foreign")
        '
        'TXT_MON3_FCUR_AMT
        '
        Me.TXT_MON3_FCUR_AMT.AllowSpace = False
        Me.TXT_MON3_FCUR_AMT.BindingPropertyName = "Text"
        Me.TXT_MON3_FCUR_AMT.DefVal = ""
        Me.TXT_MON3_FCUR_AMT.Format = "###,##0.00"
        Me.TXT_MON3_FCUR_AMT.IsDataStateAware = True
        Me.TXT_MON3_FCUR_AMT.Location = New System.Drawing.Point(654, 44)
        Me.TXT_MON3_FCUR_AMT.Name = "TXT_MON3_FCUR_AMT"
        Me.TXT_MON3_FCUR_AMT.NextFocus = "WG2"
        Me.TXT_MON3_FCUR_AMT.ReadOnly = True
        Me.TXT_MON3_FCUR_AMT.RequiredFor = ""
        Me.TXT_MON3_FCUR_AMT.Size = New System.Drawing.Size(145, 22)
        Me.TXT_MON3_FCUR_AMT.TabIndex = 47
        Me.TXT_MON3_FCUR_AMT.Text = "0.00"
        Me.TXT_MON3_FCUR_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_MON3_FCUR_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.NONE
        Me.TXT_MON3_FCUR_AMT.Value = 0
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.LabelFor = Nothing
        Me.Label26.Location = New System.Drawing.Point(68, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 14)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "Foreign"
        Localizer1.SetWordID(Me.Label26, "Foreign")
        '
        'btnPrint
        '
        Me.btnPrint.Action = "PrintData"
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.ButtonType = CALRENOR.SC.UI.ButtonTypes.PrintData
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(1063, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(87, 25)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "&Print"
        Localizer1.SetWordID(Me.btnPrint, "&Print")
        '
        'btnExcel
        '
        Me.btnExcel.Action = "ExcelData"
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.ButtonType = CALRENOR.SC.UI.ButtonTypes.ExcelData
        Me.btnExcel.Image = CType(resources.GetObject("btnExcel.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(1157, 4)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(87, 25)
        Me.btnExcel.TabIndex = 2
        Me.btnExcel.Text = "&Excel"
        Localizer1.SetWordID(Me.btnExcel, "&Excel")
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
        Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Controls.Add(Me.SUMMARY1)
        Me.Panel1.Controls.Add(Me.WG2)
        Me.Panel1.Controls.Add(Me.DETAIL1)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1254, 615)
        Me.Panel1.TabIndex = 22
        Localizer1.SetWordID(Me.Panel1, "")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Localizer1.SetWordID(Me.PanelControl1, "")
        Localizer1.SetWordID(Me.S_BASIC_YMD, "")
        Localizer1.SetWordID(Me.S_CURR_CD, "")
        Localizer1.SetWordID(Me.OFFICE_CD_TEMP_NM, "")
        Localizer1.SetWordID(Me.OFFICE_CD_TEMP_CD, "")
        Localizer1.SetWordID(Me.S_INV_NO, "")
        Localizer1.SetWordID(Me.S_INV_YMD_TO, "")
        Localizer1.SetWordID(Me.S_INV_YMD_FM, "")
        Localizer1.SetWordID(Me.Label7, "Office")
        Localizer1.SetWordID(Me.Label6, "Sys/Svc")
        Localizer1.SetWordID(Me.Label9, "~")
        Localizer1.SetWordID(Me.Label8, "AR/AP")
        Localizer1.SetWordID(Me.Label16, "Currency")
        Localizer1.SetWordID(Me.Label5, "Basic Date")
        Localizer1.SetWordID(Me.Label11, "Invoice No.")
        Localizer1.SetWordID(Me.Label10, "Salesman")
        Localizer1.SetWordID(Me.S_SALES_CD, "")
        Localizer1.SetWordID(Me.S_CUST_CD, "")
        Localizer1.SetWordID(Me.S_SALES_NM, "")
        Localizer1.SetWordID(Me.Label17, "Report Type")
        Localizer1.SetWordID(Me.Label15, "Local/Overseas")
        Localizer1.SetWordID(Me.Label14, "Slip Issued")
        Localizer1.SetWordID(Me.Label13, "Search Type")
        Localizer1.SetWordID(Me.Label12, "Pending Y/N")
        Localizer1.SetWordID(Me.S_CUST_NM, "")
        Localizer1.SetWordID(Me.OFFICE_CD, "--Select--")
        Localizer1.SetWordID(Me.S_CUST_TYPE, "Customer")
        Localizer1.SetWordID(Me.S_REQ_SVC, "--Select--")
        Localizer1.SetWordID(Me.S_ARAP, "AR")
        Localizer1.SetWordID(Me.S_YMD_TYPE, "Billing Date")
        Localizer1.SetWordID(Me.S_SYS, "--Select--")
        Localizer1.SetWordID(Me.S_RPT_TYPE, "By Search Type")
        Localizer1.SetWordID(Me.S_LOC_TYPE, "Local")
        Localizer1.SetWordID(Me.S_SLIP_YN, "--Select--")
        Localizer1.SetWordID(Me.S_PRT_TYPE, "Detail")
        Localizer1.SetWordID(Me.S_PEND, "Yes")
        Localizer1.SetWordID(Me.WG1, "")
        Localizer1.SetWordID(Me.GridBand1, "Service")
        Localizer1.SetWordID(Me.GridColumn1, "Seq")
        Localizer1.SetWordID(Me.gridBand19, "Customer")
        Localizer1.SetWordID(Me.gridBand18, "Code")
        Localizer1.SetWordID(Me.GridColumn2, "D/C Note No")
        Localizer1.SetWordID(Me.GridBand2, "Name")
        Localizer1.SetWordID(Me.GridColumn3, "Partner")
        Localizer1.SetWordID(Me.GridBand3, "B/L No")
        Localizer1.SetWordID(Me.GridColumn4, "Master No")
        Localizer1.SetWordID(Me.gridBand20, "Invoice")
        Localizer1.SetWordID(Me.GridBand4, "No")
        Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        Localizer1.SetWordID(Me.GridBand5, "Date")
        Localizer1.SetWordID(Me.GridColumn6, "Amount")
        Localizer1.SetWordID(Me.gridBand21, "AR")
        Localizer1.SetWordID(Me.GridBand6, "AP")
        Localizer1.SetWordID(Me.GridColumn7, "Amount(Loc)")
        Localizer1.SetWordID(Me.GridBand7, "Curr")
        Localizer1.SetWordID(Me.GridColumn8, "ETD")
        Localizer1.SetWordID(Me.GridBand8, "Ex.Rate")
        Localizer1.SetWordID(Me.GridColumn9, "ETA")
        Localizer1.SetWordID(Me.gridBand22, "Invoice Amount")
        Localizer1.SetWordID(Me.GridBand9, "Foreign")
        Localizer1.SetWordID(Me.GridColumn10, "POL")
        Localizer1.SetWordID(Me.GridBand10, "Local")
        Localizer1.SetWordID(Me.GridColumn11, "POD")
        Localizer1.SetWordID(Me.gridBand23, "Receipt/Payment")
        Localizer1.SetWordID(Me.GridBand11, "Foreign")
        Localizer1.SetWordID(Me.GridColumn12, "OFFICE")
        Localizer1.SetWordID(Me.GridBand12, "Local")
        Localizer1.SetWordID(Me.GridColumn13, "Slip No")
        Localizer1.SetWordID(Me.gridBand24, "Pending/Amount")
        Localizer1.SetWordID(Me.GridBand13, "Foreign")
        Localizer1.SetWordID(Me.GridColumn14, "GridColumn14")
        Localizer1.SetWordID(Me.GridBand14, "Local")
        Localizer1.SetWordID(Me.GridColumn15, "Partner Inv No")
        Localizer1.SetWordID(Me.gridBand25, "Slip")
        Localizer1.SetWordID(Me.GridBand15, "No")
        Localizer1.SetWordID(Me.GridColumn16, "SEA/AIR")
        Localizer1.SetWordID(Me.GridBand16, "Date")
        Localizer1.SetWordID(Me.GridColumn17, "GridColumn17")
        Localizer1.SetWordID(Me.GridBand17, "Tax Bill No")
        Localizer1.SetWordID(Me.GridColumn18, "GridColumn18")
        Localizer1.SetWordID(Me.GridBand26, "PIC Name")
        Localizer1.SetWordID(Me.GridColumn19, "GridColumn19")
        Localizer1.SetWordID(Me.WG2, "")
        Localizer1.SetWordID(Me.GridBand27, "Customer")
        Localizer1.SetWordID(Me.GridBand28, "Code")
        Localizer1.SetWordID(Me.BandedGridColumn2, "")
        Localizer1.SetWordID(Me.GridBand29, "Name")
        Localizer1.SetWordID(Me.BandedGridColumn3, "")
        Localizer1.SetWordID(Me.GridBand30, "AR")
        Localizer1.SetWordID(Me.GridBand31, "AP")
        Localizer1.SetWordID(Me.BandedGridColumn4, "")
        Localizer1.SetWordID(Me.GridBand32, "Total Amount")
        Localizer1.SetWordID(Me.GridBand33, "Foreign")
        Localizer1.SetWordID(Me.BandedGridColumn5, "")
        Localizer1.SetWordID(Me.GridBand34, "Local")
        Localizer1.SetWordID(Me.BandedGridColumn6, "")
        Localizer1.SetWordID(Me.GridBand35, "1 Month")
        Localizer1.SetWordID(Me.GridBand36, "Foreign")
        Localizer1.SetWordID(Me.BandedGridColumn7, "")
        Localizer1.SetWordID(Me.GridBand37, "Local")
        Localizer1.SetWordID(Me.BandedGridColumn8, "")
        Localizer1.SetWordID(Me.GridBand38, "2~3 Month")
        Localizer1.SetWordID(Me.GridBand39, "Foreign")
        Localizer1.SetWordID(Me.BandedGridColumn9, "")
        Localizer1.SetWordID(Me.GridBand40, "Local")
        Localizer1.SetWordID(Me.BandedGridColumn10, "")
        Localizer1.SetWordID(Me.GridBand41, "4~6 Month")
        Localizer1.SetWordID(Me.GridBand42, "Foreign")
        Localizer1.SetWordID(Me.BandedGridColumn11, "")
        Localizer1.SetWordID(Me.GridBand43, "Local")
        Localizer1.SetWordID(Me.BandedGridColumn12, "")
        Localizer1.SetWordID(Me.GridBand44, "7~12 Month")
        Localizer1.SetWordID(Me.GridBand45, "Foreign")
        Localizer1.SetWordID(Me.BandedGridColumn13, "")
        Localizer1.SetWordID(Me.GridBand46, "Local")
        Localizer1.SetWordID(Me.BandedGridColumn14, "")
        Localizer1.SetWordID(Me.GridBand47, "12 Over Month")
        Localizer1.SetWordID(Me.GridBand48, "Foreign")
        Localizer1.SetWordID(Me.BandedGridColumn15, "")
        Localizer1.SetWordID(Me.GridBand49, "Local")
        Localizer1.SetWordID(Me.BandedGridColumn16, "")
        Localizer1.SetWordID(Me.DETAIL1, "")
        Localizer1.SetWordID(Me.TXT_RNPAY_LOC_AMT, "0.00")
        Localizer1.SetWordID(Me.Label2, "Invoice Amount")
        Localizer1.SetWordID(Me.TXT_PEND_LOC_AMT, "0.00")
        Localizer1.SetWordID(Me.Label23, "Foreign")
        Localizer1.SetWordID(Me.Label1, "Foreign")
        Localizer1.SetWordID(Me.TXT_PEND_FCUR_AMT, "0.00")
        Localizer1.SetWordID(Me.Label4, "Foreign")
        Localizer1.SetWordID(Me.Label30, "Receipt / Payment")
        Localizer1.SetWordID(Me.TXT_RNPAY_FCUR_AMT, "0.00")
        Localizer1.SetWordID(Me.Label24, "Local")
        Localizer1.SetWordID(Me.Label29, "Pending Amount")
        Localizer1.SetWordID(Me.TXT_INV_LOC_AMT, "0.00")
        Localizer1.SetWordID(Me.Label3, "Local")
        Localizer1.SetWordID(Me.TXT_INV_FCUR_AMT, "0.00")
        Localizer1.SetWordID(Me.Label18, "Local")
        Localizer1.SetWordID(Me.Label19, "1 Month")
        Localizer1.SetWordID(Me.Label22, "2~3 Month")
        Localizer1.SetWordID(Me.SUMMARY1, "")
        Localizer1.SetWordID(Me.TXT_MON12_LOC_AMT, "0.00")
        Localizer1.SetWordID(Me.TXT_MON1_LOC_AMT, "0.00")
        Localizer1.SetWordID(Me.Label40, "4~6 Month")
        Localizer1.SetWordID(Me.Label31, "Invoice Amount")
        Localizer1.SetWordID(Me.Label39, "Local")
        Localizer1.SetWordID(Me.Label20, "Local")
        Localizer1.SetWordID(Me.Label38, "7~12 Month")
        Localizer1.SetWordID(Me.TXT_MON6_FCUR_AMT, "0.00")
        Localizer1.SetWordID(Me.TXT_TOT_FCUR_AMT, "0.00")
        Localizer1.SetWordID(Me.Label37, "12 Over Month")
        Localizer1.SetWordID(Me.Label36, "Local")
        Localizer1.SetWordID(Me.Label21, "Local")
        Localizer1.SetWordID(Me.TXT_MON13_LOC_AMT, "0.00")
        Localizer1.SetWordID(Me.TXT_MON3_LOC_AMT, "0.00")
        Localizer1.SetWordID(Me.TXT_MON6_LOC_AMT, "0.00")
        Localizer1.SetWordID(Me.Label35, "Foreign")
        Localizer1.SetWordID(Me.TXT_TOT_LOC_AMT, "0.00")
        Localizer1.SetWordID(Me.Label34, "Local")
        Localizer1.SetWordID(Me.Label28, "Foreign")
        Localizer1.SetWordID(Me.Label33, "Foreign")
        Localizer1.SetWordID(Me.Label25, "Local")
        Localizer1.SetWordID(Me.TXT_MON12_FCUR_AMT, "0.00")
        Localizer1.SetWordID(Me.Label27, "Foreign")
        Localizer1.SetWordID(Me.TXT_MON13_FCUR_AMT, "0.00")
        Localizer1.SetWordID(Me.TXT_MON1_FCUR_AMT, "0.00")
        Localizer1.SetWordID(Me.Label32, "Foreign")
        Localizer1.SetWordID(Me.TXT_MON3_FCUR_AMT, "0.00")
        Localizer1.SetWordID(Me.Label26, "Foreign")
        Localizer1.SetWordID(Me.btnPrint, "&Print")
        Localizer1.SetWordID(Me.btnExcel, "&Excel")
        Localizer1.SetWordID(Me.palAutoButton, "")
        Localizer1.SetWordID(Me.Panel1, "")
        '
        'StlArap01L
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "StlArap01L"
        Me.Text = "AR/AP List"
        Localizer1.SetWordID(Me, "")
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DETAIL1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DETAIL1.ResumeLayout(False)
        Me.DETAIL1.PerformLayout()
        CType(Me.SUMMARY1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SUMMARY1.ResumeLayout(False)
        Me.SUMMARY1.PerformLayout()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
