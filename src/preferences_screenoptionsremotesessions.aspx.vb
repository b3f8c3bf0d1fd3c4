' Lets a user view and change screen options for remote sessions: the host grid's page size and
' pager style, and whether a session-statistics graph shows, with its type, theme and refresh
' setting. On the first request the page fills its controls from values held in Session. On save
' it writes the control values back to Session, persists them through Passwordstate.User, then
' runs the client script SaveAndClose.
Partial Public Class preferences_screenoptionsremotesessions
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Controls are filled only on the first load, so a postback keeps the user's edits for
        ' SaveButton_Click to read.
        If Page.IsPostBack = False Then

            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            ApplyScreenCustomisations()

            ' If we are on a passive cluster node, then disable the Save button
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                ' Clearing the client click handler as well as disabling the button keeps the save
                ' script from running on a passive node.
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If
        End If
    End Sub

    Sub ApplyScreenCustomisations()
        HostsRecords.Text = Session("HostsRecords")

        ' The stored style number is used as the radio list index. Any value other than 0, 1 or 2
        ' leaves the default selection.
        Select Case Session("HostsPagerStyle")

            Case 0
                HostsPagerStyleRadioButton.SelectedIndex = 0

            Case 1
                HostsPagerStyleRadioButton.SelectedIndex = 1

            Case 2
                HostsPagerStyleRadioButton.SelectedIndex = 2

        End Select

        ShowRemoteSessionStats.Checked = Session("ShowRemoteSessionStats")
        RemoteSessionGraphType.SelectedValue = Session("RemoteSessionGraphType")
        RemoteSessionGraphTheme.SelectedValue = Session("RemoteSessionGraphTheme")
        RefreshRemoteSessionGraph.SelectedValue = Session("RefreshRemoteSessionGraph")

    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' A blank page size is saved as "10".
        If HostsRecords.Text = "" Then
            Session("HostsRecords") = "10"
        Else
            Session("HostsRecords") = HostsRecords.Text
        End If

        ' Maps radio text back to the stored number, the reverse of ApplyScreenCustomisations. An
        ' unmatched value leaves the session value unchanged.
        Select Case HostsPagerStyleRadioButton.SelectedValue
            Case "NextPrev"
                Session("HostsPagerStyle") = 0
            Case "Slider"
                Session("HostsPagerStyle") = 1
            Case "Numeric Pages"
                Session("HostsPagerStyle") = 2
        End Select

        Session("ShowRemoteSessionStats") = ShowRemoteSessionStats.Checked
        Session("RemoteSessionGraphType") = RemoteSessionGraphType.SelectedValue
        Session("RemoteSessionGraphTheme") = RemoteSessionGraphTheme.SelectedValue
        Session("RefreshRemoteSessionGraph") = RefreshRemoteSessionGraph.SelectedValue

        Passwordstate.User.UpdateRemoteSessionScreenOptions(Session("HostsRecords"), Session("HostsPagerStyle"), Session("ShowRemoteSessionStats"), RemoteSessionGraphType.SelectedValue, _
                                         RemoteSessionGraphTheme.SelectedValue, RefreshRemoteSessionGraph.SelectedValue)

        ' SaveAndClose runs in the browser only after the values are stored.
        System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", "SaveAndClose();", True)

    End Sub

End Class
