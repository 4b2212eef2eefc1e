Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Security
Imports System.Web.HttpApplication
Imports Telerik.Web.UI
Imports cs_lib
Imports System.Security.Cryptography
Imports System.Web.HttpServerUtility
Imports System.Web.Script.Serialization
Imports System.Collections.Generic
Imports System.Xml.Serialization


Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Each builder returns one piece of the admin menu. A button builder also calls the builder
    ''' for its own label, so the numbers run out of render order: separator control100, then
    ''' control101 for the Bad Passwords button, which itself calls control102 for its label. The
    ''' attribute makes the debugger step over these builders when only user code is debugged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control100() As System.Web.UI.LiteralControl
        ' Each separator closes the previous row's div and opens the next one, so separators and
        ' buttons have to alternate. Dropping one leaves a div unclosed or a button outside any
        ' row. The hover handlers restore a fixed #ffffff rather than the previous color, so a row
        ' given another background by CSS turns white after the first mouseout.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        ' The builder creates the literal and returns it without adding it to any parent. Where it
        ' appears in the rendered menu depends only on where the caller inserts it among the
        ' buttons. Changing the order of the returned controls changes the markup.
        literal.TemplateControl = Me
        ' The trailing True marks a literal; button entries pass False. The third and fourth
        ' values chain from one entry to the next: 74367 + 350 = 74717, the third value of the Bad
        ' Passwords button. That button's 74717 + 439 = 75156, the third value of the separator
        ' after it. The label literal inside the button, at 74887 with 252, falls within the
        ' button's range of 74717 to 75156.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 74367, 350, True})
        Return literal
    End Function

    ''' <summary>
    ''' Unlike the separator builders, this label builder sets no TemplateControl. The button that
    ''' parses the literal keeps only its Text, so the literal object itself never joins the control
    ''' tree. Only the string it carries reaches the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control102() As System.Web.UI.LiteralControl
        ' alt is empty because the visible label follows the image inside the same link. A
        ' non-empty alt would have screen readers announce the item twice.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-bad-passwords-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Bad Passwords" & vbCrLf & "                                                                        ")
        ' 74887 + 252 = 75139, which is 17 below the button's end at 75156. Every label span in
        ' this file ends exactly 17 below its button's end. Its distance from the button's start
        ' varies from item to item, for example 170 here and 183 for Email Notification Groups.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 74887, 252, True})
        Return literal
    End Function

    ''' <summary>
    ''' This is the Bad Passwords entry. Its label builder, control102, runs from inside this
    ''' function, so one call to this builder yields the finished link with its icon and text
    ''' already inside.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control101() As System.Web.UI.WebControls.LinkButton
        ' Every menu button follows the same steps: page binding, skin, ID, style, no validation,
        ' client handler, then the label. Only the ID, the string passed to navMenuItemClicked,
        ' and the label builder differ between items.
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        ' The stylesheet skin is applied first so that the properties set below, such as CssClass,
        ' override whatever the skin sets. If this call moved after them, the skin values would
        ' win.
        button.ApplyStyleSheetSkin(Me)
        ' The ID has to be unique among the menu buttons, since each one is a separate server
        ' control on the same page.
        button.ID = "BadPasswordsButton"
        ' CssClass only writes a class attribute on the anchor. The control stays a plain
        ' LinkButton, and its look comes from whichever stylesheet defines RadMenu_Link.
        button.CssClass = "RadMenu_Link"
        ' With validation off, the postback script this link renders does not run page validators.
        ' A menu click is never blocked by invalid fields elsewhere on the page.
        button.CausesValidation = False
        ' Returning false cancels the anchor's own postback, so this link never reaches the
        ' server. navMenuItemClicked receives the quoted label and handles navigation in the
        ' browser. A server-side Click handler on this button would therefore not run.
        button.OnClientClick = "navMenuItemClicked('Bad Passwords');return false;"
        ' The label is built fresh on each call to this builder. If the builder ran twice, each
        ' button would get its own literal; no literal is shared between buttons.
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control102()
        ' The cast is needed because AddParsedSubObject is protected on Control. IParserAccessor
        ' is the interface through which the button exposes it to code outside the class.
        Dim parser As System.Web.UI.IParserAccessor = button
        ' A LinkButton with no child controls turns a parsed LiteralControl into its Text. The
        ' icon and label markup therefore render inside the anchor itself rather than beside it.
        parser.AddParsedSubObject(literal)
        ' This trace entry is written after control102 has already recorded the label's entry, so
        ' the label is traced before the button that contains it. Every button builder below keeps
        ' that same order.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 74717, 439, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control103() As System.Web.UI.LiteralControl
        ' The text is identical in every plain separator, character for character. It is not
        ' shared through a constant, so any change to the row margin or the hover colors has to be
        ' repeated in each copy, including control118.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' 75156 + 350 = 75506, the third value of the Custom Images button. Each plain separator
        ' spans the same 350, so the values of the item that follows move forward by exactly that
        ' amount.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 75156, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control105() As System.Web.UI.LiteralControl
        ' The image path starts with a slash, so the browser resolves it from the site root, not
        ' from the application's own folder. Text in a LiteralControl is sent as written, so a ~
        ' or relative URL inside it would not be rewritten by the server. The same holds for every
        ' icon path in this file.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-custom-images-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Custom Images" & vbCrLf & "                                                                        ")
        ' 75676 + 252 = 75928, which is 17 below the Custom Images button's end at 75945. The span
        ' is 252, the same as the Bad Passwords label.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 75676, 252, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control104() As System.Web.UI.WebControls.LinkButton
        ' Each call creates a new LinkButton. Calling this builder twice would give two buttons
        ' with the same ID, CustomImagesButton, which the page would reject once both sit under
        ' one naming container.
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        ' No SkinID is set, so ApplyStyleSheetSkin uses the default LinkButton skin of the page's
        ' stylesheet theme, if the page has one. With no stylesheet theme the call changes
        ' nothing.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CustomImagesButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        ' The label sits between single quotes inside the script. A label containing an apostrophe
        ' would end the string early and break the handler call, so such a character has to be
        ' escaped as \' in this string.
        button.OnClientClick = "navMenuItemClicked('Custom Images');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control105()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 75506 + 439 = 75945, where separator control106 begins. This button and Bad Passwords
        ' both span 439.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 75506, 439, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control106() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' 75945 + 350 = 76295, the third value of the Email Notification Groups button.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 75945, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control108() As System.Web.UI.LiteralControl
        ' The line break and indentation before the image become part of the link's Text. HTML
        ' collapses that run of whitespace to at most one space at the start of the anchor.
        ' Trailing whitespace after the label is collapsed the same way, so the indentation does
        ' not show as a gap.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-notification-groups-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Email Notification Groups" & vbCrLf & "                                                                        ")
        ' 76478 + 270 = 76748, which is 17 below the button's end at 76765. 270 is the longest
        ' label span in the first column, and the button's 470 is the longest button span there.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 76478, 270, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control107() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        ' The ID does not repeat the visible label. Server code that looks this button up uses
        ' NotificationsButton, while the client handler receives 'Email Notification Groups'.
        ' Renaming one does not rename the other.
        button.ID = "NotificationsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Email Notification Groups');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control108()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 76295 + 470 = 76765, where separator control109 begins.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 76295, 470, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control109() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' 76765 + 350 = 77115, the third value of the Email Templates button.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 76765, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control111() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-email-templates-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Email Templates" & vbCrLf & "                                                                        ")
        ' 77289 + 256 = 77545, which is 17 below the Email Templates button's end at 77562.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 77289, 256, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control110() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EmailTemplatesButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Email Templates');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control111()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 77115 + 447 = 77562, where separator control112 begins.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 77115, 447, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control112() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' 77562 + 350 = 77912, the third value of the Emergency Access button.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 77562, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control114() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-emergency-access-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Emergency Access" & vbCrLf & "                                                                        ")
        ' 78088 + 258 = 78346, which is 17 below the Emergency Access button's end at 78363.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78088, 258, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control113() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EmergencyAccessButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        ' If navMenuItemClicked throws, the return false after it is never reached, and the
        ' browser follows the link's own postback href. The page then posts back with this button
        ' as the event target, still without running validators. Every button in this file behaves
        ' the same way.
        button.OnClientClick = "navMenuItemClicked('Emergency Access');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control114()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 77912 + 451 = 78363, where separator control115 begins.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 77912, 451, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control115() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' 78363 + 350 = 78713, the third value of the Export All Passwords button, which is the
        ' last entry before the column break.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78363, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control117() As System.Web.UI.LiteralControl
        ' 78884 + 252 = 79136, which is 17 below the Export button's end at 79153.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-export-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Export All Passwords" & vbCrLf & "                                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78884, 252, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control116() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ExportButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        ' This entry sends no request by itself either. The click only runs navMenuItemClicked
        ' with 'Export All Passwords', and anything further depends on that script.
        button.OnClientClick = "navMenuItemClicked('Export All Passwords');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control117()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 78713 + 440 = 79153, where the column break control118 begins. That makes Export All
        ' Passwords the last row of the first column.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 78713, 440, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control118() As System.Web.UI.LiteralControl
        ' This separator is the column break. It closes the last row div and its table cell, then
        ' opens a new top-aligned cell and that cell's first row div. Every item built after it,
        ' starting with License Information, lands in the second column, so moving an item between
        ' columns means moving it past this literal.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>                                                                    " & vbCrLf & "                                                                </td>" & vbCrLf & "                                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        ' Table cells default to vertical-align middle. The top alignment keeps this column
        ' starting at the top of the row even when the two columns hold different numbers of
        ' items.
        literal.TemplateControl = Me
        ' This span is longer than the plain separators because it also carries the cell break.
        ' 79153 + 588 = 79741, the third value of the License Information button that follows.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79153, 588, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control120() As System.Web.UI.LiteralControl
        ' 79914 + 254 = 80168, which is 17 below the License Information button's end at 80185.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-licensing-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>License Information" & vbCrLf & "                                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79914, 254, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control119() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LicensingButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('License Information');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control120()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 79741 + 444 = 80185, where separator control121 begins.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 79741, 444, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control121() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' This is the first plain separator of the second column, and it closes the License
        ' Information row inside the new cell. 80185 + 350 = 80535, the third value of the
        ' Password Folders button.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80185, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control123() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-password-folders-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Password Folders" & vbCrLf & "                                                                        ")
        ' 80703 + 258 = 80961, which is 17 below the Password Folders button's end at 80978.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80703, 258, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control122() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "FoldersButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Password Folders');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control123()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 80535 + 443 = 80978, where separator control124 begins.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 80535, 443, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control124() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' 80978 + 350 = 81328, the third value of the Password Generator Policies button.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80978, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control126() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-password-generators-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Password Generator Policies" & vbCrLf & "                                                                        ")
        ' 81509 + 272 = 81781, which is 17 below the button's end at 81798. This label and
        ' Password List Templates share 272, the longest label span in the file.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81509, 272, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control125() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        ' GeneratorButton is the server-side name. The client handler receives the full 'Password
        ' Generator Policies', and the two are edited separately.
        button.ID = "GeneratorButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Password Generator Policies');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control126()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 81328 + 470 = 81798, where separator control127 begins.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 81328, 470, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control127() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' 81798 + 350 = 82148, the third value of the Password Lists button.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81798, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control129() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-password-lists-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Password Lists" & vbCrLf & "                                                                        ")
        ' 82320 + 254 = 82574, which is 17 below the Password Lists button's end at 82591.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82320, 254, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control128() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PasswordListsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Password Lists');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control129()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 82148 + 443 = 82591, where separator control130 begins.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 82148, 443, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control130() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' 82591 + 350 = 82941, the third value of the Password List Templates button.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82591, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control132() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-password-list-templates-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Password List Templates" & vbCrLf & "                                                                        ")
        ' 83129 + 272 = 83401, which is 17 below this button's end at 83418.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83129, 272, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control131() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        ' This entry has three different names: the ID TemplatesAdminButton, the script argument
        ' 'Password List Templates Admin' and the visible text Password List Templates.
        button.ID = "TemplatesAdminButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        ' The string passed to navMenuItemClicked here is 'Password List Templates Admin', not the
        ' visible text 'Password List Templates'. The client handler gets this string, not the
        ' link text, so the two are edited separately.
        button.OnClientClick = "navMenuItemClicked('Password List Templates Admin');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control132()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 82941 + 477 = 83418, where separator control133 begins. 477 is the largest button span
        ' in the file, and this button also carries the longest script argument.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 82941, 477, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control133() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' 83418 + 350 = 83768, the third value of the Password Strength Policies button.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83418, 350, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control135() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-strength-policies-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Password Strength Policies" & vbCrLf & "                                                                        ")
        ' 83947 + 269 = 84216, which is 17 below the button's end at 84233.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83947, 269, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control134() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "StrengthButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        ' Here the script argument matches the visible label word for word, unlike the Password
        ' List Templates entry.
        button.OnClientClick = "navMenuItemClicked('Password Strength Policies');return false;"
        Dim literal As System.Web.UI.LiteralControl = Me.__BuildControl__control135()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' 83768 + 465 = 84233, where separator control136 begins. This is the last button built in
        ' this file.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 83768, 465, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control136() As System.Web.UI.LiteralControl
        ' The text is the same as the other plain separators. Its range, 84233 + 350, ends at
        ' 84583.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        ' This literal closes the Password Strength Policies row and leaves a new row div open.
        ' The markup after it must supply that row's content and its closing tag, or the div stays
        ' unbalanced.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 84233, 350, True})
        Return literal
    End Function

End Class
End Namespace
