Imports CALRENOR.SC.UI

Partial Class StlInv31M
    Inherits UI.SCView

End Class
