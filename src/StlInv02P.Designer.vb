<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StlInv02P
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
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CUST_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents CUST_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents TO_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents FR_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents EX_IM_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents REQ_SVC As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents btnTax As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents OTH1 As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents INV_GRP_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents POL_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents PORT_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents PRINT_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents TO_TAX_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents FR_TAX_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents TAX_YN As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents SVC_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents SLIP_YN As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents WG_AIR As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents T_TOT_LOC_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_OTH_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_OTH5_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_TOT_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_OTH2_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_OTH4_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_OTH1_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_VAT_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_FRT_LOC_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_OTH3_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_FRT_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents btnSearch As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnPrint As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnExcel As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnSave As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents Label4 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label3 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label2 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label1 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label8 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label7 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label6 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label5 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label9 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label18 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label15 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label12 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label20 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label17 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label14 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label19 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label11 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label16 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label13 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label10 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents OTH5 As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents OTH4 As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents OTH3 As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents OTH2 As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label24 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label23 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label22 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label25 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label21 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents bgv_AIR As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents palAutoButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents CHK_ALL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Localizer1 As CALRENOR.SC.UI.SCControls.Localizer
    Friend WithEvents PRE_SLIP_YYMM As CALRENOR.SC.UI.SCControls.MaskedTextBox
    Friend WithEvents INS_USR As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label26 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents INS_USR_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label27 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label29 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label28 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents FARE_GRP_GB As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DEPT_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents DEPT_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label31 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents CHK_ALL_TAX As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnDelete As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents TAX_RMK As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label32 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label30 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents gridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand35 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand29 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand34 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand36 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand32 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand33 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand37 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand38 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand18 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand19 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand20 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand21 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand22 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand23 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand24 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand25 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand26 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand27 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand28 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand30 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand31 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents btnRemarkUpdate As CALRENOR.SC.UI.SCControls.Button
End Class
