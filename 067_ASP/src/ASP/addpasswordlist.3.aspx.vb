' Builds the "password list details" page view of a form for creating a password list. Each
' builder creates one control and stores it in the matching page field, then applies the theme
' skin and sets a fixed ID, defaults and any client-side onclick hook before returning it.
' __BuildControlPasswordListDetailsPage calls the builders in document order and appends each
' result to a RadPageView through IParserAccessor, with literal HTML and text in between, so the
' call order is the render order. Each combo box gets one italic placeholder item with value "0"
' from a small helper that fills its Items collection.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Class passwords_shared_addpasswordlist_aspx

    Inherits Global.passwords_Shared_addpasswordlist


    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this builder. Image4 is a help icon whose
    ''' tooltip explains the Handshake Approval checkbox placed just before it in the details page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As System.Web.UI.WebControls.Image

        Dim __image As System.Web.UI.WebControls.Image        
        __image = New System.Web.UI.WebControls.Image
        ' Storing the new object in the page field before configuring it means the field and the
        ' returned control are the same instance, so code working through the field sees every
        ' setting made below.
        Image4 = __image
        ' The theme skin is applied first, so each explicit property set after this line overrides
        ' whatever the skin supplied for the same property.
        __image.ApplyStyleSheetSkin(Me) 
        __image.ID = "Image4"
        ' The "~" prefix is resolved against the application root when the URL is rendered, so the
        ' icon path does not depend on the folder this page lives in.
        __image.ImageUrl = "~/images/viewguide.png"
        ' ToolTip renders as the title attribute of the img element, which is what the user sees
        ' on hover.
        __image.ToolTip = "By selecting this option you will enforce dual Handshake Approval as a requirement for granting all levels of access"
        
        Return __image
    End Function
    
    ''' <summary>
    ''' Checkbox that turns the password-reuse limit on or off; the count itself sits in the
    ''' PreventPasswordReuse text box rendered right after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventPasswordReuseCheckBox() As System.Web.UI.WebControls.CheckBox

        Dim __control As System.Web.UI.WebControls.CheckBox        
        __control = New System.Web.UI.WebControls.CheckBox
        PreventPasswordReuseCheckBox = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "PreventPasswordReuseCheckBox"
        ' Starts checked, so a new list enforces the reuse limit unless the user clears it.
        __control.Checked = True
        ' No server round trip on toggle; the only reaction to a click is the client handler set
        ' below.
        __control.AutoPostBack = False
        ' The handler name is written into the markup as-is, so a script function
        ' PreventPasswordReuseClicked must exist on the client or the click raises a script error.
        __control.Attributes("onclick") = "PreventPasswordReuseClicked();"
        
        Return __control
    End Function
    
    ''' <summary>
    ''' Text box holding how many previous passwords may not be reused; with the literal text around
    ''' it the line reads "Prevent Password reuse for the last 5 passwords".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventPasswordReuse() As System.Web.UI.WebControls.TextBox

        Dim __control As System.Web.UI.WebControls.TextBox        
        __control = New System.Web.UI.WebControls.TextBox
        PreventPasswordReuse = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "PreventPasswordReuse"
        ' Width of 30 pixels fits a short number, while MaxLength only caps the characters the
        ' browser accepts.
        __control.Width = New System.Web.UI.WebControls.Unit(30.0, System.Web.UI.WebControls.UnitType.Pixel)
        __control.MaxLength = 255
        ' The default is the string "5", not a number; any numeric meaning comes from whatever
        ' reads Text later.
        __control.Text = "5"
        
        Return __control
    End Function
    
    ''' <summary>
    ''' Checkbox for the option "Prevent Non-Admin users from Dragging and Dropping this Password
    ''' List", paired with the Image12 help icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventDragDrop() As System.Web.UI.WebControls.CheckBox

        Dim __control As System.Web.UI.WebControls.CheckBox        
        __control = New System.Web.UI.WebControls.CheckBox
        PreventDragDrop = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "PreventDragDrop"
        ' Checked by default and with AutoPostBack off, so its value only reaches the server on
        ' the next form submit.
        __control.Checked = True
        __control.AutoPostBack = False
        
        Return __control
    End Function
    
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage12() As System.Web.UI.WebControls.Image

        Dim __image As System.Web.UI.WebControls.Image        
        __image = New System.Web.UI.WebControls.Image
        Image12 = __image
        __image.ApplyStyleSheetSkin(Me) 
        __image.ID = "Image12"
        __image.ImageUrl = "~/images/viewguide.png"
        __image.ToolTip = "Prevent Drag and Drop in the Navigation Tree on the left hand pane."
        
        Return __image
    End Function
    
    ''' <summary>
    ''' Checkbox for refusing to save password records when a password from the maintained "bad"
    ''' list is detected; its help icon is Image11.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventBadPasswordUse() As System.Web.UI.WebControls.CheckBox

        Dim __control As System.Web.UI.WebControls.CheckBox        
        __control = New System.Web.UI.WebControls.CheckBox
        PreventBadPasswordUse = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "PreventBadPasswordUse"
        ' Enabled by default on a new list.
        __control.Checked = True
        __control.AutoPostBack = False
        
        Return __control
    End Function
    
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage11() As System.Web.UI.WebControls.Image

        Dim __image As System.Web.UI.WebControls.Image        
        __image = New System.Web.UI.WebControls.Image
        Image11 = __image
        __image.ApplyStyleSheetSkin(Me) 
        __image.ID = "Image11"
        __image.ImageUrl = "~/images/viewguide.png"
        __image.ToolTip = "A list of Bad Passwords are maintained by the Security Administrators of Passwordstate."
        
        Return __image
    End Function
    
    ''' <summary>
    ''' Checkbox requiring users to state a reason before they view, edit or copy a password.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlProvideAccessReason() As System.Web.UI.WebControls.CheckBox

        Dim __control As System.Web.UI.WebControls.CheckBox        
        __control = New System.Web.UI.WebControls.CheckBox
        ProvideAccessReason = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "ProvideAccessReason"
        ' Off by default. AutoPostBack is not set here, so it keeps the control's default and no
        ' postback happens on toggle.
        __control.Checked = False
        
        Return __control
    End Function
    
    ''' <summary>
    ''' Checkbox stopping non-admin users from editing Expiry Date fields by hand.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventExpiryDateModification() As System.Web.UI.WebControls.CheckBox

        Dim __control As System.Web.UI.WebControls.CheckBox        
        __control = New System.Web.UI.WebControls.CheckBox
        PreventExpiryDateModification = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "PreventExpiryDateModification"
        ' Unchecked by default, so a new list leaves expiry dates editable unless the user opts
        ' in.
        __control.Checked = False
        __control.AutoPostBack = False
        
        Return __control
    End Function
    
    ''' <summary>
    ''' Checkbox that enables resetting a record's expiry date when its password is updated; the
    ''' number of days comes from ResetExpiryDate.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateResetOption() As System.Web.UI.WebControls.CheckBox

        Dim __control As System.Web.UI.WebControls.CheckBox        
        __control = New System.Web.UI.WebControls.CheckBox
        ExpiryDateResetOption = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "ExpiryDateResetOption"
        __control.Checked = False
        __control.AutoPostBack = False
        ' As with the reuse checkbox, the script function ResetExpiryDateClicked must exist on the
        ' client, since this attribute is emitted verbatim.
        __control.Attributes("onclick") = "ResetExpiryDateClicked();"
        
        Return __control
    End Function
    
    ''' <summary>
    ''' Day offset for the expiry reset; with the surrounding text it reads "Reset Expiry Date field
    ''' to Current Date + 0 Days when Password updated", and entering 30 makes it "Current Date + 30
    ''' Days".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlResetExpiryDate() As System.Web.UI.WebControls.TextBox

        Dim __control As System.Web.UI.WebControls.TextBox        
        __control = New System.Web.UI.WebControls.TextBox
        ResetExpiryDate = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "ResetExpiryDate"
        __control.Width = New System.Web.UI.WebControls.Unit(30.0, System.Web.UI.WebControls.UnitType.Pixel)
        __control.MaxLength = 255
        ' The default "0" offset, read with the label text, means the current date itself.
        __control.Text = "0"
        
        Return __control
    End Function
    
    ''' <summary>
    ''' Checkbox for asking for additional authentication only once per session instead of on every
    ''' access. Neither Checked nor AutoPostBack is set, so both keep the CheckBox defaults:
    ''' unchecked, no postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationPerSession() As System.Web.UI.WebControls.CheckBox

        Dim __control As System.Web.UI.WebControls.CheckBox        
        __control = New System.Web.UI.WebControls.CheckBox
        AuthenticationPerSession = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "AuthenticationPerSession"
        
        Return __control
    End Function
    
    ''' <summary>
    ''' Help icon for AuthenticationPerSession. Its tooltip says that without this option
    ''' authentication is asked for on each access and the list's records are left out of folder and
    ''' home-page searches.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage10() As System.Web.UI.WebControls.Image

        Dim __image As System.Web.UI.WebControls.Image        
        __image = New System.Web.UI.WebControls.Image
        Image10 = __image
        __image.ApplyStyleSheetSkin(Me) 
        __image.ID = "Image10"
        __image.ImageUrl = "~/images/viewguide.png"
        ' The <br> tags are part of the tooltip string itself; how they show depends on how the
        ' client renders the title text.
        __image.ToolTip = "If this option is not selected, the Additional Authentication is <br>required every time the user wishes to access the Password List.<br><br>Records from this Password List will also be excluded from any <br>search results for Password Folders or the Passwords Home page."
        
        Return __image
    End Function
    
    ''' <summary>
    ''' Comment icon that introduces the "copy settings" section holding the CopyTemplate and
    ''' CopyPasswordList combo boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As System.Web.UI.WebControls.Image

        Dim __image As System.Web.UI.WebControls.Image        
        __image = New System.Web.UI.WebControls.Image
        Image1 = __image
        __image.ApplyStyleSheetSkin(Me) 
        __image.ID = "Image1"
        __image.ImageUrl = "~/images/comment.png"
        __image.ToolTip = "Use these options to quicly create a new Password List <br/>based on a Template or existing Password List."
        
        Return __image
    End Function
    
    ''' <summary>
    ''' Drop-down for picking a template whose settings pre-fill the new list; it holds only the
    ''' placeholder item when built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyTemplate() As Telerik.Web.UI.RadComboBox

        Dim __control As Telerik.Web.UI.RadComboBox        
        __control = New Telerik.Web.UI.RadComboBox
        CopyTemplate = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "CopyTemplate"
        ' Skin names a Telerik visual skin for the combo box and is separate from the ASP.NET
        ' theme applied by ApplyStyleSheetSkin.
        __control.Skin = "Windows7"
        __control.Width = New System.Web.UI.WebControls.Unit(380.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' Choosing an entry posts the page back at once, so the server can react to the pick
        ' before the form is submitted.
        __control.AutoPostBack = True
        ' Validators are skipped on that postback, so picking a template works even while required
        ' fields such as the list name are still empty.
        __control.CausesValidation = False
        ' MaxHeight caps the open drop-down at 220 pixels; longer lists scroll instead of growing.
        __control.MaxHeight = New System.Web.UI.WebControls.Unit(220.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The placeholder item is added through the Items collection after every property is set,
        ' so it becomes the first, and here the only, entry.
        __BuildControl__control166(__control.Items)
        Return __control
    End Function
    
    ''' <summary>
    ''' Placeholder item shown while no template is chosen; italic text marks it as a prompt, not a
    ''' real template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As Telerik.Web.UI.RadComboBoxItem

        Dim __control As Telerik.Web.UI.RadComboBoxItem        
        __control = New Telerik.Web.UI.RadComboBoxItem
        __control.ApplyStyleSheetSkin(Me)
        __control.Text = "- Copy Settings From Template -"
        __control.Font.Italic = True
        ' "0" is the value SelectedValue reports while this placeholder is selected.
        __control.Value = "0"

        Return __control
    End Function
    
    ''' <summary>
    ''' Fills the given item collection with the single placeholder from __BuildControl__control167;
    ''' it adds to, and does not clear, what the collection already holds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control166(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __control As Telerik.Web.UI.RadComboBoxItem        
        __control = __BuildControl__control167
        __ctrl.Add(__control)
    End Sub
    
    ''' <summary>
    ''' Same setup as CopyTemplate, except the source is an existing password list, not a template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyPasswordList() As Telerik.Web.UI.RadComboBox

        Dim __control As Telerik.Web.UI.RadComboBox        
        __control = New Telerik.Web.UI.RadComboBox
        CopyPasswordList = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "CopyPasswordList"
        __control.Skin = "Windows7"
        __control.Width = New System.Web.UI.WebControls.Unit(380.0, System.Web.UI.WebControls.UnitType.Pixel)
        __control.AutoPostBack = True
        __control.CausesValidation = False
        __control.MaxHeight = New System.Web.UI.WebControls.Unit(220.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' Adds the "Copy Settings from Password List" placeholder as the first item.
        __BuildControl__control168(__control.Items)
        Return __control
    End Function
    
    ''' <summary>
    ''' Placeholder for CopyPasswordList, again with value "0" so an unchosen list is reported as
    ''' "0".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As Telerik.Web.UI.RadComboBoxItem

        Dim __control As Telerik.Web.UI.RadComboBoxItem        
        __control = New Telerik.Web.UI.RadComboBoxItem
        __control.ApplyStyleSheetSkin(Me)
        __control.Text = "- Copy Settings from Password List -"
        __control.Font.Italic = True
        __control.Value = "0"

        Return __control
    End Function
    
    ''' <summary>
    ''' Same single-item fill pattern, used for CopyPasswordList.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control168(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __control As Telerik.Web.UI.RadComboBoxItem        
        __control = __BuildControl__control169
        __ctrl.Add(__control)
    End Sub
    
    ''' <summary>
    ''' Comment icon for the permissions section; its tooltip asks which list or template to copy
    ''' permissions from.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage14() As System.Web.UI.WebControls.Image

        Dim __image As System.Web.UI.WebControls.Image        
        __image = New System.Web.UI.WebControls.Image
        Image14 = __image
        __image.ApplyStyleSheetSkin(Me) 
        __image.ID = "Image14"
        __image.ImageUrl = "~/images/comment.png"
        __image.ToolTip = "Select which Password List or Password List Template you would like to apply the same permissions from."
        
        Return __image
    End Function
    
    ''' <summary>
    ''' Drop-down choosing a template whose permissions are applied to the new list; like the
    ''' settings combos it posts back without validation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyPermissionsTemplate() As Telerik.Web.UI.RadComboBox

        Dim __control As Telerik.Web.UI.RadComboBox        
        __control = New Telerik.Web.UI.RadComboBox
        CopyPermissionsTemplate = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "CopyPermissionsTemplate"
        __control.Skin = "Windows7"
        __control.Width = New System.Web.UI.WebControls.Unit(380.0, System.Web.UI.WebControls.UnitType.Pixel)
        __control.AutoPostBack = True
        __control.CausesValidation = False
        __control.MaxHeight = New System.Web.UI.WebControls.Unit(220.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' Adds the "Copy Permissions from Template" placeholder item.
        __BuildControl__control170(__control.Items)
        Return __control
    End Function
    
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Telerik.Web.UI.RadComboBoxItem

        Dim __control As Telerik.Web.UI.RadComboBoxItem        
        __control = New Telerik.Web.UI.RadComboBoxItem
        __control.ApplyStyleSheetSkin(Me)
        __control.Text = "- Copy Permissions from Template -"
        __control.Font.Italic = True
        __control.Value = "0"

        Return __control
    End Function
    
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control170(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __control As Telerik.Web.UI.RadComboBoxItem        
        __control = __BuildControl__control171
        __ctrl.Add(__control)
    End Sub
    
    ''' <summary>
    ''' Drop-down choosing an existing password list whose permissions are copied; same behaviour as
    ''' CopyPermissionsTemplate.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyPermissionsPasswordList() As Telerik.Web.UI.RadComboBox

        Dim __control As Telerik.Web.UI.RadComboBox        
        __control = New Telerik.Web.UI.RadComboBox
        CopyPermissionsPasswordList = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "CopyPermissionsPasswordList"
        __control.Skin = "Windows7"
        __control.Width = New System.Web.UI.WebControls.Unit(380.0, System.Web.UI.WebControls.UnitType.Pixel)
        __control.AutoPostBack = True
        __control.CausesValidation = False
        __control.MaxHeight = New System.Web.UI.WebControls.Unit(220.0, System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control172(__control.Items)
        Return __control
    End Function
    
    ''' <summary>
    ''' Placeholder for CopyPermissionsPasswordList with the shared value "0".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As Telerik.Web.UI.RadComboBoxItem

        Dim __control As Telerik.Web.UI.RadComboBoxItem        
        __control = New Telerik.Web.UI.RadComboBoxItem
        __control.ApplyStyleSheetSkin(Me)
        __control.Text = "- Copy Permissions from Password List -"
        __control.Font.Italic = True
        __control.Value = "0"

        Return __control
    End Function
    
    ''' <summary>
    ''' Adds that placeholder to CopyPermissionsPasswordList's items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control172(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __control As Telerik.Web.UI.RadComboBoxItem        
        __control = __BuildControl__control173
        __ctrl.Add(__control)
    End Sub
    
    ''' <summary>
    ''' Assembles the whole details tab: creates the RadPageView, then appends literal markup and
    ''' built controls one by one so they render in this exact order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListDetailsPage() As Telerik.Web.UI.RadPageView

        Dim __control As Telerik.Web.UI.RadPageView        
        __control = New Telerik.Web.UI.RadPageView
        PasswordListDetailsPage = __control
        __control.ApplyStyleSheetSkin(Me) 
        __control.ID = "PasswordListDetailsPage"
        
        ' AddParsedSubObject adds each object as the next child of the page view, the same way
        ' declarative markup is added, so the sequence of calls below is the layout.
        Dim __parser As System.Web.UI.IParserAccessor = __control            
        
        ' Static markup comes from a resource block located by its two numbers; True tells the
        ' call that the block holds only ASCII text.
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(29086, 640, True))
        
        ' This local shares its name with a page field, and the builder already stored the same
        ' object in that field, so both names refer to one control. The same holds for every local
        ' declared below.
        Dim Image5 As System.Web.UI.WebControls.Image
        Image5 = __BuildControlImage5()
        __parser.AddParsedSubObject(Image5)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(29726, 258, True))
        
        Dim Label1 As System.Web.UI.WebControls.Label
        Label1 = __BuildControlLabel1()
        __parser.AddParsedSubObject(Label1)
        
        ' The required-field asterisk closes the label cell and opens the 35-pixel-high cell that
        ' PasswordList fills. Moving a builder call away from its literals would leave the table
        ' cells unbalanced.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td style=""height: 35px;"">"))
        
        Dim PasswordList As Telerik.Web.UI.RadTextBox
        PasswordList = __BuildControlPasswordList()
        __parser.AddParsedSubObject(PasswordList)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(29984, 278, True))
        
        Dim Label3 As System.Web.UI.WebControls.Label
        Label3 = __BuildControlLabel3()
        __parser.AddParsedSubObject(Label3)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td style=""height: 35px;"">"))
        
        Dim Description As Telerik.Web.UI.RadTextBox
        Description = __BuildControlDescription()
        __parser.AddParsedSubObject(Description)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(30262, 291, True))
        
        Dim Label4 As System.Web.UI.WebControls.Label
        Label4 = __BuildControlLabel4()
        __parser.AddParsedSubObject(Label4)
        
        ' This cell is top-aligned so the AJAX panel that follows can change its content on
        ' partial updates without shifting the row.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td valign=""top"" style=""height: 35px;"">" & vbCrLf & "                                                        "))
        
        ' NodeImagePanel, StrengthPolicyPanel, PasswordGeneratorPanel and CodePagePanel are
        ' RadAjaxPanels, so what they hold can refresh through partial updates instead of full
        ' page postbacks.
        Dim NodeImagePanel As Telerik.Web.UI.RadAjaxPanel
        NodeImagePanel = __BuildControlNodeImagePanel()
        __parser.AddParsedSubObject(NodeImagePanel)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(30553, 292, True))
        
        Dim Label5 As System.Web.UI.WebControls.Label
        Label5 = __BuildControlLabel5()
        __parser.AddParsedSubObject(Label5)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td  valign=""top"" style=""height: 35px;"">" & vbCrLf & "                                                        "))
        
        Dim StrengthPolicyPanel As Telerik.Web.UI.RadAjaxPanel
        StrengthPolicyPanel = __BuildControlStrengthPolicyPanel()
        __parser.AddParsedSubObject(StrengthPolicyPanel)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(30845, 292, True))
        
        Dim Label6 As System.Web.UI.WebControls.Label
        Label6 = __BuildControlLabel6()
        __parser.AddParsedSubObject(Label6)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td  valign=""top"" style=""height: 35px;"">" & vbCrLf & "                                                        "))
        
        Dim PasswordGeneratorPanel As Telerik.Web.UI.RadAjaxPanel
        PasswordGeneratorPanel = __BuildControlPasswordGeneratorPanel()
        __parser.AddParsedSubObject(PasswordGeneratorPanel)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(31137, 291, True))
        
        Dim Label7 As System.Web.UI.WebControls.Label
        Label7 = __BuildControlLabel7()
        __parser.AddParsedSubObject(Label7)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td valign=""top"" style=""height: 35px;"">" & vbCrLf & "                                                        "))
        
        Dim CodePagePanel As Telerik.Web.UI.RadAjaxPanel
        CodePagePanel = __BuildControlCodePagePanel()
        __parser.AddParsedSubObject(CodePagePanel)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(31428, 295, True))
        
        Dim Label8 As System.Web.UI.WebControls.Label
        Label8 = __BuildControlLabel8()
        __parser.AddParsedSubObject(Label8)
        
        ' Label8 and RadAjaxPanel1 are separated only by resource markup, with no required-field
        ' asterisk written here.
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(31723, 258, True))
        
        Dim RadAjaxPanel1 As Telerik.Web.UI.RadAjaxPanel
        RadAjaxPanel1 = __BuildControlRadAjaxPanel1()
        __parser.AddParsedSubObject(RadAjaxPanel1)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(31981, 489, True))
        
        Dim Image13 As System.Web.UI.WebControls.Image
        Image13 = __BuildControlImage13()
        __parser.AddParsedSubObject(Image13)
        
        ' Closes the legend element that holds Image13, so the legend's opening tag must come from
        ' the resource block appended just before Image13.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</legend>" & vbCrLf & "                                                <br />" & vbCrLf & "                                                "))
        
        Dim AllowExport As System.Web.UI.WebControls.CheckBox
        AllowExport = __BuildControlAllowExport()
        __parser.AddParsedSubObject(AllowExport)
        
        ' Each option's caption is a plain literal after its checkbox, not the CheckBox Text, so
        ' no label element is rendered and clicking the caption does not toggle the box.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Allow Password List to be Exported&nbsp;"))
        
        Dim AllowExportImage As System.Web.UI.WebControls.Image
        AllowExportImage = __BuildControlAllowExportImage()
        __parser.AddParsedSubObject(AllowExportImage)
        
        ' The <br /> after each checkbox-and-icon pair puts every option on its own line of the
        ' fieldset.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                                    <br /> " & vbCrLf & "                                                    "))
        
        Dim MarkAsPrivateDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        MarkAsPrivateDiv = __BuildControlMarkAsPrivateDiv()
        __parser.AddParsedSubObject(MarkAsPrivateDiv)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        
        Dim TimeBasedAccessRequired As System.Web.UI.WebControls.CheckBox
        TimeBasedAccessRequired = __BuildControlTimeBasedAccessRequired()
        __parser.AddParsedSubObject(TimeBasedAccessRequired)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Time Based Access Mandatory&nbsp;"))
        
        Dim Image3 As System.Web.UI.WebControls.Image
        Image3 = __BuildControlImage3()
        __parser.AddParsedSubObject(Image3)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                                    <br />  " & vbCrLf & "                                                    "))
        
        Dim HandshakeApprovalRequired As System.Web.UI.WebControls.CheckBox
        HandshakeApprovalRequired = __BuildControlHandshakeApprovalRequired()
        __parser.AddParsedSubObject(HandshakeApprovalRequired)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Handshake Approval Mandatory&nbsp;"))
        
        Dim Image4 As System.Web.UI.WebControls.Image
        Image4 = __BuildControlImage4()
        __parser.AddParsedSubObject(Image4)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                                    <br />  " & vbCrLf & "                                                    "))
        
        Dim PreventPasswordReuseCheckBox As System.Web.UI.WebControls.CheckBox
        PreventPasswordReuseCheckBox = __BuildControlPreventPasswordReuseCheckBox()
        __parser.AddParsedSubObject(PreventPasswordReuseCheckBox)
        
        ' Caption, text box and the next literal form one sentence around the reuse count, so
        ' these three children must stay adjacent.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Prevent Password reuse for the last " & vbCrLf & "                                                    "))
        
        Dim PreventPasswordReuse As System.Web.UI.WebControls.TextBox
        PreventPasswordReuse = __BuildControlPreventPasswordReuse()
        __parser.AddParsedSubObject(PreventPasswordReuse)
        
        ' Ends the reuse sentence with "passwords" and starts the next option line.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    passwords" & vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        
        Dim PreventDragDrop As System.Web.UI.WebControls.CheckBox
        PreventDragDrop = __BuildControlPreventDragDrop()
        __parser.AddParsedSubObject(PreventDragDrop)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Prevent Non-Admin users from Dragging and Dropping this Password List&nbsp;"))
        
        Dim Image12 As System.Web.UI.WebControls.Image
        Image12 = __BuildControlImage12()
        __parser.AddParsedSubObject(Image12)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        
        Dim PreventBadPasswordUse As System.Web.UI.WebControls.CheckBox
        PreventBadPasswordUse = __BuildControlPreventBadPasswordUse()
        __parser.AddParsedSubObject(PreventBadPasswordUse)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Prevent saving of Password records if a 'Bad' password is detected&nbsp;"))
        
        Dim Image11 As System.Web.UI.WebControls.Image
        Image11 = __BuildControlImage11()
        __parser.AddParsedSubObject(Image11)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  " & vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        
        Dim ProvideAccessReason As System.Web.UI.WebControls.CheckBox
        ProvideAccessReason = __BuildControlProvideAccessReason()
        __parser.AddParsedSubObject(ProvideAccessReason)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Users must first specify a reason why they need to view, edit or copy passwords" & vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        
        Dim PreventExpiryDateModification As System.Web.UI.WebControls.CheckBox
        PreventExpiryDateModification = __BuildControlPreventExpiryDateModification()
        __parser.AddParsedSubObject(PreventExpiryDateModification)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Prevent Non-Admin users from manually changing values in Expiry Date fields" & vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        
        Dim ExpiryDateResetOption As System.Web.UI.WebControls.CheckBox
        ExpiryDateResetOption = __BuildControlExpiryDateResetOption()
        __parser.AddParsedSubObject(ExpiryDateResetOption)
        
        ' Starts the expiry sentence; ResetExpiryDate is placed inline, so the number of days
        ' appears mid-sentence.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Reset Expiry Date field to Current Date +  " & vbCrLf & "                                                    "))
        
        Dim ResetExpiryDate As System.Web.UI.WebControls.TextBox
        ResetExpiryDate = __BuildControlResetExpiryDate()
        __parser.AddParsedSubObject(ResetExpiryDate)
        
        ' Finishes the expiry sentence ("Days when Password updated") before the next option.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Days when Password updated " & vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        
        Dim AuthenticationPerSession As System.Web.UI.WebControls.CheckBox
        AuthenticationPerSession = __BuildControlAuthenticationPerSession()
        __parser.AddParsedSubObject(AuthenticationPerSession)
        
        ' The &nbsp; keeps the caption and the Image10 help icon on the same line.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Additional Authentication only required once per session&nbsp;"))
        
        Dim Image10 As System.Web.UI.WebControls.Image
        Image10 = __BuildControlImage10()
        __parser.AddParsedSubObject(Image10)
        
        ' Resource markup closing the options section and opening the copy-settings area that
        ' starts with Image1.
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(32470, 782, True))
        
        Dim Image1 As System.Web.UI.WebControls.Image
        Image1 = __BuildControlImage1()
        __parser.AddParsedSubObject(Image1)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(33252, 317, True))
        
        Dim CopyTemplate As Telerik.Web.UI.RadComboBox
        CopyTemplate = __BuildControlCopyTemplate()
        __parser.AddParsedSubObject(CopyTemplate)
        
        ' Two line breaks separate the template and password-list combo boxes inside the
        ' copy-settings area.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    " & vbCrLf & "                                                <br /><br />" & vbCrLf & vbCrLf & "                                                "))
        
        Dim CopyPasswordList As Telerik.Web.UI.RadComboBox
        CopyPasswordList = __BuildControlCopyPasswordList()
        __parser.AddParsedSubObject(CopyPasswordList)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(33569, 350, True))
        
        Dim Image14 As System.Web.UI.WebControls.Image
        Image14 = __BuildControlImage14()
        __parser.AddParsedSubObject(Image14)
        
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(33919, 303, True))
        
        Dim CopyPermissionsTemplate As Telerik.Web.UI.RadComboBox
        CopyPermissionsTemplate = __BuildControlCopyPermissionsTemplate()
        __parser.AddParsedSubObject(CopyPermissionsTemplate)
        
        ' Two line breaks separate the two permission-copy combo boxes.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                 <br /><br />" & vbCrLf & vbCrLf & "                                                "))
        
        Dim CopyPermissionsPasswordList As Telerik.Web.UI.RadComboBox
        CopyPermissionsPasswordList = __BuildControlCopyPermissionsPasswordList()
        __parser.AddParsedSubObject(CopyPermissionsPasswordList)
        
        ' The final resource block closes the markup still open around the permission combos; it
        ' must stay the last child.
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(34222, 329, True))
        ' The returned page view already holds every child added above, in render order.
        Return __control
    End Function
    
    ''' <summary>
    ''' List-box item "Title" with equal Text and Value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As Telerik.Web.UI.RadListBoxItem

        Dim __control As Telerik.Web.UI.RadListBoxItem        
        __control = New Telerik.Web.UI.RadListBoxItem
        __control.ApplyStyleSheetSkin(Me)
        __control.Text = "Title"
        __control.Value = "Title"
        ' Checked and disabled together, so the item starts selected and the user cannot clear it.
        __control.Checked = True
        __control.Enabled = False

        Return __control
    End Function
    
    ''' <summary>
    ''' Text shows "User Name" while Value is "UserName", so code that reads the value must match
    ''' the unspaced form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Telerik.Web.UI.RadListBoxItem

        Dim __control As Telerik.Web.UI.RadListBoxItem        
        __control = New Telerik.Web.UI.RadListBoxItem
        __control.ApplyStyleSheetSkin(Me)
        __control.Text = "User Name"
        __control.Value = "UserName"

        Return __control
    End Function
    
    ''' <summary>
    ''' "Description" item; unlike Title it is left enabled, with its checked state at the default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Telerik.Web.UI.RadListBoxItem

        Dim __control As Telerik.Web.UI.RadListBoxItem        
        __control = New Telerik.Web.UI.RadListBoxItem
        __control.ApplyStyleSheetSkin(Me)
        __control.Text = "Description"
        __control.Value = "Description"

        Return __control
    End Function
    
End Class
End Namespace
