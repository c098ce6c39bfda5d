Partial Class StlInv02P
    Inherits CALRENOR.SC.UI.SCView

#Region " Component Designer 생성 코드 "

#End Region

End Class
