<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The jobs of the browser window, driven through Form1 as a user would: menu items and tool
''' strip buttons are clicked with PerformClick, and the test pumps the window's messages.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this reset runs before every
    ''' test.
    ''' </summary>
    Public Sub New()
        ' A new settings dialog for each test, so that each starts on the default start page.
        Ribbon_TEST.My.MyProject.Forms.einstellungen = Nothing
    End Sub

    ''' <summary>
    ''' Polls the condition while pumping Windows messages, so work posted to the UI thread, such as
    ''' a finished page load, can run. It returns when the condition holds or the time is up, and
    ''' never fails itself, so callers assert afterwards. Passing Function() False just pumps for
    ''' the whole span.
    ''' </summary>
    Private Shared Sub Wait(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 10)
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Writes a page with the given title and returns its address.</summary>
    Private Shared Function MakePage(ByVal title As String, Optional ByVal path As String = Nothing) As String
        ' A given path lets a test rewrite the same file. Otherwise a fresh temporary file is
        ' used.
        path = If(path, System.IO.Path.GetTempFileName())
        File.WriteAllText(path, "<html><head><title>" & title & "</title></head><body>" & title & "</body></html>")
        ' The AbsoluteUri text is what the tests compare with the address box.
        Return New Uri(path).AbsoluteUri
    End Function

    Private Shared Function Open() As Form1
        Dim form As New Form1()
        form.Show()
        ' Tests begin only once the address box reads about:blank.
        Wait(Function() form.strip_url_text.Text = "about:blank")
        Return form
    End Function

    Private Shared Sub Go(ByVal form As Form1, ByVal address As String, ByVal title As String)
        form.strip_url_text.Text = address
        form.strip_btn_go.PerformClick()
        ' Finishes when the window title equals the page title. If it never does, Wait gives up
        ' after ten seconds and the caller's next assertion fails.
        Wait(Function() form.Text = title)
    End Sub

    ''' <summary>Runs the program as it starts; <paramref name="running"/> is called while it runs.</summary>
    Private Shared Sub Run(ByVal running As Action(Of Form1))
        ' Main blocks in its message loop, so the test body runs from a timer tick inside that
        ' loop. The timer stops itself so it fires only once.
        Dim timer As New System.Windows.Forms.Timer()
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   ' Single fails the test unless exactly one Form1 is open.
                                   running(Application.OpenForms.OfType(Of Form1).Single())
                               End Sub
        timer.Start()
        Ribbon_TEST.My.MyApplication.Main(New String() {})
    End Sub

    <Fact>
    Public Sub Start_ShowsStartPage()
        Dim page = MakePage("Startseite")
        ' Set before the program starts, since the window is expected to open on this page.
        Ribbon_TEST.My.MyProject.Forms.einstellungen.txt_startseite.Text = page
        Dim title = "", address = ""
        Run(Sub(form)
                Wait(Function() form.Text = "Startseite")
                title = form.Text
                address = form.strip_url_text.Text
                ' Closing the window lets Main return, so the assertions below can run.
                form.Close()
            End Sub)
        Assert.Equal("Startseite", title)
        Assert.Equal(page, address)
    End Sub

    <Fact>
    Public Sub Beenden_EndsProgram()
        Dim closed = False
        Run(Sub(form)
                form.BeendenToolStripMenuItem.PerformClick()
                ' IsDisposed right after the click shows whether the menu item closed the window
                ' at once. If not, the window is closed here so Run can return.
                closed = form.IsDisposed
                If Not closed Then form.Close()
            End Sub)
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub Einstellungen_SetsPageForHome()
        Dim page = MakePage("Neu")
        Using form = Open()
            ' Queued with BeginInvoke before the click, so it runs once the dialog opened by the
            ' click is pumping messages and can be found among OpenForms.
            form.BeginInvoke(New Action(Sub()
                                            Dim dialog = Application.OpenForms.OfType(Of einstellungen).Single()
                                            dialog.txt_startseite.Text = page
                                            dialog.btn_ok.PerformClick()
                                        End Sub))
            form.EinstellungenToolStripMenuItem.PerformClick()
            ' Pumps briefly, then checks that confirming the dialog did not navigate. The new
            ' start page is used only when Home is clicked.
            Wait(Function() False, 0.3)
            Assert.Equal("about:blank", form.alnevik_browser.Url.OriginalString)
            form.strip_btn_home.PerformClick()
            Wait(Function() form.Text = "Neu")
            Assert.Equal(page, form.strip_url_text.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Go_OpensTypedAddress()
        Dim page = MakePage("Seite")
        Using form = Open()
            form.strip_url_text.Text = page
            ' Typing into the box alone must not navigate or overwrite the text.
            Wait(Function() False, 0.5)
            Assert.Equal(page, form.strip_url_text.Text)
            form.strip_btn_go.PerformClick()
            Wait(Function() form.Text = "Seite")
            Assert.Equal(page, form.strip_url_text.Text)
            form.strip_url_text.Text = ""
            form.strip_btn_go.PerformClick()
            ' An empty address must leave the browser on the previous page.
            Wait(Function() False, 0.3)
            Assert.Equal(page, form.alnevik_browser.Url.OriginalString)
        End Using
    End Sub

    <Fact>
    Public Sub BackAndForward_MoveThroughHistory()
        Dim first = MakePage("Eins"), second = MakePage("Zwei")
        Using form = Open()
            Go(form, first, "Eins")
            Go(form, second, "Zwei")
            form.strip_btn_back.PerformClick()
            Wait(Function() form.Text = "Eins")
            Assert.Equal(first, form.strip_url_text.Text)
            form.strip_btn_forward.PerformClick()
            Wait(Function() form.Text = "Zwei")
            Assert.Equal(second, form.strip_url_text.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Stop_KeepsPageBefore()
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint below.
        Dim server As New TcpListener(IPAddress.Loopback, 0)
        server.Start()
        Dim sent = False
        server.BeginAcceptTcpClient(Sub(result)
                                        Using client = server.EndAcceptTcpClient(result), writer As New StreamWriter(client.GetStream())
                                            ' The delay keeps the request pending long enough for
                                            ' Stop to be clicked first.
                                            Thread.Sleep(1000)
                                            writer.Write("HTTP/1.0 200 OK" & vbCrLf & vbCrLf & "<title>Langsam</title>")
                                        End Using
                                        sent = True
                                    End Sub, Nothing)
        Dim page = MakePage("Vorher")
        Using form = Open()
            Go(form, page, "Vorher")
            form.strip_url_text.Text = "http://127.0.0.1:" & CType(server.LocalEndpoint, IPEndPoint).Port & "/"
            form.strip_btn_go.PerformClick()
            ' Clicked straight after Go, while the slow response is still outstanding.
            form.strip_btn_stop.PerformClick()
            ' Waits until the server has sent its page. It then pumps one more second, so a late
            ' result would have had time to replace the title.
            Wait(Function() sent)
            Wait(Function() False, 1)
            Assert.Equal("Vorher", form.Text)
            Assert.Equal(page, form.alnevik_browser.Url.AbsoluteUri)
        End Using
        server.Stop()
    End Sub

    <Fact>
    Public Sub Refresh_ShowsPageAsItIsNow()
        Dim path = System.IO.Path.GetTempFileName()
        Using form = Open()
            Go(form, MakePage("Alt", path), "Alt")
            ' Rewrites the same file, so only a reload can show the new title.
            MakePage("Neu", path)
            form.strip_btn_refresh.PerformClick()
            Wait(Function() form.Text = "Neu")
            Assert.Equal("Neu", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Home_OpensStartPage()
        Using form = Open()
            Go(form, MakePage("Weg"), "Weg")
            form.strip_btn_home.PerformClick()
            ' about:blank has no title element, so the window title ends up empty.
            Wait(Function() form.strip_url_text.Text = "about:blank")
            Assert.Equal("", form.Text)
        End Using
    End Sub

End Class
