Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' Opens pages of the running VB site (see README.md) and posts their form back as a browser
''' would, keeping the session cookie.
''' </summary>
Public Class SiteClient
    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()}) With {
        .BaseAddress = New Uri("http://127.0.0.1:8081/")}
    Private path As String
    Private Html As String

    Public Function Open(pagePath As String) As String
        path = pagePath
        Html = Read(client.GetAsync(path).Result)
        Return Html
    End Function

    ''' <summary>
    ''' Sends the page's hidden fields back with one more field: a button's name and text, or a
    ''' list's name and the chosen value.
    ''' </summary>
    Public Function PostBack(name As String, value As String) As String
        Dim fields As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Html, "<input type=""hidden"" name=""([^""]+)"" id=""[^""]+"" value=""([^""]*)""")
            fields(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value)
        Next
        fields(name) = value
        Html = Read(client.PostAsync(path, New FormUrlEncodedContent(fields)).Result)
        Return Html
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

    ''' <summary>
    ''' The panes and split bars from the given splitter on, each named by its id, else by its
    ''' label, else by its kind.
    ''' </summary>
    Public Shared Function ItemsFrom(html As String, splitterId As String) As String()
        Dim rest As String = html.Substring(html.IndexOf(" id=""" & splitterId & """", StringComparison.Ordinal))
        Return Regex.Matches(rest, "<div (?:id=""(?<id>[^""]+)"" )?class=""(?<kind>RadPane|RadSplitBar)""[^>]*>\s*(?:<span>(?<text>[^<]*)</span>)?").
            Select(Function(m) If(m.Groups("id").Success, m.Groups("id").Value, If(m.Groups("text").Success, m.Groups("text").Value, m.Groups("kind").Value))).
            ToArray()
    End Function

    Public Shared Function Tabs(html As String) As String()
        Return Regex.Matches(html, "class=""RadSlidingTab"">([^<]*)<").Select(Function(m) m.Groups(1).Value).ToArray()
    End Function
End Class
