''' <summary>
''' These tests drive the screen options dialog over plain HTTP through DialogSession and check the
''' markup the server returns. Each Save posts one form, but options are loaded into the server
''' session only when it is new, so reading them back needs a fresh DialogSession. All tests in a
''' class share one site and its App_Data file, so options saved by one test stay for the next.
''' PassiveNodeTests uses a host whose web.config sets PassiveNode to True.
''' </summary>
Public Class ScreenOptionsTests
    Implements IClassFixture(Of SiteHost)

    Private ReadOnly Host As SiteHost

    Public Sub New(Host As SiteHost)
        Me.Host = Host
    End Sub

    <Fact>
    Public Sub OpeningTheDialogShowsItsTabsStylingAndAnActiveSave()
        ' Only a GET is made, so this is the dialog's first rendering, before any postback.
        Dim Html As String = New DialogSession(Host).Html

        Assert.Contains(">Grid Paging Style</a>", Html)
        Assert.Contains(".stLink2_Disabled {", Html)
        ' The pattern needs display:none only somewhere in the style attribute, showing the
        ' pager-style page starts hidden.
        Assert.Matches("<div id=""PagerStylePage"" style=""[^""]*display:none;", Html)
        Assert.Contains("<a id=""SaveButton"" class=""stLink2"" href=""javascript:__doPostBack(", Html)
    End Sub

    <Fact>
    Public Sub SaveStoresTheOptionsClosesTheDialogAndANewSessionShowsThem()
        ' Fields must come in name, value pairs, which Save reads two at a time.
        Dim Answer As String = New DialogSession(Host).Save("HostsRecords", "25", "HostsPagerStyleRadioButton", "Slider", "ShowRemoteSessionStats", "on",
                                                          "RefreshRemoteSessionGraph", "15", "RemoteSessionGraphType", "line", "RemoteSessionGraphTheme", "metro")
        ' This is the answer to the postback itself: it calls SaveAndClose and already shows the
        ' posted theme.
        Assert.Contains("SaveAndClose();", Answer)
        Assert.Contains("<option value=""metro"" selected=""selected"">", Answer)

        ' A new DialogSession means a new server session, so these values come from the stored
        ' file, not from the last form.
        Dim Html As String = New DialogSession(Host).Html
        Assert.Contains("<input type=""text"" value=""25"" maxlength=""100"" name=""HostsRecords""", Html)
        Assert.Contains("value=""Slider"" checked=""checked""", Html)
        Assert.Contains("name=""ShowRemoteSessionStats"" checked=""checked""", Html)
        Assert.Contains("<option value=""15"" selected=""selected"">", Html)
        Assert.Contains("value=""line"" checked=""checked""", Html)
        Assert.Contains("<option value=""metro"" selected=""selected"">", Html)
    End Sub

    <Fact>
    Public Sub AnEmptyRecordsBoxSaves10()
        ' Call is needed because a Visual Basic statement cannot begin with New.
        Call New DialogSession(Host).Save("HostsRecords", "")

        ' An empty records box is stored as 10, and the next session shows 10.
        Assert.Contains("<input type=""text"" value=""10"" maxlength=""100"" name=""HostsRecords""", New DialogSession(Host).Html)
    End Sub

    <Fact>
    Public Sub APostbackWithNoPagerStyleKeepsTheStoredOne()
        Call New DialogSession(Host).Save("HostsRecords", "30", "HostsPagerStyleRadioButton", "Numeric Pages")
        ' No HostsPagerStyleRadioButton field is sent, as a browser sends none when no radio
        ' button is checked.
        Call New DialogSession(Host).Save("HostsRecords", "40")

        Dim Html As String = New DialogSession(Host).Html
        Assert.Contains("<input type=""text"" value=""40"" maxlength=""100"" name=""HostsRecords""", Html)
        Assert.Contains("value=""Numeric Pages"" checked=""checked""", Html)
    End Sub
End Class

''' <summary>
''' The same dialog, served by a site whose PassiveNode setting is True.
''' </summary>
Public Class PassiveNodeTests
    Implements IClassFixture(Of PassiveNodeHost)

    Private ReadOnly Host As PassiveNodeHost

    Public Sub New(Host As PassiveNodeHost)
        Me.Host = Host
    End Sub

    <Fact>
    Public Sub OnAPassiveNodeSaveIsDisabledAndPostsNothingBack()
        Dim Html As String = New DialogSession(Host).Html

        ' The Save link renders with no href and with the disabled styles, so clicking it cannot
        ' post the form.
        Assert.Contains("<a id=""SaveButton"" class=""aspNetDisabled stLink2_Disabled"">Save</a>", Html)
    End Sub
End Class
