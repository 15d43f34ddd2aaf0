''' <summary>
''' Needs the site up on 127.0.0.1:$PORT (default 8080): run through host/serve, as the README says.
''' </summary>
Public Class WebForm1Tests

    ''' <summary>
    ''' PORT sets the port when it is defined; otherwise 8080 is used.
    ''' </summary>
    Private ReadOnly Url As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("PORT"), "8080") & "/WebForm1.aspx"

    Private Function PostBack(ByVal Page As String, ByVal WithButton As Boolean) As String
        Dim Fields As New Specialized.NameValueCollection
        ' Sends back the hidden state fields scraped from the page so the server accepts the
        ' postback; a field the regex misses is posted empty.
        For Each Name As String In {"__VIEWSTATE", "__EVENTVALIDATION"}
            Fields.Add(Name, Text.RegularExpressions.Regex.Match(Page, "id=""" & Name & """ value=""([^""]*)""").Groups(1).Value)
        Next
        ' Without this field the server sees no click.
        If WithButton Then Fields.Add("Button1", "Button")
        Using Client As New Net.WebClient
            Return Text.Encoding.UTF8.GetString(Client.UploadValues(Url, Fields))
        End Using
    End Function

    <Fact>
    Public Sub Button1WritesTheCircleAreaAheadOfThePage()
        Dim Page As String
        Using Client As New Net.WebClient
            Page = Client.DownloadString(Url)
        End Using
        Assert.Contains("id=""Button1""", Page)
        Assert.DoesNotContain("Circle area:", Page)
        ' The area text must open the response, right before <html>.
        Assert.Matches("^Circle area:5541\.7\d*<html>", PostBack(Page, True))
        Assert.DoesNotContain("Circle area:", PostBack(Page, False))
    End Sub

End Class
