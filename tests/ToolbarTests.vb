''' <summary>
''' The toolbar's jobs, through Form1 as the program builds it: each test presses the real item
''' (PerformClick raises the Click that a mouse raises on Windows) and reads what WebBrowser1 hands
''' its page engine.
''' </summary>
Public Class ToolbarTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets a fresh Form1;
    ''' field initializers run in order, so the form exists before Attach swaps its engine.
    ''' </summary>
    Private ReadOnly form As New galvaVio.Form1
    ''' <summary>
    ''' No page is given here, so any string the watched engine returns is the empty default.
    ''' </summary>
    Private ReadOnly calls As List(Of String) = EngineWatch.Attach(form.WebBrowser1)

    ' The addresses sent to the engine since the last Clear.
    Private Function Sent() As String()
        ' Keeps only navigation calls and drops the three-character "Go " prefix, so "Go
        ' example.org" becomes "example.org".
        Return calls.Where(Function(c) c.StartsWith("Go ")).Select(Function(c) c.Substring(3)).ToArray()
    End Function

    <Fact>
    Public Sub QuickLinksEachSendTheirOwnAddress()
        Dim links As New Dictionary(Of ToolStripButton, String) From {
            {form.google, "http://www.google.com"}, {form.microsoft, "http://www.microsoft.com"},
            {form.facebook, "http://www.facebook.com"}, {form.twitter, "http://www.twitter.com"},
            {form.youtube, "http://www.youtube.com"}, {form.yahoo, "http://www.yahoo.com"},
            {form.ebay, "http://www.ebay.com"}, {form.softpedia, "http://www.softpedia.com"}}
        For Each link In links
            ' Clearing before each press checks every button's call alone, not mixed with earlier
            ' links.
            calls.Clear()
            link.Key.PerformClick()
            Assert.Equal({link.Value}, Sent())
        Next
    End Sub

    <Fact>
    Public Sub HomeSendsTheHomePage()
        form.home.PerformClick()
        Assert.Equal({"http://www.google.co.in"}, Sent())
    End Sub

    <Fact>
    Public Sub AddressBoxClickSendsItsText()
        form.UrlTextBox.Text = "example.org"
        form.UrlTextBox.PerformClick()
        Assert.Equal({"example.org"}, Sent())
    End Sub

    <Fact>
    Public Sub SearchBoxClickSendsItsTextToTheSearchSite()
        form.UrlSearchBox.Text = "c# tutorial"
        form.UrlSearchBox.PerformClick()
        Assert.Equal({"http://www.google.com/search?q=c%23%20tutorial"}, Sent())
    End Sub

    <Fact>
    Public Sub SearchButtonSendsTheSearchTextAndKeepsIt()
        form.UrlSearchBox.Text = "c# tutorial"
        form.search.PerformClick()
        ' The search button uses google.co.in while the search box uses google.com; both escape
        ' "#" as %23 and the space as %20.
        Assert.Equal({"http://www.google.co.in/search?q=c%23%20tutorial"}, Sent())
        Assert.Equal("c# tutorial", form.UrlSearchBox.Text)
    End Sub

    <Fact>
    Public Sub BackAndForwardStepThroughHistoryWithoutSendingAnAddress()
        form.back.PerformClick()
        ' Back and Forward reach the engine through its Navigation property, so the log shows the
        ' getter, then the step, and no Go.
        Assert.Equal({"get_Navigation", "Back"}, calls)
        calls.Clear()
        form.forward.PerformClick()
        Assert.Equal({"get_Navigation", "Forward"}, calls)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub
End Class
