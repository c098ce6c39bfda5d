Partial Class StlDcn02P
    Inherits CALRENOR.SC.UI.SCView

End Class
