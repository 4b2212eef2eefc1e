' Builds the control tree for an error page that tells an administrator a database role change is
' needed. The page lists three SQL statements with the catalog and user names shown in labels, and
' offers a Begin Upgrade button. FrameworkInitialize calls __BuildControlTree, which adds the
' opening html literal, the head, the body literal, the form and the closing literal to the page.
' Each container builder creates its children through the __BuildControl functions and adds them
' with AddParsedSubObject, so the call order is the order of the rendered markup. Builders for
' named controls also store each instance in the inherited field of the same name, which is how
' other code reaches those controls.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope>
Partial Public Class error_dbroleupdaterequired_aspx
    Inherits Global.error_dbroleupdaterequired

    ''' <summary>
    ''' Shared flag so that only the first constructed instance in the application domain builds the
    ''' dependency list; later instances reuse __fileDependencies.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the wrapped dependency list from GetWrappedFileDependencies; FrameworkInitialize
    ''' passes it to AddWrappedFileDependencies on every request.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Registers the markup file and the code-behind file as dependencies, so a change to either of
    ''' them makes ASP.NET treat the compiled page as out of date.
    ''' </summary>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/error/dbroleupdaterequired.aspx"
        If Not __initialized Then
            ' In VB the array bound is the upper index, so dependencies(1) has two slots, 0 and 1,
            ' one for each path below.
            Dim dependencies(1) As String
            dependencies(0) = "~/error/dbroleupdaterequired.aspx"
            dependencies(1) = "~/error/dbroleupdaterequired.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds and is set on every instance, not just the first; ASP.NET
        ' applies it only when debug compilation is off.
        Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False means handlers such as Page_Load are not wired up by their method names; any
    ''' page events must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Private Function __BuildControl__control2() As LiteralControl
        ' Only the opening html tag is written here; the head, body and closing tags come from
        ' separate controls added after it.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Return literal
    End Function

    Private Function __BuildControl__control3() As HtmlLink
        Dim link As New HtmlLink()
        ' HtmlLink exposes only Href as a property, so rel and type are set as raw attributes
        ' through IAttributeAccessor.
        CType(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        CType(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
        ' The "~" path is resolved against the application root when the link renders.
        link.Href = "~/images/favicon.ico"
        Return link
    End Function

    Private Function __BuildControl__control4() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheetv6.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    Private Function __BuildControl__control5() As LiteralControl
        ' The jQuery path is root-relative and is written as plain text, so unlike the HtmlLink
        ' hrefs it is not resolved against the application path.
        Dim literal As New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.8.2.min.js"" type=""text/javascript""></script>" & vbCrLf & "    ")
        Return literal
    End Function

    Private Function __BuildControl__control7() As LiteralControl
        Dim literal As New LiteralControl("Passwordstate")
        Return literal
    End Function

    ''' <summary>
    ''' The title text is a child literal and not a property, so it renders between the title tags
    ''' in the order it was added.
    ''' </summary>
    Private Function __BuildControl__control6() As HtmlTitle
        Dim title As New HtmlTitle()
        Dim titleText As LiteralControl = __BuildControl__control7()
        Dim parser As IParserAccessor = title
        parser.AddParsedSubObject(titleText)
        Return title
    End Function

    Private Function __BuildControl__control8() As LiteralControl
        ' Centers the dialog with top and left at 50% and negative margins. For example, the box
        ' is 470px wide plus 1px padding on each side, which is 472px. The -250px left margin puts
        ' its left edge 250px left of the page center, 14px beyond half its width, and the -200px
        ' top margin raises it by a fixed amount whatever its height.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<style type=""text/css"">" & vbCrLf &
            "    html, body, form" & vbCrLf &
            "    {" & vbCrLf &
            "        height: 100%;" & vbCrLf &
            "        margin: 0;" & vbCrLf &
            "        padding: 0;" & vbCrLf &
            "        overflow: hidden;" & vbCrLf &
            "    }" & vbCrLf &
            "    " & vbCrLf &
            "    #centered" & vbCrLf &
            "    {" & vbCrLf &
            "        width: 470px;" & vbCrLf &
            "        position: absolute;" & vbCrLf &
            "        top: 50%;" & vbCrLf &
            "        left: 50%;" & vbCrLf &
            "        background-color: #cdcdcd;" & vbCrLf &
            "        padding: 1px;" & vbCrLf &
            "        margin: -200px auto auto -250px; /* text-align: center; */" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    .titleHeader {" & vbCrLf &
            "        text-align: right; " & vbCrLf &
            "        vertical-align: top; " & vbCrLf &
            "        width: 440px; /* needs to be 30px less than the #centered width above so it displays right aligned, cross browser*/" & vbCrLf &
            "    }" & vbCrLf &
            "</style>" & vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' This code block renders through a delegate instead of rendering its children. The delegate
    ''' runs at render time, after the whole tree exists, so it can read the ClientID of a button
    ''' that is built later in the form.
    ''' </summary>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        ' Writes a client function, clickLogonButton. It uses $find to look up the client-side
        ' object for the button by its rendered ClientID, then calls its click method. $find comes
        ' from the ASP.NET AJAX script library, which the script manager in the form loads.
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & "    function clickLogonButton() {" & vbCrLf & "        var button = $find(""")
        __w.Write(BeginUpgradeButton.ClientID)
        __w.Write(""");" & vbCrLf & "        button.click();" & vbCrLf & "    }" & vbCrLf & "  </script>" & vbCrLf)
    End Sub

    Private Function __BuildControlHead1() As HtmlHead
        ' The constructor argument is the tag name the head element renders with.
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim iconLink As HtmlLink = __BuildControl__control3()
        Dim styleLink As HtmlLink
        Dim scriptLiteral As LiteralControl
        Dim title As HtmlTitle
        Dim styleLiteral As LiteralControl
        Dim codeBlock As RadCodeBlock
        ' Children are added in this sequence: icon link, stylesheet link, jQuery script, title,
        ' inline style, then the script block. Changing the order changes the order of the
        ' elements inside head.
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(iconLink)
        styleLink = __BuildControl__control4()
        parser.AddParsedSubObject(styleLink)
        scriptLiteral = __BuildControl__control5()
        parser.AddParsedSubObject(scriptLiteral)
        title = __BuildControl__control6()
        parser.AddParsedSubObject(title)
        styleLiteral = __BuildControl__control8()
        parser.AddParsedSubObject(styleLiteral)
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    Private Function __BuildControl__control9() As LiteralControl
        ' The body is opened as plain text and not as a control; it is closed by the literal from
        ' __BuildControl__control20.
        Dim literal As New LiteralControl(vbCrLf & "<body style=""background-color: #249fd9;"">" & vbCrLf)
        Return literal
    End Function

    Private Function __BuildControl__control10() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf)
        Return literal
    End Function

    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        ' The script manager is the first control in the form. Telerik AJAX controls such as
        ' RadButton need one on the page, and it also supplies the client library behind $find.
        Dim scriptManager As New RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Return scriptManager
    End Function

    Private Function __BuildControl__control11() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf)
        Return literal
    End Function

    Private Function __BuildControl__control12() As LiteralControl
        ' Opens the centered dialog layout: a blue title bar, a padded content area and the
        ' right-aligned cell that will hold the logo image.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & " <div id=""centered"">" & vbCrLf &
            "        <table cellspacing=""0"" cellpadding=""0"" style=""width: 100%; background-color: white; border-style: none;"">" & vbCrLf &
            "            <tr>" & vbCrLf &
            "                <td style=""vertical-align: top;"">" & vbCrLf &
            "                    <table cellspacing=""0"" cellpadding=""0"" style=""width: 100%;"">" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td style=""vertical-align: top; background-color: #249fd9; height: 30px; color: white; font-size: 14px; padding-top: 4px;"">" & vbCrLf &
            "                                <img src=""/images/dialog-title-icon.png"" alt="""" style=""border-style: none; margin-right: 8px; margin-left: 5px;"" />PASSWORDSTATE" & vbCrLf &
            "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            "                     </table>" & vbCrLf &
            "                    <div style=""float: left; padding: 10px 15px 10px 15px;"">" & vbCrLf &
            "                         <table cellspacing=""0"" cellpadding=""0"" style=""width: 100%;"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""titleHeader"">" & vbCrLf &
            "                                    <div style=""float: right;"" class=""title2"">" & vbCrLf &
            "                                    ")
        Return literal
    End Function

    ''' <summary>
    ''' Src is root-relative and is not resolved with "~"; Border 0 suppresses the image border.
    ''' </summary>
    Private Function __BuildControlLogo() As HtmlImage
        Dim image As New HtmlImage()
        Logo = image
        image.ID = "Logo"
        image.Src = "/images/logos/dialog_logo.png"
        image.Alt = ""
        image.Border = 0
        Return image
    End Function

    Private Function __BuildControl__control13() As LiteralControl
        ' Closes the logo cell, then writes the heading and explanation text and opens the red div
        ' that holds the SQL statements.
        Dim literal As New LiteralControl("</div>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                    <div class=""titleUnderline"" style=""width: 100%; margin-top: 20px;"">&nbsp;Database Role Update Required</div>" & vbCrLf &
            "                                        <div style=""text-align: left; padding-top: 5px; padding-left: 10px;"">" & vbCrLf &
            "                                            As you are using a build of Passwordstate prior to 5100, a database Role update is required for the 'passwordstate5_user' SQL Account." & vbCrLf &
            "                                            <br /><br />" & vbCrLf &
            "                                            Please ask your database administrator to execute the following SQL Script against your Passwordstate database server:" & vbCrLf &
            "                                            <br /><br />" & vbCrLf &
            vbCrLf &
            "                                            <div style=""color: Red;"">" & vbCrLf &
            "                                            ")
        Return literal
    End Function

    ''' <summary>
    ''' ApplyStyleSheetSkin(Me) applies the page's stylesheet theme to the label before its ID is
    ''' assigned. The label has no text here, so the line shows only what is assigned to it before
    ''' rendering.
    ''' </summary>
    Private Function __BuildControlInitialCatalog() As WebControls.Label
        Dim label As New WebControls.Label()
        InitialCatalog = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "InitialCatalog"
        Return label
    End Function

    Private Function __BuildControl__control14() As LiteralControl
        ' Ends the previous line and opens the first statement, leaving a quote open. For example,
        ' if UserID1 holds X, the browser shows exec sp_addrolemember N'db_owner', N'X' once the
        ' next literal closes the quote.
        Dim literal As New LiteralControl("<br />" & vbCrLf & "                                            exec sp_addrolemember N'db_owner', N'")
        Return literal
    End Function

    Private Function __BuildControlUserID1() As WebControls.Label
        Dim label As New WebControls.Label()
        ' UserID1, UserID2 and UserID3 are three separate labels because a control instance can
        ' appear in the tree only once; each fills the quoted user name of one statement.
        UserID1 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "UserID1"
        Return label
    End Function

    Private Function __BuildControl__control15() As LiteralControl
        ' Closes the quote around UserID1 and opens the statement that removes the reader role,
        ' again ending inside an open quote for UserID2.
        Dim literal As New LiteralControl("'" & vbCrLf & "                                            <br />" & vbCrLf & "                                            exec sp_droprolemember N'db_datareader', N'")
        Return literal
    End Function

    Private Function __BuildControlUserID2() As WebControls.Label
        Dim label As New WebControls.Label()
        UserID2 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "UserID2"
        Return label
    End Function

    Private Function __BuildControl__control16() As LiteralControl
        ' Closes the quote around UserID2 and opens the statement that removes the writer role,
        ' ending inside the quote that UserID3 fills.
        Dim literal As New LiteralControl("'" & vbCrLf & "                                            <br />" & vbCrLf & "                                            exec sp_droprolemember N'db_datawriter', N'")
        Return literal
    End Function

    Private Function __BuildControlUserID3() As WebControls.Label
        Dim label As New WebControls.Label()
        UserID3 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "UserID3"
        Return label
    End Function

    Private Function __BuildControl__control17() As LiteralControl
        ' Closes the quote around UserID3 and the red div, adds the instruction to click the
        ' button, and opens the centered cell that holds the button.
        Dim literal As New LiteralControl("'" & vbCrLf &
            "                                            </div>" & vbCrLf &
            vbCrLf &
            "                                            <br /><br />" & vbCrLf &
            "                                            Once complete, please click on the button below." & vbCrLf &
            "                                            <br />" & vbCrLf &
            "                                            <br />" & vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""text-align: center; padding-top: 20px;"">  " & vbCrLf &
            "                                ")
        Return literal
    End Function

    ''' <summary>
    ''' The button stored in BeginUpgradeButton is the one whose ClientID the head script reads, so
    ''' clickLogonButton targets this instance.
    ''' </summary>
    Private Function __BuildControlBeginUpgradeButton() As RadButton
        Dim button As New RadButton()
        BeginUpgradeButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "BeginUpgradeButton"
        ' "Metro" selects one of Telerik's built-in visual skins for the button.
        button.Skin = "Metro"
        button.Text = "Begin Upgrade"
        ' The inline style is set as a raw attribute and removes the horizontal padding and lifts
        ' the button by 7px within its cell.
        CType(button, IAttributeAccessor).SetAttribute("style", "padding-left: 0px !important; padding-right: 0px !important; margin-top: -7px;")
        Return button
    End Function

    Private Function __BuildControl__control18() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                            </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                </td>" & vbCrLf &
            "            </tr>" & vbCrLf &
            "        </table>" & vbCrLf &
            "    </div>" & vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' This code block has no render delegate, so it renders its children in the order they are
    ''' added below; together they form the whole visible dialog.
    ''' </summary>
    Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        Dim headerLiteral As LiteralControl = __BuildControl__control12()
        Dim userId3Label As WebControls.Label
        Dim beforeButtonLiteral As LiteralControl
        Dim upgradeButton As RadButton
        Dim footerLiteral As LiteralControl
        Dim logoImage As HtmlImage
        Dim introLiteral As LiteralControl
        Dim catalogLabel As WebControls.Label
        Dim addRoleLiteral As LiteralControl
        Dim userId1Label As WebControls.Label
        Dim dropReaderLiteral As LiteralControl
        Dim userId2Label As WebControls.Label
        Dim dropWriterLiteral As LiteralControl
        ' The add order interleaves literals and controls so that each label sits between the text
        ' fragments around it. Moving a call breaks the markup or the SQL statements shown.
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(headerLiteral)
        logoImage = __BuildControlLogo()
        parser.AddParsedSubObject(logoImage)
        introLiteral = __BuildControl__control13()
        parser.AddParsedSubObject(introLiteral)
        catalogLabel = __BuildControlInitialCatalog()
        parser.AddParsedSubObject(catalogLabel)
        addRoleLiteral = __BuildControl__control14()
        parser.AddParsedSubObject(addRoleLiteral)
        userId1Label = __BuildControlUserID1()
        parser.AddParsedSubObject(userId1Label)
        dropReaderLiteral = __BuildControl__control15()
        parser.AddParsedSubObject(dropReaderLiteral)
        userId2Label = __BuildControlUserID2()
        parser.AddParsedSubObject(userId2Label)
        dropWriterLiteral = __BuildControl__control16()
        parser.AddParsedSubObject(dropWriterLiteral)
        userId3Label = __BuildControlUserID3()
        parser.AddParsedSubObject(userId3Label)
        beforeButtonLiteral = __BuildControl__control17()
        parser.AddParsedSubObject(beforeButtonLiteral)
        upgradeButton = __BuildControlBeginUpgradeButton()
        parser.AddParsedSubObject(upgradeButton)
        footerLiteral = __BuildControl__control18()
        parser.AddParsedSubObject(footerLiteral)
        Return codeBlock
    End Function

    Private Function __BuildControl__control19() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' The form is a server-side form, which the script manager and the button need; it wraps the
    ''' script manager and the dialog code block.
    ''' </summary>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim openingLiteral As LiteralControl = __BuildControl__control10()
        Dim scriptManager As RadScriptManager
        Dim afterManagerLiteral As LiteralControl
        Dim codeBlock As RadCodeBlock
        Dim closingLiteral As LiteralControl
        ' The form's children in order are a line break, the script manager, another line break,
        ' the dialog code block and a final line break.
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(openingLiteral)
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        afterManagerLiteral = __BuildControl__control11()
        parser.AddParsedSubObject(afterManagerLiteral)
        codeBlock = __BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        closingLiteral = __BuildControl__control19()
        parser.AddParsedSubObject(closingLiteral)
        Return form
    End Function

    Private Function __BuildControl__control20() As LiteralControl
        ' Closes the body and html tags that the earlier literals opened as plain text.
        Dim literal As New LiteralControl("            " & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf)
        Return literal
    End Function

    ''' <summary>
    ''' Encryption is forced on for this page's view state before any child controls are added.
    ''' InitializeCulture runs before the tree is built, so the controls are created under the
    ''' request's culture settings.
    ''' </summary>
    Private Sub __BuildControlTree(ByVal __ctrl As error_dbroleupdaterequired_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim htmlLiteral As LiteralControl = __BuildControl__control2()
        Dim head As HtmlHead
        Dim bodyLiteral As LiteralControl
        Dim form As HtmlForm
        Dim endLiteral As LiteralControl
        ' Top-level order: html opening, head, body opening, form, closing tags; this matches the
        ' structure of the rendered document.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(htmlLiteral)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        bodyLiteral = __BuildControl__control9()
        parser.AddParsedSubObject(bodyLiteral)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        endLiteral = __BuildControl__control20()
        parser.AddParsedSubObject(endLiteral)
    End Sub

    ''' <summary>
    ''' The base initialization runs first, then the tree is built and the shared file dependencies
    ''' are attached. ValidateInput turns on ASP.NET request validation for form, query string and
    ''' cookie values when they are read later.
    ''' </summary>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a fixed value for this page type; ASP.NET includes the type hash when it checks that
    ''' posted view state belongs to this page.
    ''' </summary>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1971158086
    End Function

    ''' <summary>
    ''' Delegates straight to the base Page, which runs the full page life cycle for the request,
    ''' including FrameworkInitialize above.
    ''' </summary>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
