''' <summary>
''' Tests the site over HTTP as ./start serves it. Usage: mono PageTests.exe BASE_URL
''' </summary>
Module PageTests
    ' Each page and the heading that its own span holds.
    ReadOnly Headings As New Dictionary(Of String, String) From {
        {"AppConfigHome.aspx", "Application Configuration"},
        {"DefineErrorPage.aspx", "Error Page Setup"},
        {"DebugAndTrace.aspx", "Debugging and Tracing"},
        {"ManageAppSettings.aspx", "Application Settings"},
        {"SmtpSettings.aspx", "Mail Server Settings"}}

    ''' <summary>
    ''' Shared by every Fetch call. Main sets it before any test runs, so Fetch must not be called
    ''' earlier.
    ''' </summary>
    Dim baseUrl As String
    Dim passed, failed As Integer

    Function Main(args As String()) As Integer
        baseUrl = args(0).TrimEnd("/"c) & "/"
        Run("the home page and each of its links answer", AddressOf HomeAndLinks)
        ' One test per Headings entry, the home page included.
        For Each page In Headings
            Run($"{page.Key} renders its own whole document", Sub() WholeDocument(page.Key, page.Value))
        Next
        Run("markup in a query value is refused, a plain value is not", AddressOf QueryValidation)
        Run("markup in a posted form value is refused", AddressOf FormValidation)
        Console.WriteLine($"{passed} passed, {failed} failed")
        ' The exit code is 1 if any test failed and 0 otherwise, so a calling script can check it.
        Return If(failed > 0, 1, 0)
    End Function

    Sub HomeAndLinks()
        Dim home = Fetch("AppConfigHome.aspx")
        Expect(home.Status = 200 AndAlso home.ContentType.StartsWith("text/html"), $"the home page answered {home.Status} {home.ContentType}")
        ' Takes every double-quoted href value in document order and keeps duplicates. Any other
        ' href, such as a stylesheet link, lands here too and fails the next check.
        Dim links = Regex.Matches(home.Body, "href=""([^""]+)""").Cast(Of Match).Select(Function(m) m.Groups(1).Value).ToList()
        Dim settingsPages = Headings.Keys.Where(Function(p) p <> "AppConfigHome.aspx").ToList()
        ' Both lists are sorted before comparing. The links must be exactly the four settings
        ' pages, each once, in any order.
        Expect(links.OrderBy(Function(l) l).SequenceEqual(settingsPages.OrderBy(Function(p) p)), $"the home page links to {String.Join(", ", links)}")
        For Each link In links
            Dim page = Fetch(link)
            Expect(page.Status = 200, $"{link} answered {page.Status}")
        Next
    End Sub

    Sub WholeDocument(page As String, heading As String)
        Dim body = Fetch(page).Body
        ' The message shows at most the first 20 characters. Math.Min keeps Substring in range
        ' when the body is shorter.
        Expect(body.StartsWith("<!DOCTYPE html>"), $"the body begins with {body.Substring(0, Math.Min(20, body.Length))}")
        ' Whitespace after </html> is allowed. The message shows up to the last 20 characters.
        Expect(body.TrimEnd().EndsWith("</html>"), $"the body ends with {body.TrimEnd().Substring(Math.Max(0, body.TrimEnd().Length - 20))}")
        Expect(body.Contains($"<h1>{heading}</h1>"), $"the body lacks <h1>{heading}</h1>")
    End Sub

    Sub QueryValidation()
        Dim plain = Fetch("DebugAndTrace.aspx?q=plain")
        Expect(plain.Status = 200, $"a plain query value answered {plain.Status}")
        ' %3Cscript%3E decodes to <script>.
        ExpectRefused(Fetch("DebugAndTrace.aspx?q=%3Cscript%3E"))
    End Sub

    Sub FormValidation()
        ExpectRefused(Fetch("DebugAndTrace.aspx", "q=%3Cscript%3E"))
    End Sub

    Sub ExpectRefused(response As (Status As Integer, ContentType As String, Body As String))
        ' Refused means status 500 plus the phrase used by ASP.NET's request validation error.
        Expect(response.Status = 500 AndAlso response.Body.Contains("potentially dangerous"), $"markup answered {response.Status}")
    End Sub

    Function Fetch(path As String, Optional form As String = Nothing) As (Status As Integer, ContentType As String, Body As String)
        Dim request = CType(WebRequest.Create(baseUrl & path), HttpWebRequest)
        If form IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            ' Disposing the writer closes the request stream, which must happen before
            ' GetResponse.
            Using writer As New StreamWriter(request.GetRequestStream())
                writer.Write(form)
            End Using
        End If
        Dim response As HttpWebResponse
        Try
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch e As WebException When e.Response IsNot Nothing
            response = CType(e.Response, HttpWebResponse)
        End Try
        Using reader As New StreamReader(response.GetResponseStream())
            Return (CInt(response.StatusCode), response.ContentType, reader.ReadToEnd())
        End Using
    End Function

    Sub Run(name As String, test As Action)
        Try
            ' A test stops at its first unmet Expect, because Expect throws, so the checks after
            ' it don't run.
            test()
            passed += 1
            Console.WriteLine($"{name}: passed")
        Catch e As Exception
            failed += 1
            Console.WriteLine($"{name}: failed: {e.Message}")
        End Try
    End Sub

    Sub Expect(condition As Boolean, message As String)
        If Not condition Then Throw New Exception(message)
    End Sub
End Module
