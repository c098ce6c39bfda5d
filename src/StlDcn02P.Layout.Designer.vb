Partial Class StlDcn02P
    Inherits CALRENOR.SC.UI.SCView

    'Windows Form 디자이너에 필요한 메서드입니다.
    '이 메서드를 수정하는 데는 Windows Form 디자이너를 사용합니다.
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StlDcn02P))
        Me.dlgSaveExcel = New System.Windows.Forms.SaveFileDialog
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.DEPT_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.DEPT_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.Label31 = New CALRENOR.SC.UI.SCControls.Label
        Me.PRE_SLIP_YYMM = New CALRENOR.SC.UI.SCControls.MaskedTextBox
        Me.INS_USR = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.Label26 = New CALRENOR.SC.UI.SCControls.Label
        Me.INS_USR_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label27 = New CALRENOR.SC.UI.SCControls.Label
        Me.POD = New CALRENOR.SC.UI.SCControls.CheckBox
        Me.POL = New CALRENOR.SC.UI.SCControls.CheckBox
        Me.NOTI = New CALRENOR.SC.UI.SCControls.CheckBox
        Me.PIC_CD = New CALRENOR.SC.UI.SCControls.CheckBox
        Me.CNEE = New CALRENOR.SC.UI.SCControls.CheckBox
        Me.CNTR = New CALRENOR.SC.UI.SCControls.CheckBox
        Me.SHPR = New CALRENOR.SC.UI.SCControls.CheckBox
        Me.btnSlip = New CALRENOR.SC.UI.SCControls.Button
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label8 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label9 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label7 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label10 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label
        Me.lblINV_YMD = New CALRENOR.SC.UI.SCControls.Label
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label
        Me.INV_GRP_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.CUST_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.DR_CR = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.REPORT_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.TO_YMD = New CALRENOR.SC.UI.SCControls.DateBox
        Me.FR_YMD = New CALRENOR.SC.UI.SCControls.DateBox
        Me.UNSTLE_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.EX_IM_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.SLIP_YN = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.REQ_SVC = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button
        Me.btnPrint = New CALRENOR.SC.UI.SCControls.Button
        Me.btnExcel = New CALRENOR.SC.UI.SCControls.Button
        Me.btnSave = New CALRENOR.SC.UI.SCControls.Button
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.WG2 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.WG3 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnDelete = New CALRENOR.SC.UI.SCControls.Button
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnRemarkUpdate = New CALRENOR.SC.UI.SCControls.Button
        Me.TAX_RMK = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label32 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label30 = New CALRENOR.SC.UI.SCControls.Label
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer(Me.components)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.POD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOTI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC_CD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CNEE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CNTR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SHPR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.DEPT_NM)
        Me.PanelControl2.Controls.Add(Me.DEPT_CD)
        Me.PanelControl2.Controls.Add(Me.Label31)
        Me.PanelControl2.Controls.Add(Me.PRE_SLIP_YYMM)
        Me.PanelControl2.Controls.Add(Me.INS_USR)
        Me.PanelControl2.Controls.Add(Me.Label26)
        Me.PanelControl2.Controls.Add(Me.INS_USR_NM)
        Me.PanelControl2.Controls.Add(Me.Label27)
        Me.PanelControl2.Controls.Add(Me.POD)
        Me.PanelControl2.Controls.Add(Me.POL)
        Me.PanelControl2.Controls.Add(Me.NOTI)
        Me.PanelControl2.Controls.Add(Me.PIC_CD)
        Me.PanelControl2.Controls.Add(Me.CNEE)
        Me.PanelControl2.Controls.Add(Me.CNTR)
        Me.PanelControl2.Controls.Add(Me.SHPR)
        Me.PanelControl2.Controls.Add(Me.btnSlip)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.lblINV_YMD)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.INV_GRP_NO)
        Me.PanelControl2.Controls.Add(Me.CUST_NM)
        Me.PanelControl2.Controls.Add(Me.CUST_CD)
        Me.PanelControl2.Controls.Add(Me.DR_CR)
        Me.PanelControl2.Controls.Add(Me.REPORT_TYPE)
        Me.PanelControl2.Controls.Add(Me.TO_YMD)
        Me.PanelControl2.Controls.Add(Me.FR_YMD)
        Me.PanelControl2.Controls.Add(Me.UNSTLE_TYPE)
        Me.PanelControl2.Controls.Add(Me.EX_IM_TYPE)
        Me.PanelControl2.Controls.Add(Me.SLIP_YN)
        Me.PanelControl2.Controls.Add(Me.REQ_SVC)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1247, 95)
        Me.PanelControl2.TabIndex = 0
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        '
        'DEPT_NM
        '
        Me.DEPT_NM.DefVal = ""
        Me.DEPT_NM.IsDataStateAware = True
        Me.DEPT_NM.Location = New System.Drawing.Point(1082, 48)
        Me.DEPT_NM.MaxLength = 30
        Me.DEPT_NM.Name = "DEPT_NM"
        Me.DEPT_NM.NextFocus = "WG1"
        Me.DEPT_NM.ReadOnly = True
        Me.DEPT_NM.RequiredFor = ""
        Me.DEPT_NM.Size = New System.Drawing.Size(148, 22)
        Me.DEPT_NM.TabIndex = 21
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
        Me.DEPT_CD.Location = New System.Drawing.Point(1005, 48)
        Me.DEPT_CD.MaxLength = 10
        Me.DEPT_CD.Name = "DEPT_CD"
        Me.DEPT_CD.NextFocus = "PRE_SLIP_YYMM"
        Me.DEPT_CD.RequiredFor = ""
        Me.DEPT_CD.SearchPopup = "CodeMaster"
        Me.DEPT_CD.Size = New System.Drawing.Size(76, 22)
        Me.DEPT_CD.SuppressValidateCode = False
        Me.DEPT_CD.TabIndex = 14
        Me.DEPT_CD.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.DEPT_CD.ValidateKeys = ""
        '
        'Label31
        '
        Me.Label31.LabelFor = Nothing
        Me.Label31.Location = New System.Drawing.Point(929, 52)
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
        Me.PRE_SLIP_YYMM.Location = New System.Drawing.Point(1005, 71)
        Me.PRE_SLIP_YYMM.Mask = "####-##"
        Me.PRE_SLIP_YYMM.Name = "PRE_SLIP_YYMM"
        Me.PRE_SLIP_YYMM.NextFocus = "FR_YMD"
        Me.PRE_SLIP_YYMM.RequiredFor = ""
        Me.PRE_SLIP_YYMM.Size = New System.Drawing.Size(66, 22)
        Me.PRE_SLIP_YYMM.TabIndex = 15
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
        Me.INS_USR.Location = New System.Drawing.Point(721, 48)
        Me.INS_USR.MaxLength = 10
        Me.INS_USR.Name = "INS_USR"
        Me.INS_USR.NextFocus = "DEPT_CD"
        Me.INS_USR.RequiredFor = ""
        Me.INS_USR.SearchPopup = "CodeMaster"
        Me.INS_USR.Size = New System.Drawing.Size(81, 22)
        Me.INS_USR.SuppressValidateCode = False
        Me.INS_USR.TabIndex = 13
        Me.INS_USR.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.INS_USR.ValidateKeys = "UserCode:@INS_USR"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.LabelFor = Nothing
        Me.Label26.Location = New System.Drawing.Point(898, 75)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(103, 14)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "* Account Month"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label26, "* Account Month")
        '
        'INS_USR_NM
        '
        Me.INS_USR_NM.DefVal = ""
        Me.INS_USR_NM.IsDataStateAware = True
        Me.INS_USR_NM.Location = New System.Drawing.Point(805, 48)
        Me.INS_USR_NM.MaxLength = 50
        Me.INS_USR_NM.Name = "INS_USR_NM"
        Me.INS_USR_NM.NextFocus = "HBL_TYPE"
        Me.INS_USR_NM.ReadOnly = True
        Me.INS_USR_NM.RequiredFor = ""
        Me.INS_USR_NM.Size = New System.Drawing.Size(116, 22)
        Me.INS_USR_NM.TabIndex = 20
        Me.INS_USR_NM.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.LabelFor = Nothing
        Me.Label27.Location = New System.Drawing.Point(665, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 14)
        Me.Label27.TabIndex = 26
        Me.Label27.Text = "USER ID"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label27, "USER ID")
        '
        'POD
        '
        Me.POD.BindingPropertyName = "YesNo"
        Me.POD.DefVal = False
        Me.POD.IsDataStateAware = True
        Me.POD.Location = New System.Drawing.Point(583, 70)
        Me.POD.Name = "POD"
        Me.POD.NextFocus = "INS_USR"
        Me.POD.Properties.Caption = "Discharge "
        Me.POD.RequiredFor = ""
        Me.POD.Size = New System.Drawing.Size(78, 19)
        Me.POD.TabIndex = 12
        Me.Localizer1.SetWordID(Me.POD, "Discharge")
        Me.POD.YesNo = "N"
        '
        'POL
        '
        Me.POL.BindingPropertyName = "YesNo"
        Me.POL.DefVal = False
        Me.POL.IsDataStateAware = True
        Me.POL.Location = New System.Drawing.Point(504, 70)
        Me.POL.Name = "POL"
        Me.POL.NextFocus = "POD"
        Me.POL.Properties.Caption = "Loading"
        Me.POL.RequiredFor = ""
        Me.POL.Size = New System.Drawing.Size(78, 19)
        Me.POL.TabIndex = 11
        Me.Localizer1.SetWordID(Me.POL, "Loading")
        Me.POL.YesNo = "N"
        '
        'NOTI
        '
        Me.NOTI.BindingPropertyName = "YesNo"
        Me.NOTI.DefVal = False
        Me.NOTI.IsDataStateAware = True
        Me.NOTI.Location = New System.Drawing.Point(504, 50)
        Me.NOTI.Name = "NOTI"
        Me.NOTI.NextFocus = "CNTR"
        Me.NOTI.Properties.Caption = "Notify"
        Me.NOTI.RequiredFor = ""
        Me.NOTI.Size = New System.Drawing.Size(78, 19)
        Me.NOTI.TabIndex = 8
        Me.Localizer1.SetWordID(Me.NOTI, "Notify")
        Me.NOTI.YesNo = "N"
        '
        'PIC_CD
        '
        Me.PIC_CD.BindingPropertyName = "YesNo"
        Me.PIC_CD.DefVal = False
        Me.PIC_CD.IsDataStateAware = True
        Me.PIC_CD.Location = New System.Drawing.Point(420, 70)
        Me.PIC_CD.Name = "PIC_CD"
        Me.PIC_CD.NextFocus = "POL"
        Me.PIC_CD.Properties.Caption = "PIC"
        Me.PIC_CD.RequiredFor = ""
        Me.PIC_CD.Size = New System.Drawing.Size(78, 19)
        Me.PIC_CD.TabIndex = 10
        Me.Localizer1.SetWordID(Me.PIC_CD, "PIC")
        Me.PIC_CD.YesNo = "N"
        '
        'CNEE
        '
        Me.CNEE.BindingPropertyName = "YesNo"
        Me.CNEE.DefVal = False
        Me.CNEE.IsDataStateAware = True
        Me.CNEE.Location = New System.Drawing.Point(420, 50)
        Me.CNEE.Name = "CNEE"
        Me.CNEE.NextFocus = "NOTI"
        Me.CNEE.Properties.Caption = "Consignee"
        Me.CNEE.RequiredFor = ""
        Me.CNEE.Size = New System.Drawing.Size(78, 19)
        Me.CNEE.TabIndex = 7
        Me.Localizer1.SetWordID(Me.CNEE, "Consignee")
        Me.CNEE.YesNo = "N"
        '
        'CNTR
        '
        Me.CNTR.BindingPropertyName = "YesNo"
        Me.CNTR.DefVal = False
        Me.CNTR.IsDataStateAware = True
        Me.CNTR.Location = New System.Drawing.Point(338, 70)
        Me.CNTR.Name = "CNTR"
        Me.CNTR.NextFocus = "PIC_CD"
        Me.CNTR.Properties.Caption = "Container"
        Me.CNTR.RequiredFor = ""
        Me.CNTR.Size = New System.Drawing.Size(78, 19)
        Me.CNTR.TabIndex = 9
        Me.Localizer1.SetWordID(Me.CNTR, "Container")
        Me.CNTR.YesNo = "N"
        '
        'SHPR
        '
        Me.SHPR.BindingPropertyName = "YesNo"
        Me.SHPR.DefVal = False
        Me.SHPR.IsDataStateAware = True
        Me.SHPR.Location = New System.Drawing.Point(338, 50)
        Me.SHPR.Name = "SHPR"
        Me.SHPR.NextFocus = "CNEE"
        Me.SHPR.Properties.Caption = "Shipper"
        Me.SHPR.RequiredFor = ""
        Me.SHPR.Size = New System.Drawing.Size(78, 19)
        Me.SHPR.TabIndex = 6
        Me.Localizer1.SetWordID(Me.SHPR, "Shipper")
        Me.SHPR.YesNo = "N"
        '
        'btnSlip
        '
        Me.btnSlip.Action = ""
        Me.btnSlip.ButtonType = CALRENOR.SC.UI.ButtonTypes.Normal
        Me.btnSlip.Location = New System.Drawing.Point(608, 25)
        Me.btnSlip.Name = "btnSlip"
        Me.btnSlip.Size = New System.Drawing.Size(66, 23)
        Me.btnSlip.TabIndex = 21
        Me.btnSlip.Text = "Slip"
        Me.Localizer1.SetWordID(Me.btnSlip, "Slip")
        '
        'Label4
        '
        Me.Label4.LabelFor = Nothing
        Me.Label4.Location = New System.Drawing.Point(784, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Partner(Group)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label4, "Partner(Group)")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.LabelFor = Nothing
        Me.Label8.Location = New System.Drawing.Point(995, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 14)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Debit/Credit"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label8, "Debit/Credit")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.LabelFor = Nothing
        Me.Label9.Location = New System.Drawing.Point(801, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 14)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Report Type"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label9, "Report Type")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.LabelFor = Nothing
        Me.Label7.Location = New System.Drawing.Point(250, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Inv. Group No"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label7, "Inv. Group No")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.LabelFor = Nothing
        Me.Label10.Location = New System.Drawing.Point(521, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 14)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "~"
        Me.Localizer1.SetWordID(Me.Label10, "~")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.LabelFor = Nothing
        Me.Label6.Location = New System.Drawing.Point(331, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 14)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Inv. Group No"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label6, "Inv. Group No")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.LabelFor = Nothing
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Unsettled"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label2, "Unsettled")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 14)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Slip(Y/N)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label3, "Slip(Y/N)")
        '
        'lblINV_YMD
        '
        Me.lblINV_YMD.AutoSize = True
        Me.lblINV_YMD.LabelFor = Nothing
        Me.lblINV_YMD.Location = New System.Drawing.Point(328, 6)
        Me.lblINV_YMD.Name = "lblINV_YMD"
        Me.lblINV_YMD.Size = New System.Drawing.Size(87, 14)
        Me.lblINV_YMD.TabIndex = 6
        Me.lblINV_YMD.Text = "* Invoice Date"
        Me.lblINV_YMD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.lblINV_YMD, "Invoice Date")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(15, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "* Service"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Localizer1.SetWordID(Me.Label1, "* Service")
        '
        'INV_GRP_NO
        '
        Me.INV_GRP_NO.DefVal = ""
        Me.INV_GRP_NO.IsDataStateAware = True
        Me.INV_GRP_NO.Location = New System.Drawing.Point(419, 25)
        Me.INV_GRP_NO.MaxLength = 20
        Me.INV_GRP_NO.Name = "INV_GRP_NO"
        Me.INV_GRP_NO.NextFocus = "SHPR"
        Me.INV_GRP_NO.RequiredFor = ""
        Me.INV_GRP_NO.Size = New System.Drawing.Size(181, 22)
        Me.INV_GRP_NO.TabIndex = 3
        Me.INV_GRP_NO.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'CUST_NM
        '
        Me.CUST_NM.DefVal = ""
        Me.CUST_NM.IsDataStateAware = True
        Me.CUST_NM.Location = New System.Drawing.Point(969, 3)
        Me.CUST_NM.MaxLength = 30
        Me.CUST_NM.Name = "CUST_NM"
        Me.CUST_NM.NextFocus = "SLIP_YN"
        Me.CUST_NM.ReadOnly = True
        Me.CUST_NM.RequiredFor = ""
        Me.CUST_NM.Size = New System.Drawing.Size(198, 22)
        Me.CUST_NM.TabIndex = 19
        Me.CUST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.None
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
        Me.CUST_CD.Location = New System.Drawing.Point(883, 3)
        Me.CUST_CD.MaxLength = 10
        Me.CUST_CD.Name = "CUST_CD"
        Me.CUST_CD.NextFocus = "INV_GRP_NO"
        Me.CUST_CD.RequiredFor = ""
        Me.CUST_CD.SearchPopup = "CodeMaster"
        Me.CUST_CD.Size = New System.Drawing.Size(83, 22)
        Me.CUST_CD.SuppressValidateCode = False
        Me.CUST_CD.TabIndex = 2
        Me.CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.CUST_CD.ValidateKeys = "CustomerCode:@CUST_CD"
        '
        'DR_CR
        '
        Me.DR_CR.CodeType = ""
        Me.DR_CR.ColumnWidths = ""
        Me.DR_CR.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Direct
        Me.DR_CR.DataParams = ""
        Me.DR_CR.DefVal = ""
        Me.DR_CR.DisplayMember = "NAME"
        Me.DR_CR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DR_CR.FormattingEnabled = True
        Me.DR_CR.IsDataStateAware = True
        Me.DR_CR.ItemDelimiter = ","
        Me.DR_CR.ItemTextList = "Debit,Credit"
        Me.DR_CR.ItemValueList = "DR,CR"
        Me.DR_CR.KeepIntegrity = True
        Me.DR_CR.Location = New System.Drawing.Point(1072, 25)
        Me.DR_CR.Name = "DR_CR"
        Me.DR_CR.NextFocus = "UNSTLE_TYPE"
        Me.DR_CR.NullText = "--Select--"
        Me.DR_CR.RequiredFor = ""
        Me.DR_CR.SearchKeys = ""
        Me.DR_CR.Size = New System.Drawing.Size(95, 22)
        Me.DR_CR.TabIndex = 5
        Me.DR_CR.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.DR_CR.ValueMember = "CODE"
        '
        'REPORT_TYPE
        '
        Me.REPORT_TYPE.CodeType = ""
        Me.REPORT_TYPE.ColumnWidths = ""
        Me.REPORT_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Direct
        Me.REPORT_TYPE.DataParams = ""
        Me.REPORT_TYPE.DefVal = "D"
        Me.REPORT_TYPE.DisplayMember = "NAME"
        Me.REPORT_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.REPORT_TYPE.FormattingEnabled = True
        Me.REPORT_TYPE.IsDataStateAware = True
        Me.REPORT_TYPE.ItemDelimiter = ","
        Me.REPORT_TYPE.ItemTextList = "Detail,Summary"
        Me.REPORT_TYPE.ItemValueList = "D,S"
        Me.REPORT_TYPE.KeepIntegrity = True
        Me.REPORT_TYPE.Location = New System.Drawing.Point(883, 25)
        Me.REPORT_TYPE.Name = "REPORT_TYPE"
        Me.REPORT_TYPE.NextFocus = "DR_CR"
        Me.REPORT_TYPE.NullText = "--Select--"
        Me.REPORT_TYPE.RequiredFor = ""
        Me.REPORT_TYPE.SearchKeys = ""
        Me.REPORT_TYPE.Size = New System.Drawing.Size(95, 22)
        Me.REPORT_TYPE.TabIndex = 4
        Me.REPORT_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.REPORT_TYPE.ValueMember = "CODE"
        '
        'TO_YMD
        '
        Me.TO_YMD.IconVisible = True
        Me.TO_YMD.IsDataStateAware = True
        Me.TO_YMD.Location = New System.Drawing.Point(539, 3)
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
        Me.FR_YMD.IsDataStateAware = True
        Me.FR_YMD.Location = New System.Drawing.Point(419, 3)
        Me.FR_YMD.Name = "FR_YMD"
        Me.FR_YMD.NextFocus = "TO_YMD"
        Me.FR_YMD.RequiredFor = ""
        Me.FR_YMD.Size = New System.Drawing.Size(98, 22)
        Me.FR_YMD.TabIndex = 0
        Me.Localizer1.SetWordID(Me.FR_YMD, "")
        '
        'UNSTLE_TYPE
        '
        Me.UNSTLE_TYPE.CodeType = ""
        Me.UNSTLE_TYPE.ColumnWidths = ""
        Me.UNSTLE_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Direct
        Me.UNSTLE_TYPE.DataParams = ""
        Me.UNSTLE_TYPE.DefVal = ""
        Me.UNSTLE_TYPE.DisplayMember = "NAME"
        Me.UNSTLE_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UNSTLE_TYPE.FormattingEnabled = True
        Me.UNSTLE_TYPE.IsDataStateAware = True
        Me.UNSTLE_TYPE.ItemDelimiter = ","
        Me.UNSTLE_TYPE.ItemTextList = "Unsettled"
        Me.UNSTLE_TYPE.ItemValueList = "Y"
        Me.UNSTLE_TYPE.KeepIntegrity = True
        Me.UNSTLE_TYPE.Location = New System.Drawing.Point(77, 52)
        Me.UNSTLE_TYPE.Name = "UNSTLE_TYPE"
        Me.UNSTLE_TYPE.NextFocus = "SHPR"
        Me.UNSTLE_TYPE.NullText = "--Select--"
        Me.UNSTLE_TYPE.RequiredFor = ""
        Me.UNSTLE_TYPE.SearchKeys = ""
        Me.UNSTLE_TYPE.Size = New System.Drawing.Size(84, 22)
        Me.UNSTLE_TYPE.TabIndex = 18
        Me.UNSTLE_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.UNSTLE_TYPE.ValueMember = "CODE"
        '
        'EX_IM_TYPE
        '
        Me.EX_IM_TYPE.CodeType = ""
        Me.EX_IM_TYPE.ColumnWidths = ""
        Me.EX_IM_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Direct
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
        Me.EX_IM_TYPE.Location = New System.Drawing.Point(169, 3)
        Me.EX_IM_TYPE.Name = "EX_IM_TYPE"
        Me.EX_IM_TYPE.NextFocus = "FR_YMD"
        Me.EX_IM_TYPE.NullText = "--Select--"
        Me.EX_IM_TYPE.RequiredFor = ""
        Me.EX_IM_TYPE.SearchKeys = ""
        Me.EX_IM_TYPE.Size = New System.Drawing.Size(84, 22)
        Me.EX_IM_TYPE.TabIndex = 16
        Me.EX_IM_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.EX_IM_TYPE.ValueMember = "CODE"
        '
        'SLIP_YN
        '
        Me.SLIP_YN.CodeType = ""
        Me.SLIP_YN.ColumnWidths = ""
        Me.SLIP_YN.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Direct
        Me.SLIP_YN.DataParams = ""
        Me.SLIP_YN.DefVal = ""
        Me.SLIP_YN.DisplayMember = "NAME"
        Me.SLIP_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SLIP_YN.FormattingEnabled = True
        Me.SLIP_YN.IsDataStateAware = True
        Me.SLIP_YN.ItemDelimiter = ","
        Me.SLIP_YN.ItemTextList = "Yes,No"
        Me.SLIP_YN.ItemValueList = "Y,N"
        Me.SLIP_YN.KeepIntegrity = True
        Me.SLIP_YN.Location = New System.Drawing.Point(77, 27)
        Me.SLIP_YN.Name = "SLIP_YN"
        Me.SLIP_YN.NextFocus = "INV_GRP_NO"
        Me.SLIP_YN.NullText = "--Select--"
        Me.SLIP_YN.RequiredFor = ""
        Me.SLIP_YN.SearchKeys = ""
        Me.SLIP_YN.Size = New System.Drawing.Size(84, 22)
        Me.SLIP_YN.TabIndex = 17
        Me.SLIP_YN.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.SLIP_YN.ValueMember = "CODE"
        '
        'REQ_SVC
        '
        Me.REQ_SVC.CodeType = "CALRENOR.CodeService.ServiceType"
        Me.REQ_SVC.ColumnWidths = ""
        Me.REQ_SVC.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Direct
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
        Me.REQ_SVC.Location = New System.Drawing.Point(77, 3)
        Me.REQ_SVC.Name = "REQ_SVC"
        Me.REQ_SVC.NextFocus = "EX_IM_TYPE"
        Me.REQ_SVC.NullText = "--Select--"
        Me.REQ_SVC.RequiredFor = ""
        Me.REQ_SVC.SearchKeys = ""
        Me.REQ_SVC.Size = New System.Drawing.Size(84, 22)
        Me.REQ_SVC.TabIndex = 15
        Me.REQ_SVC.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.REQ_SVC.ValueMember = "CODE"
        '
        'btnSearch
        '
        Me.btnSearch.Action = "SearchData"
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.ButtonType = CALRENOR.SC.UI.ButtonTypes.Inquiry
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(727, 3)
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
        Me.btnPrint.ButtonType = CALRENOR.SC.UI.ButtonTypes.Print
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(819, 3)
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
        Me.btnExcel.ButtonType = CALRENOR.SC.UI.ButtonTypes.Transfer
        Me.btnExcel.Image = CType(resources.GetObject("btnExcel.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(911, 3)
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
        Me.btnSave.ButtonType = CALRENOR.SC.UI.ButtonTypes.Normal
        Me.btnSave.Location = New System.Drawing.Point(1003, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(117, 25)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Group No Create"
        Me.Localizer1.SetWordID(Me.btnSave, "Group-Save")
        '
        'WG1
        '
        Me.WG1.AllowClientBinding = True
        Me.WG1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG1.DeleteRowConfirmation = True
        Me.WG1.DisplayCurrentRow = False
        Me.WG1.IsDataStateAware = True
        Me.WG1.Location = New System.Drawing.Point(3, 99)
        Me.WG1.MainView = Me.GV1
        Me.WG1.Name = "WG1"
        Me.WG1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemTextEdit1})
        Me.WG1.SaveLayout = False
        Me.WG1.Size = New System.Drawing.Size(1247, 347)
        Me.WG1.TabIndex = 22
        Me.WG1.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV1})
        '
        'GV1
        '
        Me.GV1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn41, Me.GridColumn36, Me.GridColumn6, Me.GridColumn42, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn43})
        Me.GV1.GridControl = Me.WG1
        Me.GV1.Name = "GV1"
        Me.GV1.OptionsPrint.AutoWidth = False
        Me.GV1.OptionsView.ColumnAutoWidth = False
        Me.GV1.OptionsView.ShowFooter = True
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
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 44
        Me.Localizer1.SetWordID(Me.GridColumn1, "SEQ")
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "Partner"
        Me.GridColumn2.FieldName = "CUST_CD"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 83
        Me.Localizer1.SetWordID(Me.GridColumn2, "Partner")
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "Partner Name"
        Me.GridColumn3.FieldName = "CUST_NM"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "CUST_NM", "Total")})
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 175
        Me.Localizer1.SetWordID(Me.GridColumn3, "Partner Name")
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Invoice Date"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn4.FieldName = "INV_YMD"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 83
        Me.Localizer1.SetWordID(Me.GridColumn4, "Invoice Date")
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "9999-99-99"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Invoice No"
        Me.GridColumn5.FieldName = "INV_NO"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 98
        Me.Localizer1.SetWordID(Me.GridColumn5, "Invoice No")
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "PL_CONFIRM"
        Me.GridColumn41.FieldName = "PL_CONFIRM"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.OptionsColumn.ReadOnly = True
        Me.Localizer1.SetWordID(Me.GridColumn41, "PL_CONFIRM")
        '
        'GridColumn36
        '
        Me.GridColumn36.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn36.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn36.Caption = "PL CONFIRM"
        Me.GridColumn36.FieldName = "PL_CONFIRM_NM"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.OptionsColumn.ReadOnly = True
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 6
        Me.GridColumn36.Width = 81
        Me.Localizer1.SetWordID(Me.GridColumn36, "PL CON")
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "C/I No"
        Me.GridColumn6.FieldName = "CI_NO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 7
        Me.GridColumn6.Width = 82
        Me.Localizer1.SetWordID(Me.GridColumn6, "C/I No")
        '
        'GridColumn42
        '
        Me.GridColumn42.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn42.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn42.Caption = "S/R No"
        Me.GridColumn42.FieldName = "SR_NO"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.OptionsColumn.ReadOnly = True
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 8
        Me.GridColumn42.Width = 91
        Me.Localizer1.SetWordID(Me.GridColumn42, "S/R No")
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "M B/L No"
        Me.GridColumn7.FieldName = "MBL_NO"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
        Me.GridColumn7.Width = 92
        Me.Localizer1.SetWordID(Me.GridColumn7, "Master No")
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "H B/L No"
        Me.GridColumn8.FieldName = "HBL_NO"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 10
        Me.GridColumn8.Width = 84
        Me.Localizer1.SetWordID(Me.GridColumn8, "House No")
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "F.Dest"
        Me.GridColumn9.FieldName = "PORT_CD"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 11
        Me.GridColumn9.Width = 94
        Me.Localizer1.SetWordID(Me.GridColumn9, "F.Dest")
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "CURR"
        Me.GridColumn10.FieldName = "CURR_CD"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 12
        Me.GridColumn10.Width = 60
        Me.Localizer1.SetWordID(Me.GridColumn10, "CURR")
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "DEBIT"
        Me.GridColumn11.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "DEBIT"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DEBIT", "{0:n2}")})
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 13
        Me.GridColumn11.Width = 80
        Me.Localizer1.SetWordID(Me.GridColumn11, "DEBIT")
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "CREDIT"
        Me.GridColumn12.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "CREDIT"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        Me.GridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CREDIT", "{0:n2}")})
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 14
        Me.GridColumn12.Width = 80
        Me.Localizer1.SetWordID(Me.GridColumn12, "CREDIT")
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "Receipt/Pay"
        Me.GridColumn13.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "RNPAY_AMT"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RNPAY_AMT", "{0:n2}")})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 15
        Me.GridColumn13.Width = 87
        Me.Localizer1.SetWordID(Me.GridColumn13, "Receipt/Pay")
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "Balance"
        Me.GridColumn14.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "BALANCE"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        Me.GridColumn14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BALANCE", "{0:n2}")})
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 16
        Me.GridColumn14.Width = 91
        Me.Localizer1.SetWordID(Me.GridColumn14, "Balance")
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "Slip No"
        Me.GridColumn15.FieldName = "SLIP_NO"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 17
        Me.GridColumn15.Width = 88
        Me.Localizer1.SetWordID(Me.GridColumn15, "Slip No")
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "Partner Invoice"
        Me.GridColumn16.FieldName = "PTN_INV_NO"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 18
        Me.GridColumn16.Width = 95
        Me.Localizer1.SetWordID(Me.GridColumn16, "Partner Invoice")
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "Inv Group No"
        Me.GridColumn17.FieldName = "INV_GRP_NO"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.ReadOnly = True
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 4
        Me.GridColumn17.Width = 89
        Me.Localizer1.SetWordID(Me.GridColumn17, "Group Invoice")
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "GridColumn18"
        Me.GridColumn18.FieldName = "SVC_TYPE"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Width = 82
        Me.Localizer1.SetWordID(Me.GridColumn18, "GridColumn18")
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "GridColumn19"
        Me.GridColumn19.FieldName = "MBL_HBL_TYPE"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Width = 85
        Me.Localizer1.SetWordID(Me.GridColumn19, "GridColumn19")
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "Shipper"
        Me.GridColumn20.FieldName = "SHPR"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Width = 150
        Me.Localizer1.SetWordID(Me.GridColumn20, "Shipper")
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "Consignee"
        Me.GridColumn21.FieldName = "CNEE"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Width = 150
        Me.Localizer1.SetWordID(Me.GridColumn21, "Consignee")
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "Notify"
        Me.GridColumn22.FieldName = "NOTI"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Width = 150
        Me.Localizer1.SetWordID(Me.GridColumn22, "Notify")
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "Container"
        Me.GridColumn23.FieldName = "CNTR"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn23, "Container")
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.Caption = "PIC"
        Me.GridColumn24.FieldName = "PIC_NM"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Width = 50
        Me.Localizer1.SetWordID(Me.GridColumn24, "PIC")
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.Caption = "Loading"
        Me.GridColumn25.FieldName = "POL"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Width = 50
        Me.Localizer1.SetWordID(Me.GridColumn25, "Loading")
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.Caption = "Discharge"
        Me.GridColumn26.FieldName = "POD"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Width = 50
        Me.Localizer1.SetWordID(Me.GridColumn26, "Discharge")
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "TAX_RMK"
        Me.GridColumn43.FieldName = "TAX_RMK"
        Me.GridColumn43.Name = "GridColumn43"
        Me.Localizer1.SetWordID(Me.GridColumn43, "TAX_RMK")
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'WG2
        '
        Me.WG2.AllowClientBinding = True
        Me.WG2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG2.DeleteRowConfirmation = True
        Me.WG2.DisplayCurrentRow = False
        Me.WG2.IsDataStateAware = True
        Me.WG2.Location = New System.Drawing.Point(3, 99)
        Me.WG2.MainView = Me.GV2
        Me.WG2.Name = "WG2"
        Me.WG2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit3})
        Me.WG2.SaveLayout = False
        Me.WG2.Size = New System.Drawing.Size(1247, 347)
        Me.WG2.TabIndex = 2
        Me.WG2.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.WG2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV2})
        Me.WG2.Visible = False
        '
        'GV2
        '
        Me.GV2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33})
        Me.GV2.GridControl = Me.WG2
        Me.GV2.Name = "GV2"
        Me.GV2.OptionsView.ColumnAutoWidth = False
        Me.GV2.OptionsView.ShowFooter = True
        Me.GV2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.Caption = "SEQ"
        Me.GridColumn27.FieldName = "SEQ"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.ReadOnly = True
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 0
        Me.GridColumn27.Width = 44
        Me.Localizer1.SetWordID(Me.GridColumn27, "SEQ")
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.Caption = "Partner"
        Me.GridColumn28.FieldName = "CUST_CD"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.ReadOnly = True
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 1
        Me.GridColumn28.Width = 83
        Me.Localizer1.SetWordID(Me.GridColumn28, "Partner")
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn29.Caption = "Partner Name"
        Me.GridColumn29.FieldName = "CUST_NM"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.OptionsColumn.ReadOnly = True
        Me.GridColumn29.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "CUST_NM", "Total")})
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 2
        Me.GridColumn29.Width = 248
        Me.Localizer1.SetWordID(Me.GridColumn29, "Partner Name")
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn30.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn30.Caption = "DEBIT"
        Me.GridColumn30.FieldName = "DEBIT"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.OptionsColumn.ReadOnly = True
        Me.GridColumn30.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DEBIT", "{0:n2}")})
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 3
        Me.GridColumn30.Width = 83
        Me.Localizer1.SetWordID(Me.GridColumn30, "DEBIT")
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn31.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn31.Caption = "CREDIT"
        Me.GridColumn31.FieldName = "CREDIT"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.OptionsColumn.ReadOnly = True
        Me.GridColumn31.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CREDIT", "{0:n2}")})
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 4
        Me.GridColumn31.Width = 83
        Me.Localizer1.SetWordID(Me.GridColumn31, "CREDIT")
        '
        'GridColumn32
        '
        Me.GridColumn32.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn32.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn32.Caption = "Receipt/Pay"
        Me.GridColumn32.FieldName = "RNPAY_AMT"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.OptionsColumn.ReadOnly = True
        Me.GridColumn32.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RNPAY_AMT", "{0:n2}")})
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 5
        Me.GridColumn32.Width = 83
        Me.Localizer1.SetWordID(Me.GridColumn32, "Receipt/Pay")
        '
        'GridColumn33
        '
        Me.GridColumn33.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn33.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn33.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn33.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn33.Caption = "BALANCE"
        Me.GridColumn33.FieldName = "BALANCE"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.OptionsColumn.ReadOnly = True
        Me.GridColumn33.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BALANCE", "{0:n2}")})
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 6
        Me.GridColumn33.Width = 94
        Me.Localizer1.SetWordID(Me.GridColumn33, "BALANCE")
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit3.ValueUnchecked = "N"
        '
        'WG3
        '
        Me.WG3.AllowClientBinding = True
        Me.WG3.DeleteRowConfirmation = True
        Me.WG3.DisplayCurrentRow = False
        Me.WG3.IsDataStateAware = True
        Me.WG3.Location = New System.Drawing.Point(3, 452)
        Me.WG3.MainView = Me.GV3
        Me.WG3.Name = "WG3"
        Me.WG3.SaveLayout = False
        Me.WG3.Size = New System.Drawing.Size(660, 161)
        Me.WG3.TabIndex = 3
        Me.WG3.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.WG3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV3})
        '
        'GV3
        '
        Me.GV3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn34, Me.GridColumn35, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40})
        Me.GV3.GridControl = Me.WG3
        Me.GV3.Name = "GV3"
        Me.GV3.OptionsBehavior.Editable = False
        Me.GV3.OptionsBehavior.ReadOnly = True
        Me.GV3.OptionsView.ShowFooter = True
        Me.GV3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.Caption = "SEQ"
        Me.GridColumn34.FieldName = "SEQ"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 0
        Me.GridColumn34.Width = 40
        Me.Localizer1.SetWordID(Me.GridColumn34, "SEQ")
        '
        'GridColumn35
        '
        Me.GridColumn35.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn35.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn35.Caption = "Curr"
        Me.GridColumn35.FieldName = "CURR_CD"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "CURR_CD", "Total")})
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 1
        Me.GridColumn35.Width = 99
        Me.Localizer1.SetWordID(Me.GridColumn35, "Curr")
        '
        'GridColumn37
        '
        Me.GridColumn37.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn37.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn37.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn37.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn37.Caption = "DEBIT"
        Me.GridColumn37.FieldName = "DEBIT"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DEBIT", "{0:n2}")})
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 2
        Me.GridColumn37.Width = 99
        Me.Localizer1.SetWordID(Me.GridColumn37, "DEBIT")
        '
        'GridColumn38
        '
        Me.GridColumn38.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn38.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn38.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn38.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn38.Caption = "CREDIT"
        Me.GridColumn38.FieldName = "CREDIT"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CREDIT", "{0:n2}")})
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 3
        Me.GridColumn38.Width = 99
        Me.Localizer1.SetWordID(Me.GridColumn38, "CREDIT")
        '
        'GridColumn39
        '
        Me.GridColumn39.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn39.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn39.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn39.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn39.Caption = "Receipt/Pay"
        Me.GridColumn39.FieldName = "RNPAY_AMT"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RNPAY_AMT", "{0:n2}")})
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 4
        Me.GridColumn39.Width = 99
        Me.Localizer1.SetWordID(Me.GridColumn39, "Receipt/Pay")
        '
        'GridColumn40
        '
        Me.GridColumn40.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn40.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn40.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn40.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn40.Caption = "BALANCE"
        Me.GridColumn40.FieldName = "BALANCE"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BALANCE", "{0:n2}")})
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 5
        Me.GridColumn40.Width = 109
        Me.Localizer1.SetWordID(Me.GridColumn40, "BALANCE")
        '
        'btnDelete
        '
        Me.btnDelete.Action = ""
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.ButtonType = CALRENOR.SC.UI.ButtonTypes.Normal
        Me.btnDelete.Location = New System.Drawing.Point(1125, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(117, 25)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Group No Delete"
        Me.Localizer1.SetWordID(Me.btnDelete, "Group-Delete")
        '
        'palAutoButton
        '
        Me.palAutoButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.palAutoButton.Controls.Add(Me.btnDelete)
        Me.palAutoButton.Controls.Add(Me.btnSearch)
        Me.palAutoButton.Controls.Add(Me.btnPrint)
        Me.palAutoButton.Controls.Add(Me.btnExcel)
        Me.palAutoButton.Controls.Add(Me.btnSave)
        Me.palAutoButton.Location = New System.Drawing.Point(6, 5)
        Me.palAutoButton.Name = "palAutoButton"
        Me.palAutoButton.Size = New System.Drawing.Size(1251, 32)
        Me.palAutoButton.TabIndex = 1
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.btnRemarkUpdate)
        Me.Panel1.Controls.Add(Me.TAX_RMK)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.PanelControl2)
        Me.Panel1.Controls.Add(Me.WG3)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Controls.Add(Me.WG2)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1253, 618)
        Me.Panel1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'btnRemarkUpdate
        '
        Me.btnRemarkUpdate.Action = ""
        Me.btnRemarkUpdate.ButtonType = CALRENOR.SC.UI.ButtonTypes.Normal
        Me.btnRemarkUpdate.Location = New System.Drawing.Point(701, 498)
        Me.btnRemarkUpdate.Name = "btnRemarkUpdate"
        Me.btnRemarkUpdate.Size = New System.Drawing.Size(105, 23)
        Me.btnRemarkUpdate.TabIndex = 35
        Me.btnRemarkUpdate.Text = "Remark Update"
        Me.btnRemarkUpdate.Visible = False
        Me.Localizer1.SetWordID(Me.btnRemarkUpdate, "Remark Update")
        '
        'TAX_RMK
        '
        Me.TAX_RMK.DefVal = ""
        Me.TAX_RMK.IsDataStateAware = True
        Me.TAX_RMK.Location = New System.Drawing.Point(812, 452)
        Me.TAX_RMK.MaxLength = 500
        Me.TAX_RMK.Multiline = True
        Me.TAX_RMK.Name = "TAX_RMK"
        Me.TAX_RMK.NextFocus = "RMK"
        Me.TAX_RMK.RequiredFor = ""
        Me.TAX_RMK.Size = New System.Drawing.Size(433, 161)
        Me.TAX_RMK.TabIndex = 34
        Me.TAX_RMK.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.TAX_RMK.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.LabelFor = Nothing
        Me.Label32.Location = New System.Drawing.Point(751, 473)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 14)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "Remark"
        Me.Label32.Visible = False
        Me.Localizer1.SetWordID(Me.Label32, "Remark")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.LabelFor = Nothing
        Me.Label30.Location = New System.Drawing.Point(743, 457)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 14)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "Group Tax"
        Me.Label30.Visible = False
        Me.Localizer1.SetWordID(Me.Label30, "Group Tax")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        Me.Localizer1.SetWordID(Me.DEPT_NM, "")
        Me.Localizer1.SetWordID(Me.DEPT_CD, "")
        Me.Localizer1.SetWordID(Me.Label31, "Dept Code")
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        Me.Localizer1.SetWordID(Me.INS_USR, "")
        Me.Localizer1.SetWordID(Me.Label26, "* Account Month")
        Me.Localizer1.SetWordID(Me.INS_USR_NM, "")
        Me.Localizer1.SetWordID(Me.Label27, "USER ID")
        Me.Localizer1.SetWordID(Me.POD, "Discharge")
        Me.Localizer1.SetWordID(Me.POL, "Loading")
        Me.Localizer1.SetWordID(Me.NOTI, "Notify")
        Me.Localizer1.SetWordID(Me.PIC_CD, "PIC")
        Me.Localizer1.SetWordID(Me.CNEE, "Consignee")
        Me.Localizer1.SetWordID(Me.CNTR, "Container")
        Me.Localizer1.SetWordID(Me.SHPR, "Shipper")
        Me.Localizer1.SetWordID(Me.btnSlip, "Slip")
        Me.Localizer1.SetWordID(Me.Label4, "Partner(Group)")
        Me.Localizer1.SetWordID(Me.Label8, "Debit/Credit")
        Me.Localizer1.SetWordID(Me.Label9, "Report Type")
        Me.Localizer1.SetWordID(Me.Label7, "Inv. Group No")
        Me.Localizer1.SetWordID(Me.Label10, "~")
        Me.Localizer1.SetWordID(Me.Label6, "Inv. Group No")
        Me.Localizer1.SetWordID(Me.Label2, "Unsettled")
        Me.Localizer1.SetWordID(Me.Label3, "Slip(Y/N)")
        Me.Localizer1.SetWordID(Me.lblINV_YMD, "Invoice Date")
        Me.Localizer1.SetWordID(Me.Label1, "* Service")
        Me.Localizer1.SetWordID(Me.INV_GRP_NO, "")
        Me.Localizer1.SetWordID(Me.CUST_NM, "")
        Me.Localizer1.SetWordID(Me.CUST_CD, "")
        Me.Localizer1.SetWordID(Me.DR_CR, "--Select--")
        Me.Localizer1.SetWordID(Me.REPORT_TYPE, "Detail")
        Me.Localizer1.SetWordID(Me.TO_YMD, "")
        Me.Localizer1.SetWordID(Me.FR_YMD, "")
        Me.Localizer1.SetWordID(Me.UNSTLE_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.EX_IM_TYPE, "Export")
        Me.Localizer1.SetWordID(Me.SLIP_YN, "--Select--")
        Me.Localizer1.SetWordID(Me.REQ_SVC, "--Select--")
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Me.Localizer1.SetWordID(Me.btnPrint, "&Print")
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        Me.Localizer1.SetWordID(Me.btnSave, "Group-Save")
        Me.Localizer1.SetWordID(Me.WG1, "")
        Me.Localizer1.SetWordID(Me.GridColumn1, "SEQ")
        Me.Localizer1.SetWordID(Me.GridColumn2, "Partner")
        Me.Localizer1.SetWordID(Me.GridColumn3, "Partner Name")
        Me.Localizer1.SetWordID(Me.GridColumn4, "Invoice Date")
        Me.Localizer1.SetWordID(Me.GridColumn5, "Invoice No")
        Me.Localizer1.SetWordID(Me.GridColumn41, "PL_CONFIRM")
        Me.Localizer1.SetWordID(Me.GridColumn36, "PL CON")
        Me.Localizer1.SetWordID(Me.GridColumn6, "C/I No")
        Me.Localizer1.SetWordID(Me.GridColumn42, "S/R No")
        Me.Localizer1.SetWordID(Me.GridColumn7, "Master No")
        Me.Localizer1.SetWordID(Me.GridColumn8, "House No")
        Me.Localizer1.SetWordID(Me.GridColumn9, "F.Dest")
        Me.Localizer1.SetWordID(Me.GridColumn10, "CURR")
        Me.Localizer1.SetWordID(Me.GridColumn11, "DEBIT")
        Me.Localizer1.SetWordID(Me.GridColumn12, "CREDIT")
        Me.Localizer1.SetWordID(Me.GridColumn13, "Receipt/Pay")
        Me.Localizer1.SetWordID(Me.GridColumn14, "Balance")
        Me.Localizer1.SetWordID(Me.GridColumn15, "Slip No")
        Me.Localizer1.SetWordID(Me.GridColumn16, "Partner Invoice")
        Me.Localizer1.SetWordID(Me.GridColumn17, "Group Invoice")
        Me.Localizer1.SetWordID(Me.GridColumn18, "GridColumn18")
        Me.Localizer1.SetWordID(Me.GridColumn19, "GridColumn19")
        Me.Localizer1.SetWordID(Me.GridColumn20, "Shipper")
        Me.Localizer1.SetWordID(Me.GridColumn21, "Consignee")
        Me.Localizer1.SetWordID(Me.GridColumn22, "Notify")
        Me.Localizer1.SetWordID(Me.GridColumn23, "Container")
        Me.Localizer1.SetWordID(Me.GridColumn24, "PIC")
        Me.Localizer1.SetWordID(Me.GridColumn25, "Loading")
        Me.Localizer1.SetWordID(Me.GridColumn26, "Discharge")
        Me.Localizer1.SetWordID(Me.GridColumn43, "TAX_RMK")
        Me.Localizer1.SetWordID(Me.WG2, "")
        Me.Localizer1.SetWordID(Me.GridColumn27, "SEQ")
        Me.Localizer1.SetWordID(Me.GridColumn28, "Partner")
        Me.Localizer1.SetWordID(Me.GridColumn29, "Partner Name")
        Me.Localizer1.SetWordID(Me.GridColumn30, "DEBIT")
        Me.Localizer1.SetWordID(Me.GridColumn31, "CREDIT")
        Me.Localizer1.SetWordID(Me.GridColumn32, "Receipt/Pay")
        Me.Localizer1.SetWordID(Me.GridColumn33, "BALANCE")
        Me.Localizer1.SetWordID(Me.WG3, "")
        Me.Localizer1.SetWordID(Me.GridColumn34, "SEQ")
        Me.Localizer1.SetWordID(Me.GridColumn35, "Curr")
        Me.Localizer1.SetWordID(Me.GridColumn37, "DEBIT")
        Me.Localizer1.SetWordID(Me.GridColumn38, "CREDIT")
        Me.Localizer1.SetWordID(Me.GridColumn39, "Receipt/Pay")
        Me.Localizer1.SetWordID(Me.GridColumn40, "BALANCE")
        Me.Localizer1.SetWordID(Me.btnDelete, "Group-Delete")
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        Me.Localizer1.SetWordID(Me.Panel1, "")
        Me.Localizer1.SetWordID(Me.btnRemarkUpdate, "Remark Update")
        Me.Localizer1.SetWordID(Me.TAX_RMK, "")
        Me.Localizer1.SetWordID(Me.Label32, "Remark")
        Me.Localizer1.SetWordID(Me.Label30, "Group Tax")
        '
        'StlDcn02P
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "StlDcn02P"
        Me.Text = "Partner Statement"
        Me.Localizer1.SetWordID(Me, "")
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.POD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOTI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC_CD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CNEE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CNTR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SHPR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
