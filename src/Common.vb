Namespace Passwordstate

    Public Class Common

        ' A new session starts with the user's stored screen options and with this server's cluster role.
        Public Shared Sub QuerySessionStatus(ByVal Path As String)
            ' Options are loaded only on the first request of a session, and later requests return
            ' here at once, so a save made during a session is not reread until a new session
            ' starts.
            Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
            If Not Session.IsNewSession Then Return

            ' The cluster role is stored before the screen-options lookup, so a user with no saved
            ' options still gets it in the session.
            Session("PassiveNode") = CBool(Configuration.WebConfigurationManager.AppSettings("PassiveNode"))

            ' Rows.Find can search by user name because ReadScreenOptions sets UserName as the
            ' primary key. A user who has never saved gets Nothing and no option values.
            Dim ScreenOptionsRow As DataRow = User.ReadScreenOptions().Rows.Find(HttpContext.Current.User.Identity.Name)
            If ScreenOptionsRow Is Nothing Then Return
            For Each Name As String In User.ScreenOptionNames
                ' DBNull cells are stored as Nothing, so the session never holds DBNull for an
                ' option; each name in ScreenOptionNames becomes a session key of the same name.
                Session(Name) = If(ScreenOptionsRow.IsNull(Name), Nothing, ScreenOptionsRow(Name))
            Next
        End Sub

        ' Styles for the classes that the pages' markup uses.
        Public Shared Function ReturnCSSStyling() As String
            ' The block is built as one literal string of style rules and returned whole, ready to
            ' be written into a page as is.
            Return "<style type=""text/css"">" & Environment.NewLine &
                "    .outerPageContainer, .popupFooter { font-family: Arial, sans-serif; font-size: 12px; }" & Environment.NewLine &
                "    .innerPageContainer, .paddingContainer { padding: 5px; }" & Environment.NewLine &
                "    .title { font-size: 16px; font-weight: bold; }" & Environment.NewLine &
                "    .line { border-bottom: 2px solid #3a6ea5; margin: 4px 0 10px; }" & Environment.NewLine &
                "    .multiPage { border: 1px solid #ccc; }" & Environment.NewLine &
                "    .popupFooter { position: fixed; bottom: 0; width: 100%; text-align: right; background-color: #eee; }" & Environment.NewLine &
                "    .stLink2, .stLink2_Disabled { display: inline-block; margin: 8px 5px; padding: 4px 14px; text-decoration: none; }" & Environment.NewLine &
                "    .stLink2 { background-color: #3a6ea5; color: #fff; }" & Environment.NewLine &
                "    .stLink2_Disabled { background-color: #ccc; color: #888; cursor: default; }" & Environment.NewLine &
                "</style>"
        End Function

    End Class

End Namespace
