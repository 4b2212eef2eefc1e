Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 1"
        __ctrl.Value = "GenericField1"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 2"
        __ctrl.Value = "GenericField2"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control180() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 3"
        __ctrl.Value = "GenericField3"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Account Type"
        __ctrl.Value = "AccountType"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "URL"
        __ctrl.Value = "URL"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password"
        __ctrl.Value = "Password"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Strength"
        __ctrl.Value = "PasswordStrength"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Expiry Date"
        __ctrl.Value = "ExpiryDate"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Notes"
        __ctrl.Value = "Notes"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control174(ByVal __ctrl As Telerik.Web.UI.RadListBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control175()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control176()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control177()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control178()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control179()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control180()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control181()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control182()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control183()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control184()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control185()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control186()
        __ctrl.Add(__ctrl12)
    End Sub

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadListBox1() As Telerik.Web.UI.RadListBox
        Dim __ctrl As Telerik.Web.UI.RadListBox

        __ctrl = New Telerik.Web.UI.RadListBox

        Me.RadListBox1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadListBox1"
        __ctrl.CheckBoxes = True
        __ctrl.Width = New System.Web.UI.WebControls.Unit(160, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Windows7"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.OnClientItemChecked = "onVisibleItemChecked"
        Me.__BuildControl__control174(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Title"
        __ctrl.Value = "Title"
        __ctrl.Checked = False
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "User Name"
        __ctrl.Value = "UserName"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Description"
        __ctrl.Value = "Description"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 1"
        __ctrl.Value = "GenericField1"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 2"
        __ctrl.Value = "GenericField2"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 3"
        __ctrl.Value = "GenericField3"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Account Type"
        __ctrl.Value = "AccountType"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "URL"
        __ctrl.Value = "URL"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password"
        __ctrl.Value = "Password"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Expiry Date"
        __ctrl.Value = "ExpiryDate"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Telerik.Web.UI.RadListBoxItem

        __ctrl = New Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Notes"
        __ctrl.Value = "Notes"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control187(ByVal __ctrl As Telerik.Web.UI.RadListBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control188()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control189()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control190()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control191()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control192()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control193()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control194()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control195()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control196()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control197()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control198()
        __ctrl.Add(__ctrl11)
    End Sub

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadListBox2() As Telerik.Web.UI.RadListBox
        Dim __ctrl As Telerik.Web.UI.RadListBox

        __ctrl = New Telerik.Web.UI.RadListBox

        Me.RadListBox2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadListBox2"
        __ctrl.CheckBoxes = True
        __ctrl.Width = New System.Web.UI.WebControls.Unit(160, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Windows7"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.OnClientItemChecked = "onRequiredFieldsItemChecked"
        Me.__BuildControl__control187(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(165, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 100
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(165, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 100
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField3() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField3"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(165, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 100
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCustomizeFieldsPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView

        Me.CustomizeFieldsPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CustomizeFieldsPage"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34551, 745, True))

        Dim __ctrl1 As Telerik.Web.UI.RadListBox = Me.__BuildControlRadListBox1()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35296, 470, True))

        Dim __ctrl2 As Telerik.Web.UI.RadListBox = Me.__BuildControlRadListBox2()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35766, 488, True))

        Dim __ctrl3 As System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField1()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Generic Field 2:<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "            "))

        Dim __ctrl4 As System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField2()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Generic Field 3:<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "            "))

        Dim __ctrl5 As System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField3()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36254, 517, True))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
        Dim __ctrl As Telerik.Web.UI.RadEditor

        __ctrl = New Telerik.Web.UI.RadEditor

        Me.RadEditor1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadEditor1"
        __ctrl.Skin = "Windows7"
        __ctrl.Height = New System.Web.UI.WebControls.Unit(480, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoResizeHeight = False
        __ctrl.Width = New System.Web.UI.WebControls.Unit(715, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating
        __ctrl.EnableResize = False
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.MSWordRemoveAll
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGuidePage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView

        Me.GuidePage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GuidePage"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim __ctrl1 As Telerik.Web.UI.RadEditor = Me.__BuildControlRadEditor1()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage

        __ctrl = New Telerik.Web.UI.RadMultiPage

        Me.RadMultiPage1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMultiPage1"
        __ctrl.SelectedIndex = 0
        __ctrl.CssClass = "multiPage"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(223,Byte),Integer), CType(CType(233,Byte),Integer), CType(CType(245,Byte),Integer))
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- Beginning of Password List Details Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __ctrl1 As Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordListDetailsPage()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- End of Password List Details Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- Beginning of Customize Fields Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __ctrl2 As Telerik.Web.UI.RadPageView = Me.__BuildControlCustomizeFieldsPage()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- End of Customize Fields Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- Beginning of Guide Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __ctrl3 As Telerik.Web.UI.RadPageView = Me.__BuildControlGuidePage()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- End of Guide Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHelpButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.HelpButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HelpButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "top.openMyRadWindow('/help/passwords/shared/addpasswordlist.aspx', '850', '630'); return false;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Help"))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCancelButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.CancelButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CancelButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Cancel"))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSaveAddButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.SaveAddButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveAddButton"
        __ctrl.CssClass = "stLink"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Save & Add Another"))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSaveButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.SaveButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveButton"
        __ctrl.CssClass = "stLink"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Save"))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHiddenSelectedTreeNode() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.HiddenSelectedTreeNode = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HiddenSelectedTreeNode"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator1() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As System.Web.UI.WebControls.RequiredFieldValidator

        __ctrl = New System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator1"
        __ctrl.ControlToValidate = "PasswordList"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Password List is a required field"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator2() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As System.Web.UI.WebControls.RequiredFieldValidator

        __ctrl = New System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator2"
        __ctrl.ControlToValidate = "Description"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Description is a required field"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator3() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As System.Web.UI.WebControls.RequiredFieldValidator

        __ctrl = New System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator3"
        __ctrl.ControlToValidate = "Password"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Password is a required field"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTree control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator1() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As System.Web.UI.WebControls.RegularExpressionValidator

        __ctrl = New System.Web.UI.WebControls.RegularExpressionValidator

        Me.RegularExpressionValidator1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator1"
        __ctrl.ControlToValidate = "PreventPasswordReuse"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Prevent Password Reuse field"
        Return __ctrl
    End Function

End Class
End Namespace
