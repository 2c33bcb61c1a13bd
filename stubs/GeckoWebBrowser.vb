' Stand-in for the GeckoFX browser control (Skybound.Gecko), which no registry serves: it loads
' pages in the background (about:blank, file: and http:) and shows their text unrendered.
Namespace Skybound.Gecko

    Public Class GeckoWebBrowser
        Inherits TextBox

        Private ReadOnly history As New List(Of Uri)
        Private index As Integer = -1
        ' Counts the loads started; only the newest may show its page, so Stop drops the one running.
        Private loads As Integer

        Public Property Url As New Uri("about:blank")
        Public Property DocumentTitle As String = ""

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = ScrollBars.Both
        End Sub

        Public Sub Navigate(ByVal address As String)
            Dim page As Uri = Nothing
            If address = "" OrElse Not Uri.TryCreate(address, UriKind.RelativeOrAbsolute, page) Then Return
            Load(page, index + 1, True)
        End Sub

        Public Sub GoBack()
            If index > 0 Then Load(history(index - 1), index - 1, False)
        End Sub

        Public Sub GoForward()
            If index < history.Count - 1 Then Load(history(index + 1), index + 1, False)
        End Sub

        Public Sub [Stop]()
            loads += 1
        End Sub

        Public Overrides Sub Refresh()
            MyBase.Refresh()
            If index >= 0 Then Load(history(index), index, False)
        End Sub

        ''' <summary>
        ''' Loads the page; once loaded it becomes history entry <paramref name="entry"/>, a new one
        ''' (cutting the forward entries off) when <paramref name="isNew"/>.
        ''' </summary>
        Private Sub Load(ByVal page As Uri, ByVal entry As Integer, ByVal isNew As Boolean)
            loads += 1
            Dim started = loads
            Task.Run(Sub()
                         Dim source = ""
                         Try
                             If page.OriginalString <> "about:blank" Then
                                 Using reader As New StreamReader(WebRequest.Create(page).GetResponse().GetResponseStream())
                                     source = reader.ReadToEnd()
                                 End Using
                             End If
                         Catch ex As Exception
                             source = ex.Message
                         End Try
                         BeginInvoke(Sub() ShowPage(started, page, entry, isNew, source))
                     End Sub)
        End Sub

        Private Sub ShowPage(ByVal started As Integer, ByVal page As Uri, ByVal entry As Integer, ByVal isNew As Boolean, ByVal source As String)
            If started <> loads Then Return
            If isNew Then
                history.RemoveRange(entry, history.Count - entry)
                history.Add(page)
            End If
            index = entry
            Url = page
            DocumentTitle = Regex.Match(source, "<title>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value
            Text = source
        End Sub
    End Class

End Namespace
