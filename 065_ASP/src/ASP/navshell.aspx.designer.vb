Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    '''<summary>
    '''navshell_aspx class.
    '''</summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class navshell_aspx
        Inherits Global.navshell

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        '''<summary>
        '''form1 control.
        '''</summary>
        Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

        '''<summary>
        '''PasswordsAuthentication control.
        '''</summary>
        Protected WithEvents PasswordsAuthentication As Global.System.Web.UI.WebControls.TextBox

        '''<summary>
        '''PasswordGeneratorAuthentication control.
        '''</summary>
        Protected WithEvents PasswordGeneratorAuthentication As Global.System.Web.UI.WebControls.TextBox

        '''<summary>
        '''ExpiringPasswordsAuthentication control.
        '''</summary>
        Protected WithEvents ExpiringPasswordsAuthentication As Global.System.Web.UI.WebControls.TextBox

        '''<summary>
        '''AuditingAuthentication control.
        '''</summary>
        Protected WithEvents AuditingAuthentication As Global.System.Web.UI.WebControls.TextBox

        '''<summary>
        '''PreferencesAuthentication control.
        '''</summary>
        Protected WithEvents PreferencesAuthentication As Global.System.Web.UI.WebControls.TextBox

        '''<summary>
        '''AdministrationAuthentication control.
        '''</summary>
        Protected WithEvents AdministrationAuthentication As Global.System.Web.UI.WebControls.TextBox

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/navshell.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/navshell.aspx"
                dependencies(1) = "~/navshell.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlHead
            Dim head As New HtmlHead("head")
            Dim link As HtmlLink = __BuildControl__control3()
            Dim title As HtmlTitle
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
            title = __BuildControl__control4()
            parser.AddParsedSubObject(title)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35902, 529, True))
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim manager As New RadScriptManager()
            RadScriptManager1 = manager
            manager.ID = "RadScriptManager1"
            Return manager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim manager As New RadAjaxManager()
            RadAjaxManager1 = manager
            manager.ApplyStyleSheetSkin(Me)
            manager.ID = "RadAjaxManager1"
            manager.EnableHistory = True
            Return manager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltopLeftPane() As RadPane
            Dim pane As New RadPane()
            topLeftPane = pane
            pane.ApplyStyleSheetSkin(Me)
            pane.ID = "topLeftPane"
            Dim parser As IParserAccessor
            pane.Width = New Unit(100.0, UnitType.Percentage)
            pane.Height = New Unit(100.0, UnitType.Percentage)
            pane.Scrolling = SplitterPaneScrolling.X
            parser = pane
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & vbTab & "<!-- Navigation Content -->" & vbCrLf & vbTab & vbTab))
            Return pane
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadSplitBar1() As RadSplitBar
            Dim splitBar As New RadSplitBar()
            RadSplitBar1 = splitBar
            splitBar.ApplyStyleSheetSkin(Me)
            splitBar.ID = "RadSplitBar1"
            splitBar.CollapseMode = SplitBarCollapseMode.Both
            splitBar.EnableResize = False
            DirectCast(splitBar, IAttributeAccessor).SetAttribute("Skin", "Windows7")
            splitBar.Width = New Unit(100.0, UnitType.Percentage)
            Return splitBar
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Passwords"
            item.ImageUrl = "~/Images/panelbar_passwords.png"
            item.ToolTip = "Passwords Tab"
            item.NavigateUrl = "#"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "goNav('Passwords', '');")
            item.Selected = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Generator"
            item.ImageUrl = "~/Images/panelbar_generatepasswords.png"
            item.ToolTip = "Password Generator Tab"
            item.NavigateUrl = "#"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "goNav('Password Generator', '');")
            item.Selected = False
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Expiring Passwords"
            item.ImageUrl = "~/Images/panelbar_expiringpasswords.png"
            item.ToolTip = "Expiring Passwords Tab"
            item.NavigateUrl = "#"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "goNav('Expiring Passwords', '');")
            item.Selected = False
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Auditing"
            item.ImageUrl = "~/Images/panelbar_auditing.png"
            item.ToolTip = "Auditing Tab"
            item.NavigateUrl = "#"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "goNav('Auditing', '');")
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Preferences"
            item.ImageUrl = "~/Images/panelbar_preferences.png"
            item.ToolTip = "Preferences Tab"
            item.NavigateUrl = "#"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "goNav('Preferences', '');")
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Administration"
            item.ImageUrl = "~/Images/panelbar_administration.png"
            item.ToolTip = "Administration Tab"
            item.NavigateUrl = "#"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "goNav('Administration', '');")
            item.Visible = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(__ctrl As RadPanelItemCollection)
            Dim passwordsItem As RadPanelItem = __BuildControl__control6()
            __ctrl.Add(passwordsItem)
            Dim generatorItem As RadPanelItem = __BuildControl__control7()
            __ctrl.Add(generatorItem)
            Dim expiringItem As RadPanelItem = __BuildControl__control8()
            __ctrl.Add(expiringItem)
            Dim auditingItem As RadPanelItem = __BuildControl__control9()
            __ctrl.Add(auditingItem)
            Dim preferencesItem As RadPanelItem = __BuildControl__control10()
            __ctrl.Add(preferencesItem)
            Dim administrationItem As RadPanelItem = __BuildControl__control11()
            __ctrl.Add(administrationItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadPanelBar1() As RadPanelBar
            Dim panelBar As New RadPanelBar()
            RadPanelBar1 = panelBar
            panelBar.ApplyStyleSheetSkin(Me)
            panelBar.ID = "RadPanelBar1"
            panelBar.Skin = "Windows7"
            panelBar.Width = New Unit(100.0, UnitType.Percentage)
            panelBar.ExpandMode = PanelBarExpandMode.FullExpandedItem
            __BuildControl__control5(panelBar.Items)
            Return panelBar
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbottomLeftPane() As RadPane
            Dim pane As New RadPane()
            bottomLeftPane = pane
            pane.ApplyStyleSheetSkin(Me)
            pane.ID = "bottomLeftPane"
            Dim panelBar As RadPanelBar
            Dim parser As IParserAccessor
            pane.Height = New Unit(206.0, UnitType.Pixel)
            pane.Width = New Unit(100.0, UnitType.Percentage)
            DirectCast(pane, IAttributeAccessor).SetAttribute("Skin", "Windows7")
            parser = pane
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & vbTab))
            panelBar = __BuildControlRadPanelBar1()
            parser.AddParsedSubObject(panelBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab))
            Return pane
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadSplitter1() As RadSplitter
            Dim splitter As New RadSplitter()
            RadSplitter1 = splitter
            splitter.ApplyStyleSheetSkin(Me)
            splitter.ID = "RadSplitter1"
            splitter.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
            splitter.PanesBorderSize = 0
            splitter.BorderSize = 0
            Dim topPane As RadPane
            Dim splitBar As RadSplitBar
            Dim bottomPane As RadPane
            Dim parser As IParserAccessor
            splitter.Height = New Unit(100.0, UnitType.Percentage)
            splitter.Width = New Unit(100.0, UnitType.Percentage)
            splitter.Orientation = Global.System.Web.UI.WebControls.Orientation.Horizontal
            splitter.Skin = "Windows7"
            splitter.VisibleDuringInit = False
            parser = splitter
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab))
            topPane = __BuildControltopLeftPane()
            parser.AddParsedSubObject(topPane)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab))
            splitBar = __BuildControlRadSplitBar1()
            parser.AddParsedSubObject(splitBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- RadPane Height=138 for 4 items, and 172 for 5, and 206 for 6. This is changed in code-behind -->" & vbCrLf & vbTab & vbTab))
            bottomPane = __BuildControlbottomLeftPane()
            parser.AddParsedSubObject(bottomPane)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab))
            Return splitter
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordsAuthentication() As TextBox
            Dim box As New TextBox()
            PasswordsAuthentication = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "PasswordsAuthentication"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordGeneratorAuthentication() As TextBox
            Dim box As New TextBox()
            PasswordGeneratorAuthentication = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "PasswordGeneratorAuthentication"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiringPasswordsAuthentication() As TextBox
            Dim box As New TextBox()
            ExpiringPasswordsAuthentication = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "ExpiringPasswordsAuthentication"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAuditingAuthentication() As TextBox
            Dim box As New TextBox()
            AuditingAuthentication = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "AuditingAuthentication"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPreferencesAuthentication() As TextBox
            Dim box As New TextBox()
            PreferencesAuthentication = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "PreferencesAuthentication"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAdministrationAuthentication() As TextBox
            Dim box As New TextBox()
            AdministrationAuthentication = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "AdministrationAuthentication"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager = __BuildControlRadScriptManager1()
            Dim ajaxManager As RadAjaxManager
            Dim splitter As RadSplitter
            Dim passwordsBox, generatorBox, expiringBox, auditingBox, preferencesBox, administrationBox As TextBox
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(scriptManager)
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            splitter = __BuildControlRadSplitter1()
            parser.AddParsedSubObject(splitter)
            passwordsBox = __BuildControlPasswordsAuthentication()
            parser.AddParsedSubObject(passwordsBox)
            generatorBox = __BuildControlPasswordGeneratorAuthentication()
            parser.AddParsedSubObject(generatorBox)
            expiringBox = __BuildControlExpiringPasswordsAuthentication()
            parser.AddParsedSubObject(expiringBox)
            auditingBox = __BuildControlAuditingAuthentication()
            parser.AddParsedSubObject(auditingBox)
            preferencesBox = __BuildControlPreferencesAuthentication()
            parser.AddParsedSubObject(preferencesBox)
            administrationBox = __BuildControlAdministrationAuthentication()
            parser.AddParsedSubObject(administrationBox)
            form.SetRenderMethodDelegate(New RenderMethod(AddressOf __Renderform1))
            Return form
        End Function

        Private Sub __Renderform1(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function pageLoad() {" & vbCrLf & "            var viewPasswordLink = '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword")))
            __w.Write("';" & vbCrLf & "            var viewPasswordListLink = '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPasswordList")))
            Me.WriteUTF8ResourceString(__w, 36431, 285, True)
            __w.Write(Session("TabsAuthenticationType"))
            Me.WriteUTF8ResourceString(__w, 36716, 696, True)
            __w.Write(Session("HP_PasswordListID"))
            __w.Write("';" & vbCrLf & "                var HomePageIsFolder = '")
            __w.Write(Session("HomePageIsFolder"))
            Me.WriteUTF8ResourceString(__w, 37412, 443, True)
            __w.Write(RadSplitter1.ClientID)
            Me.WriteUTF8ResourceString(__w, 37855, 876, True)
            __w.Write(RadSplitter1.ClientID)
            Me.WriteUTF8ResourceString(__w, 38731, 791, False)
            __w.Write(HttpUtility.JavaScriptStringEncode(Session("UserID").Replace("\", "¿")))
            Me.WriteUTF8ResourceString(__w, 39522, 480, False)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()))
            Me.WriteUTF8ResourceString(__w, 40002, 299, True)
            __w.Write(RadSplitter1.ClientID)
            Me.WriteUTF8ResourceString(__w, 40301, 470, True)
            __w.Write(Session("HP_PasswordListID"))
            __w.Write("';" & vbCrLf & "           var AuthType = '")
            __w.Write(Session("TabsAuthenticationType"))
            __w.Write("';" & vbCrLf & vbCrLf & "            switch (navPage) {" & vbCrLf & "                case 'Passwords':" & vbCrLf & "                    var panelBar = $find(""")
            __w.Write(RadPanelBar1.ClientID)
            Me.WriteUTF8ResourceString(__w, 40771, 1799, True)
            __w.Write(RadPanelBar1.ClientID)
            Me.WriteUTF8ResourceString(__w, 42570, 351, True)
            __w.Write(RadPanelBar1.ClientID)
            Me.WriteUTF8ResourceString(__w, 42921, 1275, True)
            __w.Write(RadPanelBar1.ClientID)
            Me.WriteUTF8ResourceString(__w, 44196, 1265, True)
            __w.Write(RadPanelBar1.ClientID)
            Me.WriteUTF8ResourceString(__w, 45461, 1202, True)
            __w.Write(RadPanelBar1.ClientID)
            Me.WriteUTF8ResourceString(__w, 46663, 1217, True)
            __w.Write(RadPanelBar1.ClientID)
            Me.WriteUTF8ResourceString(__w, 47880, 1402, True)
            __w.Write(RadSplitter1.ClientID)
            Me.WriteUTF8ResourceString(__w, 49282, 602, True)
            __w.Write(RadSplitter1.ClientID)
            __w.Write(""");" & vbCrLf & "            topLeftPane = splitter.getPaneById(""")
            __w.Write(topLeftPane.ClientID)
            Me.WriteUTF8ResourceString(__w, 49884, 646, True)
            __w.Write(RadSplitter1.ClientID)
            __w.Write(""");" & vbCrLf & "            topLeftPane = splitter.getPaneById(""")
            __w.Write(topLeftPane.ClientID)
            Me.WriteUTF8ResourceString(__w, 50530, 634, True)
            __w.Write(RadSplitter1.ClientID)
            __w.Write(""");" & vbCrLf & "            topLeftPane = splitter.getPaneById(""")
            __w.Write(topLeftPane.ClientID)
            Me.WriteUTF8ResourceString(__w, 51164, 652, True)
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "    <!-- Beginning Hidden Fields -->" & vbCrLf & "        ")
            parameterContainer.Controls(3).RenderControl(__w)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(4).RenderControl(__w)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(5).RenderControl(__w)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(6).RenderControl(__w)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(7).RenderControl(__w)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(8).RenderControl(__w)
            __w.Write(vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "    ")
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As navshell_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControl__control2()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 2112166062
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
