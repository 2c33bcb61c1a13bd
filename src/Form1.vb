Public Class Form1

    ''' <summary>
    ''' Start page copy, set only at load and after the settings dialog.
    ''' </summary>
    Dim startseite As String

    ''' <summary>
    ''' The browser's address last written into the address box.
    ''' </summary>
    Dim adresse As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        startseite = einstellungen.txt_startseite.Text

        ' Started before the first navigation so the title and address follow the page from the
        ' start.
        fenstertitel.Enabled = True
        alnevik_browser.Navigate(startseite)


    End Sub

    Private Sub strip_btn_go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_btn_go.Click
        alnevik_browser.Navigate(strip_url_text.Text)
    End Sub

    Private Sub strip_btn_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_btn_back.Click
        alnevik_browser.GoBack()
    End Sub

    Private Sub strip_btn_forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_btn_forward.Click
        alnevik_browser.GoForward()
    End Sub

    Private Sub strip_btn_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_btn_stop.Click
        alnevik_browser.Stop()
    End Sub

    Private Sub strip_btn_refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_btn_refresh.Click
        alnevik_browser.Refresh()
    End Sub

    Private Sub strip_btn_home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_btn_home.Click
        alnevik_browser.Navigate(startseite)
    End Sub

    ''' <summary>
    ''' Polls instead of handling browser events. With no Interval set, it ticks every 100 ms and
    ''' overwrites the window title each time; the address box only when the address has changed,
    ''' so that what the user types stays until a new page is shown.
    ''' </summary>
    Private Sub fenstertitlel_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fenstertitel.Tick
        Me.Text = alnevik_browser.DocumentTitle
        If alnevik_browser.Url.OriginalString <> adresse Then
            adresse = alnevik_browser.Url.OriginalString
            strip_url_text.Text = adresse
        End If
    End Sub

    
    Private Sub EinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem.Click
        einstellungen.ShowDialog()
        ' Read again after the dialog closes, whichever button closed it. Only Home uses the new
        ' value; the open page stays.
        startseite = einstellungen.txt_startseite.Text
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
