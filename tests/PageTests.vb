' Asks the running site (see README.md) for the page.
Public Class PageTests
    ''' <summary>
    ''' Blocks on .Result to fetch the page synchronously, escaping the count into the query string.
    ''' </summary>
    Private Shared Function Page(userCount As String) As String
        Return New HttpClient().GetStringAsync("http://127.0.0.1:8080/maxuserscsvimport.aspx?UserCount=" & Uri.EscapeDataString(userCount)).Result
    End Function

    <Fact>
    Public Sub StatesTheUserCount()
        Assert.Contains("import the '12' users", Page("12"))
    End Sub

    <Fact>
    Public Sub EncodesTheUserCount()
        ' Passes only if the apostrophe and ampersand come back HTML-encoded in the page text.
        Assert.Contains("import the 'Tom&#39;s &amp; Co' users", Page("Tom's & Co"))
    End Sub

    <Fact>
    Public Sub StartsTheAjaxLibraryThatCallsPageLoad()
        ' Checks that the output starts the request manager for the control with ID
        ' RadScriptManager1.
        Assert.Contains("PageRequestManager._initialize('RadScriptManager1'", Page("12"))
    End Sub
End Class
