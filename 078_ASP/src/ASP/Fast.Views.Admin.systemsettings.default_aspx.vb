' Builds the control tree and outer markup of the system-settings admin page on top of the
' inherited page class. FrameworkInitialize calls __BuildControlTree. That method adds the head
' and form1. form1 then adds the script, tooltip and AJAX managers, a script block, MainPanel and
' PopUpMessage. MainPanel adds the tab strip, multipage, Help and Save buttons, every validator,
' the validation summary and two hidden text boxes. Each builder stores its control in the
' matching field before configuring it. The order of AddParsedSubObject calls fixes both child
' indexes and render order.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''RegularExpressionValidator21 control.
    '''</summary>
    Protected WithEvents RegularExpressionValidator21 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''HiddenCustomLogoFileName control.
    '''</summary>
    Protected WithEvents HiddenCustomLogoFileName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''CustomLogoChanged control.
    '''</summary>
    Protected WithEvents CustomLogoChanged As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PopUpMessage control.
    '''</summary>
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    
    '''<summary>
    '''__BuildControlRegularExpressionValidator21 builds the control RegularExpressionValidator21.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRegularExpressionValidator21() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        ' Creates the validator for the syslog port text box. It is called only from
        ' __BuildControlMainPanel, which adds the returned object to the panel.
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator
        
        ' The field is set first, so the page instance and MainPanel's child list hold the same
        ' validator object.
        Me.RegularExpressionValidator21 = ctrl
        ' ApplyStyleSheetSkin applies the page's style sheet theme skin before the explicit
        ' settings below, so every property set afterwards overrides the skin.
        ctrl.ApplyStyleSheetSkin(Me)
        
        ctrl.ID = "RegularExpressionValidator21"
        
        ' ControlToValidate is resolved by ID when validation runs, so renaming the
        ' SyslogServerPort control without changing this string makes the validator throw instead
        ' of validating.
        ctrl.ControlToValidate = "SyslogServerPort"
        
        ' Display None renders no inline text, so the ErrorMessage is seen only through
        ' ValidationSummary1's message box.
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        
        ' Accepts an optional leading plus, a first digit 1-9, further digits, then an optional
        ' dot followed only by zeros. So "514", "+514", "514." and "514.00" pass, while "0",
        ' "0514", "-514" and "514.5" fail. RegularExpressionValidator does not evaluate empty
        ' input, so an empty box passes this check.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        
        ' This text becomes one line in the summary's alert dialog whenever the pattern above
        ' fails.
        ctrl.ErrorMessage = "Please enter a positive integer value for the Syslog Port Number field"
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlValidationSummary1 builds the control ValidationSummary1.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        ' Creates the summary that lists the error messages of the failing validators in its
        ' validation group. None is set here, so that is the default group, the same one
        ' RegularExpressionValidator21 uses.
        Dim ctrl As Global.System.Web.UI.WebControls.ValidationSummary
        ctrl = New Global.System.Web.UI.WebControls.ValidationSummary
        
        Me.ValidationSummary1 = ctrl
        ' The skin is applied before the explicit settings, so Height, ShowMessageBox and
        ' ShowSummary below take precedence over it.
        ctrl.ApplyStyleSheetSkin(Me)
        
        ctrl.ID = "ValidationSummary1"
        
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(67, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
        ' ShowMessageBox True together with ShowSummary False reports failures only in a
        ' client-side alert, not as text on the page. This pairs with the Display None setting on
        ' RegularExpressionValidator21.
        ctrl.ShowMessageBox = True
        
        ctrl.ShowSummary = false
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlHiddenCustomLogoFileName builds the control HiddenCustomLogoFileName.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHiddenCustomLogoFileName() As Global.System.Web.UI.WebControls.TextBox
        ' Builds a text box that stays hidden in the browser but is still part of the form, so its
        ' value posts back with every submit.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        
        Me.HiddenCustomLogoFileName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        
        ctrl.ID = "HiddenCustomLogoFileName"
        
        ' CausesValidation False means a postback started from this box does not run the page
        ' validators.
        ctrl.CausesValidation = false
        
        ' The style is written as a raw attribute through IAttributeAccessor instead of setting
        ' Visible to False. An invisible server control is not rendered at all and would post
        ' nothing back.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlCustomLogoChanged builds the control CustomLogoChanged.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCustomLogoChanged() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the second hidden text box with the same settings as HiddenCustomLogoFileName: it
        ' is invisible, non-validating and still posted with the form.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        
        Me.CustomLogoChanged = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        
        ctrl.ID = "CustomLogoChanged"
        
        ' As with HiddenCustomLogoFileName, a postback from this box never triggers validation.
        ctrl.CausesValidation = false
        
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlMainPanel builds the control MainPanel.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        ' Builds the AJAX panel that holds all visible page content. The panel's partial updates
        ' cover everything added to it here.
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        
        Me.MainPanel = ctrl
        ' The skin is applied before Width, Height and CssClass, so these explicit values win over
        ' any RadAjaxPanel skin.
        ctrl.ApplyStyleSheetSkin(Me)
        
        ctrl.ID = "MainPanel"
        
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        
        ctrl.CssClass = "mainPanel"
        
        ' Children are attached through IParserAccessor.AddParsedSubObject in markup order.
        ' LiteralControl objects between them carry the static HTML, so moving a builder call
        ' changes where that control renders relative to the surrounding divs.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' Opens innerPageContainer and the title div. The title closes in the literal after
        ' Image2, and innerPageContainer closes in the last literal of this method, so any insert
        ' must keep these pairs balanced.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "" & vbCrLf & "         <div class=""title"">"))
        
        Dim Image2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage2
        __parser.AddParsedSubObject(Image2)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;System Settings</div>" & vbCrLf & "    <div class=""line"" style=""width: 150px; margin-top: 2px;""></div>" & vbCrLf & "    To modify the system settings, please make changes within the appropriate tabs below, then click on the 'Save' button.<br /><br />" & vbCrLf & "" & vbCrLf & "" & vbCrLf & "            "))
        
        Dim RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1
        __parser.AddParsedSubObject(RadTabStrip1)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "            "))
        
        Dim RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1
        __parser.AddParsedSubObject(RadMultiPage1)
        
        ' Opens a 920-pixel wrapper holding a right-floated div for the Help and Save buttons.
        ' Both divs close in the literal that follows SaveButton.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "" & vbCrLf & "" & vbCrLf & "        <div style=""width: 920px; padding-top: 10px;"">" & vbCrLf & "        <div style=""float:right;"">" & vbCrLf & "        "))
        
        Dim HelpButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlHelpButton
        __parser.AddParsedSubObject(HelpButton)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        "))
        
        ' SaveButton comes before the validators in markup, but validation checks every validator
        ' in the group regardless of position, so the validators added below still apply when it
        ' posts.
        Dim SaveButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlSaveButton
        __parser.AddParsedSubObject(SaveButton)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        "))
        
        ' The required-field validators are added in the order listed here, not in numeric order:
        ' 6 comes before 4, and 20 before 13. Validators join the page's validator list in tree
        ' order, so this is also the order of their messages in the summary.
        Dim RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator1
        __parser.AddParsedSubObject(RequiredFieldValidator1)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator2
        __parser.AddParsedSubObject(RequiredFieldValidator2)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator3
        __parser.AddParsedSubObject(RequiredFieldValidator3)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator6 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator6
        __parser.AddParsedSubObject(RequiredFieldValidator6)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator4 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator4
        __parser.AddParsedSubObject(RequiredFieldValidator4)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator5 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator5
        __parser.AddParsedSubObject(RequiredFieldValidator5)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "" & vbCrLf & "        "))
        
        Dim RequiredFieldValidator7 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator7
        __parser.AddParsedSubObject(RequiredFieldValidator7)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "" & vbCrLf & "        "))
        
        Dim RequiredFieldValidator8 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator8
        __parser.AddParsedSubObject(RequiredFieldValidator8)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator9 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator9
        __parser.AddParsedSubObject(RequiredFieldValidator9)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator10 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator10
        __parser.AddParsedSubObject(RequiredFieldValidator10)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator11 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator11
        __parser.AddParsedSubObject(RequiredFieldValidator11)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator12 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator12
        __parser.AddParsedSubObject(RequiredFieldValidator12)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator20 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator20
        __parser.AddParsedSubObject(RequiredFieldValidator20)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "" & vbCrLf & "        "))
        
        Dim RequiredFieldValidator13 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator13
        __parser.AddParsedSubObject(RequiredFieldValidator13)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator14 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator14
        __parser.AddParsedSubObject(RequiredFieldValidator14)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator15 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator15
        __parser.AddParsedSubObject(RequiredFieldValidator15)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator16 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator16
        __parser.AddParsedSubObject(RequiredFieldValidator16)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator17 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator17
        __parser.AddParsedSubObject(RequiredFieldValidator17)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator18 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator18
        __parser.AddParsedSubObject(RequiredFieldValidator18)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RequiredFieldValidator19 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator19
        __parser.AddParsedSubObject(RequiredFieldValidator19)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "" & vbCrLf & "        "))
        
        ' The regular expression validators follow, again in listed rather than numeric order: 18
        ' comes after 10, and 19 and 20 after 17.
        Dim RegularExpressionValidator1 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator1
        __parser.AddParsedSubObject(RegularExpressionValidator1)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator2 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator2
        __parser.AddParsedSubObject(RegularExpressionValidator2)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator3 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator3
        __parser.AddParsedSubObject(RegularExpressionValidator3)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator4 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator4
        __parser.AddParsedSubObject(RegularExpressionValidator4)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "" & vbCrLf & "        "))
        
        Dim RegularExpressionValidator5 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator5
        __parser.AddParsedSubObject(RegularExpressionValidator5)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "" & vbCrLf & "        "))
        
        Dim RegularExpressionValidator6 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator6
        __parser.AddParsedSubObject(RegularExpressionValidator6)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator7 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator7
        __parser.AddParsedSubObject(RegularExpressionValidator7)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator8 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator8
        __parser.AddParsedSubObject(RegularExpressionValidator8)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator9 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator9
        __parser.AddParsedSubObject(RegularExpressionValidator9)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator10 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator10
        __parser.AddParsedSubObject(RegularExpressionValidator10)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator18 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator18
        __parser.AddParsedSubObject(RegularExpressionValidator18)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "" & vbCrLf & "        "))
        
        Dim RegularExpressionValidator11 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator11
        __parser.AddParsedSubObject(RegularExpressionValidator11)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator12 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator12
        __parser.AddParsedSubObject(RegularExpressionValidator12)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator13 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator13
        __parser.AddParsedSubObject(RegularExpressionValidator13)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator14 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator14
        __parser.AddParsedSubObject(RegularExpressionValidator14)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator15 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator15
        __parser.AddParsedSubObject(RegularExpressionValidator15)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator16 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator16
        __parser.AddParsedSubObject(RegularExpressionValidator16)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator17 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator17
        __parser.AddParsedSubObject(RegularExpressionValidator17)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator19 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator19
        __parser.AddParsedSubObject(RegularExpressionValidator19)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        Dim RegularExpressionValidator20 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator20
        __parser.AddParsedSubObject(RegularExpressionValidator20)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        ' The local variable shadows the field of the same name, but both refer to the object that
        ' __BuildControlRegularExpressionValidator21 stored in Me.RegularExpressionValidator21.
        Dim RegularExpressionValidator21 As Global.System.Web.UI.WebControls.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidator21
        __parser.AddParsedSubObject(RegularExpressionValidator21)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        
        ' The summary is placed after every validator. Only its markup position depends on this,
        ' because it reads the page's validators when it reports.
        Dim ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary = Me.__BuildControlValidationSummary1
        __parser.AddParsedSubObject(ValidationSummary1)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "       "))
        
        ' Both hidden text boxes are added last, after the summary and before the literal that
        ' closes innerPageContainer.
        Dim HiddenCustomLogoFileName As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHiddenCustomLogoFileName
        __parser.AddParsedSubObject(HiddenCustomLogoFileName)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "       "))
        
        Dim CustomLogoChanged As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlCustomLogoChanged
        __parser.AddParsedSubObject(CustomLogoChanged)
        
        ' The div closed here is innerPageContainer, opened at the start of this method. The
        ' trailing whitespace stays inside MainPanel.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Custom Logo in any way -->" & vbCrLf & vbCrLf & "       </div>" & vbCrLf & "       "))
        ' Returns the panel to __BuildControlform1, which places it inside outerPageContainer.
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlPopUpMessage builds the control PopUpMessage.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPopUpMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds a plain HTML div rather than a web control, so no skin is applied. The div starts
        ' with no content.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        
        Me.PopUpMessage = ctrl
        
        ctrl.ID = "PopUpMessage"
        
        ' The class attribute is written through Attributes because HtmlGenericControl has no
        ' CssClass property.
        ctrl.Attributes("class") = "popupmessage"
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlform1 builds the control form1.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        ' Builds the single server form that contains every interactive control, so all postbacks
        ' from MainPanel go through it.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlForm
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlForm
        
        ' HtmlForm is an HTML control, so unlike the web controls it gets no ApplyStyleSheetSkin
        ' call.
        Me.form1 = ctrl
        
        ctrl.ID = "form1"
        
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "     "))
        
        ' The script manager is added first because ASP.NET AJAX controls that need a
        ' ScriptManager must come after it in the page. The tooltip manager, AJAX manager and
        ' MainPanel all follow it.
        Dim RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1
        __parser.AddParsedSubObject(RadScriptManager1)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "     "))
        
        Dim RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager = Me.__BuildControlRadToolTipManager1
        __parser.AddParsedSubObject(RadToolTipManager1)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        
        Dim RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1
        __parser.AddParsedSubObject(RadAjaxManager1)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    "))
        
        Dim RadScriptBlock1 As Global.Telerik.Web.UI.RadScriptBlock = Me.__BuildControlRadScriptBlock1
        __parser.AddParsedSubObject(RadScriptBlock1)
        
        ' Opens outerPageContainer. It wraps MainPanel and PopUpMessage and closes in the literal
        ' after PopUpMessage.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        
        Dim MainPanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel
        __parser.AddParsedSubObject(MainPanel)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "       "))
        
        ' PopUpMessage sits outside MainPanel, so content swapped by the panel's AJAX updates does
        ' not include it.
        Dim PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPopUpMessage
        __parser.AddParsedSubObject(PopUpMessage)
        
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "       </div>" & vbCrLf & "    "))
        ' Returns the form to __BuildControlTree, which adds it as the page's second parsed child.
        Return ctrl
        
    End Function
    
    ''' <summary>
    ''' Assembles the page itself. It sets view-state encryption and culture before any child
    ''' exists, adds the head and the form, and hands rendering of the outer HTML shell to
    ''' __Render__control1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControlTree(ByVal __ctrl As admin_systemsettings_default_aspx)
        ' Always encrypts the view state no matter what individual controls request.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' Culture is initialized before any control is built, so culture-dependent values set
        ' during construction use the request's culture.
        __ctrl.InitializeCulture
        
        ' head1 becomes child 0 and form1 becomes child 1. __Render__control1 depends on exactly
        ' this order.
        Dim head1 As Global.System.Web.UI.HtmlControls.HtmlHead = Me.__BuildControlHead1
        
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(head1)
        
        Dim form1 As Global.System.Web.UI.HtmlControls.HtmlForm = Me.__BuildControlform1
        
        __parser.AddParsedSubObject(form1)
        
        ' After this call the page renders through the delegate instead of its default child
        ' rendering. The doctype, html and body tags therefore come from the delegate, not from
        ' LiteralControls.
        __ctrl.SetRenderMethodDelegate(AddressOf Me.__Render__control1)
        
    End Sub
    
    ''' <summary>
    ''' Writes the doctype and the opening html tag, then renders Controls(0) (the head). It writes
    ''' the opening body tag, renders Controls(1) (the form), then closes body and html. Adding
    ''' another page child before head1 or form1 would shift these indexes and render the wrong
    ''' controls.
    ''' </summary>
    Private Sub __Render__control1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf & "")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "<body>" & vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>")
    End Sub
    
    ''' <summary>
    ''' Page setup hook. Base setup runs first, then the string resource registration at offset 0,
    ''' then the control tree, then file dependencies, and request validation last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        ' The tree is built on this same instance, so every control field is set once this call
        ' returns.
        Me.__BuildControlTree(Me)
        ' Registers the dependency list in __fileDependencies with the page.
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' Turns on request validation. Form, query string and cookie values are then checked for
        ' potentially dangerous markup when first read, and a match throws
        ' HttpRequestValidationException.
        Me.Request.ValidateInput
    End Sub
    
    ''' <summary>
    ''' Returns the same fixed integer for every instance; it does not depend on any page state.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -704126484
    End Function
    
    ''' <summary>
    ''' Passes the request straight to the base Page pipeline, which calls FrameworkInitialize
    ''' before running the page lifecycle.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
    
End Class
End Namespace
