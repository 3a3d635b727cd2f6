Imports System.Net.Http
Imports Xunit

''' <summary>
''' Opens pages of the running VB site (see README.md).
''' </summary>
Public Class SiteClient
    Private ReadOnly client As New HttpClient() With {
        .BaseAddress = New Uri("http://127.0.0.1:8081/")}

    Public Function Open(pagePath As String) As String
        Return Read(client.GetAsync(pagePath).Result)
    End Function

    Private Shared Function Read(response As HttpResponseMessage) As String
        Dim body As String = response.Content.ReadAsStringAsync().Result
        Assert.True(response.IsSuccessStatusCode, CInt(response.StatusCode) & vbLf & body)
        Return body
    End Function

    Public Shared Sub AssertIdsInOrder(html As String, ids As IEnumerable(Of String))
        Dim at As Integer = 0
        For Each id As String In ids
            Dim found As Integer = html.IndexOf(" id=""" & id & """", at, StringComparison.Ordinal)
            Assert.True(found >= 0, id & " is missing or out of order")
            at = found
        Next
    End Sub
End Class
