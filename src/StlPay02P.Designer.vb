<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StlPay02P
    Inherits CALRENOR.SC.UI.SCView

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents dlgSaveExcel As System.Windows.Forms.SaveFileDialog
    Friend WithEvents INV_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents OP_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents OP_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents DETAIL_SUMMARY As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents MBL_HBL_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents CUST_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents WG1 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents T_VAT_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_FRT_LOC_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_OTH_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents btnSearch As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnPrint As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnExcel As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnSave As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents Label4 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label2 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label8 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label9 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label19 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label16 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label13 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label10 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBuyingSlip As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents Label29 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label35 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label27 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label38 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label39 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label41 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label30 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label28 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents PERF_CUST_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents TO_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents FR_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents EX_IM_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents SLIP_YN As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents REQ_SVC As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents INV_GRP_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents MNGT_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents SLIP_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label1 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label3 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents TF_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents WG2 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents GV2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand24 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand25 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand26 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand27 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand28 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand29 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents palAutoButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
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
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Localizer1 As CALRENOR.SC.UI.SCControls.Localizer
    Friend WithEvents PRE_SLIP_YYMM As CALRENOR.SC.UI.SCControls.MaskedTextBox
    Friend WithEvents INS_USR As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label5 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents INS_USR_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label6 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents DEPT_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents DEPT_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label31 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As CALRENOR.SC.UI.SCControls.Button
End Class
