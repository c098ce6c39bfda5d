<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StlDcn31M
    Inherits CALRENOR.SC.UI.SCView

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnSearch As CALRENOR.SC.UI.SCControls.Button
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
    Friend WithEvents Label8 As CALRENOR.SC.UI.SCControls.Label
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
    Friend WithEvents CUST_PIC_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents ADD_YN As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents Label11 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label12 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents lblBalance As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label15 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RMK As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label16 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents BANK_INFO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label1 As CALRENOR.SC.UI.SCControls.Label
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
    Friend WithEvents SLIP_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label33 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents CURR_CD As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents PTN_INV_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents WG2 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents GV2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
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
    Friend WithEvents BandedGridColumn25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents T_DR_LOC_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents Label34 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents T_DR_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_BAL_LOC_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_CR_LOC_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents Label35 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label13 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents T_BAL_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents T_CR_AMT As CALRENOR.SC.UI.SCControls.NumericTextBox
    Friend WithEvents BandedGridColumn29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents palAutoButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Localizer1 As CALRENOR.SC.UI.SCControls.Localizer
    Friend WithEvents PRE_SLIP_YYMM As CALRENOR.SC.UI.SCControls.MaskedTextBox
    Friend WithEvents Label10 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents TAX_RMK As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label17 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label14 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents DEPT_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents DEPT_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label27 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents BandedGridColumn30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand27 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand26 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand33 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand18 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand19 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand20 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand21 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand22 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand23 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand24 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand25 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand28 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand29 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand30 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand31 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand32 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents PL_CONFIRM_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label18 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents PL_CONFIRM As CALRENOR.SC.UI.SCControls.TextBox
End Class
