' Builds the trade finance menu control: a bordered "Import" block of six hyperlinks, then markup
' from a string resource, then four more links, all laid out as cells of an HTML table. Each
' private builder method makes one HyperLink, stores it in a field of the base class, sets its URL
' and bracketed caption, and returns it. The factory in the second namespace creates an instance,
' whose constructor loads the shared string resource once. FrameworkInitialize then points the
' control at that resource before __BuildControlTree adds literals and links as children in render
' order. Links that share a target page differ only by an IsImport value of 1 or 0.
Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class usercontrols_tradefinancemenu_ascx
        Inherits Global.UserControls_TradeFinanceMenu

        ''' <summary>
        ''' Shared by every instance of the control, so the string resource is read only by the
        ''' first constructor that runs and later instances reuse it.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the resource read in the constructor; FrameworkInitialize passes it to each
        ''' instance so CreateResourceBasedLiteralControl has text to slice.
        ''' </summary>
        Private Shared __stringResource As Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            ' Ties this instance to its markup file path; it is set before the resource read
            ' below.
            Me.AppRelativeVirtualPath = "~/UserControls/TradeFinanceMenu.ascx"
            ' The resource is stored before the flag is set, so a later instance never finds the
            ' flag true while the field is still empty.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers by name (such as Page_Load), so
        ''' the base class must attach any event handlers itself.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlILCLink() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            ' Assigning the new link to the base-class field lets the code-behind reach it by
            ' name; every builder below does this before returning.
            Me.ILCLink = __ctrl
            ' The theme skin is applied before ID and NavigateUrl are set, so the explicit values
            ' below win over any skin values.
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ILCLink"
            ' The "~" prefix resolves against the application root; IsImport=1 separates this link
            ' from HyperLink1, which opens the same page with IsImport=0.
            __ctrl.NavigateUrl = "~/LCApplication.aspx?IsImport=1"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' The bracketed caption is added as a literal child, which the link shows as its
            ' content.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Create]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLCSubLink() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            Me.LCSubLink = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LCSubLink"
            ' Unlike most import links, this target carries no IsImport value.
            __ctrl.NavigateUrl = "~/LCApplicationSubmit.aspx"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Submit To Bank]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMBLink() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            Me.MBLink = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "MBLink"
            ' Shares its page with HyperLink3; only the IsImport value (1 here, 0 there) and the
            ' caption ("From" versus "To" Bank) differ.
            __ctrl.NavigateUrl = "~/LCBankMessage.aspx?IsImport=1"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Message From Bank]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlSGLink() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            Me.SGLink = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "SGLink"
            __ctrl.NavigateUrl = "~/LCAmendment.aspx"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Amendment]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPLCLink() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            Me.PLCLink = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PLCLink"
            ' The pending links use two separate pages (this one and PendingExportLC.aspx) rather
            ' than an IsImport value.
            __ctrl.NavigateUrl = "~/PendingLC.aspx"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Pending Transactions]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlEnquiryLink() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            Me.EnquiryLink = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "EnquiryLink"
            ' Same page as HyperLink6, with IsImport=1 here and 0 there.
            __ctrl.NavigateUrl = "~/Inquiry.aspx?IsImport=1"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Enquiry]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHyperLink1() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            Me.HyperLink1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLink1"
            ' Second "[Create]" link; it has the same caption as ILCLink and differs only by
            ' IsImport=0.
            __ctrl.NavigateUrl = "~/LCApplication.aspx?IsImport=0"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Create]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHyperLink3() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            Me.HyperLink3 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLink3"
            __ctrl.NavigateUrl = "~/LCBankMessage.aspx?IsImport=0"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Message To Bank]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHyperLink5() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            Me.HyperLink5 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLink5"
            ' Counterpart of PLCLink, pointing to a different page instead of passing a flag.
            __ctrl.NavigateUrl = "~/PendingExportLC.aspx"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Pending Transactions]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHyperLink6() As Global.System.Web.UI.WebControls.HyperLink
            Dim __ctrl As Global.System.Web.UI.WebControls.HyperLink = New Global.System.Web.UI.WebControls.HyperLink()
            Me.HyperLink6 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLink6"
            ' The last link added to the tree; it sits in the final table cell before the closing
            ' markup.
            __ctrl.NavigateUrl = "~/Inquiry.aspx?IsImport=0"
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[Enquiry]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As usercontrols_tradefinancemenu_ascx)
            ' These locals only hold each link between its builder call and being added; the
            ' lasting references are the base-class fields set by the builders.
            Dim importCreateLink, exportEnquiryLink, importSubmitLink, importMessageLink, importAmendmentLink, importPendingLink, importEnquiryLink, exportCreateLink, exportMessageLink, exportPendingLink As Global.System.Web.UI.WebControls.HyperLink
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' Opens the div, the fieldset with the "Import" legend, the table, its row and the
            ' first cell, ready for the first link.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & " <div >" & vbCrLf & " <fieldset>" & vbCrLf & " <legend>Import</legend>" & vbCrLf & "        <table cellspacing=""4"" cellpadding=""0"" border=""0"" >" & vbCrLf & "            <tr>" & vbCrLf & "                <td>" & vbCrLf & "                " & vbCrLf & "                "))
            importCreateLink = Me.__BuildControlILCLink()
            __parser.AddParsedSubObject(importCreateLink)
            ' Each in-between literal closes the previous cell and opens the next, so adding or
            ' removing a link means editing the literals next to it.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                </td>" & vbCrLf & "                  <td>" & vbCrLf & "                "))
            importSubmitLink = Me.__BuildControlLCSubLink()
            __parser.AddParsedSubObject(importSubmitLink)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                </td>" & vbCrLf & "                  <td>" & vbCrLf & "                "))
            importMessageLink = Me.__BuildControlMBLink()
            __parser.AddParsedSubObject(importMessageLink)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                </td>" & vbCrLf & "                 <td>" & vbCrLf & "                "))
            importAmendmentLink = Me.__BuildControlSGLink()
            __parser.AddParsedSubObject(importAmendmentLink)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                </td>" & vbCrLf & "                <td>" & vbCrLf & "                "))
            importPendingLink = Me.__BuildControlPLCLink()
            __parser.AddParsedSubObject(importPendingLink)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                </td>" & vbCrLf & "                <td>" & vbCrLf & "                "))
            importEnquiryLink = Me.__BuildControlEnquiryLink()
            __parser.AddParsedSubObject(importEnquiryLink)
            ' Inserts markup sliced from the string resource that FrameworkInitialize set; it sits
            ' between the sixth and seventh links.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 305, True))
            exportCreateLink = Me.__BuildControlHyperLink1()
            __parser.AddParsedSubObject(exportCreateLink)
            ' Whitespace inside the literals only changes how the HTML source reads, not how the
            ' page looks.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                </td>" & vbCrLf & "                  " & vbCrLf & "                  <td>" & vbCrLf & "                "))
            exportMessageLink = Me.__BuildControlHyperLink3()
            __parser.AddParsedSubObject(exportMessageLink)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                </td>" & vbCrLf & "                " & vbCrLf & "                <td>" & vbCrLf & "                "))
            exportPendingLink = Me.__BuildControlHyperLink5()
            __parser.AddParsedSubObject(exportPendingLink)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                </td>" & vbCrLf & "                <td>" & vbCrLf & "                "))
            exportEnquiryLink = Me.__BuildControlHyperLink6()
            __parser.AddParsedSubObject(exportEnquiryLink)
            ' Closes the last cell, the row, the table, the fieldset and the div, then adds a line
            ' break; any tag opened earlier must still be closed here.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                </td>" & vbCrLf & "                " & vbCrLf & "                </tr>" & vbCrLf & "                </table>" & vbCrLf & "</fieldset>" & vbCrLf & "</div>" & vbCrLf & vbCrLf & "<br />" & vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization runs first, before any children are added.
            MyBase.FrameworkInitialize()
            ' This has to come before __BuildControlTree, because the resource-based literal at
            ' step 169 reads from this pointer.
            Me.SetStringResourcePointer(__stringResource, 0)
            ' The control passes itself as the parent, so every literal and link becomes its
            ' direct child.
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace

Namespace __ASP

    ''' <summary>
    ''' Offers a shared method that returns a new instance of the menu control, typed as Object.
    ''' </summary>
    Friend Class FastObjectFactory_app_web_tradefinancemenu_ascx_6bb32623

        ''' <summary>
        ''' The private constructor means callers use only the shared Create method and never
        ''' instantiate the factory itself.
        ''' </summary>
        Private Sub New()
            MyBase.New()
        End Sub

        Public Shared Function Create_ASP_usercontrols_tradefinancemenu_ascx() As Object
            ' Each call builds a fresh control, so its constructor runs every time, but the
            ' resource read happens only on the first call.
            Return New Global.ASP.usercontrols_tradefinancemenu_ascx()
        End Function
    End Class
End Namespace
