Partial Public Class UserControls_TradeFinanceMenu
    Inherits System.Web.UI.UserControl

End Class
