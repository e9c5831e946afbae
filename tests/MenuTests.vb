''' <summary>
''' The right-click menu's jobs, through Form1 as the program builds it, with WebBrowser1's page
''' engine watched (see EngineWatch) and holding Page.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    Private Const Page As String = "<html><body>a saved page</body></html>"
    Private ReadOnly form As New galvaVio.Form1
    Private ReadOnly calls As List(Of String) = EngineWatch.Attach(form.WebBrowser1, Page)

    <Fact>
    Public Sub RefreshFromTheFormsMenuReloadsThePage()
        form.ContextMenuStrip.Items("refresh").PerformClick()
        Assert.Contains(calls, Function(c) c.StartsWith("Reload "))
    End Sub

    ' The dialog is modal, so the test gives it a new file name, which the dialog must accept, and
    ' raises its FileOk as a confirmed choice does.
    <Fact>
    Public Sub SaveAsWritesThePageToTheChosenFile()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".html")
        Try
            Assert.False(form.SaveFileDialog1.CheckFileExists)
            form.SaveFileDialog1.FileName = file
            GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).
                Invoke(form.SaveFileDialog1, {New ComponentModel.CancelEventArgs()})
            Assert.Equal(Page, IO.File.ReadAllText(file))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub
End Class
