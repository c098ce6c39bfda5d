Partial Class StlArap01L
    Inherits CALRENOR.SC.UI.SCView

End Class
