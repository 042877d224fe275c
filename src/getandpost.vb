''' <summary>
''' HTTP client of evaluate(): fetches url2 with url as the Referer, sending the cookies and
''' keeping any new ones the server sets. Failures throw.
''' </summary>
Public Class getandpost
    Public Function GetTheMsg(url As Uri, ByRef cookies As String, url2 As Uri) As String
        Dim req As Net.HttpWebRequest = CType(Net.WebRequest.Create(url2), Net.HttpWebRequest)
        req.Referer = url.ToString
        If cookies <> "" Then req.Headers(Net.HttpRequestHeader.Cookie) = cookies
        Using resp As Net.WebResponse = req.GetResponse
            If resp.Headers(Net.HttpResponseHeader.SetCookie) <> "" Then cookies = resp.Headers(Net.HttpResponseHeader.SetCookie)
            Using sr As New StreamReader(resp.GetResponseStream, Encoding.UTF8)
                Return sr.ReadToEnd
            End Using
        End Using
    End Function
End Class
