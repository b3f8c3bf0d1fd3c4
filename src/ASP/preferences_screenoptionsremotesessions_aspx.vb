Imports System.Reflection
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    ''' <summary>
    ''' Builds the control tree of the remote-sessions screen options popup: three tabbed panes, for
    ''' records per page, grid pager style and statistics chart settings, plus Save and Cancel
    ''' links. FrameworkInitialize calls __BuildControlTree, which calls one builder per node. Each
    ''' builder creates its control, stores it in the matching member when it has an ID, adds
    ''' children by calling further builders in document order, and reports the control to the
    ''' optional trace helper. Raw HTML sits in LiteralControls, so tags are opened in one sibling's
    ''' text and closed in another's; the call order fixes how the markup nests.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class preferences_screenoptionsremotesessions_aspx
        Inherits Global.preferences_screenoptionsremotesessions
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Shared by all instances of the page. The first constructor run sets it, so the
        ''' dependency list is built only once per application domain.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the wrapped dependency list for the .aspx and its code file. FrameworkInitialize
        ''' hands it to AddWrappedFileDependencies on every request.
        ''' </summary>
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' Resolved once, when the type is initialized. It is Nothing when the trace helper type
        ''' can't be loaded; __PageInspector_SetTraceData then does nothing, so every builder
        ''' behaves the same with or without the helper.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        ''' <summary>
        ''' Runs for each new page instance. It sets the page's app-relative path every time, but
        ''' fills the shared dependency cache only on the first run.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/preferences/screenoptionsremotesessions.aspx"
            ' Guarded by the shared flag, so the two-file list is wrapped once and reused by every
            ' later instance.
            If Not __initialized Then
                ' In Visual Basic, Dim dependencies(1) gives a two-slot array with indexes 0 and
                ' 1: one slot for the markup file and one for its code file.
                Dim dependencies(1) As String
                dependencies(0) = "~/preferences/screenoptionsremotesessions.aspx"
                dependencies(1) = "~/preferences/screenoptionsremotesessions.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds. 30,000,000 s is about 347 days, so in practice the
            ' script timeout never cuts a request to this page short.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers by name, such as Page_Load. Any
        ''' handler for this page's events must be attached through Handles clauses or explicit
        ''' code.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Emits the doctype and the opening html tag. The html element is closed by
        ''' __BuildControl__control83, the last child that __BuildControlTree adds.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' Every builder that reports to the trace helper passes a five-element array: the
            ' control, Nothing, two numbers fixed per control, and a flag. The flag is True for
            ' raw literal text and False for server controls.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 239, 68, True})
            Return literal
        End Function

        ''' <summary>
        ''' Looks up a static helper method by name on an optional tracing type. Type.GetType is
        ''' called with throwOnError False, so a missing assembly or type yields Nothing instead of
        ''' an exception, and the method then returns Nothing. GetMethod also yields Nothing when no
        ''' public method of that name exists.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Forwards the array to the helper as its argument list. Invoke with a Nothing target
        ''' calls the method as a static one, so the array's length and element types must match the
        ''' helper's parameters. When no helper was found, the call is skipped and the builders
        ''' carry on unchanged.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Builds the first stylesheet link in the head. Href starts with '~', which HtmlLink
        ''' resolves against the application root when it renders, so the link stays correct if the
        ''' application runs under a virtual directory.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-8000.css"
            ' rel and type are set through IAttributeAccessor because they are written out as
            ' plain attributes on the rendered link tag.
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 343, 81, False})
            Return link
        End Function

        ''' <summary>
        ''' Second stylesheet link. It is added after the first, so its rules come later in the
        ''' cascade and win ties of equal specificity.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/Menu.Metro.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 426, 76, False})
            Return link
        End Function

        ''' <summary>
        ''' The script tags are raw text, so their root-absolute src paths are emitted exactly as
        ''' written and are not rebased the way the '~' links are. The order of the tags in this
        ''' text is the order in which the browser loads the scripts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-8397.min.js""></script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 502, 167, True})
            Return literal
        End Function

        ''' <summary>
        ''' An empty title element; nothing in this tree gives it any text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlTitle
            Dim title As New HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 669, 15, False})
            Return title
        End Function

        ''' <summary>
        ''' Creates the litHead literal inside the head and stores it in the litHead member, so page
        ''' code can put markup there through its Text before the page renders. That markup appears
        ''' after the title and before the inline style block.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim headLiteral As New Literal()
            litHead = headLiteral
            headLiteral.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {headLiteral, Nothing, 686, 43, False})
            Return headLiteral
        End Function

        ''' <summary>
        ''' Inline style block placed after both stylesheet links, so its body, form and html rules
        ''' override theirs for equal selectors. The !important flags keep margin and padding at
        ''' zero even against more specific rules elsewhere.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf &
                "    body, form, html" & vbCrLf &
                "    { " & vbCrLf &
                "        /* We need to change the autoflow here compare to stylesheet-7000.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf &
                "            To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf &
                vbTab & "    overflow: hidden; /* Disabling overflow so there is not such a large white space at the bottom of the page underneath the buttons*/" & vbCrLf &
                vbTab & "    height: 100%;" & vbCrLf &
                "        margin: 0 !important;" & vbCrLf &
                "        padding: 0 !important;" & vbCrLf &
                "    } " & vbCrLf &
                "</style>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 729, 573, True})
            Return literal
        End Function

        ''' <summary>
        ''' Client script that closes the popup. GetRadWindow looks for the radWindow object first
        ''' on this window and then on the frame element that contains it. SaveAndClose asks the
        ''' shell_frame frame of the top window to show a saved message with a title, then closes
        ''' the popup. CloseWindow only closes it. Both pass the argument "Confirmed" to close.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf &
                "    function GetRadWindow() {" & vbCrLf &
                "        var oWindow = null;" & vbCrLf &
                "        if (window.radWindow) oWindow = window.radWindow;" & vbCrLf &
                "        else if (window.frameElement.radWindow) oWindow = window.frameElement.radWindow;" & vbCrLf &
                "        return oWindow;" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "    function SaveAndClose() {" & vbCrLf & vbCrLf &
                "        top.frames['shell_frame'].WindowCloseEvent('Screen Options successfully Saved.', 'Screen Options Saved');" & vbCrLf &
                "        var oWindow = GetRadWindow();" & vbCrLf &
                "        oWindow.close(""Confirmed"");" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "    function CloseWindow() {" & vbCrLf & vbCrLf &
                "        var oWindow = GetRadWindow();" & vbCrLf &
                "        oWindow.close(""Confirmed"");" & vbCrLf &
                "    }" & vbCrLf &
                "</script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1358, 639, True})
            Return literal
        End Function

        ''' <summary>
        ''' Wraps the script literal in a RadCodeBlock and stores it in RadCodeBlock1. The literal
        ''' is its only child.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(Me.__BuildControl__control8())
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 1302, 718, False})
            Return codeBlock
        End Function

        ''' <summary>
        ''' Builds the head element and adds its children in render order: the two stylesheet links,
        ''' the script includes, the title, the litHead placeholder, the inline style and the script
        ''' block. The string passed to HtmlHead is the tag name it renders.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(Me.__BuildControl__control3())
            parser.AddParsedSubObject(Me.__BuildControl__control4())
            parser.AddParsedSubObject(Me.__BuildControl__control5())
            parser.AddParsedSubObject(Me.__BuildControl__control6())
            parser.AddParsedSubObject(Me.__BuildControllitHead())
            parser.AddParsedSubObject(Me.__BuildControl__control7())
            parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock1())
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 307, 1722, False})
            Return head
        End Function

        ''' <summary>
        ''' Opens the body element, which __BuildControl__control83 closes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2029, 14, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As LiteralControl
            ' Whitespace only: the line break and indent before the script manager inside the
            ' form.
            Dim literal As New LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2075, 7, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the script manager as the first server control inside the form, ahead of the
        ''' ajax manager and ajax panel, because ASP.NET AJAX controls need a script manager on the
        ''' page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is in seconds, so 3600 lets an asynchronous postback run for up
            ' to one hour before the client gives up on it.
            scriptManager.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 2082, 119, False})
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2201, 6, True})
            Return literal
        End Function

        ''' <summary>
        ''' ApplyStyleSheetSkin runs before the ID and the other settings, here and in the later
        ''' builders. Any value set explicitly afterwards therefore replaces the one the default
        ''' skin supplied.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            ' The timeout is passed as a string attribute through IAttributeAccessor rather than
            ' as a typed property. The control receives it as the name and value pair
            ' "AsyncPostBackTimeout" and "3600".
            CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 2207, 168, False})
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As LiteralControl
            ' Opens the outerPageContainer div with overflow forced to auto. The content can
            ' scroll inside this div even though the inline style hides overflow on body, form and
            ' html. The div is closed by __BuildControl__control78.
            Dim literal As New LiteralControl(vbCrLf & "   <div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2375, 106, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As LiteralControl
            ' Opens the innerPageContainer and paddingContainer divs, which
            ' __BuildControl__control77 closes together. It also opens the title div, which
            ' __BuildControl__control14 closes after the Image2 icon.
            Dim literal As New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf &
                "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & vbCrLf &
                "     <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2567, 160, True})
            Return literal
        End Function

        ''' <summary>
        ''' Icon shown in front of the title text. Baseline alignment puts its bottom on the text
        ''' baseline.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim imageControl As New Image()
            Image2 = imageControl
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Image2"
            imageControl.ImageUrl = "~/images/black-screen-options-16.png"
            imageControl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 2727, 110, False})
            Return imageControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As LiteralControl
            ' Closes the title div and draws a 180 px underline div. It then opens the padding div
            ' that holds the intro text and the policy notice; __BuildControl__control17 closes
            ' that div.
            Dim literal As New LiteralControl("&nbsp;Screen Options</div> " & vbCrLf &
                "    <div class=""line"" style=""width: 180px;""></div> " & vbCrLf & vbCrLf &
                "        <div style=""padding-bottom: 10px;"">" & vbCrLf &
                "            Please review each of the tabs below, and customize the page as required." & vbCrLf & vbCrLf &
                "            <!-- Not used for this feature, but we will leave it here for consistency as we need it for page resizing -->" & vbCrLf &
                "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2837, 353, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As LiteralControl
            ' Line break at the start of the policy notice, so the notice begins on its own line
            ' below the intro text.
            Dim literal As New LiteralControl(vbCrLf & "                <br />" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3254, 42, True})
            Return literal
        End Function

        ''' <summary>
        ''' Warning icon inside the policy notice, aligned with the bottom of the text line that
        ''' follows it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage11() As Image
            Dim imageControl As New Image()
            Image11 = imageControl
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Image11"
            imageControl.ImageUrl = "~/images/red-info-16.png"
            imageControl.ImageAlign = ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 3296, 100, False})
            Return imageControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As LiteralControl
            ' Notice text placed after the icon. It is rendered only when its parent div,
            ' UserAccountPolicyLabel, is visible.
            Dim literal As New LiteralControl(vbCrLf & "                &nbsp;Please note your Security Administrators of Passwordstate have set various preferences for you via a User Account Policy, which cannot be changed. These disabled options will have a Red flag displayed next to them." & vbCrLf &
                "                <br />" & vbCrLf &
                "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3396, 276, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the policy notice div and stores it in UserAccountPolicyLabel. It starts with
        ''' Visible set to False, so neither the div nor its line break, icon and text render unless
        ''' page code sets Visible to True.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUserAccountPolicyLabel() As HtmlGenericControl
            Dim policyDiv As New HtmlGenericControl("div")
            UserAccountPolicyLabel = policyDiv
            policyDiv.ID = "UserAccountPolicyLabel"
            policyDiv.Visible = False
            Dim parser As IParserAccessor = policyDiv
            parser.AddParsedSubObject(Me.__BuildControl__control15())
            parser.AddParsedSubObject(Me.__BuildControlImage11())
            parser.AddParsedSubObject(Me.__BuildControl__control16())
            Me.__PageInspector_SetTraceData(New Object() {policyDiv, Nothing, 3190, 488, False})
            Return policyDiv
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As LiteralControl
            ' Closes the padding div that __BuildControl__control14 opened, before the tab strip
            ' begins.
            Dim literal As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3678, 28, True})
            Return literal
        End Function

        ''' <summary>
        ''' First tab. With MultiPageID set and no page view named on the tab, the tab strip matches
        ''' tabs to page views by position, so this tab selects NumberRecordsPage.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Number Of Records"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3897, 58, False})
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Grid Paging Style"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 3973, 58, False})
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Statistics"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 4049, 51, False})
            Return tab
        End Function

        ''' <summary>
        ''' Adds the three tabs in display order: Number Of Records, Grid Paging Style, Statistics.
        ''' The order must match the order of page views added in __BuildControlRadMultiPage1,
        ''' because tab n selects page view n.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(__ctrl As Telerik.Web.UI.RadTabCollection)
            __ctrl.Add(Me.__BuildControl__control19())
            __ctrl.Add(Me.__BuildControl__control20())
            __ctrl.Add(Me.__BuildControl__control21())
        End Sub

        ''' <summary>
        ''' Builds the tab strip and stores it in RadTabStrip1. MultiPageID refers to the multipage
        ''' by its ID, so renaming RadMultiPage1 requires the same change here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ' SelectedIndex 0 here and on RadMultiPage1 must agree, so the first tab and the first
            ' pane are the ones shown when the popup opens.
            tabStrip.SelectedIndex = 0
            tabStrip.MultiPageID = "RadMultiPage1"
            tabStrip.Skin = "Metro"
            ' 708 px wide, two pixels wider than the 706 px multipage below it.
            tabStrip.Width = New Unit(708, UnitType.Pixel)
            Me.__BuildControl__control18(tabStrip.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {tabStrip, Nothing, 3706, 447, False})
            Return tabStrip
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As LiteralControl
            ' Holds only an HTML comment and whitespace between the tab strip and the multipage.
            Dim literal As New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->                        " & vbCrLf & "         ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4153, 141, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As LiteralControl
            ' First child of the multipage: comment text and whitespace before the first page
            ' view, not a pane of its own.
            Dim literal As New LiteralControl(" <!--Float left is required here so the Multipage is of correct height -->" & vbCrLf &
                "             " & vbCrLf &
                "                <!-- Beginning of Number of Records Tab -->" & vbCrLf & vbCrLf &
                "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4435, 174, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As LiteralControl
            ' Opens the floated padding div of the records pane, which __BuildControl__control25
            ' closes after the text box and the note.
            Dim literal As New LiteralControl(vbCrLf & "                        <div style=""padding: 10px; float: left;"">" & vbCrLf &
                "                            Please specify the number of Records to display on the screen for Hosts." & vbCrLf &
                "                            <br /><br /><br />" & vbCrLf &
                vbTab & vbTab & vbTab & vbTab & "            Number of records per page:<br />" & vbCrLf &
                vbTab & vbTab & vbTab & vbTab & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4715, 286, True})
            Return literal
        End Function

        ''' <summary>
        ''' Text box for the number of host records per page, stored in HostsRecords. MaxLength 100
        ''' makes the browser stop input at 100 characters; it limits the length of the text, not
        ''' the size of the number. The note that follows tells the user that 0 shows all records.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHostsRecords() As TextBox
            Dim recordsTextBox As New TextBox()
            HostsRecords = recordsTextBox
            recordsTextBox.ApplyStyleSheetSkin(Me)
            recordsTextBox.ID = "HostsRecords"
            recordsTextBox.Width = New Unit(165, UnitType.Pixel)
            recordsTextBox.MaxLength = 100
            Me.__PageInspector_SetTraceData(New Object() {recordsTextBox, Nothing, 5001, 90, False})
            Return recordsTextBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf &
                "                            <strong>Note: </strong>" & vbCrLf &
                "                            specifying 0 will display all records, but can slow down page rendering significantly if you have many records to display." & vbCrLf &
                "                        </div>" & vbCrLf &
                "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5091, 301, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the first pane, NumberRecordsPage, from its opening text, the HostsRecords box
        ''' and the closing note. The white background and the z-index are applied through the style
        ''' attribute.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNumberRecordsPage() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            NumberRecordsPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "NumberRecordsPage"
            ' The three page views share this exact style string, so they look the same whichever
            ' tab is active.
            CType(pageView, IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(Me.__BuildControl__control24())
            parser.AddParsedSubObject(Me.__BuildControlHostsRecords())
            parser.AddParsedSubObject(Me.__BuildControl__control25())
            Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 4609, 805, False})
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As LiteralControl
            ' Separator between panes. It closes the records section and opens the pager section,
            ' and its only markup is HTML comments.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                <!-- End of Number of Records Tab -->" & vbCrLf &
                "                        " & vbCrLf &
                "                <!-- Beginning of Grid Paging Style Tab -->" & vbCrLf &
                "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5414, 162, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As LiteralControl
            ' Opens two floated divs for the pager pane. __BuildControl__control39 closes both
            ' after the preview table.
            Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px; float: left;"">" & vbCrLf &
                "                        Please select which Paging style you would like to use for the Hosts Grids - The pagers will appear in the footer of the grid." & vbCrLf &
                "                                    <br /><br />" & vbCrLf &
                vbTab & vbTab & vbTab & vbTab & "                    <div style=""float: left;"">" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5679, 359, True})
            Return literal
        End Function

        ''' <summary>
        ''' Options for HostsPagerStyleRadioButton. Each item's Value is what SelectedValue returns:
        ''' "NextPrev" for Next Previous Buttons and "Slider" for Slider.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As ListItem
            Dim item As New ListItem()
            item.Value = "NextPrev"
            item.Text = "Next Previous Buttons"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As ListItem
            Dim item As New ListItem()
            item.Value = "Slider"
            item.Text = "Slider"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As ListItem
            Dim item As New ListItem()
            ' This Value keeps its space, so the numeric pager arrives as "Numeric Pages", while
            ' the other two items have single-word values. Code comparing the selection must use
            ' the exact string.
            item.Value = "Numeric Pages"
            item.Text = ""
            item.Text = "Numeric Pages"
            Return item
        End Function

        ''' <summary>
        ''' Adds the pager options in the order they appear from left to right.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(__ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control29())
            __ctrl.Add(Me.__BuildControl__control30())
            __ctrl.Add(Me.__BuildControl__control31())
        End Sub

        ''' <summary>
        ''' Radio list for the grid pager style, stored in HostsPagerStyleRadioButton. Horizontal
        ''' puts the three options in one row. No item is marked selected here, so none is checked
        ''' unless page code selects one.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHostsPagerStyleRadioButton() As RadioButtonList
            Dim radioList As New RadioButtonList()
            HostsPagerStyleRadioButton = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "HostsPagerStyleRadioButton"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            CType(radioList, IAttributeAccessor).SetAttribute("style", "float: left;")
            Me.__BuildControl__control28(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 6038, 525, False})
            Return radioList
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As LiteralControl
            ' Starts the preview table. Its first row holds the three option names in columns one,
            ' three and five, with 20 px spacer images in columns two and four; the second row
            ' holds the matching pictures in the same columns.
            Dim literal As New LiteralControl(vbCrLf & "                                        <br /><br /><br />" & vbCrLf &
                "                                        <table cellspacing=""0"" cellpadding=""0"">" & vbCrLf &
                "                                            <tr>" & vbCrLf &
                "                                                <td style=""vertical-align: top; padding-bottom: 5px;""><strong>Next Previous Buttons</strong></td>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 6563, 421, True})
            Return literal
        End Function

        ''' <summary>
        ''' Spacer image, 20 by 1 pixels, that keeps a 20 px gap between the Next Previous and
        ''' Slider columns of the heading row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage4() As Image
            Dim imageControl As New Image()
            Image4 = imageControl
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Image4"
            imageControl.ImageUrl = "~/images/spacer.gif"
            imageControl.Width = New Unit(20, UnitType.Pixel)
            imageControl.Height = New Unit(1, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 6984, 93, False})
            Return imageControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf &
                "                                                <td style=""vertical-align: top;""><strong>Slider</strong></td>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7077, 199, True})
            Return literal
        End Function

        ''' <summary>
        ''' Spacer between the Slider and Numeric headings, the same size as Image4.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage5() As Image
            Dim imageControl As New Image()
            Image5 = imageControl
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Image5"
            imageControl.ImageUrl = "~/images/spacer.gif"
            imageControl.Width = New Unit(20, UnitType.Pixel)
            imageControl.Height = New Unit(1, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 7276, 93, False})
            Return imageControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As LiteralControl
            ' Ends the heading row and opens the picture row, whose first cell Image1 fills.
            Dim literal As New LiteralControl("</td>" & vbCrLf &
                "                                                <td style=""vertical-align: top;""><strong>Numeric</strong></td>" & vbCrLf &
                "                                            </tr>" & vbCrLf &
                "                                            <tr>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7369, 301, True})
            Return literal
        End Function

        ''' <summary>
        ''' Picture of the next and previous pager, placed under the Next Previous Buttons heading.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim imageControl As New Image()
            Image1 = imageControl
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Image1"
            imageControl.ImageUrl = "~/images/nav_nextprev.png"
            imageControl.ImageAlign = ImageAlign.Middle
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 7670, 97, False})
            Return imageControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7767, 88, True})
            Return literal
        End Function

        ''' <summary>
        ''' Spacer in the picture row, matching Image4 above it, so both rows keep the same column
        ''' widths.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim imageControl As New Image()
            Image3 = imageControl
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Image3"
            imageControl.ImageUrl = "~/images/spacer.gif"
            imageControl.Width = New Unit(20, UnitType.Pixel)
            imageControl.Height = New Unit(1, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 7855, 93, False})
            Return imageControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7948, 88, True})
            Return literal
        End Function

        ''' <summary>
        ''' Picture of the slider pager. The 3 px top padding lowers it slightly within its
        ''' bottom-aligned cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage8() As Image
            Dim imageControl As New Image()
            Image8 = imageControl
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Image8"
            imageControl.ImageUrl = "~/images/nav_slider.png"
            imageControl.ImageAlign = ImageAlign.Bottom
            CType(imageControl, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 8036, 121, False})
            Return imageControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8157, 88, True})
            Return literal
        End Function

        ''' <summary>
        ''' Spacer in the picture row, matching Image5 above it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage9() As Image
            Dim imageControl As New Image()
            Image9 = imageControl
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Image9"
            imageControl.ImageUrl = "~/images/spacer.gif"
            imageControl.Width = New Unit(20, UnitType.Pixel)
            imageControl.Height = New Unit(1, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 8245, 93, False})
            Return imageControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8338, 88, True})
            Return literal
        End Function

        ''' <summary>
        ''' Picture of the numeric pager in the fifth column, styled the same way as Image8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage10() As Image
            Dim imageControl As New Image()
            Image10 = imageControl
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Image10"
            imageControl.ImageUrl = "~/images/nav_numeric.png"
            imageControl.ImageAlign = ImageAlign.Bottom
            CType(imageControl, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 8426, 123, False})
            Return imageControl
        End Function

        ''' <summary>
        ''' Closes the picture row, the table and both divs that __BuildControl__control27 opened.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf &
                "                                            </tr>" & vbCrLf &
                "                                        </table>" & vbCrLf &
                "                                    </div>" & vbCrLf &
                "                    </div>" & vbCrLf &
                "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8549, 196, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the second pane and stores it in PagerStylePage. Its children alternate raw HTML
        ''' and server controls, and the literal fragments open and close table cells around each
        ''' image. Adding or moving an image therefore means editing the neighbouring literals as
        ''' well.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPagerStylePage() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            PagerStylePage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "PagerStylePage"
            CType(pageView, IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(Me.__BuildControl__control27())
            parser.AddParsedSubObject(Me.__BuildControlHostsPagerStyleRadioButton())
            parser.AddParsedSubObject(Me.__BuildControl__control32())
            parser.AddParsedSubObject(Me.__BuildControlImage4())
            parser.AddParsedSubObject(Me.__BuildControl__control33())
            parser.AddParsedSubObject(Me.__BuildControlImage5())
            parser.AddParsedSubObject(Me.__BuildControl__control34())
            parser.AddParsedSubObject(Me.__BuildControlImage1())
            parser.AddParsedSubObject(Me.__BuildControl__control35())
            parser.AddParsedSubObject(Me.__BuildControlImage3())
            parser.AddParsedSubObject(Me.__BuildControl__control36())
            parser.AddParsedSubObject(Me.__BuildControlImage8())
            parser.AddParsedSubObject(Me.__BuildControl__control37())
            parser.AddParsedSubObject(Me.__BuildControlImage9())
            parser.AddParsedSubObject(Me.__BuildControl__control38())
            parser.AddParsedSubObject(Me.__BuildControlImage10())
            parser.AddParsedSubObject(Me.__BuildControl__control39())
            Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 5576, 3191, False})
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As LiteralControl
            ' Separator text between the pager pane and the statistics pane.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            <!-- End of Grid Paging Style Tab -->" & vbCrLf & vbCrLf &
                "                <!-- Beginning of Statistics Tab -->" & vbCrLf &
                "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8767, 131, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As LiteralControl
            ' Opens the statistics pane's div and a one-column table, with a first row and cell
            ' that hold the checkbox.
            Dim literal As New LiteralControl(vbCrLf & "                        <div style=""padding: 10px; float: left"">" & vbCrLf &
                "                            You can choose to show or hide the Remote Session Statistics Chart, as well as change the type of chart and the color theme." & vbCrLf &
                "                            <br /><br />" & vbCrLf & vbCrLf &
                "                                <table cellspacing=""0"" cellpadding=""0"">" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td style=""vertical-align: top;"">" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9001, 488, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checkbox to show or hide the remote session statistics chart, stored in
        ''' ShowRemoteSessionStats. It starts unchecked unless page code sets Checked.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlShowRemoteSessionStats() As CheckBox
            Dim statsCheckBox As New CheckBox()
            ShowRemoteSessionStats = statsCheckBox
            statsCheckBox.ApplyStyleSheetSkin(Me)
            statsCheckBox.ID = "ShowRemoteSessionStats"
            statsCheckBox.Text = "Show the Statistics Chart"
            Me.__PageInspector_SetTraceData(New Object() {statsCheckBox, Nothing, 9489, 92, False})
            Return statsCheckBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As LiteralControl
            ' Ends the checkbox row and opens the refresh row, with a strong tag that wraps
            ' Label2.
            Dim literal As New LiteralControl("<br /><br />" & vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td style=""vertical-align: top;"">" & vbCrLf &
                "                                        <strong>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9581, 253, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption for the refresh combo. It floats left with a 3 px top margin, so it sits beside
        ''' the combo box and lines up with the combo's text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Label
            Dim labelControl As New Label()
            Label2 = labelControl
            labelControl.ApplyStyleSheetSkin(Me)
            labelControl.ID = "Label2"
            labelControl.Text = "Refresh the Graph every:"
            CType(labelControl, IAttributeAccessor).SetAttribute("style", "float: left; margin-top: 3px;")
            Me.__PageInspector_SetTraceData(New Object() {labelControl, Nothing, 9834, 120, False})
            Return labelControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As LiteralControl
            ' Closes the strong tag around Label2 and adds a non-breaking space before the combo
            ' box.
            Dim literal As New LiteralControl("</strong> &nbsp;" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9954, 58, True})
            Return literal
        End Function

        ''' <summary>
        ''' First refresh choice. Every value in this list is a count of minutes held as a string,
        ''' and "0" stands for no refresh. The Text repeats the number, so choosing "15 Minutes"
        ''' yields the Value "15".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Disable Refresh"
            item.Value = "0"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 10303, 60, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "1 Minute"
            item.Value = "1"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 10413, 53, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "2 Minutes"
            item.Value = "2"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 10516, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "3 Minutes"
            item.Value = "3"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 10620, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "4 Minutes"
            item.Value = "4"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 10724, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "5 Minutes"
            item.Value = "5"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 10828, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "10 Minutes"
            item.Value = "10"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 10932, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "15 Minutes"
            item.Value = "15"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 11038, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "30 Minutes"
            item.Value = "30"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 11144, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "60 Minutes"
            item.Value = "60"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 11250, 56, False})
            Return item
        End Function

        ''' <summary>
        ''' Fills the refresh combo with ten entries: 0 (refresh disabled), then 1, 2, 3, 4, 5, 10,
        ''' 15, 30 and 60 minutes, in that order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control44(__ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(Me.__BuildControl__control45())
            __ctrl.Add(Me.__BuildControl__control46())
            __ctrl.Add(Me.__BuildControl__control47())
            __ctrl.Add(Me.__BuildControl__control48())
            __ctrl.Add(Me.__BuildControl__control49())
            __ctrl.Add(Me.__BuildControl__control50())
            __ctrl.Add(Me.__BuildControl__control51())
            __ctrl.Add(Me.__BuildControl__control52())
            __ctrl.Add(Me.__BuildControl__control53())
            __ctrl.Add(Me.__BuildControl__control54())
        End Sub

        ''' <summary>
        ''' Combo for the graph refresh interval, stored in RefreshRemoteSessionGraph. With
        ''' AutoPostBack False, changing the choice sends nothing to the server; the selected value
        ''' is posted only with the next full postback, such as a Save click. AllowCustomText False
        ''' limits the entry to the listed items.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRefreshRemoteSessionGraph() As Telerik.Web.UI.RadComboBox
            Dim comboBox As New Telerik.Web.UI.RadComboBox()
            RefreshRemoteSessionGraph = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "RefreshRemoteSessionGraph"
            comboBox.Skin = "Metro"
            comboBox.AutoPostBack = False
            comboBox.CausesValidation = False
            comboBox.AllowCustomText = False
            comboBox.Width = New Unit(140, UnitType.Pixel)
            CType(comboBox, IAttributeAccessor).SetAttribute("style", "margin-left: 5px;")
            Me.__BuildControl__control44(comboBox.Items)
            Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 10012, 1412, False})
            Return comboBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As LiteralControl
            ' Ends the refresh row and opens the graph type row, again wrapping its label in a
            ' strong tag.
            Dim literal As New LiteralControl("<br /><br />" & vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td style=""vertical-align: top;"">" & vbCrLf &
                "                                        <strong>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 11424, 253, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption for the graph type radio list, floated the same way as Label2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim labelControl As New Label()
            Label1 = labelControl
            labelControl.ApplyStyleSheetSkin(Me)
            labelControl.ID = "Label1"
            labelControl.Text = "Choose the Graph Type:"
            CType(labelControl, IAttributeAccessor).SetAttribute("style", "float: left; margin-top: 3px;")
            Me.__PageInspector_SetTraceData(New Object() {labelControl, Nothing, 11677, 118, False})
            Return labelControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As LiteralControl
            Dim literal As New LiteralControl("</strong>" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 11795, 51, True})
            Return literal
        End Function

        ''' <summary>
        ''' Graph type options. The Value is the chart type string, not the caption: Area gives
        ''' "area", Line gives "line" and Bar gives "column".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As ListItem
            Dim item As New ListItem()
            item.Value = "area"
            item.Text = "Area"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As ListItem
            Dim item As New ListItem()
            item.Value = "line"
            item.Text = "Line"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As ListItem
            Dim item As New ListItem()
            item.Value = "column"
            item.Text = "Bar"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control57(__ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control58())
            __ctrl.Add(Me.__BuildControl__control59())
            __ctrl.Add(Me.__BuildControl__control60())
        End Sub

        ''' <summary>
        ''' Radio list for the chart type, stored in RemoteSessionGraphType. It lays its options out
        ''' in one row and floats left beside its label. No item is preselected here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteSessionGraphType() As RadioButtonList
            Dim radioList As New RadioButtonList()
            RemoteSessionGraphType = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "RemoteSessionGraphType"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            CType(radioList, IAttributeAccessor).SetAttribute("style", "float: left;")
            Me.__BuildControl__control57(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 11846, 455, False})
            Return radioList
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As LiteralControl
            ' Ends the graph type row and opens the theme row. The 15 px top padding sets this row
            ' apart from the rows above.
            Dim literal As New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                    <tr>" & vbCrLf &
                "                                    <td style=""vertical-align: top; padding-top: 15px;"">" & vbCrLf &
                "                                        <strong>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12301, 264, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption for the theme combo, floated the same way as the other two labels.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As Label
            Dim labelControl As New Label()
            Label3 = labelControl
            labelControl.ApplyStyleSheetSkin(Me)
            labelControl.ID = "Label3"
            labelControl.Text = "Choose Color Theme :"
            CType(labelControl, IAttributeAccessor).SetAttribute("style", "float: left; margin-top: 3px;")
            Me.__PageInspector_SetTraceData(New Object() {labelControl, Nothing, 12565, 116, False})
            Return labelControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As LiteralControl
            Dim literal As New LiteralControl("</strong>  " & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12681, 53, True})
            Return literal
        End Function

        ''' <summary>
        ''' Theme choices. Each Value is the caption in lower case with spaces removed, so Metro
        ''' Black gives "metroblack" and High Contrast gives "highcontrast".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control64() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Default"
            item.Value = "default"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 13077, 58, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Blue Opal"
            item.Value = "blueopal"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 13185, 61, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Bootstrap"
            item.Value = "bootstrap"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 13296, 62, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Silver"
            item.Value = "silver"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 13408, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control68() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Uniform"
            item.Value = "uniform"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 13514, 58, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Metro"
            item.Value = "metro"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 13622, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Black"
            item.Value = "black"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 13726, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Metro Black"
            item.Value = "metroblack"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 13830, 65, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "High Contrast"
            item.Value = "highcontrast"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 13945, 69, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control73() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Moonlight"
            item.Value = "moonlight"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 14064, 62, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Flat"
            item.Value = "flat"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 14176, 52, False})
            Return item
        End Function

        ''' <summary>
        ''' Adds the eleven theme entries in the order they appear in the drop-down, starting with
        ''' Default.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control63(__ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(Me.__BuildControl__control64())
            __ctrl.Add(Me.__BuildControl__control65())
            __ctrl.Add(Me.__BuildControl__control66())
            __ctrl.Add(Me.__BuildControl__control67())
            __ctrl.Add(Me.__BuildControl__control68())
            __ctrl.Add(Me.__BuildControl__control69())
            __ctrl.Add(Me.__BuildControl__control70())
            __ctrl.Add(Me.__BuildControl__control71())
            __ctrl.Add(Me.__BuildControl__control72())
            __ctrl.Add(Me.__BuildControl__control73())
            __ctrl.Add(Me.__BuildControl__control74())
        End Sub

        ''' <summary>
        ''' Combo for the chart colour theme, stored in RemoteSessionGraphTheme. Filter Contains
        ''' narrows the list to items whose text contains what the user types, so typing "Metro"
        ''' leaves Metro and Metro Black. MarkFirstMatch False stops it from jumping to a match, and
        ''' AllowCustomText False keeps the entry to listed items.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteSessionGraphTheme() As Telerik.Web.UI.RadComboBox
            Dim comboBox As New Telerik.Web.UI.RadComboBox()
            RemoteSessionGraphTheme = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "RemoteSessionGraphTheme"
            comboBox.Skin = "Metro"
            comboBox.AutoPostBack = False
            comboBox.CausesValidation = False
            comboBox.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
            comboBox.AllowCustomText = False
            comboBox.MarkFirstMatch = False
            comboBox.Width = New Unit(150, UnitType.Pixel)
            CType(comboBox, IAttributeAccessor).SetAttribute("style", "float: left; margin-left: 5px;")
            Me.__BuildControl__control63(comboBox.Items)
            Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 12734, 1612, False})
            Return comboBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As LiteralControl
            ' Closes the last row, the table and the pane's div that __BuildControl__control41
            ' opened.
            Dim literal As New LiteralControl(vbCrLf & "                                        <br /><br />" & vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                            </table>" & vbCrLf &
                "                        </div>" & vbCrLf &
                "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14346, 228, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the third pane and stores it in StatisticsPage. It holds the checkbox, the
        ''' refresh interval combo, the graph type list and the theme combo, each preceded by its
        ''' label and by the literal that wraps it in table markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlStatisticsPage() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            StatisticsPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "StatisticsPage"
            CType(pageView, IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(Me.__BuildControl__control41())
            parser.AddParsedSubObject(Me.__BuildControlShowRemoteSessionStats())
            parser.AddParsedSubObject(Me.__BuildControl__control42())
            parser.AddParsedSubObject(Me.__BuildControlLabel2())
            parser.AddParsedSubObject(Me.__BuildControl__control43())
            parser.AddParsedSubObject(Me.__BuildControlRefreshRemoteSessionGraph())
            parser.AddParsedSubObject(Me.__BuildControl__control55())
            parser.AddParsedSubObject(Me.__BuildControlLabel1())
            parser.AddParsedSubObject(Me.__BuildControl__control56())
            parser.AddParsedSubObject(Me.__BuildControlRemoteSessionGraphType())
            parser.AddParsedSubObject(Me.__BuildControl__control61())
            parser.AddParsedSubObject(Me.__BuildControlLabel3())
            parser.AddParsedSubObject(Me.__BuildControl__control62())
            parser.AddParsedSubObject(Me.__BuildControlRemoteSessionGraphTheme())
            parser.AddParsedSubObject(Me.__BuildControl__control75())
            Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 8898, 5698, False})
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control76() As LiteralControl
            ' Trailing text after the last pane and before the multipage closes.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                <!-- End of Statistics Tab -->" & vbCrLf &
                "                        " & vbCrLf &
                "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14596, 86, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the multipage and stores it in RadMultiPage1; its ID must match the tab strip's
        ''' MultiPageID. Page views are added in the same order as the tabs (records, pager style,
        ''' statistics), with literal text between them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = multiPage
            multiPage.ApplyStyleSheetSkin(Me)
            multiPage.ID = "RadMultiPage1"
            multiPage.SelectedIndex = 0
            multiPage.Width = New Unit(706, UnitType.Pixel)
            ' A fixed box of 706 by 245 pixels shared by all three panes, whichever one is
            ' selected.
            multiPage.Height = New Unit(245, UnitType.Pixel)
            multiPage.CssClass = "multiPage"
            CType(multiPage, IAttributeAccessor).SetAttribute("style", "float: left;")
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(Me.__BuildControl__control23())
            parser.AddParsedSubObject(Me.__BuildControlNumberRecordsPage())
            parser.AddParsedSubObject(Me.__BuildControl__control26())
            parser.AddParsedSubObject(Me.__BuildControlPagerStylePage())
            parser.AddParsedSubObject(Me.__BuildControl__control40())
            parser.AddParsedSubObject(Me.__BuildControlStatisticsPage())
            parser.AddParsedSubObject(Me.__BuildControl__control76())
            Me.__PageInspector_SetTraceData(New Object() {multiPage, Nothing, 4294, 10411, False})
            Return multiPage
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As LiteralControl
            ' Closes paddingContainer and innerPageContainer, which __BuildControl__control13
            ' opened.
            Dim literal As New LiteralControl("                                        " & vbCrLf & vbCrLf &
                "    </div>" & vbCrLf &
                "    </div>" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14705, 72, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the ajax panel that holds the title, the policy notice, the tab strip and the
        ''' multipage, and stores it in MainPanel. The Save and Cancel links are added to the form
        ''' after the panel, outside it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ajaxPanel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ajaxPanel
            ajaxPanel.ApplyStyleSheetSkin(Me)
            ajaxPanel.ID = "MainPanel"
            ' 100 percent width, so the panel fills the outer container whatever the popup's size.
            ajaxPanel.Width = New Unit(100, UnitType.Percentage)
            ajaxPanel.CssClass = "mainPanel"
            Dim parser As IParserAccessor = ajaxPanel
            parser.AddParsedSubObject(Me.__BuildControl__control13())
            parser.AddParsedSubObject(Me.__BuildControlImage2())
            parser.AddParsedSubObject(Me.__BuildControl__control14())
            parser.AddParsedSubObject(Me.__BuildControlUserAccountPolicyLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control17())
            parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
            parser.AddParsedSubObject(Me.__BuildControl__control22())
            parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
            parser.AddParsedSubObject(Me.__BuildControl__control77())
            Me.__PageInspector_SetTraceData(New Object() {ajaxPanel, Nothing, 2481, 12319, False})
            Return ajaxPanel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As LiteralControl
            ' Closes outerPageContainer and opens the popupFooter div that holds the two links;
            ' __BuildControl__control82 closes it.
            Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf &
                "     <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf &
                "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14800, 71, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As LiteralControl
            Dim literal As New LiteralControl("Save")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14937, 4, True})
            Return literal
        End Function

        ''' <summary>
        ''' Save link, stored in SaveButton; its only child is the literal text Save. Clicking it
        ''' posts the form back, and no client script is attached to it here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim button As New LinkButton()
            SaveButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SaveButton"
            button.CssClass = "stLink2"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(Me.__BuildControl__control79())
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 14871, 87, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As LiteralControl
            ' Whitespace between the Save and Cancel links, so they don't render run together.
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14958, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As LiteralControl
            Dim literal As New LiteralControl("Cancel")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15120, 6, True})
            Return literal
        End Function

        ''' <summary>
        ''' Cancel link, stored in CancelButton. CausesValidation False stops validators from
        ''' blocking the click, and OnClientClick runs CloseWindow, from the head script, in the
        ''' browser to close the popup. The 31 px right margin spaces it from the footer edge.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim button As New LinkButton()
            CancelButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CancelButton"
            button.CssClass = "stLink2"
            button.CausesValidation = False
            button.OnClientClick = "CloseWindow();"
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-right: 31px;")
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(Me.__BuildControl__control81())
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 14968, 175, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15143, 20, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the form, stores it in form1, and adds its children in render order: script
        ''' manager, ajax manager, the outer container with MainPanel, then the footer with Save and
        ''' Cancel. The script manager is the first server control, ahead of the ajax controls that
        ''' need it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(Me.__BuildControl__control10())
            parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control11())
            parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control12())
            parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            parser.AddParsedSubObject(Me.__BuildControl__control78())
            parser.AddParsedSubObject(Me.__BuildControlSaveButton())
            parser.AddParsedSubObject(Me.__BuildControl__control80())
            parser.AddParsedSubObject(Me.__BuildControlCancelButton())
            parser.AddParsedSubObject(Me.__BuildControl__control82())
            Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 2043, 13127, False})
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As LiteralControl
            ' Closes body and html, ending the document that __BuildControl__control2 opened.
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15170, 18, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the whole page under __ctrl: the doctype and html opening, the head, the body
        ''' opening, the form, then the closing tags.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As preferences_screenoptionsremotesessions_aspx)
            ' Always makes this page's view state encrypted, whatever the controls request.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Called before any child is built, so an override of InitializeCulture can set the
            ' request's culture before the controls are created.
            Me.InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control2())
            parser.AddParsedSubObject(Me.__BuildControlHead1())
            parser.AddParsedSubObject(Me.__BuildControl__control9())
            parser.AddParsedSubObject(Me.__BuildControlform1())
            parser.AddParsedSubObject(Me.__BuildControl__control83())
        End Sub

        ''' <summary>
        ''' Entry point the page framework calls to create the control tree. The base call comes
        ''' first, then the tree is built, then this page's file dependencies are registered.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' ValidateInput marks the Form, QueryString and Cookies collections for request
            ' validation, which runs when they are read. It therefore has to be called before any
            ' page code reads them.
            Me.Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns the same constant for every instance; the framework uses it as the hash of this
        ''' page type.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -108152851
        End Function

        ''' <summary>
        ''' Passes the request straight to the base Page implementation, which runs the page
        ''' lifecycle.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
