Partial Class StlArap04L
    Inherits CALRENOR.SC.UI.SCView

End Class
