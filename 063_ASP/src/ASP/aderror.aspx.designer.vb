Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class error_aderror_aspx
        Inherits Global.error_aderror

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/error/aderror.aspx"
            If Not error_aderror_aspx.__initialized Then
                error_aderror_aspx.__stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/error/aderror.aspx"
                dependencies(1) = "~/error/aderror.aspx.vb"
                error_aderror_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                error_aderror_aspx.__initialized = True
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
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control2()
            Dim title As HtmlTitle
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" language=""javascript"">" & vbCrLf & "    function pageLoad() {" & vbCrLf & "        //Hide the loading panel" & vbCrLf & "        window.top.shell_frame.HideLoadingPanel();" & vbCrLf & "    } " & vbCrLf & "</script>" & vbCrLf))
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim img As New Image()
            Image2 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image2"
            img.ImageUrl = "~/images/error.gif"
            img.ImageAlign = ImageAlign.AbsBottom
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "            <strong>NetBIOS Name: </strong>")
            __w.Write(Me.Server.HtmlEncode(Request.QueryString("NetBIOSName")))
            __w.Write(vbCrLf & "            <br />" & vbCrLf & "            <strong>LDAP Query String: </strong>")
            __w.Write(Me.Server.HtmlEncode(Request.QueryString("DomainName")))
            __w.Write(vbCrLf & "            ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim img As New Image()
            Image1 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image1"
            img.ImageUrl = "~/images/AppPoolHelp1.png"
            img.ImageAlign = ImageAlign.AbsBottom
            CType(img, IAttributeAccessor).SetAttribute("style", "margin-top: 15px; margin-bottom: 15px;")
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim img As New Image()
            Image3 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image3"
            img.ImageUrl = "~/images/AppPoolHelp2.png"
            img.ImageAlign = ImageAlign.AbsBottom
            CType(img, IAttributeAccessor).SetAttribute("style", "margin-top: 15px; margin-bottom: 15px;")
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage4() As Image
            Dim img As New Image()
            Image4 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image4"
            img.ImageUrl = "~/images/WindowsServiceHelp.png"
            img.ImageAlign = ImageAlign.AbsBottom
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim errorImage As Image
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim appPoolImage1, appPoolImage2, serviceImage As Image
            Dim parser As IParserAccessor
            Dim size As Unit = New Unit(100.0R, UnitType.Percentage)
            panel.Width = size
            size = New Unit(100.0R, UnitType.Percentage)
            panel.Height = size
            panel.CssClass = "mainPanel"
            parser = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            errorImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(errorImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18833, 734, True))
            codeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19567, 2053, False))
            appPoolImage1 = Me.__BuildControlImage1()
            parser.AddParsedSubObject(appPoolImage1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    " & vbCrLf & "                </li>" & vbCrLf & "                <li style=""padding-top: 5px;"">Select ‘Custom account’ and then specify the appropriate account details such as the example provided in the following screenshot:<br />" & vbCrLf & "                    "))
            appPoolImage2 = Me.__BuildControlImage3()
            parser.AddParsedSubObject(appPoolImage2)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21620, 679, False))
            serviceImage = Me.__BuildControlImage4()
            parser.AddParsedSubObject(serviceImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "      </tr>" & vbCrLf & vbCrLf & "    </table>" & vbCrLf & "        " & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   " & vbCrLf & "   <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As error_aderror_aspx)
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
            __w.Write(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "<body>" & vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(error_aderror_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(error_aderror_aspx.__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1672883205
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
