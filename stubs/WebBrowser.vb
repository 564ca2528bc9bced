' Stand-in for System.Windows.Forms.WebBrowser, compiled into FENVEVO only where the OS is not
' Windows: Mono's WebBrowser has no browser engine and never navigates. N4Regist's New WebBrowser
' takes this class instead. Navigate fetches the page over HTTP, ReadyState turns Complete and
' Document.All lists the page's elements with their TagName and InnerHtml. A page that cannot be
' fetched leaves ReadyState at Loading, as a browser waiting for it would.
Public Class WebBrowser
    Public ReadyState As WebBrowserReadyState = WebBrowserReadyState.Uninitialized
    Public Document As HtmlDocument

    Public Sub Navigate(ByVal url As String)
        ReadyState = WebBrowserReadyState.Loading
        Try
            Using client As New System.Net.WebClient()
                client.Encoding = System.Text.Encoding.UTF8
                Document = New HtmlDocument(client.DownloadString(url))
            End Using
            ReadyState = WebBrowserReadyState.Complete
        Catch ex As System.Net.WebException
        End Try
    End Sub

    Public Class HtmlDocument
        Public ReadOnly All As New List(Of HtmlElement)

        Public Sub New(ByVal html As String)
            For Each tag As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(html, "<([A-Za-z][A-Za-z0-9]*)[^>]*>")
                Dim name As String = tag.Groups(1).Value
                Dim start As Integer = tag.Index + tag.Length
                Dim close As Integer = html.IndexOf("</" & name & ">", start, StringComparison.OrdinalIgnoreCase)
                All.Add(New HtmlElement With {.TagName = name.ToUpperInvariant(), .InnerHtml = If(close < 0, "", html.Substring(start, close - start))})
            Next
        End Sub
    End Class

    Public Class HtmlElement
        Public TagName As String
        Public InnerHtml As String
    End Class
End Class
