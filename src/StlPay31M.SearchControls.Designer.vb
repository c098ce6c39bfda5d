Partial Public Class StlPay31M
    Inherits CALRENOR.SC.UI.SCView

    Public WithEvents S_REQ_SVC As CALRENOR.SC.UI.SCControls.ComboBox
    Public WithEvents S_INV_NO As CALRENOR.SC.UI.SCControls.TextBox
    Public WithEvents S_HBL_NO As CALRENOR.SC.UI.SCControls.TextBox
    Public WithEvents S_MBL_NO As CALRENOR.SC.UI.SCControls.TextBox
    Public WithEvents S_SR_NO As CALRENOR.SC.UI.SCControls.TextBox
End Class
