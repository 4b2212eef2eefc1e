Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class error_insufficientpermissions3_aspx
        Inherits Global.error_insufficientpermissions3

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/error/insufficientpermissions3.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/error/insufficientpermissions3.aspx"
                dependencies(1) = "~/error/insufficientpermissions3.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim pageTitle As New HtmlTitle()
            Dim parser As IParserAccessor = pageTitle
            parser.AddParsedSubObject(New LiteralControl("Passwordstate"))
            Return pageTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 29784, 684, True)
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(System.Web.HttpUtility.UrlEncode(Request.QueryString("PasswordListID"))))
            Me.WriteUTF8ResourceString(__w, 30468, 985, True)
            __w.Write(MainNavActions.ClientID)
            __w.Write(""");" & vbCrLf & "    combo.clearSelection();" & vbCrLf & vbCrLf & "}" & vbCrLf & "</script>" & vbCrLf & " ")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim pageTitle As HtmlTitle
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            pageTitle = __BuildControl__control3()
            parser.AddParsedSubObject(pageTitle)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim errorImage As New WebControls.Image()
            Image2 = errorImage
            errorImage.ApplyStyleSheetSkin(Me)
            errorImage.ID = "Image2"
            errorImage.ImageUrl = "~/images/error.gif"
            errorImage.ImageAlign = WebControls.ImageAlign.AbsBottom
            Return errorImage
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock2 = codeBlock
            codeBlock.ID = "RadCodeBlock2"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock2(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & "            It appears you do not have the correct permissions to view the Password List <strong>'")
            __w.Write(System.Web.HttpUtility.HtmlEncode(Convert.ToString(Session("PasswordList"))))
            __w.Write("'</strong>.<br /><br />" & vbCrLf & "            ")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "      Select Preferred Access..."
            item.ImageUrl = "/images/selectaction.png"
            item.Font.Italic = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = ""
            item.IsSeparator = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Request 'View' Access"
            item.Value = "ViewAccess"
            item.ImageUrl = "/images/requestaccess.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Request 'Modify' Access"
            item.Value = "ModifyAccess"
            item.ImageUrl = "/images/requestaccess.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Request 'Admin' Access"
            item.Value = "AdminAccess"
            item.ImageUrl = "/images/requestaccess.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(__ctrl As RadComboBoxItemCollection)
            Dim selectItem As RadComboBoxItem = __BuildControl__control5()
            __ctrl.Add(selectItem)
            Dim separatorItem As RadComboBoxItem = __BuildControl__control6()
            __ctrl.Add(separatorItem)
            Dim viewItem As RadComboBoxItem = __BuildControl__control7()
            __ctrl.Add(viewItem)
            Dim modifyItem As RadComboBoxItem = __BuildControl__control8()
            __ctrl.Add(modifyItem)
            Dim adminItem As RadComboBoxItem = __BuildControl__control9()
            __ctrl.Add(adminItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainNavActions() As RadComboBox
            Dim combo As New RadComboBox()
            MainNavActions = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "MainNavActions"
            combo.Skin = "Windows7"
            combo.Width = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
            combo.AutoPostBack = True
            combo.EnableScreenBoundaryDetection = True
            combo.OnClientSelectedIndexChanged = "onSelectedIndexChanged"
            combo.OnClientLoad = "showFirstItemImage"
            __BuildControl__control4(combo.Items)
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequestListAccessDiv1() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            RequestListAccessDiv1 = div
            div.ID = "RequestListAccessDiv1"
            Dim combo As RadComboBox
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                If you would like to request access to this Password List, please choose your preferred access level: " & vbCrLf & "                "))
            combo = __BuildControlMainNavActions()
            parser.AddParsedSubObject(combo)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequestListAccessDiv2() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            RequestListAccessDiv2 = div
            div.ID = "RequestListAccessDiv2"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                If you believe should already have access to this Password List, please contact one of your Security Administrators of Passwordstate to investigate." & vbCrLf & "            "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim errorImage As WebControls.Image
            Dim codeBlock As RadCodeBlock
            Dim accessDiv1, accessDiv2 As HtmlGenericControl
            Dim parser As IParserAccessor
            panel.Width = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            panel.Height = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            panel.CssClass = "mainPanel"
            parser = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            errorImage = __BuildControlImage2()
            parser.AddParsedSubObject(errorImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;Insufficient Privileges</div> " & vbCrLf & "    <div class=""line"" style=""width: 200px; margin-top: 2px;""></div>  " & vbCrLf & "        <br />" & vbCrLf & "        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "      <tr>" & vbCrLf & "        <td>" & vbCrLf & "            "))
            codeBlock = __BuildControlRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            accessDiv1 = __BuildControlRequestListAccessDiv1()
            parser.AddParsedSubObject(accessDiv1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            accessDiv2 = __BuildControlRequestListAccessDiv2()
            parser.AddParsedSubObject(accessDiv2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>&nbsp;</td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>&nbsp;</td>" & vbCrLf & "      </tr>" & vbCrLf & "    </table>" & vbCrLf & "       </div>" & vbCrLf & "    "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim panel As RadAjaxPanel
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As error_insufficientpermissions3_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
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
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -14087961
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
