Partial Public Class UserControls_TradeFinanceMenu

    '''<summary>
    '''ILCLink control.
    '''</summary>
    Protected WithEvents ILCLink As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''LCSubLink control.
    '''</summary>
    Protected WithEvents LCSubLink As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''MBLink control.
    '''</summary>
    Protected WithEvents MBLink As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''SGLink control.
    '''</summary>
    Protected WithEvents SGLink As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''PLCLink control.
    '''</summary>
    Protected WithEvents PLCLink As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''EnquiryLink control.
    '''</summary>
    Protected WithEvents EnquiryLink As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''HyperLink1 control.
    '''</summary>
    Protected WithEvents HyperLink1 As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''HyperLink3 control.
    '''</summary>
    Protected WithEvents HyperLink3 As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''HyperLink5 control.
    '''</summary>
    Protected WithEvents HyperLink5 As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''HyperLink6 control.
    '''</summary>
    Protected WithEvents HyperLink6 As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property
End Class
