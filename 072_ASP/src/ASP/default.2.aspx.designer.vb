Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''Control __BuildControl__control93. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control93() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "Title"

        __ctrl.Value = "Title"
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Enabled = False

        __ctrl.Checked = True

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control94. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control94() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "User Name"

        __ctrl.Value = "UserName"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control95. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "Description"

        __ctrl.Value = "Description"

        __ctrl.Checked = True

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control96. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "Generic Field 1"

        __ctrl.Value = "GenericField1"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control97. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control97() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "Generic Field 2"

        __ctrl.Value = "GenericField2"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control98. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "Generic Field 3"

        __ctrl.Value = "GenericField3"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control99. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control99() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "Account Type"

        __ctrl.Value = "AccountType"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control100. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "URL"

        __ctrl.Value = "URL"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control101. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "Password"

        __ctrl.Value = "Password"

        __ctrl.Checked = True

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control102. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "Password Strength"

        __ctrl.Value = "PasswordStrength"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control103. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control103() As Global.Telerik.Web.UI.RadListBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).Text = "Expiry Date"

        __ctrl.Value = "ExpiryDate"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control92. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control92(ByVal __ctrl As Global.Telerik.Web.UI.RadListBoxItemCollection)

        __ctrl.Add(__BuildControl__control93)

        __ctrl.Add(__BuildControl__control94)

        __ctrl.Add(__BuildControl__control95)

        __ctrl.Add(__BuildControl__control96)

        __ctrl.Add(__BuildControl__control97)

        __ctrl.Add(__BuildControl__control98)

        __ctrl.Add(__BuildControl__control99)

        __ctrl.Add(__BuildControl__control100)

        __ctrl.Add(__BuildControl__control101)

        __ctrl.Add(__BuildControl__control102)

        __ctrl.Add(__BuildControl__control103)

    End Sub

    '''<summary>
    '''Control __BuildControlFavoritePasswordsColumns. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFavoritePasswordsColumns() As Global.Telerik.Web.UI.RadListBox

        Dim __ctrl As Global.Telerik.Web.UI.RadListBox

        __ctrl = New Global.Telerik.Web.UI.RadListBox

        Me.FavoritePasswordsColumns = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FavoritePasswordsColumns"

        __ctrl.CheckBoxes = True

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(190, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Skin = "Windows7"

        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None

        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __BuildControl__control92(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlHideFavoritePasswords. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHideFavoritePasswords() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.HideFavoritePasswords = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideFavoritePasswords"

        __ctrl.Text = "Hide Favorite Passwords on this screen."

        __ctrl.CausesValidation = False

        __ctrl.AutoPostBack = True

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlRadPageView2. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadPageView2() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.RadPageView2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadPageView2"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43661, 650, True))

        Dim FavoritePasswordsColumns1 As Global.Telerik.Web.UI.RadListBox = __BuildControlFavoritePasswordsColumns()

        __parser.AddParsedSubObject(FavoritePasswordsColumns1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44311, 397, True))

        Dim HideFavoritePasswords1 As Global.System.Web.UI.WebControls.CheckBox = __BuildControlHideFavoritePasswords()

        __parser.AddParsedSubObject(HideFavoritePasswords1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44708, 726, True))

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlNumberOfRecords. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumberOfRecords() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.NumberOfRecords = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberOfRecords"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(165, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxLength = 100

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlNumberRecordsPage. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumberRecordsPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.NumberRecordsPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberRecordsPage"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45434, 389, True))

        Dim NumberOfRecords1 As Global.System.Web.UI.WebControls.TextBox = __BuildControlNumberOfRecords()

        __parser.AddParsedSubObject(NumberOfRecords1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45823, 381, True))

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control105. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control105() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "NextPrev"

        __ctrl.Text = ""

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control106. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control106() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "Slider"

        __ctrl.Text = ""

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control104. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control104(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        __ctrl.Add(__BuildControl__control105)

        __ctrl.Add(__BuildControl__control106)

    End Sub

    '''<summary>
    '''Control __BuildControlPagerStyleRadioButton. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPagerStyleRadioButton() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.PagerStyleRadioButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PagerStyleRadioButton"

        __BuildControl__control104(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlImage4. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage4() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image4 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image4"

        __ctrl.ImageUrl = "~/images/nav_nextprev.png"

        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Middle

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlImage5. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image5 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image5"

        __ctrl.ImageUrl = "~/images/nav_slider.png"

        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Bottom

        __ctrl.Attributes.Add("style", "padding-top: 3px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlPagerStylePage. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPagerStylePage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PagerStylePage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PagerStylePage"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46204, 421, True))

        Dim PagerStyleRadioButton1 As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlPagerStyleRadioButton()

        __parser.AddParsedSubObject(PagerStyleRadioButton1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div style=""position: relative; margin-left: 30px; margin-top: -45px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim Image4 As Global.System.Web.UI.WebControls.Image = __BuildControlImage4()

        __parser.AddParsedSubObject(Image4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim Image5 As Global.System.Web.UI.WebControls.Image = __BuildControlImage5()

        __parser.AddParsedSubObject(Image5)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlCB_ShowStatisticsChart. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCB_ShowStatisticsChart() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.CB_ShowStatisticsChart = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CB_ShowStatisticsChart"

        __ctrl.Text = "Show the Statistics Chart"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control108. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control108() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Blue"

        __ctrl.Value = "162,213,226"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(226, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control109. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Red"

        __ctrl.Value = "208,108,108"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(108, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control110. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Orange"

        __ctrl.Value = "235,158,116"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(116, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control111. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Green"

        __ctrl.Value = "159,208,160"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(160, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control112. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Pink"

        __ctrl.Value = "241,156,168"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(168, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control113. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Yellow"

        __ctrl.Value = "249,214,123"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(123, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control107. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control107(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        __ctrl.Add(__BuildControl__control108)

        __ctrl.Add(__BuildControl__control109)

        __ctrl.Add(__BuildControl__control110)

        __ctrl.Add(__BuildControl__control111)

        __ctrl.Add(__BuildControl__control112)

        __ctrl.Add(__BuildControl__control113)

    End Sub

    '''<summary>
    '''Control __BuildControlTopUsersComboBox. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTopUsersComboBox() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.TopUsersComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TopUsersComboBox"

        __ctrl.Skin = "Windows7"

        __ctrl.AutoPostBack = False

        __ctrl.CausesValidation = False

        __ctrl.AllowCustomText = True

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(226, Byte), Integer))

        __ctrl.OnClientSelectedIndexChanged = "TopUsersComboBoxIndexChanged"

        __BuildControl__control107(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control115. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Blue"

        __ctrl.Value = "162,213,226"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(226, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control116. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Red"

        __ctrl.Value = "208,108,108"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(108, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control117. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Orange"

        __ctrl.Value = "235,158,116"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(116, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control118. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Green"

        __ctrl.Value = "159,208,160"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(160, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control119. Do not modify it manually.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Pink"

        __ctrl.Value = "241,156,168"

        CType(__ctrl, Global.Telerik.Web.UI.ControlItem).BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(168, Byte), Integer))

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Return __ctrl

    End Function

End Class
End Namespace
