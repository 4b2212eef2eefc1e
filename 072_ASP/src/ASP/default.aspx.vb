' Builds the control tree for the page at ~/passwords/shared/default.aspx: the constructor caches
' the page's string resource and file dependencies once per application domain, and builder
' methods then create the head (stylesheets, title, inline style and a script container), a timer,
' script and tooltip managers, a hidden filter and a set of AJAX settings. Each AjaxSetting
' builder pairs an initiating control ID with a filler method that adds the controls to refresh,
' and each refreshed entry comes from its own small builder. The script container's render method
' joins fixed resource text with client IDs, query string values and session values, so the order
' of its writes defines the JavaScript the browser receives.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        ''' <summary>
        ''' Shared by every instance, so the resource read and dependency setup in the constructor
        ''' run only on the first construction in the application domain. Later instances reuse the
        ''' stored results.
        ''' </summary>
        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Gives the page its own virtual location, which relative URL resolution for the page
            ' uses.
            Me.AppRelativeVirtualPath = "~/passwords/shared/default.aspx"
            If Not __initialized Then
                ' The page's fixed text is read once here. WriteUTF8ResourceString and
                ' CreateResourceBasedLiteralControl later copy slices of it, so every render
                ' depends on this having run.
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives two slots: the markup file and its code file.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/default.aspx"
                dependencies(1) = "~/passwords/shared/default.aspx.vb"
                ' Wrapping the two paths lets a change to either file invalidate the page. The
                ' result is stored in shared state alongside the string resource.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' This runs on every construction, outside the first-time guard. ScriptTimeout is in
            ' seconds, so 30,000,000 lets a request run for about 347 days before the server may
            ' end it.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off name-based wiring of methods such as Page_Load, so page events
        ''' reach code only through explicit handler hookups.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Builds the main stylesheet link. The "~" in Href resolves to the application root when
        ''' the link renders. rel and type go in as raw attributes because HtmlLink exposes only
        ''' Href as a typed property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As HtmlLink
            __ctrl = New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        ''' <summary>
        ''' This second stylesheet is added after the main one in the head. Where both sheets set
        ''' the same property with equal specificity, its rules win.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim __ctrl As HtmlLink
            __ctrl = New HtmlLink()
            __ctrl.Href = "~/App_Themes/Menu.Action.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds an empty title element, so any title text has to be set at run time, for example
        ''' through the page title.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim __ctrl As HtmlTitle
            __ctrl = New HtmlTitle()
            Return __ctrl
        End Function

        ''' <summary>
        ''' Stores the container in the page field so other page code can reach it. The render
        ''' delegate makes the container's output come from __RenderRadCodeBlock1 instead of from
        ''' child controls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim __ctrl As RadCodeBlock
            __ctrl = New RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Writes the head script by alternating fixed resource slices with values known only per
        ''' request. Several JavaScript string literals are opened in one write and closed in the
        ''' next. For example, the text ending in $find(' is completed by TopUsersComboBox's client
        ''' ID and closed by the resource slice after it, so reordering or dropping a write breaks
        ''' the script.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 17172, 2055, True)
            ' Client IDs are written rather than server IDs because naming containers can prefix
            ' the rendered id, and the client-side $find looks up the rendered one.
            __w.Write(RadAjaxManager1.ClientID)
            Me.WriteUTF8ResourceString(__w, 19227, 795, True)
            ' VB string comparison treats a missing parameter (Nothing) as an empty string. The
            ' combo box focus script is therefore emitted when QuickNav is absent or holds any
            ' value other than "true".
            If Request.QueryString("QuickNav") <> "true" Then
                __w.Write(" //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx" & vbCrLf & "                    var comboBox = $find(""")
                __w.Write(RadComboBox1.ClientID)
                __w.Write(""");" & vbCrLf & "                    var input = comboBox.get_inputDomElement();" & vbCrLf & "                    input.focus();" & vbCrLf & "                    ")
            End If
            Me.WriteUTF8ResourceString(__w, 20022, 1111, True)
            ' AndAlso short-circuits, so ShowTour is read only when PassiveNode compares equal to
            ' False. Both session values are compared late-bound as Objects. The emitted call
            ' expects the top-level window to provide openMyRadWindow.
            If Session("PassiveNode") = False AndAlso Session("ShowTour") = True Then
                __w.Write(vbCrLf & "            //Opening the tour popup window" & vbCrLf & "            top.openMyRadWindow('/help/tips/viewtour.aspx', 630, 270);" & vbCrLf & vbCrLf & "            ")
            End If
            Me.WriteUTF8ResourceString(__w, 21133, 7981, False)
            ' The manager's client ID completes a $find(" call opened in the previous slice. The
            ' text that follows passes GetScreenWidth() to ajaxRequest, and the RadAjaxManager1
            ' setting below answers that request by refreshing both grids and the chart.
            __w.Write(RadAjaxManager1.ClientID)
            __w.Write(""").ajaxRequest(GetScreenWidth());" & vbCrLf & "        displayPopupMessage(popupMessage);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function TopUsersComboBoxIndexChanged(sender, eventArgs) {" & vbCrLf & "        var combo = $find('")
            __w.Write(TopUsersComboBox.ClientID)
            Me.WriteUTF8ResourceString(__w, 29114, 869, True)
            __w.Write(TopPasswordsComboBox.ClientID)
            Me.WriteUTF8ResourceString(__w, 29983, 5773, False)
            ' Each of the three session checks needs its entry to exist, because calling ToString
            ' on a missing entry throws. An empty string skips that block, so any subset of the
            ' three blocks may appear in the output.
            If Session("AutoHidePasswords").ToString() <> "" Then
                ' The session value goes into the script as raw text, and the browser converts it
                ' to milliseconds. For example, a stored "30" gives timeOutValue = parseInt(30) *
                ' 1000 = 30000.
                __w.Write(vbCrLf & "                timeOutValue = parseInt(")
                __w.Write(Session("AutoHidePasswords"))
                __w.Write(") * 1000;" & vbCrLf & "                ")
            End If
            ' The complexity block has the same shape as the timeout block, except that the text
            ' around the session value comes from resource slices.
            If Session("AutoHidePasswordsComplexity").ToString() <> "" Then
                Me.WriteUTF8ResourceString(__w, 35756, 343, True)
                __w.Write(Session("AutoHidePasswordsComplexity"))
                Me.WriteUTF8ResourceString(__w, 36099, 971, True)
            End If
            ' The length block repeats the same pattern for its own session entry.
            If Session("AutoHidePasswordsLength").ToString() <> "" Then
                Me.WriteUTF8ResourceString(__w, 37070, 337, True)
                __w.Write(Session("AutoHidePasswordsLength"))
                Me.WriteUTF8ResourceString(__w, 37407, 680, True)
            End If
            ' Writes the remaining fixed script text after all the conditional parts.
            Me.WriteUTF8ResourceString(__w, 38087, 3736, False)
        End Sub

        ''' <summary>
        ''' Assembles the head. Children render in the order they are added: the two stylesheet
        ''' links, a fixed resource literal, the title, an inline style block, then the script
        ''' container. The inline #searchSubmit1 rule comes after both linked sheets and marks
        ''' margin-left !important, so that margin overrides the sheets for that element.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead
            ' The constructor argument sets the tag name the element renders with.
            __ctrl = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As HtmlLink = Me.__BuildControl__control2()
            Dim __ctrl2 As HtmlLink
            Dim __ctrl3 As HtmlTitle
            Dim __ctrl4 As RadCodeBlock
            ' Children go in through IParserAccessor.AddParsedSubObject, the same path the page
            ' parser uses for declared markup.
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41823, 258, True))
            __ctrl3 = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf & "    " & vbCrLf & "   #searchSubmit1{  " & vbCrLf & "       margin-top: 2px;" & vbCrLf & "       position: absolute;" & vbCrLf & vbTab & "   margin-left: -21px !important;" & vbCrLf & "   }  " & vbCrLf & "</style>" & vbCrLf))
            __ctrl4 = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl4)
            Return __ctrl
        End Function

        ''' <summary>
        ''' The timer starts disabled and posts nothing until code sets Enabled. Once enabled, an
        ''' Interval of 100000 ms makes it tick every 100 seconds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTimer1() As System.Web.UI.Timer
            Dim __ctrl As System.Web.UI.Timer
            __ctrl = New System.Web.UI.Timer()
            Me.Timer1 = __ctrl
            __ctrl.ID = "Timer1"
            __ctrl.Interval = 100000
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the script manager and stores it in the page field. No other properties are set
        ''' here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim __ctrl As RadScriptManager
            __ctrl = New RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The theme skin is applied before the explicit property values, so the values set after
        ''' it win. AutoTooltipify turns elements' title attributes into managed tooltips across the
        ''' page. Each tooltip appears at the bottom right, 15 px lower than its target, and closes
        ''' after 20000 ms (20 seconds).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As RadToolTipManager
            Dim __ctrl As RadToolTipManager
            __ctrl = New RadToolTipManager()
            Me.RadToolTipManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadToolTipManager1"
            __ctrl.Skin = "Windows7"
            __ctrl.AutoTooltipify = True
            __ctrl.OffsetY = 15
            __ctrl.AutoCloseDelay = 20000
            __ctrl.Position = ToolTipPosition.BottomRight
            Return __ctrl
        End Function

        ''' <summary>
        ''' The filter is tied to RadGrid1 by ID string. With Visible set to False it does not
        ''' render unless code turns it on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadFilter1() As RadFilter
            Dim __ctrl As RadFilter
            __ctrl = New RadFilter()
            Me.RadFilter1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadFilter1"
            __ctrl.FilterContainerID = "RadGrid1"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the single entry for the SaveOptionsButton setting, so saving options re-renders
        ''' MainPanel and nothing else.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "MainPanel"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the collection the setting already owns instead of returning a new one, because
        ''' UpdatedControls is created with the AjaxSetting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control8()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' Each AjaxSetting maps one initiating control to the controls re-rendered in that
        ''' control's partial response. Both sides are plain ID strings matched at run time, so
        ''' renaming a control in markup means changing the matching strings here too.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "SaveOptionsButton"
            Me.__BuildControl__control7(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "HideFavoritePasswords"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "FavoritePasswordsColumns"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control11()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control12()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' HideFavoritePasswords lists itself among its updated controls, so it re-renders with the
        ''' response and shows its new state. FavoritePasswordsColumns refreshes alongside it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "HideFavoritePasswords"
            Me.__BuildControl__control10(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadChart1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control15()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As AjaxUpdatedControl = Me.__BuildControl__control17()
            __ctrl.Add(__ctrl3)
        End Sub

        ''' <summary>
        ''' Requests raised through the manager itself, such as the ajaxRequest(GetScreenWidth())
        ''' call in the head script, refresh both grids and the chart.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "RadAjaxManager1"
            Me.__BuildControl__control14(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadComboBox1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Inline render mode wraps the refreshed button in an inline element rather than a block
        ''' one, so it keeps its place in the surrounding line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "EraseButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control20()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control21()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' Generating a password refreshes the combo box and the inline erase button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "GeneratePasswordButton"
            Me.__BuildControl__control19(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "PasswordViewedLink"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "ChartPanel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control24()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control25()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' The viewed link refreshes itself and ChartPanel together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "PasswordViewedLink"
            Me.__BuildControl__control23(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "PasswordsPanel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "FavoritesPanel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control28()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control29()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' PasswordsPanel and FavoritesPanel each list both panels, so whichever panel starts a
        ''' request, both re-render. Each setting builds its own entry objects instead of sharing
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "PasswordsPanel"
            Me.__BuildControl__control27(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "PasswordsPanel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "FavoritesPanel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control32()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control33()
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "FavoritesPanel"
            Me.__BuildControl__control31(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control36()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control37()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' OneTimeAccessButton and the two grid settings below all refresh RadGrid1 and RadGrid2,
        ''' so an action from any of them re-renders both grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "OneTimeAccessButton"
            Me.__BuildControl__control35(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control40()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control41()
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "RadGrid1"
            Me.__BuildControl__control39(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control43(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control44()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control45()
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "RadGrid2"
            Me.__BuildControl__control43(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadChart1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control47(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control48()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control49()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As AjaxUpdatedControl = Me.__BuildControl__control50()
            __ctrl.Add(__ctrl3)
        End Sub

        ''' <summary>
        ''' AddAuditLink refreshes the same three targets as the manager setting: both grids and the
        ''' chart.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "AddAuditLink"
            Me.__BuildControl__control47(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Unlike the other RadGrid1 entries, this one renders inline, and it is used only by the
        ''' SearchButton setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "EraseButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "SearchButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control53()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control54()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As AjaxUpdatedControl = Me.__BuildControl__control55()
            __ctrl.Add(__ctrl3)
        End Sub

        ''' <summary>
        ''' Searching refreshes RadGrid1, the erase button and the search button itself, all in
        ''' inline mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "SearchButton"
            Me.__BuildControl__control52(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

    End Class

End Namespace
