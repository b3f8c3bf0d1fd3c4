' The dialog in headless Chromium, opened from the site's main window as a user opens it.
Public Class BrowserTests
    Implements IClassFixture(Of SiteHost)

    ''' <summary>
    ''' xUnit's class fixture shares one host with every test in this class, so the site and its
    ''' stored options carry over between tests.
    ''' </summary>
    Private ReadOnly Host As SiteHost

    Public Sub New(Host As SiteHost)
        Me.Host = Host
    End Sub

    Private Shared Function StartBrowser() As Chrome.ChromeDriver
        ' Chromium and chromedriver must be at these fixed paths under /usr/bin.
        Dim Options As New Chrome.ChromeOptions With {.BinaryLocation = "/usr/bin/chromium"}
        Options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run",
                             "--disable-background-networking", "--disable-component-update", "--disable-sync", "--window-size=1024,768")
        ' Each test starts its own browser, and its Using block quits it, so no cookie or server
        ' session carries over between tests.
        Return New Chrome.ChromeDriver(Chrome.ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), Options)
    End Function

    ' Opens the main window and, from its Screen Options link, the dialog; the driver is left in the dialog.
    Private Function OpenDialog(Browser As IWebDriver) As IWebElement
        Browser.Navigate().GoToUrl(Host.Url)
        ' The Screen Options link is inside the frame named shell_frame and can only be found
        ' after switching into it.
        Browser.SwitchTo().Frame("shell_frame")
        Browser.FindElement(By.LinkText("Screen Options")).Click()
        Dim Dialog As IWebElement = Browser.FindElement(By.Id("RadWindow"))
        ' Switching into the dialog's iframe makes later FindElement calls search the dialog's own
        ' page.
        Browser.SwitchTo().Frame(Dialog)
        Return Dialog
    End Function

    <Fact>
    Public Sub EachTabShowsItsOwnPage()
        Using Browser As Chrome.ChromeDriver = StartBrowser()
            OpenDialog(Browser)
            ' The tab strip switches views by script in the browser with no postback, so the
            ' Displayed checks see the result at once.
            Browser.FindElement(By.LinkText("Statistics")).Click()

            Assert.True(Browser.FindElement(By.Id("StatisticsPage")).Displayed)
            Assert.False(Browser.FindElement(By.Id("NumberRecordsPage")).Displayed)
            Assert.False(Browser.FindElement(By.Id("PagerStylePage")).Displayed)
        End Using
    End Sub

    <Fact>
    Public Sub SaveTellsTheMainWindowAndClosesTheDialog()
        Using Browser As Chrome.ChromeDriver = StartBrowser()
            Dim Dialog As IWebElement = OpenDialog(Browser)
            ' SendKeys appends to whatever the box already holds.
            Browser.FindElement(By.Id("HostsRecords")).SendKeys("50")
            Browser.FindElement(By.LinkText("Save")).Click()
            ' This returns to shell_frame, where the Message element is.
            Browser.SwitchTo().ParentFrame()
            ' Save posts the dialog back; the main window hears of it only when the answer has come.
            Dim Wait As New Support.UI.WebDriverWait(Browser, TimeSpan.FromSeconds(5))
            ' The wait polls for up to five seconds until Message has any text, and throws a
            ' timeout if it never does.
            Wait.Until(Function(Driver) Driver.FindElement(By.Id("Message")).Text <> "")

            Assert.Equal("Screen Options successfully Saved.", Browser.FindElement(By.Id("Message")).Text)
            ' Dialog is the iframe element in the main window's frame, so it can still be checked
            ' after leaving the dialog.
            Assert.False(Dialog.Displayed)
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesTheDialogAndSavesNothing()
        Using Browser As Chrome.ChromeDriver = StartBrowser()
            Dim Dialog As IWebElement = OpenDialog(Browser)
            Browser.FindElement(By.Id("HostsRecords")).SendKeys("70")
            Browser.FindElement(By.LinkText("Cancel")).Click()
            Browser.SwitchTo().ParentFrame()

            Assert.False(Dialog.Displayed)
            ' An empty Message shows the main window was never told of a save.
            Assert.Equal("", Browser.FindElement(By.Id("Message")).Text)
        End Using
        ' A fresh HTTP session reads the options from the stored file, so 70 must not be among
        ' them.
        Assert.DoesNotContain("value=""70""", New DialogSession(Host).Html)
    End Sub
End Class
