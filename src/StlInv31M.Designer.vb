<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StlInv31M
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

    Friend WithEvents btnSearch As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents WG2 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents Label22 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label21 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label20 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label19 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents btnSave As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnDelete As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnPrint As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label2 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents WG1 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents GV1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label7 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label6 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label5 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label4 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label3 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents INV_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_CD As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents MBL_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label9 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents INV_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents CUST_PIC_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents CUST_EMAIL As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_PIC_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents ADD_YN As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents Label11 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label12 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents SLIP_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label13 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label14 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label15 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RMK As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label16 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents BANK_INFO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label1 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents T_VAT_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_FARE_LOC_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_FARE_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CUST_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents IFLAG As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents REQ_SVC As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents HBL_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents SR_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents DivLgdInfo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label24 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label18 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label23 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label26 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label25 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents OPT_ITEM5 As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents OPT_ITEM4 As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents CONFIRM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents SEND_YN As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CARRIER1_CODE As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CARRIER2_CODE As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CI_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label31 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label29 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents BILG_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents TO_SUBINVENTORY_CODE As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents FROM_SUBINVENTORY_CODE As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents WAREHOUSE_CODE As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents BILG_RSN_CD As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents bgv2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents OPT_ITEM3 As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCodeBoxEdit1 As CALRENOR.SC.UI.SCControls.RepositoryItemCodeBoxEdit
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents palAutoButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Localizer1 As CALRENOR.SC.UI.SCControls.Localizer
    Friend WithEvents PRE_SLIP_YYMM As CALRENOR.SC.UI.SCControls.MaskedTextBox
    Friend WithEvents Label33 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents BandedGridColumn25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents FARE_GRP_GB As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents BandedGridColumn27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CHK_ALL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TAX_RMK As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label10 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents DEPT_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents DEPT_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label27 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents OFFICE_CD As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents btnRemarkUpdate As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents T_EXCHG_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents BandedGridColumn28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents TAX_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label8 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand18 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand24 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents PL_CONFIRM_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents PL_CONFIRM As CALRENOR.SC.UI.SCControls.TextBox
End Class
