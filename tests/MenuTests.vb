' Starts the site with start.sh, as a user does, on a port of its own, and stops it when the
' tests are done.
Public Class Site
    Implements IDisposable

    Public Const Address As String = "http://127.0.0.1:8090/Default.aspx"

    Private ReadOnly host As Process

    Public ReadOnly FirstPage As XDocument

    Public Sub New()
        Dim script = IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "start.sh")
        host = Process.Start(New ProcessStartInfo("bash", """" & script & """ 8090") With {.UseShellExecute = False})
        For attempt = 1 To 180
            Try
                FirstPage = Fetch()
                Return
            Catch ex As Net.WebException
                Threading.Thread.Sleep(1000)
            End Try
        Next
        Dispose()
        Throw New TimeoutException("The site did not answer at " & Address)
    End Sub

    ' Every tag of the page must be balanced, or it does not parse.
    Public Shared Function Fetch() As XDocument
        Using client As New Net.WebClient()
            Return XDocument.Parse(client.DownloadString(Address))
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Process.Start("kill", "-TERM " & host.Id).WaitForExit()
        host.WaitForExit()
    End Sub
End Class

Public Class MenuTests
    Implements IClassFixture(Of Site)

    Private ReadOnly site As Site

    Public Sub New(site As Site)
        Me.site = site
    End Sub

    ' Each link of a section as its text and its target, resolved against the page's address.
    Private Function Links(legend As String) As String()
        Dim section = site.FirstPage.Descendants("fieldset").Single(Function(f) f.Element("legend").Value = legend)
        Return section.Descendants("a").Select(Function(a) a.Value & " " & New Uri(New Uri(Site.Address), a.Attribute("href").Value).PathAndQuery).ToArray()
    End Function

    <Fact>
    Public Sub StartPageRendersTheMenu()
        Dim wrapper = site.FirstPage.Root.Element("body").Elements("div").Single()
        Assert.Equal({"Import", "Export"}, wrapper.Elements("fieldset").Select(Function(f) f.Element("legend").Value))
        For Each section In wrapper.Elements("fieldset")
            Dim row = section.Elements("table").Single().Elements("tr").Single()
            Assert.All(row.Elements("td"), Sub(cell) Assert.Equal("a", cell.Elements().Single().Name.LocalName))
        Next
    End Sub

    <Fact>
    Public Sub ImportSectionLinksItsSixPages()
        Assert.Equal({
            "[Create] /LCApplication.aspx?IsImport=1",
            "[Submit To Bank] /LCApplicationSubmit.aspx",
            "[Message From Bank] /LCBankMessage.aspx?IsImport=1",
            "[Amendment] /LCAmendment.aspx",
            "[Pending Transactions] /PendingLC.aspx",
            "[Enquiry] /Inquiry.aspx?IsImport=1"}, Links("Import"))
    End Sub

    <Fact>
    Public Sub ExportSectionLinksItsFourPages()
        Assert.Equal({
            "[Create] /LCApplication.aspx?IsImport=0",
            "[Message To Bank] /LCBankMessage.aspx?IsImport=0",
            "[Pending Transactions] /PendingExportLC.aspx",
            "[Enquiry] /Inquiry.aspx?IsImport=0"}, Links("Export"))
    End Sub

    ' The second control reads the string resource from the shared fields, not from App.dll.
    <Fact>
    Public Sub SecondRequestRendersTheSameMenu()
        Assert.Equal(site.FirstPage.ToString(), Site.Fetch().ToString())
    End Sub
End Class
