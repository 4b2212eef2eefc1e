Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class defaultshell_aspx
    Inherits Global.defaultshell

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''Image1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/defaultshell.aspx"
        If Not defaultshell_aspx.__initialized Then
            defaultshell_aspx.__stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/defaultshell.aspx"
            dependencies(1) = "~/defaultshell.aspx.vb"
            defaultshell_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            defaultshell_aspx.__initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim title As New HtmlTitle()
        Dim parser As IParserAccessor = title
        parser.AddParsedSubObject(New LiteralControl("Passwordstate"))
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock3() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        Me.RadCodeBlock3 = codeBlock
        codeBlock.ID = "RadCodeBlock3"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock3))
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock3(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 24299, 513, True)
        __w.Write(Me.SaveRadSplitterBarButton.ClientID)
        Me.WriteUTF8ResourceString(__w, 24812, 477, True)
        __w.Write(Me.contentPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 25289, 1067, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        pane = splitter.getPaneById(""")
        __w.Write(Me.contentPane.ClientID)
        __w.Write(""");" & vbCrLf & "             " & vbCrLf & "        //Set the page title" & vbCrLf & "        parent.document.getElementById('ContentTitle').innerHTML = panelTitle;" & vbCrLf & vbCrLf & "        //Load the URL" & vbCrLf & "        pane.set_contentUrl(url);" & vbCrLf & "        contentElement = ""RAD_SPLITTER_PANE_CONTENT_")
        __w.Write(Me.contentPane.ClientID)
        __w.Write(""";" & vbCrLf & vbCrLf & "        //Show the loading animation" & vbCrLf & "        loadingPanel = $find(""")
        __w.Write(Me.AjaxLoadingPanel1.ClientID)
        __w.Write(""");" & vbCrLf & "        loadingPanel.show(contentElement);" & vbCrLf & vbCrLf & "        //Set the position of the ContentTitle div" & vbCrLf & "        NavigationPane = splitter.getPaneById(""")
        __w.Write(Me.navigationPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 26356, 681, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        navigationPane = splitter.getPaneById(""")
        __w.Write(Me.navigationPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 27037, 637, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        navigationPane = splitter.getPaneById(""")
        __w.Write(Me.navigationPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 27674, 663, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        navigationPane = splitter.getPaneById(""")
        __w.Write(Me.navigationPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 28337, 591, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        navigationPane = splitter.getPaneById(""")
        __w.Write(Me.navigationPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 28928, 651, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        navigationPane = splitter.getPaneById(""")
        __w.Write(Me.navigationPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 29579, 525, True)
        __w.Write(Me.contentPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 30104, 348, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        contentPane = splitter.getPaneById(""")
        __w.Write(Me.contentPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 30452, 654, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        contentPane = splitter.getPaneById(""")
        __w.Write(Me.contentPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 31106, 631, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        contentPane = splitter.getPaneById(""")
        __w.Write(Me.contentPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 31737, 641, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        contentPane = splitter.getPaneById(""")
        __w.Write(Me.contentPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 32378, 653, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        contentPane = splitter.getPaneById(""")
        __w.Write(Me.contentPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 33031, 510, True)
        __w.Write(Me.contentPane.ClientID)
        __w.Write(""");" & vbCrLf & "        contentPane.set_contentUrl('/passwords/shared/viewpendingaccessrequests.aspx');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    //This routine is called from /default.aspx " & vbCrLf & "    function refreshGrid(popupMessage) {" & vbCrLf & "        var splitter = $find(""")
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        contentPane = splitter.getPaneById(""")
        __w.Write(Me.contentPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 33541, 607, True)
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write(""");" & vbCrLf & "        navigationPane = splitter.getPaneById(""")
        __w.Write(Me.navigationPane.ClientID)
        Me.WriteUTF8ResourceString(__w, 34148, 615, True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Me.Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = Me.__BuildControl__control2()
        Dim title As HtmlTitle
        Dim codeBlock As RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
        title = Me.__BuildControl__control3()
        parser.AddParsedSubObject(title)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <style type=""text/css"">" & vbCrLf & "     html, body, form " & vbCrLf & "        {" & vbCrLf & vbTab & "        height:100%;" & vbCrLf & vbTab & "        margin:0;" & vbCrLf & vbTab & "        padding:0;" & vbCrLf & vbTab & "        overflow:hidden;" & vbCrLf & "        }" & vbCrLf & "     </style>" & vbCrLf))
        codeBlock = Me.__BuildControlRadCodeBlock3()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        Me.RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Return scriptManager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "AjaxLoadingPanel1"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = Me.__BuildControl__control7()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "QueuedEmailTimer"
        Me.__BuildControl__control6(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "AjaxLoadingPanel1"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = Me.__BuildControl__control10()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SendMailButton"
        Me.__BuildControl__control9(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "AjaxLoadingPanel1"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SaveRadSplitterBarButton"
        Me.__BuildControl__control12(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As AjaxSettingsCollection)
        Dim timerSetting As AjaxSetting = Me.__BuildControl__control5()
        __ctrl.Add(timerSetting)
        Dim sendMailSetting As AjaxSetting = Me.__BuildControl__control8()
        __ctrl.Add(sendMailSetting)
        Dim saveSetting As AjaxSetting = Me.__BuildControl__control11()
        __ctrl.Add(saveSetting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ajaxManager As New RadAjaxManager()
        Me.RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        Me.__BuildControl__control4(ajaxManager.AjaxSettings)
        Return ajaxManager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlnavigationPane() As RadPane
        Dim pane As New RadPane()
        Me.navigationPane = pane
        pane.ApplyStyleSheetSkin(Me)
        pane.ID = "navigationPane"
        pane.Width = New Unit(230.0R, UnitType.Pixel)
        pane.MinWidth = 230
        pane.Height = New Unit(100.0R, UnitType.Percentage)
        CType(pane, IAttributeAccessor).SetAttribute("BorderSize", "0")
        pane.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        pane.ContentUrl = "/navshell.aspx"
        pane.OnClientResized = "SplitterResized"
        pane.OnClientCollapsed = "PaneCollapsed"
        pane.OnClientExpanded = "PaneExpanded"
        Return pane
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitbar1() As RadSplitBar
        Dim splitBar As New RadSplitBar()
        Me.RadSplitbar1 = splitBar
        splitBar.ApplyStyleSheetSkin(Me)
        splitBar.ID = "RadSplitbar1"
        splitBar.CollapseMode = SplitBarCollapseMode.Forward
        Return splitBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlcontentPane() As RadPane
        Dim pane As New RadPane()
        Me.contentPane = pane
        pane.ApplyStyleSheetSkin(Me)
        pane.ID = "contentPane"
        pane.Width = New Unit(100.0R, UnitType.Percentage)
        pane.Height = New Unit(100.0R, UnitType.Percentage)
        pane.Scrolling = SplitterPaneScrolling.Both
        Return pane
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitter1() As RadSplitter
        Dim splitter As New RadSplitter()
        Me.RadSplitter1 = splitter
        splitter.ApplyStyleSheetSkin(Me)
        splitter.ID = "RadSplitter1"
        Dim navPane As RadPane
        Dim splitBar As RadSplitBar
        Dim mainPane As RadPane
        Dim parser As IParserAccessor
        splitter.Width = New Unit(100.0R, UnitType.Percentage)
        splitter.Height = New Unit(100.0R, UnitType.Percentage)
        splitter.ResizeMode = SplitterResizeMode.EndPane
        splitter.Skin = "Windows7"
        splitter.BorderSize = 0
        splitter.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        splitter.PanesBorderSize = 0
        splitter.VisibleDuringInit = False
        parser = splitter
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        navPane = Me.__BuildControlnavigationPane()
        parser.AddParsedSubObject(navPane)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        splitBar = Me.__BuildControlRadSplitbar1()
        parser.AddParsedSubObject(splitBar)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        mainPane = Me.__BuildControlcontentPane()
        parser.AddParsedSubObject(mainPane)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return splitter
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        Me.Image1 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image1"
        img.AlternateText = "Loading..."
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ImageUrl = "/images/loading.gif"
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAjaxLoadingPanel1() As RadAjaxLoadingPanel
        Dim loadingPanel As New RadAjaxLoadingPanel()
        Me.AjaxLoadingPanel1 = loadingPanel
        loadingPanel.ApplyStyleSheetSkin(Me)
        loadingPanel.ID = "AjaxLoadingPanel1"
        Dim img As System.Web.UI.WebControls.Image
        Dim parser As IParserAccessor
        loadingPanel.Height = New Unit(75.0R, UnitType.Pixel)
        loadingPanel.Width = New Unit(75.0R, UnitType.Pixel)
        parser = loadingPanel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div style=""padding-left: 15px; padding-top: 10px; float: left;"">" & vbCrLf & "                "))
        img = Me.__BuildControlImage1()
        parser.AddParsedSubObject(img)
        parser.AddParsedSubObject(New LiteralControl(" Loading, please wait...." & vbCrLf & "            </div>" & vbCrLf & "        "))
        Return loadingPanel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveRadSplitterBarButton() As RadButton
        Dim button As New RadButton()
        Me.SaveRadSplitterBarButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveRadSplitterBarButton"
        button.Skin = "Windows7"
        button.Text = "Continue"
        button.CausesValidation = False
        CType(button, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        Me.form1 = form
        form.ID = "form1"
        Dim scriptManager As RadScriptManager
        Dim ajaxManager As RadAjaxManager
        Dim splitter As RadSplitter
        Dim loadingPanel As RadAjaxLoadingPanel
        Dim button As RadButton
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   "))
        scriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   "))
        ajaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
        splitter = Me.__BuildControlRadSplitter1()
        parser.AddParsedSubObject(splitter)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
        loadingPanel = Me.__BuildControlAjaxLoadingPanel1()
        parser.AddParsedSubObject(loadingPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
        button = Me.__BuildControlSaveRadSplitterBarButton()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As defaultshell_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As HtmlHead = Me.__BuildControlHead1()
        Dim form As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(head)
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "<body>" & vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(defaultshell_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(defaultshell_aspx.__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 788379282
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
