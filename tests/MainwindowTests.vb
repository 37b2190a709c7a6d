<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test makes and shows the main window as the program does, clicks its controls as a user
' does, and reads the addresses the browser control reports as navigated.
Public Class MainwindowTests
    Implements IDisposable

    Private Const StartPage As String = "https://www.google.com/"
    Private Const Page As String = "http://127.0.0.1/a"
    ''' <summary>
    ''' Captures console output; the start test expects the start page address to appear in it.
    ''' </summary>
    Private ReadOnly Output As New IO.StringWriter()
    Private ReadOnly Window As Mainwindow
    ''' <summary>
    ''' Holds addresses in the order the browser reports them; the tests expect it to hold only
    ''' navigations caused by their own clicks.
    ''' </summary>
    Private ReadOnly Pages As New List(Of String)

    Public Sub New()
        ' Redirected before the window is constructed, so any writes during construction and Show
        ' are captured.
        Console.SetOut(Output)
        Window = New Mainwindow()
        ' Attached before Show, so every later navigation is recorded in order.
        AddHandler Window.WebBrowserMain.Navigated, Sub(sender, e) Pages.Add(e.Url.ToString())
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
    End Sub

    Private Sub Click(button As Control)
        ' OnClick is protected, so reflection calls it on any Control, raising the same Click
        ' event a user click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub

    Private Sub SearchFor(address As String)
        Window.SearchBox.Text = address
        Click(Window.Search)
    End Sub

    <Fact>
    Public Sub StartShowsTheWindowOnTheStartPage()
        Assert.True(Window.Visible)
        Assert.Equal("Torratec browzer 32x ", Window.Text)
        Assert.NotNull(Window.Icon)
        Assert.NotNull(Window.Search.Image)
        Assert.Contains(StartPage, Output.ToString())
    End Sub

    <Fact>
    Public Sub SearchGoesToTheTypedAddress()
        SearchFor(Page)
        Assert.Equal({Page}, Pages)
    End Sub

    <Fact>
    Public Sub BackReturnsToTheStartPage()
        ' With no history yet, this Back adds nothing to Pages, as the expected list shows.
        Click(Window.PageBackwards)
        SearchFor(Page)
        Click(Window.PageBackwards)
        ' Back from the searched page reports the start page, so the start page was in history.
        Assert.Equal({Page, StartPage}, Pages)
    End Sub

    <Fact>
    Public Sub ForwardGoesToThePageLeftByBack()
        SearchFor(Page)
        Click(Window.PageBackwards)
        Click(Window.PageForward)
        Assert.Equal({Page, StartPage, Page}, Pages)
    End Sub

    <Fact>
    Public Sub RefreshShowsTheCurrentPageAgain()
        SearchFor(Page)
        Click(Window.Refresh)
        Assert.Equal({Page, Page}, Pages)
    End Sub

    <Fact>
    Public Sub HomeGoesToTheStartPage()
        Click(Window.Home)
        Assert.Equal({StartPage}, Pages)
    End Sub

    <Fact>
    Public Sub TorratecButtonGoesToTheTorratecSite()
        Click(Window.TorratecSiteButton)
        Assert.Equal({"https://www.torratec.example/"}, Pages)
    End Sub
End Class
