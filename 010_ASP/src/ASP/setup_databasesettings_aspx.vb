' Builds the control tree of a setup page where the user picks a SQL Server version, enters the
' server name, instance name, SQL login and password, and tests the connection before moving on.
' FrameworkInitialize points the page at a shared string resource, then __BuildControlTree
' assembles the html, head and form. Each __BuildControl function creates one control, stores it
' in an inherited field and returns it to its parent, which appends it in render order. Shared
' fields cache the string resource and file dependencies for all instances. Client functions named
' on the controls drive the test-then-Next flow.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class setup_databasesettings_aspx
        Inherits Global.setup_databasesettings

        ''' <summary>
        ''' Set by the first constructed instance, so later instances reuse the cached resource and
        ''' dependency list instead of rebuilding them.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Page string resource shared by every instance; the resource-based literals and the code
        ''' block read their text from it, so it must be loaded before any control tree is built.
        ''' </summary>
        Private Shared __stringResource As Object

        ''' <summary>
        ''' Wrapped dependency list for the markup file and its code file, created once and attached
        ''' to each instance in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' The base page constructor runs first, so the inherited control fields exist before
            ' this class fills them in.
            MyBase.New()
            ' The app-relative path is set on every instance, before the one-time initialisation
            ' that may follow.
            Me.AppRelativeVirtualPath = "~/setup/databasesettings.aspx"
            If Not setup_databasesettings_aspx.__initialized Then
                setup_databasesettings_aspx.__stringResource = Me.ReadStringResource()
                ' A VB array declared with upper bound 1 holds two elements, one for each file
                ' path that follows.
                Dim dependencies(1) As String
                dependencies(0) = "~/setup/databasesettings.aspx"
                dependencies(1) = "~/setup/databasesettings.aspx.vb"
                setup_databasesettings_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                setup_databasesettings_aspx.__initialized = True
            End If
            ' This is outside the one-time block, so every instance sets the server's script
            ' timeout for its own request.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False means handlers such as Page_Load are not wired up by name; the base
        ''' class has to attach any page events itself.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Head stylesheet link; the rel and type attributes go through IAttributeAccessor because
        ''' HtmlLink has no typed properties for them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlStylesheetLink() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' The title starts empty; any text must be supplied elsewhere.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTitle() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        ''' <summary>
        ''' The code block renders through a delegate instead of child controls, so it can splice a
        ''' control's runtime client ID into fixed text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes a stretch of the string resource, then the rendered client ID of the
        ''' DatabaseConnectivityTested checkbox list, then a second stretch. This lets the
        ''' surrounding markup find that list by the ID it actually renders with, whatever its
        ''' naming container.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            ' Reads directly from the shared resource, so SetStringResourcePointer must already
            ' have run in FrameworkInitialize.
            Me.WriteUTF8ResourceString(writer, 6393, 3654, True)
            writer.Write(Me.DatabaseConnectivityTested.ClientID)
            Me.WriteUTF8ResourceString(writer, 10047, 449, True)
        End Sub

        ''' <summary>
        ''' Builds the head in render order: stylesheet, jQuery include, title, inline style rule,
        ''' and then the code block. The code block comes last, after the jQuery include.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim linkCtrl As HtmlLink = Me.__BuildControlStylesheetLink()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(linkCtrl)
            ' Plain script tags are added as literal text; only the link, title and code block are
            ' real controls in the head.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
            Dim titleCtrl As HtmlTitle = Me.__BuildControlTitle()
            parser.AddParsedSubObject(titleCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<style type=""text/css"">" & vbCrLf & vbCrLf & "    .style1" & vbCrLf & "    {" & vbCrLf & "        width: 176px;" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    </style>" & vbCrLf))
            Dim codeBlockCtrl As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlockCtrl)
            Return ctrl
        End Function

        ''' <summary>
        ''' The script manager has no settings beyond its ID; it is placed first inside the form
        ''' (see __BuildControlform1).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            Return ctrl
        End Function

        ''' <summary>
        ''' The tooltip manager's AutoTooltipify turns ToolTip/title text on the page into styled
        ''' tooltips. That is why the hint images carry HTML such as &lt;br /&gt; in their ToolTip
        ''' values.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim ctrl As New Telerik.Web.UI.RadToolTipManager()
            Me.RadToolTipManager1 = ctrl
            ' The theme skin is applied before the explicit properties, so the values set below
            ' win over any skin values. The same order is followed in every builder that calls
            ' ApplyStyleSheetSkin.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadToolTipManager1"
            ctrl.Skin = "Windows7"
            ctrl.AutoTooltipify = True
            ctrl.OffsetY = 15
            ' Tooltips close on their own after this delay in milliseconds, and are offset
            ' vertically by OffsetY pixels.
            ctrl.AutoCloseDelay = 20000
            ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            ' The AJAX manager is created with no settings or ajax relationships here; any are
            ' added by code not in this builder.
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim ctrl As New Image()
            Me.Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/setup_database.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' This link only runs client script: the "return false" in OnClientClick stops any
        ''' postback, and CausesValidation is off, so the validators never block it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton1() As LinkButton
            Dim ctrl As New LinkButton()
            Me.LinkButton1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LinkButton1"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ' showHideConnectionProblems is expected to toggle the ConnectionFailureReasons div,
            ' which starts hidden.
            ctrl.OnClientClick = "showHideConnectionProblems(); return false;"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Possible Connection Failure Reasons."))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlConnectionFailureReasons() As HtmlGenericControl
            ' The div's content comes entirely from the string resource. Its inline display:none
            ' keeps it hidden until client script shows it.
            Dim ctrl As New HtmlGenericControl("div")
            Me.ConnectionFailureReasons = ctrl
            ctrl.ID = "ConnectionFailureReasons"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10496, 1055, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' The combo box item builders differ only in text, value and selection. The value strings
        ''' (for example "SQL2008Express") are what server and client code see, not the display
        ''' text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSql2005Item() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "SQL Server 2005"
            item.Value = "SQL2005"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSql2008Item() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "SQL Server 2008"
            item.Value = "SQL2008"
            ' SQL Server 2008 is the only item marked Selected, so it is the default choice on
            ' first load.
            item.Selected = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSql2012Item() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "SQL Server 2012"
            item.Value = "SQL2012"
            ' Selected is set to False explicitly, which leaves the 2008 item as the default.
            item.Selected = False
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSql2005ExpressItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "SQL Server 2005 Express"
            item.Value = "SQL2005Express"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSql2008ExpressItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "SQL Server 2008 Express"
            item.Value = "SQL2008Express"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSql2012ExpressItem() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "SQL Server 2012 Express"
            item.Value = "SQL2012Express"
            Return item
        End Function

        ''' <summary>
        ''' Adds the six items in display order: three full editions, then three Express editions.
        ''' Reordering these calls changes both the list order and the item indexes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlSQLServerVersionItems(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim sql2005Item As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControlSql2005Item()
            items.Add(sql2005Item)
            Dim sql2008Item As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControlSql2008Item()
            items.Add(sql2008Item)
            Dim sql2012Item As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControlSql2012Item()
            items.Add(sql2012Item)
            Dim sql2005ExpressItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControlSql2005ExpressItem()
            items.Add(sql2005ExpressItem)
            Dim sql2008ExpressItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControlSql2008ExpressItem()
            items.Add(sql2008ExpressItem)
            Dim sql2012ExpressItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControlSql2012ExpressItem()
            items.Add(sql2012ExpressItem)
        End Sub

        ''' <summary>
        ''' The version combo box calls the client function checkDBVersion whenever its selection
        ''' changes; the items are added after the skin and size are set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSQLServerVersion() As Telerik.Web.UI.RadComboBox
            Dim ctrl As New Telerik.Web.UI.RadComboBox()
            Me.SQLServerVersion = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SQLServerVersion"
            ctrl.Skin = "Windows7"
            ctrl.Width = New Unit(245.0, UnitType.Pixel)
            ctrl.OnClientSelectedIndexChanged = "checkDBVersion"
            Me.__BuildControlSQLServerVersionItems(ctrl.Items)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHintButton() As Image
            Dim ctrl As New Image()
            Me.HintButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HintButton"
            ctrl.ImageUrl = "~/images/viewguide.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ' The tooltip text contains HTML line breaks, which the tooltip manager renders as
            ' markup.
            ctrl.ToolTip = "<br />SQL Server can be either 32bit or 64bit, or any of the normal <br />variations i.e. Standard, Enterprise, etc.<br /><br />"
            Return ctrl
        End Function

        ''' <summary>
        ''' The server name box is required: RequiredFieldValidator1 targets it by the ID set here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDatabaseServerName() As TextBox
            Dim ctrl As New TextBox()
            Me.DatabaseServerName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DatabaseServerName"
            ctrl.Width = New Unit(240.0, UnitType.Pixel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim ctrl As New Image()
            Me.Image3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image3"
            ctrl.ImageUrl = "~/images/viewguide.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ToolTip = "<br />The name of the server hosting your SQL Database<br /><br />"
            Return ctrl
        End Function

        ''' <summary>
        ''' The instance name box has no validator, so an empty value is accepted.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlInstanceName() As TextBox
            Dim ctrl As New TextBox()
            Me.InstanceName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "InstanceName"
            ctrl.Width = New Unit(240.0, UnitType.Pixel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/viewguide.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ToolTip = "<br />If your SQL Server has been installed with an Instance Name, then you need to specify it here.<br /><br />By default, SQL Express installs with the Instance Name SQLExpress.<br /><br />"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSQLLoginName() As TextBox
            Dim ctrl As New TextBox()
            Me.SQLLoginName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SQLLoginName"
            ctrl.Width = New Unit(240.0, UnitType.Pixel)
            ' The login box is pre-filled with "sa", so its required-field validator passes unless
            ' the user clears it.
            ctrl.Text = "sa"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage4() As Image
            Dim ctrl As New Image()
            Me.Image4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image4"
            ctrl.ImageUrl = "~/images/viewguide.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ToolTip = "<br />You must specify an SQL Account with sufficient privileages to create a new database. <br /><br />Please do not specify a Windows account here.<br /><br />"
            Return ctrl
        End Function

        ''' <summary>
        ''' In Password mode the TextBox does not write its value back into the rendered page, so
        ''' the password must be re-entered after a full postback. Browser autocomplete is also
        ''' turned off.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword() As TextBox
            Dim ctrl As New TextBox()
            Me.Password = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password"
            ctrl.Width = New Unit(240.0, UnitType.Pixel)
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            Return ctrl
        End Function

        ''' <summary>
        ''' The single checkbox item has the value "True". Its onclick handler unticks it
        ''' immediately, so a user's click can never leave it ticked; only script can set it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlConnectionTestedItem() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Selected = False
            CType(item, IAttributeAccessor).SetAttribute("onclick", "this.checked = false;")
            item.Text = "I have clicked on the 'Test Connection' link"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlDatabaseConnectivityTestedItems(ByVal items As ListItemCollection)
            Dim testedItem As ListItem = Me.__BuildControlConnectionTestedItem()
            items.Add(testedItem)
        End Sub

        ''' <summary>
        ''' The checkbox list is the control whose client ID the code block writes into the head, so
        ''' the client script can tick it after a successful test.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDatabaseConnectivityTested() As CheckBoxList
            Dim ctrl As New CheckBoxList()
            Me.DatabaseConnectivityTested = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DatabaseConnectivityTested"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControlDatabaseConnectivityTestedItems(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' The status label starts as "Not tested" and floats left beside the hidden loading image
        ''' that follows it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlStatusLabel() As Label
            Dim ctrl As New Label()
            Me.StatusLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StatusLabel"
            ctrl.Text = "Not tested"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Return ctrl
        End Function

        ''' <summary>
        ''' The test link skips validation, so it can run with incomplete fields. It posts back only
        ''' if testDatabaseSettings returns true.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTestConnectionButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.TestConnectionButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TestConnectionButton"
            ctrl.Text = "Test Connection"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "return testDatabaseSettings()"
            ctrl.ToolTip = "Next button will be enabled after a successful Test Connection"
            Return ctrl
        End Function

        ''' <summary>
        ''' Next starts disabled and keeps the default CausesValidation, so the validators run when
        ''' it is used. It posts back only if showLoadingMessageImage returns true.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNextButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.NextButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NextButton"
            ctrl.Text = "Next"
            ctrl.CssClass = "stLink"
            ctrl.OnClientClick = "return showLoadingMessageImage()"
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' The three required-field validators find their targets by the string IDs of the text
        ''' boxes. Renaming a text box ID without updating ControlToValidate breaks validation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "DatabaseServerName"
            ' Display None hides the inline message; it appears only through ValidationSummary1.
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Database Server Name is a required field"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "SQLLoginName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "SQL Login Name (Database Creation) is a required field"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator3"
            ctrl.ControlToValidate = "Password"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Password (Database Creation) is a required field"
            Return ctrl
        End Function

        ''' <summary>
        ''' The custom validator has no ControlToValidate, so its client function ValidateRadio runs
        ''' on every validation pass. Its message says it should fail until the connection has been
        ''' tested.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCustomValidator1() As CustomValidator
            Dim ctrl As New CustomValidator()
            Me.CustomValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CustomValidator1"
            ctrl.ClientValidationFunction = "ValidateRadio"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Please test your database connectivity settings before clicking 'Next'"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As New ValidationSummary()
            Me.ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ' With ShowMessageBox on and ShowSummary off, every validator message appears only in
            ' a browser alert, never in the page.
            ctrl.Height = New Unit(67.0, UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        ''' <summary>
        ''' The AJAX panel holds the whole visible form, filling its container. Its children
        ''' alternate between fixed literal text, resource-based markup and the input controls, and
        ''' they render in the order added.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ctrl.Width = New Unit(100.0, UnitType.Percentage)
            ctrl.Height = New Unit(100.0, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""helpTitle"">"))
            Dim image1Ctrl As Image = Me.__BuildControlImage1()
            parser.AddParsedSubObject(image1Ctrl)
            ' Resource-based literals supply the longer stretches of markup between controls, such
            ' as table rows and labels. The offset and length pairs must match the shared string
            ' resource.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11551, 742, True))
            Dim linkButton1Ctrl As LinkButton = Me.__BuildControlLinkButton1()
            parser.AddParsedSubObject(linkButton1Ctrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim failureReasonsCtrl As HtmlGenericControl = Me.__BuildControlConnectionFailureReasons()
            parser.AddParsedSubObject(failureReasonsCtrl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12293, 1359, True))
            Dim serverVersionCtrl As Telerik.Web.UI.RadComboBox = Me.__BuildControlSQLServerVersion()
            parser.AddParsedSubObject(serverVersionCtrl)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                    "))
            Dim hintButtonCtrl As Image = Me.__BuildControlHintButton()
            parser.AddParsedSubObject(hintButtonCtrl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13652, 422, True))
            Dim serverNameCtrl As TextBox = Me.__BuildControlDatabaseServerName()
            parser.AddParsedSubObject(serverNameCtrl)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                  "))
            Dim image3Ctrl As Image = Me.__BuildControlImage3()
            parser.AddParsedSubObject(image3Ctrl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14074, 390, True))
            Dim instanceNameCtrl As TextBox = Me.__BuildControlInstanceName()
            parser.AddParsedSubObject(instanceNameCtrl)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                  "))
            Dim image2Ctrl As Image = Me.__BuildControlImage2()
            parser.AddParsedSubObject(image2Ctrl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14464, 732, True))
            Dim loginNameCtrl As TextBox = Me.__BuildControlSQLLoginName()
            parser.AddParsedSubObject(loginNameCtrl)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                  "))
            Dim image4Ctrl As Image = Me.__BuildControlImage4()
            parser.AddParsedSubObject(image4Ctrl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15196, 804, True))
            Dim passwordCtrl As TextBox = Me.__BuildControlPassword()
            parser.AddParsedSubObject(passwordCtrl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16000, 322, True))
            Dim connectivityTestedCtrl As CheckBoxList = Me.__BuildControlDatabaseConnectivityTested()
            parser.AddParsedSubObject(connectivityTestedCtrl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16322, 375, True))
            Dim statusLabelCtrl As Label = Me.__BuildControlStatusLabel()
            parser.AddParsedSubObject(statusLabelCtrl)
            ' The loading image is plain markup with a fixed id, not a server control; client
            ' script addresses it as "LoadingImage". The literal also closes the status cell and
            ' opens the button cell.
            parser.AddParsedSubObject(New LiteralControl("<img id=""LoadingImage"" src=""/images/loading.gif"" alt="""" style=""display: none; float: left; padding-left: 5px;"" />" & vbCrLf & "       </div></td>" & vbCrLf & "       <td><div style=""text-align: right"">" & vbCrLf & "        "))
            Dim testButtonCtrl As LinkButton = Me.__BuildControlTestConnectionButton()
            parser.AddParsedSubObject(testButtonCtrl)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        "))
            Dim nextButtonCtrl As LinkButton = Me.__BuildControlNextButton()
            parser.AddParsedSubObject(nextButtonCtrl)
            ' Closes the table cells and tables opened by earlier resource text, so this fragment
            ' and those literals must stay balanced.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div></td>" & vbCrLf & "       </tr>" & vbCrLf & "        </table>" & vbCrLf & "      </td></tr>" & vbCrLf & "    </table>   " & vbCrLf & vbCrLf & "    <br /><br />" & vbCrLf & "    "))
            ' The validators and the summary are added after the buttons. They sit inside the same
            ' panel as the controls they check.
            Dim validator1Ctrl As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(validator1Ctrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim validator2Ctrl As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator2()
            parser.AddParsedSubObject(validator2Ctrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim validator3Ctrl As RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator3()
            parser.AddParsedSubObject(validator3Ctrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim customValidatorCtrl As CustomValidator = Me.__BuildControlCustomValidator1()
            parser.AddParsedSubObject(customValidatorCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim summaryCtrl As ValidationSummary = Me.__BuildControlValidationSummary1()
            parser.AddParsedSubObject(summaryCtrl)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        " & vbCrLf & "        <!-- End of Content Area -->" & vbCrLf & "        <br /><br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The form holds the script manager, then the tooltip and AJAX managers, then the main
        ''' panel inside the outer container div. The script manager comes first so it is in the
        ''' form before the controls that rely on it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            Dim scriptManagerCtrl As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManagerCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim toolTipManagerCtrl As Telerik.Web.UI.RadToolTipManager = Me.__BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManagerCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim ajaxManagerCtrl As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManagerCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            Dim mainPanelCtrl As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(mainPanelCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets view state encryption and culture before any child is created, then appends the
        ''' doctype and html opening, head, body and form, and the closing tags. Together these make
        ''' up the complete page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal pageCtrl As setup_databasesettings_aspx)
            ' View state is always encrypted for this page, including the values entered in the
            ' text boxes.
            pageCtrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before the children are built, so controls created below see the
            ' page's culture.
            Me.InitializeCulture()
            Dim parser As IParserAccessor = pageCtrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim headCtrl As HtmlHead = Me.__BuildControlHead1()
            parser.AddParsedSubObject(headCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    "))
            Dim formCtrl As HtmlForm = Me.__BuildControlform1()
            parser.AddParsedSubObject(formCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        ''' <summary>
        ''' The order matters: the string resource pointer must be set before the tree is built,
        ''' because the code block and the resource literals read from it. Dependencies are attached
        ''' after the tree exists.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(setup_databasesettings_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(setup_databasesettings_aspx.__fileDependencies)
            ' Turns on ASP.NET request validation for this request, so form, query string and
            ' cookie values are checked when they are first read.
            Me.Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns the same fixed value on every call.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 708090262
        End Function

        ''' <summary>
        ''' Adds nothing of its own; request handling is left entirely to the base page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
