Namespace ASP

    ''' <summary>
    ''' Adds no members here, so its behaviour comes from HttpApplication.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class global_asax
        Inherits Global.System.Web.HttpApplication
    End Class
End Namespace
