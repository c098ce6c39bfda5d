<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StlInv01L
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StlInv01L))
        Me.dlgSaveExcel = New System.Windows.Forms.SaveFileDialog
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button
        Me.btnExcel = New CALRENOR.SC.UI.SCControls.Button
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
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
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.PRE_SLIP_YYMM = New CALRENOR.SC.UI.SCControls.MaskedTextBox
        Me.Label22 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label21 = New CALRENOR.SC.UI.SCControls.Label
        Me.INV_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label26 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label20 = New CALRENOR.SC.UI.SCControls.Label
        Me.ORGN_HBL_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.TAX_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.MBL_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.INS_USR = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.POD_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label25 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label19 = New CALRENOR.SC.UI.SCControls.Label
        Me.HBL_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.SVC_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.CUST_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.POL_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.S_CUST_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.INS_USR_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.S_YMD_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.POD_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.DATE_FROM = New CALRENOR.SC.UI.SCControls.DateBox
        Me.Label18 = New CALRENOR.SC.UI.SCControls.Label
        Me.DATE_TO = New CALRENOR.SC.UI.SCControls.DateBox
        Me.Label23 = New CALRENOR.SC.UI.SCControls.Label
        Me.POL_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label24 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label
        Me.T_FARE_LOC_AMT = New CALRENOR.SC.UI.SCControls.NumericTextBox
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palAutoButton.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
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
        Me.btnSearch.Location = New System.Drawing.Point(1065, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(87, 25)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "Se&arch"
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        '
        'btnExcel
        '
        Me.btnExcel.Action = "ExcelData"
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.ButtonType = CALRENOR.SC.UI.ButtonTypes.ExcelDown
        Me.btnExcel.Image = CType(resources.GetObject("btnExcel.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(1160, 3)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(87, 25)
        Me.btnExcel.TabIndex = 2
        Me.btnExcel.Text = "&Excel"
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        '
        'WG1
        '
        Me.WG1.AllowClientBinding = True
        Me.WG1.DeleteRowConfirmation = True
        Me.WG1.DisplayCurrentRow = False
        Me.WG1.IsDataStateAware = True
        Me.WG1.Location = New System.Drawing.Point(3, 114)
        Me.WG1.MainView = Me.GV1
        Me.WG1.Name = "WG1"
        Me.WG1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.WG1.SaveLayout = False
        Me.WG1.Size = New System.Drawing.Size(1232, 454)
        Me.WG1.TabIndex = 2
        Me.WG1.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV1})
        '
        'GV1
        '
        Me.GV1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19})
        Me.GV1.GridControl = Me.WG1
        Me.GV1.Name = "GV1"
        Me.GV1.OptionsBehavior.Editable = False
        Me.GV1.OptionsBehavior.ReadOnly = True
        Me.GV1.OptionsPrint.AutoWidth = False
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
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 43
        Me.Localizer1.SetWordID(Me.GridColumn1, "SEQ")
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "Invoice No"
        Me.GridColumn2.FieldName = "INV_NO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 86
        Me.Localizer1.SetWordID(Me.GridColumn2, "Invoice No")
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "Customer"
        Me.GridColumn3.FieldName = "CUST_CD"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 76
        Me.Localizer1.SetWordID(Me.GridColumn3, "Customer")
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.FieldName = "MBL_NO"
        Me.GridColumn4.Name = "GridColumn4"
        Me.Localizer1.SetWordID(Me.GridColumn4, "GridColumn4")
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.FieldName = "SR_NO"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Width = 129
        Me.Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.FieldName = "HBL_NO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.Localizer1.SetWordID(Me.GridColumn6, "GridColumn6")
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "House No"
        Me.GridColumn7.FieldName = "ORGN_HBL_NO"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 96
        Me.Localizer1.SetWordID(Me.GridColumn7, "House No")
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "Amount(Loc)"
        Me.GridColumn8.DisplayFormat.FormatString = "###,###,##0.00"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "FARE_LOC_AMT"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        Me.GridColumn8.Width = 88
        Me.Localizer1.SetWordID(Me.GridColumn8, "Amount(Loc)")
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "Inv Date"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn9.FieldName = "ST_YMD"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        Me.GridColumn9.Width = 71
        Me.Localizer1.SetWordID(Me.GridColumn9, "Inv Date")
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "9999-99-99"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "Perf Date"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn10.FieldName = "PERF_YMD"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        Me.GridColumn10.Width = 71
        Me.Localizer1.SetWordID(Me.GridColumn10, "Perf Date")
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "ETD"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn11.FieldName = "ETD"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 7
        Me.GridColumn11.Width = 71
        Me.Localizer1.SetWordID(Me.GridColumn11, "ETD")
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "ETA"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn12.FieldName = "ETA"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 8
        Me.GridColumn12.Width = 71
        Me.Localizer1.SetWordID(Me.GridColumn12, "ETA")
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "POL"
        Me.GridColumn13.FieldName = "POL_CD"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 9
        Me.GridColumn13.Width = 51
        Me.Localizer1.SetWordID(Me.GridColumn13, "POL")
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "POD"
        Me.GridColumn14.FieldName = "POD_CD"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 10
        Me.GridColumn14.Width = 64
        Me.Localizer1.SetWordID(Me.GridColumn14, "POD")
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "OFFICE"
        Me.GridColumn15.FieldName = "OFFICE_CD"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 11
        Me.GridColumn15.Width = 72
        Me.Localizer1.SetWordID(Me.GridColumn15, "OFFICE")
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "Slip No"
        Me.GridColumn16.FieldName = "SLIP_NO"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 12
        Me.GridColumn16.Width = 105
        Me.Localizer1.SetWordID(Me.GridColumn16, "Slip No")
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "Tax No"
        Me.GridColumn17.FieldName = "TAX_BILL_NO"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 13
        Me.GridColumn17.Width = 64
        Me.Localizer1.SetWordID(Me.GridColumn17, "Tax No")
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "SEA/AIR"
        Me.GridColumn18.FieldName = "SVC_TYPE"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 14
        Me.GridColumn18.Width = 65
        Me.Localizer1.SetWordID(Me.GridColumn18, "SEA/AIR")
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "M/H Type"
        Me.GridColumn19.FieldName = "MBL_HBL_TYPE"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 15
        Me.GridColumn19.Width = 219
        Me.Localizer1.SetWordID(Me.GridColumn19, "M/H Type")
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PRE_SLIP_YYMM)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.Label21)
        Me.PanelControl2.Controls.Add(Me.INV_NO)
        Me.PanelControl2.Controls.Add(Me.Label26)
        Me.PanelControl2.Controls.Add(Me.Label20)
        Me.PanelControl2.Controls.Add(Me.ORGN_HBL_NO)
        Me.PanelControl2.Controls.Add(Me.TAX_NO)
        Me.PanelControl2.Controls.Add(Me.MBL_NO)
        Me.PanelControl2.Controls.Add(Me.INS_USR)
        Me.PanelControl2.Controls.Add(Me.POD_CD)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label25)
        Me.PanelControl2.Controls.Add(Me.Label19)
        Me.PanelControl2.Controls.Add(Me.HBL_TYPE)
        Me.PanelControl2.Controls.Add(Me.SVC_TYPE)
        Me.PanelControl2.Controls.Add(Me.CUST_NM)
        Me.PanelControl2.Controls.Add(Me.CUST_CD)
        Me.PanelControl2.Controls.Add(Me.POL_CD)
        Me.PanelControl2.Controls.Add(Me.S_CUST_TYPE)
        Me.PanelControl2.Controls.Add(Me.INS_USR_NM)
        Me.PanelControl2.Controls.Add(Me.S_YMD_TYPE)
        Me.PanelControl2.Controls.Add(Me.POD_NM)
        Me.PanelControl2.Controls.Add(Me.DATE_FROM)
        Me.PanelControl2.Controls.Add(Me.Label18)
        Me.PanelControl2.Controls.Add(Me.DATE_TO)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.POL_NM)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.Label24)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1232, 104)
        Me.PanelControl2.TabIndex = 0
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        '
        'PRE_SLIP_YYMM
        '
        Me.PRE_SLIP_YYMM.DefVal = Nothing
        Me.PRE_SLIP_YYMM.IsDataStateAware = True
        Me.PRE_SLIP_YYMM.Location = New System.Drawing.Point(932, 77)
        Me.PRE_SLIP_YYMM.Mask = "####-##"
        Me.PRE_SLIP_YYMM.Name = "PRE_SLIP_YYMM"
        Me.PRE_SLIP_YYMM.NextFocus = "DATE_FROM"
        Me.PRE_SLIP_YYMM.RequiredFor = ""
        Me.PRE_SLIP_YYMM.Size = New System.Drawing.Size(66, 22)
        Me.PRE_SLIP_YYMM.TabIndex = 18
        Me.PRE_SLIP_YYMM.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.PRE_SLIP_YYMM.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.LabelFor = Nothing
        Me.Label22.Location = New System.Drawing.Point(862, 32)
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
        Me.Label21.Location = New System.Drawing.Point(447, 32)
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
        Me.INV_NO.Location = New System.Drawing.Point(932, 29)
        Me.INV_NO.MaxLength = 25
        Me.INV_NO.Name = "INV_NO"
        Me.INV_NO.NextFocus = "POL_CD"
        Me.INV_NO.RequiredFor = ""
        Me.INV_NO.Size = New System.Drawing.Size(116, 22)
        Me.INV_NO.TabIndex = 9
        Me.INV_NO.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.LabelFor = Nothing
        Me.Label26.Location = New System.Drawing.Point(45, 80)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 14)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Tax Bill No"
        Me.Localizer1.SetWordID(Me.Label26, "Tax Bill No")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.LabelFor = Nothing
        Me.Label20.Location = New System.Drawing.Point(46, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 14)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Master No"
        Me.Localizer1.SetWordID(Me.Label20, "Master No")
        '
        'ORGN_HBL_NO
        '
        Me.ORGN_HBL_NO.DefVal = ""
        Me.ORGN_HBL_NO.IsDataStateAware = True
        Me.ORGN_HBL_NO.Location = New System.Drawing.Point(513, 29)
        Me.ORGN_HBL_NO.MaxLength = 25
        Me.ORGN_HBL_NO.Name = "ORGN_HBL_NO"
        Me.ORGN_HBL_NO.NextFocus = "INV_NO"
        Me.ORGN_HBL_NO.RequiredFor = ""
        Me.ORGN_HBL_NO.Size = New System.Drawing.Size(116, 22)
        Me.ORGN_HBL_NO.TabIndex = 8
        Me.ORGN_HBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'TAX_NO
        '
        Me.TAX_NO.DefVal = ""
        Me.TAX_NO.IsDataStateAware = True
        Me.TAX_NO.Location = New System.Drawing.Point(114, 76)
        Me.TAX_NO.MaxLength = 25
        Me.TAX_NO.Name = "TAX_NO"
        Me.TAX_NO.NextFocus = "INS_USR"
        Me.TAX_NO.RequiredFor = ""
        Me.TAX_NO.Size = New System.Drawing.Size(116, 22)
        Me.TAX_NO.TabIndex = 15
        Me.TAX_NO.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'MBL_NO
        '
        Me.MBL_NO.DefVal = ""
        Me.MBL_NO.IsDataStateAware = True
        Me.MBL_NO.Location = New System.Drawing.Point(114, 29)
        Me.MBL_NO.MaxLength = 25
        Me.MBL_NO.Name = "MBL_NO"
        Me.MBL_NO.NextFocus = "ORGN_HBL_NO"
        Me.MBL_NO.RequiredFor = ""
        Me.MBL_NO.Size = New System.Drawing.Size(116, 22)
        Me.MBL_NO.TabIndex = 7
        Me.MBL_NO.TextCasing = CALRENOR.SC.UI.TextCasings.None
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
        Me.INS_USR.Location = New System.Drawing.Point(513, 77)
        Me.INS_USR.MaxLength = 10
        Me.INS_USR.Name = "INS_USR"
        Me.INS_USR.NextFocus = "PRE_SLIP_YYMM"
        Me.INS_USR.RequiredFor = ""
        Me.INS_USR.SearchPopup = "CodeMaster"
        Me.INS_USR.Size = New System.Drawing.Size(81, 22)
        Me.INS_USR.SuppressValidateCode = False
        Me.INS_USR.TabIndex = 16
        Me.INS_USR.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.INS_USR.ValidateKeys = "UserCode:@INS_USR"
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
        Me.POD_CD.Location = New System.Drawing.Point(513, 53)
        Me.POD_CD.MaxLength = 10
        Me.POD_CD.Name = "POD_CD"
        Me.POD_CD.NextFocus = "HBL_TYPE"
        Me.POD_CD.RequiredFor = ""
        Me.POD_CD.SearchPopup = "Port"
        Me.POD_CD.Size = New System.Drawing.Size(81, 22)
        Me.POD_CD.SuppressValidateCode = False
        Me.POD_CD.TabIndex = 12
        Me.POD_CD.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.POD_CD.ValidateKeys = "PortCode:@POD_CD"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(829, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 14)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Tax Issue Month"
        Me.Localizer1.SetWordID(Me.Label3, "Tax Issue Month")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.LabelFor = Nothing
        Me.Label25.Location = New System.Drawing.Point(870, 56)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 14)
        Me.Label25.TabIndex = 13
        Me.Label25.Text = "B/L Type"
        Me.Localizer1.SetWordID(Me.Label25, "B/L Type")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.LabelFor = Nothing
        Me.Label19.Location = New System.Drawing.Point(881, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 14)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Sea/Air"
        Me.Localizer1.SetWordID(Me.Label19, "Sea/Air")
        '
        'HBL_TYPE
        '
        Me.HBL_TYPE.CodeType = "CALRENOR.CodeService.MBLType"
        Me.HBL_TYPE.ColumnWidths = ""
        Me.HBL_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Code
        Me.HBL_TYPE.DataParams = ""
        Me.HBL_TYPE.DefVal = ""
        Me.HBL_TYPE.DisplayMember = "NAME"
        Me.HBL_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HBL_TYPE.FormattingEnabled = True
        Me.HBL_TYPE.IsDataStateAware = True
        Me.HBL_TYPE.ItemDelimiter = ","
        Me.HBL_TYPE.ItemTextList = ""
        Me.HBL_TYPE.ItemValueList = ""
        Me.HBL_TYPE.KeepIntegrity = True
        Me.HBL_TYPE.Location = New System.Drawing.Point(932, 53)
        Me.HBL_TYPE.Name = "HBL_TYPE"
        Me.HBL_TYPE.NextFocus = "TAX_NO"
        Me.HBL_TYPE.NullText = "--Select--"
        Me.HBL_TYPE.RequiredFor = ""
        Me.HBL_TYPE.SearchKeys = ""
        Me.HBL_TYPE.Size = New System.Drawing.Size(101, 22)
        Me.HBL_TYPE.TabIndex = 14
        Me.HBL_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.HBL_TYPE.ValueMember = "CODE"
        '
        'SVC_TYPE
        '
        Me.SVC_TYPE.CodeType = "CALRENOR.CodeService.ServiceType"
        Me.SVC_TYPE.ColumnWidths = ""
        Me.SVC_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Code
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
        Me.SVC_TYPE.Location = New System.Drawing.Point(932, 5)
        Me.SVC_TYPE.Name = "SVC_TYPE"
        Me.SVC_TYPE.NextFocus = "MBL_NO"
        Me.SVC_TYPE.NullText = "--Select--"
        Me.SVC_TYPE.RequiredFor = ""
        Me.SVC_TYPE.SearchKeys = ""
        Me.SVC_TYPE.Size = New System.Drawing.Size(74, 22)
        Me.SVC_TYPE.TabIndex = 6
        Me.SVC_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.SVC_TYPE.ValueMember = "CODE"
        '
        'CUST_NM
        '
        Me.CUST_NM.DefVal = ""
        Me.CUST_NM.IsDataStateAware = True
        Me.CUST_NM.Location = New System.Drawing.Point(602, 5)
        Me.CUST_NM.MaxLength = 50
        Me.CUST_NM.Name = "CUST_NM"
        Me.CUST_NM.NextFocus = "SVC_TYPE"
        Me.CUST_NM.ReadOnly = True
        Me.CUST_NM.RequiredFor = ""
        Me.CUST_NM.Size = New System.Drawing.Size(200, 22)
        Me.CUST_NM.TabIndex = 5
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
        Me.CUST_CD.Location = New System.Drawing.Point(513, 5)
        Me.CUST_CD.MaxLength = 10
        Me.CUST_CD.Name = "CUST_CD"
        Me.CUST_CD.NextFocus = "SVC_TYPE"
        Me.CUST_CD.RequiredFor = ""
        Me.CUST_CD.SearchPopup = "CodeMaster"
        Me.CUST_CD.Size = New System.Drawing.Size(81, 22)
        Me.CUST_CD.SuppressValidateCode = False
        Me.CUST_CD.TabIndex = 4
        Me.CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.CUST_CD.ValidateKeys = "CustomerCode:@CUST_CD"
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
        Me.POL_CD.Location = New System.Drawing.Point(114, 53)
        Me.POL_CD.MaxLength = 10
        Me.POL_CD.Name = "POL_CD"
        Me.POL_CD.NextFocus = "POD_CD"
        Me.POL_CD.RequiredFor = ""
        Me.POL_CD.SearchPopup = "Port"
        Me.POL_CD.Size = New System.Drawing.Size(81, 22)
        Me.POL_CD.SuppressValidateCode = False
        Me.POL_CD.TabIndex = 10
        Me.POL_CD.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.POL_CD.ValidateKeys = "PortCode:@POL_CD"
        '
        'S_CUST_TYPE
        '
        Me.S_CUST_TYPE.CodeType = ""
        Me.S_CUST_TYPE.ColumnWidths = ""
        Me.S_CUST_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Code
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
        Me.S_CUST_TYPE.Location = New System.Drawing.Point(420, 5)
        Me.S_CUST_TYPE.Name = "S_CUST_TYPE"
        Me.S_CUST_TYPE.NextFocus = "CUST_CD"
        Me.S_CUST_TYPE.NullText = "--Select--"
        Me.S_CUST_TYPE.RequiredFor = ""
        Me.S_CUST_TYPE.SearchKeys = ""
        Me.S_CUST_TYPE.Size = New System.Drawing.Size(87, 22)
        Me.S_CUST_TYPE.TabIndex = 3
        Me.S_CUST_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.S_CUST_TYPE.ValueMember = "CODE"
        '
        'INS_USR_NM
        '
        Me.INS_USR_NM.DefVal = ""
        Me.INS_USR_NM.IsDataStateAware = True
        Me.INS_USR_NM.Location = New System.Drawing.Point(602, 77)
        Me.INS_USR_NM.MaxLength = 50
        Me.INS_USR_NM.Name = "INS_USR_NM"
        Me.INS_USR_NM.NextFocus = "HBL_TYPE"
        Me.INS_USR_NM.ReadOnly = True
        Me.INS_USR_NM.RequiredFor = ""
        Me.INS_USR_NM.Size = New System.Drawing.Size(200, 22)
        Me.INS_USR_NM.TabIndex = 17
        Me.INS_USR_NM.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'S_YMD_TYPE
        '
        Me.S_YMD_TYPE.CodeType = ""
        Me.S_YMD_TYPE.ColumnWidths = ""
        Me.S_YMD_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.Code
        Me.S_YMD_TYPE.DataParams = ""
        Me.S_YMD_TYPE.DefVal = ""
        Me.S_YMD_TYPE.DisplayMember = "NAME"
        Me.S_YMD_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_YMD_TYPE.FormattingEnabled = True
        Me.S_YMD_TYPE.IsDataStateAware = True
        Me.S_YMD_TYPE.ItemDelimiter = ","
        Me.S_YMD_TYPE.ItemTextList = "Billing Date,Performance Date"
        Me.S_YMD_TYPE.ItemValueList = "I,P"
        Me.S_YMD_TYPE.KeepIntegrity = True
        Me.S_YMD_TYPE.Location = New System.Drawing.Point(10, 5)
        Me.S_YMD_TYPE.Name = "S_YMD_TYPE"
        Me.S_YMD_TYPE.NextFocus = "DATE_FROM"
        Me.S_YMD_TYPE.NullText = "--Select--"
        Me.S_YMD_TYPE.RequiredFor = ""
        Me.S_YMD_TYPE.SearchKeys = ""
        Me.S_YMD_TYPE.Size = New System.Drawing.Size(98, 22)
        Me.S_YMD_TYPE.TabIndex = 1
        Me.S_YMD_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.S_YMD_TYPE.ValueMember = "CODE"
        '
        'POD_NM
        '
        Me.POD_NM.DefVal = ""
        Me.POD_NM.IsDataStateAware = True
        Me.POD_NM.Location = New System.Drawing.Point(602, 53)
        Me.POD_NM.MaxLength = 50
        Me.POD_NM.Name = "POD_NM"
        Me.POD_NM.NextFocus = "HBL_TYPE"
        Me.POD_NM.ReadOnly = True
        Me.POD_NM.RequiredFor = ""
        Me.POD_NM.Size = New System.Drawing.Size(200, 22)
        Me.POD_NM.TabIndex = 13
        Me.POD_NM.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'DATE_FROM
        '
        Me.DATE_FROM.IconVisible = True
        Me.DATE_FROM.IsDataStateAware = True
        Me.DATE_FROM.Location = New System.Drawing.Point(114, 5)
        Me.DATE_FROM.Name = "DATE_FROM"
        Me.DATE_FROM.NextFocus = "DATE_TO"
        Me.DATE_FROM.RequiredFor = ""
        Me.DATE_FROM.Size = New System.Drawing.Size(98, 22)
        Me.DATE_FROM.TabIndex = 0
        Me.Localizer1.SetWordID(Me.DATE_FROM, "")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.LabelFor = Nothing
        Me.Label18.Location = New System.Drawing.Point(218, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 14)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "~"
        Me.Localizer1.SetWordID(Me.Label18, "~")
        '
        'DATE_TO
        '
        Me.DATE_TO.IconVisible = True
        Me.DATE_TO.IsDataStateAware = True
        Me.DATE_TO.Location = New System.Drawing.Point(239, 5)
        Me.DATE_TO.Name = "DATE_TO"
        Me.DATE_TO.NextFocus = "S_CUST_TYPE"
        Me.DATE_TO.RequiredFor = ""
        Me.DATE_TO.Size = New System.Drawing.Size(98, 22)
        Me.DATE_TO.TabIndex = 2
        Me.Localizer1.SetWordID(Me.DATE_TO, "")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.LabelFor = Nothing
        Me.Label23.Location = New System.Drawing.Point(71, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 14)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "P.O.L"
        Me.Localizer1.SetWordID(Me.Label23, "P.O.L")
        '
        'POL_NM
        '
        Me.POL_NM.DefVal = ""
        Me.POL_NM.IsDataStateAware = True
        Me.POL_NM.Location = New System.Drawing.Point(203, 53)
        Me.POL_NM.MaxLength = 50
        Me.POL_NM.Name = "POL_NM"
        Me.POL_NM.NextFocus = "POD_CD"
        Me.POL_NM.ReadOnly = True
        Me.POL_NM.RequiredFor = ""
        Me.POL_NM.Size = New System.Drawing.Size(168, 22)
        Me.POL_NM.TabIndex = 11
        Me.POL_NM.TextCasing = CALRENOR.SC.UI.TextCasings.None
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.LabelFor = Nothing
        Me.Label2.Location = New System.Drawing.Point(455, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "USER ID"
        Me.Localizer1.SetWordID(Me.Label2, "USER ID")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.LabelFor = Nothing
        Me.Label24.Location = New System.Drawing.Point(468, 56)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(39, 14)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "P.O.D"
        Me.Localizer1.SetWordID(Me.Label24, "P.O.D")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 14)
        Me.Label1.TabIndex = 1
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
        Me.T_FARE_LOC_AMT.Location = New System.Drawing.Point(112, 5)
        Me.T_FARE_LOC_AMT.Name = "T_FARE_LOC_AMT"
        Me.T_FARE_LOC_AMT.NextFocus = "WG1"
        Me.T_FARE_LOC_AMT.ReadOnly = True
        Me.T_FARE_LOC_AMT.RequiredFor = ""
        Me.T_FARE_LOC_AMT.Size = New System.Drawing.Size(145, 22)
        Me.T_FARE_LOC_AMT.TabIndex = 0
        Me.T_FARE_LOC_AMT.Text = "0"
        Me.T_FARE_LOC_AMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T_FARE_LOC_AMT.TextCasing = CALRENOR.SC.UI.TextCasings.None
        Me.T_FARE_LOC_AMT.Value = CType(0, Double)
        '
        'palAutoButton
        '
        Me.palAutoButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.palAutoButton.Controls.Add(Me.btnExcel)
        Me.palAutoButton.Controls.Add(Me.btnSearch)
        Me.palAutoButton.Location = New System.Drawing.Point(6, 5)
        Me.palAutoButton.Name = "palAutoButton"
        Me.palAutoButton.Size = New System.Drawing.Size(1253, 32)
        Me.palAutoButton.TabIndex = 1
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.T_FARE_LOC_AMT)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 575)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1246, 32)
        Me.PanelControl1.TabIndex = 3
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PanelControl2)
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Location = New System.Drawing.Point(3, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1256, 614)
        Me.Panel1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        Me.Localizer1.SetWordID(Me.WG1, "")
        Me.Localizer1.SetWordID(Me.GridColumn1, "SEQ")
        Me.Localizer1.SetWordID(Me.GridColumn2, "Invoice No")
        Me.Localizer1.SetWordID(Me.GridColumn3, "Customer")
        Me.Localizer1.SetWordID(Me.GridColumn4, "GridColumn4")
        Me.Localizer1.SetWordID(Me.GridColumn5, "GridColumn5")
        Me.Localizer1.SetWordID(Me.GridColumn6, "GridColumn6")
        Me.Localizer1.SetWordID(Me.GridColumn7, "House No")
        Me.Localizer1.SetWordID(Me.GridColumn8, "Amount(Loc)")
        Me.Localizer1.SetWordID(Me.GridColumn9, "Inv Date")
        Me.Localizer1.SetWordID(Me.GridColumn10, "Perf Date")
        Me.Localizer1.SetWordID(Me.GridColumn11, "ETD")
        Me.Localizer1.SetWordID(Me.GridColumn12, "ETA")
        Me.Localizer1.SetWordID(Me.GridColumn13, "POL")
        Me.Localizer1.SetWordID(Me.GridColumn14, "POD")
        Me.Localizer1.SetWordID(Me.GridColumn15, "OFFICE")
        Me.Localizer1.SetWordID(Me.GridColumn16, "Slip No")
        Me.Localizer1.SetWordID(Me.GridColumn17, "Tax No")
        Me.Localizer1.SetWordID(Me.GridColumn18, "SEA/AIR")
        Me.Localizer1.SetWordID(Me.GridColumn19, "M/H Type")
        Me.Localizer1.SetWordID(Me.PanelControl2, "")
        Me.Localizer1.SetWordID(Me.PRE_SLIP_YYMM, "")
        Me.Localizer1.SetWordID(Me.Label22, "Invoice No")
        Me.Localizer1.SetWordID(Me.Label21, "House No")
        Me.Localizer1.SetWordID(Me.INV_NO, "")
        Me.Localizer1.SetWordID(Me.Label26, "Tax Bill No")
        Me.Localizer1.SetWordID(Me.Label20, "Master No")
        Me.Localizer1.SetWordID(Me.ORGN_HBL_NO, "")
        Me.Localizer1.SetWordID(Me.TAX_NO, "")
        Me.Localizer1.SetWordID(Me.MBL_NO, "")
        Me.Localizer1.SetWordID(Me.INS_USR, "")
        Me.Localizer1.SetWordID(Me.POD_CD, "")
        Me.Localizer1.SetWordID(Me.Label3, "Tax Issue Month")
        Me.Localizer1.SetWordID(Me.Label25, "B/L Type")
        Me.Localizer1.SetWordID(Me.Label19, "Sea/Air")
        Me.Localizer1.SetWordID(Me.HBL_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.SVC_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.CUST_NM, "")
        Me.Localizer1.SetWordID(Me.CUST_CD, "")
        Me.Localizer1.SetWordID(Me.POL_CD, "")
        Me.Localizer1.SetWordID(Me.S_CUST_TYPE, "Customer")
        Me.Localizer1.SetWordID(Me.INS_USR_NM, "")
        Me.Localizer1.SetWordID(Me.S_YMD_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.POD_NM, "")
        Me.Localizer1.SetWordID(Me.DATE_FROM, "")
        Me.Localizer1.SetWordID(Me.Label18, "~")
        Me.Localizer1.SetWordID(Me.DATE_TO, "")
        Me.Localizer1.SetWordID(Me.Label23, "P.O.L")
        Me.Localizer1.SetWordID(Me.POL_NM, "")
        Me.Localizer1.SetWordID(Me.Label2, "USER ID")
        Me.Localizer1.SetWordID(Me.Label24, "P.O.D")
        Me.Localizer1.SetWordID(Me.Label1, "Amount(Loc)")
        Me.Localizer1.SetWordID(Me.T_FARE_LOC_AMT, "0")
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'StlInv01L
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "StlInv01L"
        Me.Text = "Invoice Search"
        Me.Localizer1.SetWordID(Me, "")
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dlgSaveExcel As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnSearch As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnExcel As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents WG1 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SVC_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents CUST_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents S_CUST_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents S_YMD_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents DATE_FROM As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents Label18 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents DATE_TO As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents Label22 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label21 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents INV_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label26 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label20 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents ORGN_HBL_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents TAX_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents MBL_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents POD_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label25 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label19 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents HBL_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents POL_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents POD_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label23 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents POL_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label24 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label1 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents T_FARE_LOC_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents palAutoButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GV1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Localizer1 As CALRENOR.SC.UI.SCControls.Localizer
    Friend WithEvents INS_USR As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents INS_USR_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label2 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label3 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents PRE_SLIP_YYMM As CALRENOR.SC.UI.SCControls.MaskedTextBox

End Class
