<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StlDcn01L
        Inherits CALRENOR.SC.UI.SCView

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오. 
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StlDcn01L))
        Me.dlgSaveExcel = New System.Windows.Forms.SaveFileDialog
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button
        Me.btnExcel = New CALRENOR.SC.UI.SCControls.Button
        Me.Label22 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label21 = New CALRENOR.SC.UI.SCControls.Label
        Me.INV_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label26 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label20 = New CALRENOR.SC.UI.SCControls.Label
        Me.HBL_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.MBL_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.POD_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.Label19 = New CALRENOR.SC.UI.SCControls.Label
        Me.SVC_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.POL_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.POD_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label18 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label23 = New CALRENOR.SC.UI.SCControls.Label
        Me.POL_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label24 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label
        Me.T_FARE_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PRE_SLIP_YYMM = New CALRENOR.SC.UI.SCControls.MaskedTextBox
        Me.INS_USR = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.Label5 = New CALRENOR.SC.UI.SCControls.Label
        Me.INS_USR_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label
        Me.CUST_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label
        Me.DATE_TO = New CALRENOR.SC.UI.SCControls.DateBox
        Me.PTN_INV_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.DATE_FROM = New CALRENOR.SC.UI.SCControls.DateBox
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label
        Me.CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label
        Me.T_FARE_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.bgv1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palAutoButton.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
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
        Me.btnSearch.ButtonType = CALRENOR.SC.UI.ButtonTypes.Find
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(1064, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(87, 25)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Se&arch"
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        '
        'btnExcel
        '
        Me.btnExcel.Action = "ExcelData"
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.ButtonType = CALRENOR.SC.UI.ButtonTypes.Excel
        Me.btnExcel.Image = CType(resources.GetObject("btnExcel.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(1158, 3)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(87, 25)
        Me.btnExcel.TabIndex = 1
        Me.btnExcel.Text = "&Excel"
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.LabelFor = Nothing
        Me.Label22.Location = New System.Drawing.Point(690, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(81, 14)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "D/C Note No."
        Me.Localizer1.SetWordID(Me.Label22, "D/C Note No.")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.LabelFor = Nothing
        Me.Label21.Location = New System.Drawing.Point(343, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 14)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "House No"
        Me.Localizer1.SetWordID(Me.Label21, "House No")
        '
        'INV_NO
        '
        Me.INV_NO.DefVal = ""
        Me.INV_NO.IsDataStateAware = True
        Me.INV_NO.Location = New System.Drawing.Point(776, 31)
        Me.INV_NO.MaxLength = 25
        Me.INV_NO.Name = "INV_NO"
        Me.INV_NO.NextFocus = "POL_CD"
        Me.INV_NO.RequiredFor = ""
        Me.INV_NO.Size = New System.Drawing.Size(172, 22)
        Me.INV_NO.TabIndex = 6
        Me.INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.LabelFor = Nothing
        Me.Label26.Location = New System.Drawing.Point(49, 58)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 14)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "POL"
        Me.Localizer1.SetWordID(Me.Label26, "POL")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.LabelFor = Nothing
        Me.Label20.Location = New System.Drawing.Point(12, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 14)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Billing Date"
        Me.Localizer1.SetWordID(Me.Label20, "Billing Date")
        '
        'HBL_NO
        '
        Me.HBL_NO.DefVal = ""
        Me.HBL_NO.IsDataStateAware = True
        Me.HBL_NO.Location = New System.Drawing.Point(408, 31)
        Me.HBL_NO.MaxLength = 25
        Me.HBL_NO.Name = "HBL_NO"
        Me.HBL_NO.NextFocus = "INV_NO"
        Me.HBL_NO.RequiredFor = ""
        Me.HBL_NO.Size = New System.Drawing.Size(265, 22)
        Me.HBL_NO.TabIndex = 5
        Me.HBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        '
        'MBL_NO
        '
        Me.MBL_NO.DefVal = ""
        Me.MBL_NO.IsDataStateAware = True
        Me.MBL_NO.Location = New System.Drawing.Point(82, 31)
        Me.MBL_NO.MaxLength = 25
        Me.MBL_NO.Name = "MBL_NO"
        Me.MBL_NO.NextFocus = "HBL_NO"
        Me.MBL_NO.RequiredFor = ""
        Me.MBL_NO.Size = New System.Drawing.Size(229, 22)
        Me.MBL_NO.TabIndex = 4
        Me.MBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        '
        'POD_CD
        '
        Me.POD_CD.AutoSuggestion = False
        Me.POD_CD.CodeType = "CALRENOR.CodeService.Port"
        Me.POD_CD.DataParams = ""
        Me.POD_CD.DefVal = ""
        Me.POD_CD.DisplayParams = "Code:@POD_CD,Name:@POD_NM"
        Me.POD_CD.EditPopup = ""
        Me.POD_CD.IconVisible = True
        Me.POD_CD.IsDataStateAware = True
        Me.POD_CD.KeepIntegrity = True
        Me.POD_CD.Location = New System.Drawing.Point(408, 55)
        Me.POD_CD.MaxLength = 20
        Me.POD_CD.Name = "POD_CD"
        Me.POD_CD.NextFocus = "PTN_INV_NO"
        Me.POD_CD.RequiredFor = ""
        Me.POD_CD.SearchPopup = "Port"
        Me.POD_CD.Size = New System.Drawing.Size(81, 22)
        Me.POD_CD.SuppressValidateCode = False
        Me.POD_CD.TabIndex = 8
        Me.POD_CD.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        Me.POD_CD.ValidateKeys = "PortCode:@POD_CD"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.LabelFor = Nothing
        Me.Label19.Location = New System.Drawing.Point(725, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 14)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Sea/Air"
        Me.Localizer1.SetWordID(Me.Label19, "Sea/Air")
        '
        'SVC_TYPE
        '
        Me.SVC_TYPE.CodeType = "CALRENOR.CodeService.ServiceType"
        Me.SVC_TYPE.ColumnWidths = ""
        Me.SVC_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Parent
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
        Me.SVC_TYPE.Location = New System.Drawing.Point(776, 8)
        Me.SVC_TYPE.Name = "SVC_TYPE"
        Me.SVC_TYPE.NextFocus = "MBL_NO"
        Me.SVC_TYPE.NullText = "--Select--"
        Me.SVC_TYPE.RequiredFor = ""
        Me.SVC_TYPE.SearchKeys = ""
        Me.SVC_TYPE.Size = New System.Drawing.Size(74, 22)
        Me.SVC_TYPE.TabIndex = 3
        Me.SVC_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        Me.SVC_TYPE.ValueMember = "CODE"
        '
        'POL_CD
        '
        Me.POL_CD.AutoSuggestion = False
        Me.POL_CD.CodeType = "CALRENOR.CodeService.Port"
        Me.POL_CD.DataParams = ""
        Me.POL_CD.DefVal = ""
        Me.POL_CD.DisplayParams = "Code:@POL_CD,Name:@POL_NM"
        Me.POL_CD.EditPopup = ""
        Me.POL_CD.IconVisible = True
        Me.POL_CD.IsDataStateAware = True
        Me.POL_CD.KeepIntegrity = True
        Me.POL_CD.Location = New System.Drawing.Point(82, 55)
        Me.POL_CD.MaxLength = 20
        Me.POL_CD.Name = "POL_CD"
        Me.POL_CD.NextFocus = "POD_CD"
        Me.POL_CD.RequiredFor = ""
        Me.POL_CD.SearchPopup = "Port"
        Me.POL_CD.Size = New System.Drawing.Size(81, 22)
        Me.POL_CD.SuppressValidateCode = False
        Me.POL_CD.TabIndex = 7
        Me.POL_CD.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        Me.POL_CD.ValidateKeys = "PortCode:@POL_CD"
        '
        'POD_NM
        '
        Me.POD_NM.DefVal = ""
        Me.POD_NM.IsDataStateAware = True
        Me.POD_NM.Location = New System.Drawing.Point(492, 55)
        Me.POD_NM.MaxLength = 50
        Me.POD_NM.Name = "POD_NM"
        Me.POD_NM.NextFocus = "PTN_INV_NO"
        Me.POD_NM.ReadOnly = True
        Me.POD_NM.RequiredFor = ""
        Me.POD_NM.Size = New System.Drawing.Size(181, 22)
        Me.POD_NM.TabIndex = 14
        Me.POD_NM.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.LabelFor = Nothing
        Me.Label18.Location = New System.Drawing.Point(189, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 14)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "~"
        Me.Localizer1.SetWordID(Me.Label18, "~")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.LabelFor = Nothing
        Me.Label23.Location = New System.Drawing.Point(16, 34)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 14)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Master No"
        Me.Localizer1.SetWordID(Me.Label23, "Master No")
        '
        'POL_NM
        '
        Me.POL_NM.DefVal = ""
        Me.POL_NM.IsDataStateAware = True
        Me.POL_NM.Location = New System.Drawing.Point(166, 55)
        Me.POL_NM.MaxLength = 50
        Me.POL_NM.Name = "POL_NM"
        Me.POL_NM.NextFocus = "POD_CD"
        Me.POL_NM.ReadOnly = True
        Me.POL_NM.RequiredFor = ""
        Me.POL_NM.Size = New System.Drawing.Size(181, 22)
        Me.POL_NM.TabIndex = 13
        Me.POL_NM.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.LabelFor = Nothing
        Me.Label24.Location = New System.Drawing.Point(356, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 14)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Partner"
        Me.Localizer1.SetWordID(Me.Label24, "Partner")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(278, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 14)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Amount(Loc)"
        Me.Localizer1.SetWordID(Me.Label1, "Amount(Loc)")
        '
        'T_FARE_LOC_AMT
        '
        Me.T_FARE_LOC_AMT.AllowSpace = False
        Me.T_FARE_LOC_AMT.BindingPropertyName = "Text"
        Me.T_FARE_LOC_AMT.DefVal = ""
        Me.T_FARE_LOC_AMT.Format = "###,##0.##"
        Me.T_FARE_LOC_AMT.IsDataStateAware = True
        Me.T_FARE_LOC_AMT.Location = New System.Drawing.Point(365, 5)
        Me.T_FARE_LOC_AMT.Name = "T_FARE_LOC_AMT"
        Me.T_FARE_LOC_AMT.NextFocus = "WG1"
        Me.T_FARE_LOC_AMT.ReadOnly = True
        Me.T_FARE_LOC_AMT.RequiredFor = ""
        Me.T_FARE_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.T_FARE_LOC_AMT.TabIndex = 1
        Me.T_FARE_LOC_AMT.Text = "0"
        Me.T_FARE_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_FARE_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        Me.T_FARE_LOC_AMT.Value = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PRE_SLIP_YYMM)
        Me.PanelControl1.Controls.Add(Me.INS_USR)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.INS_USR_NM)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.CUST_CD)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.Label22)
        Me.PanelControl1.Controls.Add(Me.DATE_TO)
        Me.PanelControl1.Controls.Add(Me.PTN_INV_NO)
        Me.PanelControl1.Controls.Add(Me.INV_NO)
        Me.PanelControl1.Controls.Add(Me.Label21)
        Me.PanelControl1.Controls.Add(Me.DATE_FROM)
        Me.PanelControl1.Controls.Add(Me.POL_CD)
        Me.PanelControl1.Controls.Add(Me.Label23)
        Me.PanelControl1.Controls.Add(Me.HBL_NO)
        Me.PanelControl1.Controls.Add(Me.Label20)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.Label26)
        Me.PanelControl1.Controls.Add(Me.POL_NM)
        Me.PanelControl1.Controls.Add(Me.MBL_NO)
        Me.PanelControl1.Controls.Add(Me.Label18)
        Me.PanelControl1.Controls.Add(Me.POD_CD)
        Me.PanelControl1.Controls.Add(Me.Label19)
        Me.PanelControl1.Controls.Add(Me.CUST_NM)
        Me.PanelControl1.Controls.Add(Me.POD_NM)
        Me.PanelControl1.Controls.Add(Me.Label24)
        Me.PanelControl1.Controls.Add(Me.SVC_TYPE)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1245, 82)
        Me.PanelControl1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        '
        'PRE_SLIP_YYMM
        '
        Me.PRE_SLIP_YYMM.DefVal = Nothing
        Me.PRE_SLIP_YYMM.IsDataStateAware = True
        Me.PRE_SLIP_YYMM.Location = New System.Drawing.Point(1057, 56)
        Me.PRE_SLIP_YYMM.Mask = "####-##"
        Me.PRE_SLIP_YYMM.Name = "PRE_SLIP_YYMM"
        Me.PRE_SLIP_YYMM.NextFocus = "DATE_FROM"
        Me.PRE_SLIP_YYMM.RequiredFor = ""
        Me.PRE_SLIP_YYMM.Size = New System.Drawing.Size(66, 22)
        Me.PRE_SLIP_YYMM.TabIndex = 11
        Me.PRE_SLIP_YYMM.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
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
        Me.INS_USR.Location = New System.Drawing.Point(1057, 8)
        Me.INS_USR.MaxLength = 10
        Me.INS_USR.Name = "INS_USR"
        Me.INS_USR.NextFocus = "PRE_SLIP_YYMM"
        Me.INS_USR.RequiredFor = ""
        Me.INS_USR.SearchPopup = "CodeMaster"
        Me.INS_USR.Size = New System.Drawing.Size(81, 22)
        Me.INS_USR.SuppressValidateCode = False
        Me.INS_USR.TabIndex = 10
        Me.INS_USR.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        Me.INS_USR.ValidateKeys = "UserCode:@INS_USR"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.LabelFor = Nothing
        Me.Label5.Location = New System.Drawing.Point(960, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 14)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Account Month"
        Me.Localizer1.SetWordID(Me.Label5, "")
        '
        'INS_USR_NM
        '
        Me.INS_USR_NM.DefVal = ""
        Me.INS_USR_NM.IsDataStateAware = True
        Me.INS_USR_NM.Location = New System.Drawing.Point(1057, 31)
        Me.INS_USR_NM.MaxLength = 50
        Me.INS_USR_NM.Name = "INS_USR_NM"
        Me.INS_USR_NM.NextFocus = "HBL_TYPE"
        Me.INS_USR_NM.ReadOnly = True
        Me.INS_USR_NM.RequiredFor = ""
        Me.INS_USR_NM.Size = New System.Drawing.Size(183, 22)
        Me.INS_USR_NM.TabIndex = 15
        Me.INS_USR_NM.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.LabelFor = Nothing
        Me.Label6.Location = New System.Drawing.Point(1000, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 14)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "USER ID"
        Me.Localizer1.SetWordID(Me.Label6, "USER ID")
        '
        'CUST_CD
        '
        Me.CUST_CD.AutoSuggestion = False
        Me.CUST_CD.CodeType = "CALRENOR.CodeService.Customer"
        Me.CUST_CD.DataParams = "Type:'PARTNER'"
        Me.CUST_CD.DefVal = ""
        Me.CUST_CD.DisplayParams = "Code:@CUST_CD,Name:@CUST_NM"
        Me.CUST_CD.EditPopup = ""
        Me.CUST_CD.IconVisible = True
        Me.CUST_CD.IsDataStateAware = True
        Me.CUST_CD.KeepIntegrity = True
        Me.CUST_CD.Location = New System.Drawing.Point(408, 8)
        Me.CUST_CD.MaxLength = 10
        Me.CUST_CD.Name = "CUST_CD"
        Me.CUST_CD.NextFocus = "SVC_TYPE"
        Me.CUST_CD.RequiredFor = ""
        Me.CUST_CD.SearchPopup = "Customer"
        Me.CUST_CD.Size = New System.Drawing.Size(81, 22)
        Me.CUST_CD.SuppressValidateCode = False
        Me.CUST_CD.TabIndex = 2
        Me.CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        Me.CUST_CD.ValidateKeys = "CustomerCode:@CUST_CD"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(680, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 14)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Partner Inv No."
        Me.Localizer1.SetWordID(Me.Label3, "Partner Inv No.")
        '
        'DATE_TO
        '
        Me.DATE_TO.IconVisible = True
        Me.DATE_TO.IsDataStateAware = True
        Me.DATE_TO.Location = New System.Drawing.Point(213, 8)
        Me.DATE_TO.Name = "DATE_TO"
        Me.DATE_TO.NextFocus = "CUST_CD"
        Me.DATE_TO.RequiredFor = ""
        Me.DATE_TO.Size = New System.Drawing.Size(98, 22)
        Me.DATE_TO.TabIndex = 1
        Me.Localizer1.SetWordID(Me.DATE_TO, "")
        '
        'PTN_INV_NO
        '
        Me.PTN_INV_NO.DefVal = ""
        Me.PTN_INV_NO.IsDataStateAware = True
        Me.PTN_INV_NO.Location = New System.Drawing.Point(776, 55)
        Me.PTN_INV_NO.MaxLength = 25
        Me.PTN_INV_NO.Name = "PTN_INV_NO"
        Me.PTN_INV_NO.NextFocus = "INS_USR"
        Me.PTN_INV_NO.RequiredFor = ""
        Me.PTN_INV_NO.Size = New System.Drawing.Size(172, 22)
        Me.PTN_INV_NO.TabIndex = 9
        Me.PTN_INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        '
        'DATE_FROM
        '
        Me.DATE_FROM.IconVisible = True
        Me.DATE_FROM.IsDataStateAware = True
        Me.DATE_FROM.Location = New System.Drawing.Point(82, 8)
        Me.DATE_FROM.Name = "DATE_FROM"
        Me.DATE_FROM.NextFocus = "DATE_TO"
        Me.DATE_FROM.RequiredFor = ""
        Me.DATE_FROM.Size = New System.Drawing.Size(98, 22)
        Me.DATE_FROM.TabIndex = 0
        Me.Localizer1.SetWordID(Me.DATE_FROM, "")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.LabelFor = Nothing
        Me.Label2.Location = New System.Drawing.Point(372, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 14)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "POD"
        Me.Localizer1.SetWordID(Me.Label2, "POD")
        '
        'CUST_NM
        '
        Me.CUST_NM.DefVal = ""
        Me.CUST_NM.IsDataStateAware = True
        Me.CUST_NM.Location = New System.Drawing.Point(492, 8)
        Me.CUST_NM.MaxLength = 50
        Me.CUST_NM.Name = "CUST_NM"
        Me.CUST_NM.NextFocus = "SVC_TYPE"
        Me.CUST_NM.ReadOnly = True
        Me.CUST_NM.RequiredFor = ""
        Me.CUST_NM.Size = New System.Drawing.Size(181, 22)
        Me.CUST_NM.TabIndex = 12
        Me.CUST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.LabelFor = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 14)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Amount"
        Me.Localizer1.SetWordID(Me.Label4, "Amount")
        '
        'T_FARE_AMT
        '
        Me.T_FARE_AMT.AllowSpace = False
        Me.T_FARE_AMT.BindingPropertyName = "Text"
        Me.T_FARE_AMT.DefVal = ""
        Me.T_FARE_AMT.Format = "###,##0.##"
        Me.T_FARE_AMT.IsDataStateAware = True
        Me.T_FARE_AMT.Location = New System.Drawing.Point(83, 5)
        Me.T_FARE_AMT.Name = "T_FARE_AMT"
        Me.T_FARE_AMT.NextFocus = "WG1"
        Me.T_FARE_AMT.ReadOnly = True
        Me.T_FARE_AMT.RequiredFor = ""
        Me.T_FARE_AMT.Size = New System.Drawing.Size(145, 22)
        Me.T_FARE_AMT.TabIndex = 0
        Me.T_FARE_AMT.Text = "0"
        Me.T_FARE_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_FARE_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        Me.T_FARE_AMT.Value = 0
        '
        'WG1
        '
        Me.WG1.AllowClientBinding = True
        Me.WG1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG1.DeleteRowConfirmation = True
        Me.WG1.DisplayCurrentRow = False
        Me.WG1.IsDataStateAware = True
        Me.WG1.Location = New System.Drawing.Point(3, 87)
        Me.WG1.MainView = Me.bgv1
        Me.WG1.Name = "WG1"
        Me.WG1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.WG1.SaveLayout = False
        Me.WG1.Size = New System.Drawing.Size(1245, 482)
        Me.WG1.TabIndex = 1
        Me.WG1.TextCasing = CALRENOR.SC.UI.TextCasings.UpperCase
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.bgv1})
        '
        'bgv1
        '
        Me.bgv1.Appearance.BandPanel.Options.UseTextOptions = True
        Me.bgv1.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bgv1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.gridBand2, Me.gridBand3, Me.gridBand4, Me.gridBand5, Me.gridBand6, Me.gridBand7, Me.gridBand8, Me.gridBand9, Me.gridBand10, Me.gridBand11, Me.gridBand12, Me.gridBand13, Me.gridBand14, Me.gridBand15, Me.gridBand16, Me.gridBand17})
        Me.bgv1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.bgv1.GridControl = Me.WG1
        Me.bgv1.Name = "bgv1"
        Me.bgv1.OptionsBehavior.Editable = False
        Me.bgv1.OptionsBehavior.ReadOnly = True
        Me.bgv1.OptionsPrint.AutoWidth = False
        Me.bgv1.OptionsPrint.PrintHeader = False
        Me.bgv1.OptionsView.ShowBands = False
        Me.bgv1.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Seq"
        Me.GridBand1.Columns.Add(Me.GridColumn1)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 40
        Me.Localizer1.SetWordID(Me.GridBand1, "Seq")
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "Seq"
        Me.GridColumn1.FieldName = "SEQ"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.Width = 40
        Me.Localizer1.SetWordID(Me.GridColumn1, "Seq")
        '
        'gridBand2
        '
        Me.gridBand2.Caption = "D/C Note No"
        Me.gridBand2.Columns.Add(Me.GridColumn2)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.Width = 119
        Me.Localizer1.SetWordID(Me.gridBand2, "D/C Note No")
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "D/C Note No"
        Me.GridColumn2.FieldName = "INV_NO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.Width = 119
        Me.Localizer1.SetWordID(Me.GridColumn2, "D/C Note No")
        '
        'gridBand3
        '
        Me.gridBand3.Caption = "Partner"
        Me.gridBand3.Columns.Add(Me.GridColumn3)
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.Width = 77
        Me.Localizer1.SetWordID(Me.gridBand3, "Partner")
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "Partner"
        Me.GridColumn3.FieldName = "CUST_CD"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.Width = 77
        Me.Localizer1.SetWordID(Me.GridColumn3, "Partner")
        '
        'gridBand4
        '
        Me.gridBand4.Caption = "Master No"
        Me.gridBand4.Columns.Add(Me.GridColumn4)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.Width = 124
        Me.Localizer1.SetWordID(Me.gridBand4, "Master No")
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Master No"
        Me.GridColumn4.FieldName = "MBL_NO"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.Width = 124
        Me.Localizer1.SetWordID(Me.GridColumn4, "Master No")
        '
        'gridBand5
        '
        Me.gridBand5.Caption = "gridBand5"
        Me.gridBand5.Columns.Add(Me.GridColumn5)
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.Visible = False
        Me.gridBand5.Width = 75
        Me.Localizer1.SetWordID(Me.gridBand5, "gridBand5")
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.FieldName = "SR_NO"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        '
        'gridBand6
        '
        Me.gridBand6.Caption = "Amount"
        Me.gridBand6.Columns.Add(Me.GridColumn6)
        Me.gridBand6.Name = "gridBand6"
        Me.gridBand6.Width = 86
        Me.Localizer1.SetWordID(Me.gridBand6, "Amount")
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "Amount"
        Me.GridColumn6.DisplayFormat.FormatString = "#,###,##0.00"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "FARE_AMT"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.Width = 86
        Me.Localizer1.SetWordID(Me.GridColumn6, "Amount")
        '
        'gridBand7
        '
        Me.gridBand7.Caption = "Amount(Loc)"
        Me.gridBand7.Columns.Add(Me.GridColumn7)
        Me.gridBand7.Name = "gridBand7"
        Me.gridBand7.Width = 86
        Me.Localizer1.SetWordID(Me.gridBand7, "Amount(Loc)")
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "Amount(Loc)"
        Me.GridColumn7.DisplayFormat.FormatString = "#,###,##0"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "FARE_LOC_AMT"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.Width = 86
        Me.Localizer1.SetWordID(Me.GridColumn7, "Amount(Loc)")
        '
        'gridBand8
        '
        Me.gridBand8.Caption = "ETD"
        Me.gridBand8.Columns.Add(Me.GridColumn8)
        Me.gridBand8.Name = "gridBand8"
        Me.gridBand8.Width = 71
        Me.Localizer1.SetWordID(Me.gridBand8, "ETD")
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "ETD"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn8.FieldName = "ETD"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.Width = 71
        Me.Localizer1.SetWordID(Me.GridColumn8, "ETD")
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "9999-99-99"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Regular
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'gridBand9
        '
        Me.gridBand9.Caption = "ETA"
        Me.gridBand9.Columns.Add(Me.GridColumn9)
        Me.gridBand9.Name = "gridBand9"
        Me.gridBand9.Width = 73
        Me.Localizer1.SetWordID(Me.gridBand9, "ETA")
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "ETA"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn9.FieldName = "ETA"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.Width = 73
        Me.Localizer1.SetWordID(Me.GridColumn9, "ETA")
        '
        'gridBand10
        '
        Me.gridBand10.Caption = "POL"
        Me.gridBand10.Columns.Add(Me.GridColumn10)
        Me.gridBand10.Name = "gridBand10"
        Me.gridBand10.Width = 86
        Me.Localizer1.SetWordID(Me.gridBand10, "POL")
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "POL"
        Me.GridColumn10.FieldName = "POL_CD"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.Width = 86
        Me.Localizer1.SetWordID(Me.GridColumn10, "POL")
        '
        'gridBand11
        '
        Me.gridBand11.Caption = "POD"
        Me.gridBand11.Columns.Add(Me.GridColumn11)
        Me.gridBand11.Name = "gridBand11"
        Me.gridBand11.Width = 86
        Me.Localizer1.SetWordID(Me.gridBand11, "POD")
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "POD"
        Me.GridColumn11.FieldName = "POD_CD"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.Width = 86
        Me.Localizer1.SetWordID(Me.GridColumn11, "POD")
        '
        'gridBand12
        '
        Me.gridBand12.Caption = "OFFICE"
        Me.gridBand12.Columns.Add(Me.GridColumn12)
        Me.gridBand12.Name = "gridBand12"
        Me.gridBand12.Width = 86
        Me.Localizer1.SetWordID(Me.gridBand12, "OFFICE")
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "OFFICE"
        Me.GridColumn12.FieldName = "OFFICE_CD"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.Width = 86
        Me.Localizer1.SetWordID(Me.GridColumn12, "OFFICE")
        '
        'gridBand13
        '
        Me.gridBand13.Caption = "Slip No"
        Me.gridBand13.Columns.Add(Me.GridColumn13)
        Me.gridBand13.Name = "gridBand13"
        Me.gridBand13.Width = 86
        Me.Localizer1.SetWordID(Me.gridBand13, "Slip No")
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "Slip No"
        Me.GridColumn13.FieldName = "SLIP_NO"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.Width = 86
        Me.Localizer1.SetWordID(Me.GridColumn13, "Slip No")
        '
        'gridBand14
        '
        Me.gridBand14.Caption = "gridBand14"
        Me.gridBand14.Columns.Add(Me.GridColumn14)
        Me.gridBand14.Name = "gridBand14"
        Me.gridBand14.Visible = False
        Me.gridBand14.Width = 75
        Me.Localizer1.SetWordID(Me.gridBand14, "gridBand14")
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "GridColumn14"
        Me.GridColumn14.FieldName = "TAX_BILL_NO"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.Localizer1.SetWordID(Me.GridColumn14, "GridColumn14")
        '
        'gridBand15
        '
        Me.gridBand15.Caption = "Partner Inv No"
        Me.gridBand15.Columns.Add(Me.GridColumn15)
        Me.gridBand15.Name = "gridBand15"
        Me.gridBand15.Width = 129
        Me.Localizer1.SetWordID(Me.gridBand15, "Partner Inv No")
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "Partner Inv No"
        Me.GridColumn15.FieldName = "PTN_INV_NO"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.Width = 129
        Me.Localizer1.SetWordID(Me.GridColumn15, "Partner Inv No")
        '
        'gridBand16
        '
        Me.gridBand16.Caption = "SEA/AIR"
        Me.gridBand16.Columns.Add(Me.GridColumn16)
        Me.gridBand16.Name = "gridBand16"
        Me.gridBand16.Width = 95
        Me.Localizer1.SetWordID(Me.gridBand16, "SEA/AIR")
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "SEA/AIR"
        Me.GridColumn16.FieldName = "SVC_TYPE"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.Width = 95
        Me.Localizer1.SetWordID(Me.GridColumn16, "SEA/AIR")
        '
        'gridBand17
        '
        Me.gridBand17.Caption = "gridBand17"
        Me.gridBand17.Columns.Add(Me.GridColumn17)
        Me.gridBand17.Name = "gridBand17"
        Me.gridBand17.Visible = False
        Me.gridBand17.Width = 75
        Me.Localizer1.SetWordID(Me.gridBand17, "gridBand17")
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "GridColumn17"
        Me.GridColumn17.FieldName = "MBL_HBL_TYPE"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.Localizer1.SetWordID(Me.GridColumn17, "GridColumn17")
        '
        'palAutoButton
        '
        Me.palAutoButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.palAutoButton.Controls.Add(Me.btnExcel)
        Me.palAutoButton.Controls.Add(Me.btnSearch)
        Me.palAutoButton.Location = New System.Drawing.Point(6, 5)
        Me.palAutoButton.Name = "palAutoButton"
        Me.palAutoButton.Size = New System.Drawing.Size(1252, 32)
        Me.palAutoButton.TabIndex = 3
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.T_FARE_LOC_AMT)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.T_FARE_AMT)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 576)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1245, 32)
        Me.PanelControl2.TabIndex = 2
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.PanelControl2)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1254, 614)
        Me.Panel1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        Me.Localizer1.SetWordID(Me.Label22, "D/C Note No.")
        Me.Localizer1.SetWordID(Me.Label21, "House No")
        Me.Localizer1.SetWordID(Me.INV_NO, "")
        Me.Localizer1.SetWordID(Me.Label26, "POL")
        Me.Localizer1.SetWordID(Me.Label20, "Billing Date")
        Me.Localizer1.SetWordID(Me.HBL_NO, "")
        Me.Localizer1.SetWordID(Me.MBL_NO, "")
        Me.Localizer1.SetWordID(Me.POD_CD, "")
        Me.Localizer1.SetWordID(Me.Label19, "Sea/Air")
        Me.Localizer1.SetWordID(Me.SVC_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.POL_CD, "")
        Me.Localizer1.SetWordID(Me.POD_NM, "")
        Me.Localizer1.SetWordID(Me.Label18, "~")
        Me.Localizer1.SetWordID(Me.Label23, "Master No")
        Me.Localizer1.SetWordID(Me.POL_NM, "")
        Me.Localizer1.SetWordID(Me.Label24, "Partner")
        Me.Localizer1.SetWordID(Me.Label1, "Amount(Loc)")
        Me.Localizer1.SetWordID(Me.T_FARE_LOC_AMT, "0")
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        Me.Localizer1.SetWordID(Me.INS_USR, "")
        Me.Localizer1.SetWordID(Me.Label5, "Account Month")
        Me.Localizer1.SetWordID(Me.INS_USR_NM, "")
        Me.Localizer1.SetWordID(Me.Label6, "USER ID")
        Me.Localizer1.SetWordID(Me.CUST_CD, "")
        Me.Localizer1.SetWordID(Me.Label3, "Partner Inv No.")
        Me.Localizer1.SetWordID(Me.DATE_TO, "")
        Me.Localizer1.SetWordID(Me.PTN_INV_NO, "")
        Me.Localizer1.SetWordID(Me.DATE_FROM, "")
        Me.Localizer1.SetWordID(Me.Label2, "POD")
        Me.Localizer1.SetWordID(Me.CUST_NM, "")
        Me.Localizer1.SetWordID(Me.Label4, "Amount")
        Me.Localizer1.SetWordID(Me.T_FARE_AMT, "0")
        Me.Localizer1.SetWordID(Me.WG1, "")
        Me.Localizer1.SetWordID(Me.GridBand1, "Seq")
        Me.Localizer1.SetWordID(Me.GridColumn1, "Seq")
        Me.Localizer1.SetWordID(Me.gridBand2, "D/C Note No")
        Me.Localizer1.SetWordID(Me.GridColumn2, "D/C Note No")
        Me.Localizer1.SetWordID(Me.gridBand3, "Partner")
        Me.Localizer1.SetWordID(Me.GridColumn3, "Partner")
        Me.Localizer1.SetWordID(Me.gridBand4, "Master No")
        Me.Localizer1.SetWordID(Me.GridColumn4, "Master No")
        Me.Localizer1.SetWordID(Me.gridBand5, "gridBand5")
        Me.Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        Me.Localizer1.SetWordID(Me.gridBand6, "Amount")
        Me.Localizer1.SetWordID(Me.GridColumn6, "Amount")
        Me.Localizer1.SetWordID(Me.gridBand7, "Amount(Loc)")
        Me.Localizer1.SetWordID(Me.GridColumn7, "Amount(Loc)")
        Me.Localizer1.SetWordID(Me.gridBand8, "ETD")
        Me.Localizer1.SetWordID(Me.GridColumn8, "ETD")
        Me.Localizer1.SetWordID(Me.gridBand9, "ETA")
        Me.Localizer1.SetWordID(Me.GridColumn9, "ETA")
        Me.Localizer1.SetWordID(Me.gridBand10, "POL")
        Me.Localizer1.SetWordID(Me.GridColumn10, "POL")
        Me.Localizer1.SetWordID(Me.gridBand11, "POD")
        Me.Localizer1.SetWordID(Me.GridColumn11, "POD")
        Me.Localizer1.SetWordID(Me.gridBand12, "OFFICE")
        Me.Localizer1.SetWordID(Me.GridColumn12, "OFFICE")
        Me.Localizer1.SetWordID(Me.gridBand13, "Slip No")
        Me.Localizer1.SetWordID(Me.GridColumn13, "Slip No")
        Me.Localizer1.SetWordID(Me.gridBand14, "gridBand14")
        Me.Localizer1.SetWordID(Me.GridColumn14, "GridColumn14")
        Me.Localizer1.SetWordID(Me.gridBand15, "Partner Inv No")
        Me.Localizer1.SetWordID(Me.GridColumn15, "Partner Inv No")
        Me.Localizer1.SetWordID(Me.gridBand16, "SEA/AIR")
        Me.Localizer1.SetWordID(Me.GridColumn16, "SEA/AIR")
        Me.Localizer1.SetWordID(Me.gridBand17, "gridBand17")
        Me.Localizer1.SetWordID(Me.GridColumn17, "GridColumn17")
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'StlDcn01L
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "StlDcn01L"
        Me.Text = "D/C Note Search"
        Me.Localizer1.SetWordID(Me, "")
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dlgSaveExcel As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnSearch As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnExcel As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents SVC_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents Label18 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label22 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label21 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents INV_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label26 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label20 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents HBL_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents MBL_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents POD_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label19 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents POL_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents POD_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label23 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents POL_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label24 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label1 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents T_FARE_LOC_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DATE_TO As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents DATE_FROM As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents Label2 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label3 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents PTN_INV_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents CUST_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label4 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents T_FARE_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents WG1 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents bgv1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents palAutoButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Localizer1 As CALRENOR.SC.UI.SCControls.Localizer
    Friend WithEvents PRE_SLIP_YYMM As CALRENOR.SC.UI.SCControls.MaskedTextBox
    Friend WithEvents INS_USR As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label5 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents INS_USR_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label6 As CALRENOR.SC.UI.SCControls.Label

End Class
