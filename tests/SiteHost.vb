' Starts a built copy of src/ with start.sh, as a user starts the site, and stops it at the end.
Public Class SiteHost
    Implements IDisposable

    ''' <summary>
    ''' Four folders up from the test binaries is where src/ and start.sh are expected, which ties
    ''' this path to the build output layout.
    ''' </summary>
    Public Shared ReadOnly Top As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
    ''' <summary>
    ''' A random folder under the temp directory gives each host its own copy of the site and its
    ''' own App_Data.
    ''' </summary>
    Private ReadOnly SiteFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Public ReadOnly Url As String
    Private ReadOnly Port As Integer

    Public Sub New()
        Me.New(False)
    End Sub

    Protected Sub New(PassiveNode As Boolean)
        ' The site runs from this copy, so tests never write into src/.
        FileIO.FileSystem.CopyDirectory(IO.Path.Combine(Top, "src"), SiteFolder)
        Dim DataFolder As String = IO.Path.Combine(SiteFolder, "App_Data")
        ' Any App_Data copied from src is deleted, so every host starts with no stored screen
        ' options.
        If IO.Directory.Exists(DataFolder) Then IO.Directory.Delete(DataFolder, True)
        If PassiveNode Then
            Dim Config As String = IO.Path.Combine(SiteFolder, "web.config")
            ' This is a plain text replacement, and it changes nothing unless web.config holds
            ' exactly that attribute pair with that spacing and casing.
            IO.File.WriteAllText(Config, IO.File.ReadAllText(Config).Replace("""PassiveNode"" value=""False""", """PassiveNode"" value=""True"""))
        End If

        ' Port 0 lets the system pick a free port, which is read and then released so the site can
        ' bind it.
        Dim Listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        Listener.Start()
        Port = CType(Listener.LocalEndpoint, IPEndPoint).Port
        Listener.Stop()
        Url = "http://127.0.0.1:" & Port & "/"
        ' start.sh runs with no argument, and the constructor returns only once the script has
        ' exited.
        Run("")
    End Sub

    Private Sub Run(Argument As String)
        Dim Start As New ProcessStartInfo("bash", "start.sh " & Argument) With {.WorkingDirectory = Top, .UseShellExecute = False}
        ' The port and the copied site folder reach start.sh as the environment variables PORT and
        ' SITE.
        Start.EnvironmentVariables("PORT") = Port.ToString()
        Start.EnvironmentVariables("SITE") = SiteFolder
        Using Script As Process = Process.Start(Start)
            Script.WaitForExit()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' start.sh stop runs first, then the copy is deleted along with the App_Data file the
        ' tests wrote.
        Run("stop")
        IO.Directory.Delete(SiteFolder, True)
    End Sub
End Class

Public Class PassiveNodeHost
    Inherits SiteHost

    Public Sub New()
        ' True makes the base constructor rewrite the copied web.config's PassiveNode setting
        ' before the site starts.
        MyBase.New(True)
    End Sub
End Class

' One browser session of the dialog over HTTP: it keeps the session cookie and posts the form back.
Public Class DialogSession
    ''' <summary>
    ''' The cookie container keeps the session cookie, so the GET and later posts all share one
    ''' server session.
    ''' </summary>
    Private ReadOnly Client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()})
    Private ReadOnly DialogUrl As String
    Public Html As String

    Public Sub New(Host As SiteHost)
        DialogUrl = Host.Url & "preferences/screenoptionsremotesessions.aspx"
        ' The constructor issues its GET right away and blocks on Result, so tests stay
        ' synchronous.
        Html = Client.GetStringAsync(DialogUrl).Result
    End Sub

    ' Posts the hidden fields of the last answer with the given ones, as the browser does for a click on Save.
    Public Function Save(ParamArray Fields As String()) As String
        Dim Form As New Dictionary(Of String, String)
        ' This collects hidden inputs, such as view state, from the last answer. The pattern needs
        ' name, id and value in that order, or a field is missed.
        For Each Hidden As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(Html, "<input type=""hidden"" name=""([^""]+)"" id=""[^""]+"" value=""([^""]*)""")
            ' Values are HTML-decoded from the attribute text, since FormUrlEncodedContent encodes
            ' them again for the post.
            Form(Hidden.Groups(1).Value) = WebUtility.HtmlDecode(Hidden.Groups(2).Value)
        Next
        ' This names the posting control, as a browser click on the SaveButton link would.
        Form("__EVENTTARGET") = "SaveButton"
        For Index As Integer = 0 To Fields.Length - 1 Step 2
            ' Later pairs overwrite hidden fields of the same name.
            Form(Fields(Index)) = Fields(Index + 1)
        Next
        Using Answer As HttpResponseMessage = Client.PostAsync(DialogUrl, New FormUrlEncodedContent(Form)).Result
            ' A failing status throws. Otherwise the answer becomes Html, so the next Save posts
            ' its hidden fields.
            Html = Answer.EnsureSuccessStatusCode().Content.ReadAsStringAsync().Result
        End Using
        Return Html
    End Function
End Class
