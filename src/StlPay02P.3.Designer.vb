Partial Class StlPay02P
    Inherits CALRENOR.SC.UI.SCView

End Class
