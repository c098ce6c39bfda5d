<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StlDcn02P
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
    Friend WithEvents TO_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents FR_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents EX_IM_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents REQ_SVC As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents REPORT_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents UNSTLE_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents SLIP_YN As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents btnSearch As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnPrint As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnExcel As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents btnSave As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents Label3 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label1 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label6 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents lblINV_YMD As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label9 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label2 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents btnSlip As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents INV_GRP_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label4 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label8 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents DR_CR As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents POD As CALRENOR.SC.UI.SCControls.CheckBox
    Friend WithEvents POL As CALRENOR.SC.UI.SCControls.CheckBox
    Friend WithEvents NOTI As CALRENOR.SC.UI.SCControls.CheckBox
    Friend WithEvents PIC_CD As CALRENOR.SC.UI.SCControls.CheckBox
    Friend WithEvents CNEE As CALRENOR.SC.UI.SCControls.CheckBox
    Friend WithEvents CNTR As CALRENOR.SC.UI.SCControls.CheckBox
    Friend WithEvents SHPR As CALRENOR.SC.UI.SCControls.CheckBox
    Friend WithEvents Label7 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents WG1 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents WG2 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents Label10 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents WG3 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents GV3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents palAutoButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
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
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GV2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Localizer1 As CALRENOR.SC.UI.SCControls.Localizer
    Friend WithEvents PRE_SLIP_YYMM As CALRENOR.SC.UI.SCControls.MaskedTextBox
    Friend WithEvents INS_USR As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label26 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents INS_USR_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label27 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents DEPT_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents DEPT_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label31 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRemarkUpdate As CALRENOR.SC.UI.SCControls.Button
    Friend WithEvents TAX_RMK As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents Label32 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label30 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn

End Class
