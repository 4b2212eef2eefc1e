Option Explicit On


Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        '''<summary>
        '''__BuildControl__control120 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control120() As Telerik.Web.UI.RadComboBoxItem

            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

            __ctrl = New Telerik.Web.UI.RadComboBoxItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Yellow"
            __ctrl.Value = "249,214,123"
            __ctrl.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(123, Byte), Integer))
            __ctrl.Height = New System.Web.UI.WebControls.Unit(20, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.SetAttribute("style", "padding-top: 5px;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control114 builds the instance of Telerik.Web.UI.RadComboBoxItemCollection type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control114(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

            Dim RadComboBoxItem1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control115()
            __ctrl.Add(RadComboBoxItem1)
            Dim RadComboBoxItem2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control116()
            __ctrl.Add(RadComboBoxItem2)
            Dim RadComboBoxItem3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control117()
            __ctrl.Add(RadComboBoxItem3)
            Dim RadComboBoxItem4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control118()
            __ctrl.Add(RadComboBoxItem4)
            Dim RadComboBoxItem5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control119()
            __ctrl.Add(RadComboBoxItem5)
            Dim RadComboBoxItem6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control120()
            __ctrl.Add(RadComboBoxItem6)

        End Sub

        '''<summary>
        '''__BuildControlTopPasswordsComboBox builds the instance of Telerik.Web.UI.RadComboBox type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlTopPasswordsComboBox() As Telerik.Web.UI.RadComboBox

            Dim __ctrl As Telerik.Web.UI.RadComboBox

            __ctrl = New Telerik.Web.UI.RadComboBox

            Me.TopPasswordsComboBox = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "TopPasswordsComboBox"
            __ctrl.Skin = "Windows7"
            __ctrl.AutoPostBack = False
            __ctrl.CausesValidation = False
            __ctrl.AllowCustomText = True
            __ctrl.Width = New System.Web.UI.WebControls.Unit(150, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(116, Byte), Integer))
            __ctrl.OnClientSelectedIndexChanged = "TopPasswordsComboBoxIndexChanged"
            Me.__BuildControl__control114(__ctrl.Items)

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControlStatisticsPage builds the instance of Telerik.Web.UI.RadPageView type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlStatisticsPage() As Telerik.Web.UI.RadPageView

            Dim __ctrl As Telerik.Web.UI.RadPageView

            __ctrl = New Telerik.Web.UI.RadPageView

            Me.StatisticsPage = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "StatisticsPage"

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46625, 348, True))

            Dim CB_ShowStatisticsChart As System.Web.UI.WebControls.CheckBox = Me.__BuildControlCB_ShowStatisticsChart()

            __parser.AddParsedSubObject(CB_ShowStatisticsChart)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br /><br />" & ControlChars.CrLf & ControlChars.Tab & ControlChars.Tab & ControlChars.Tab & ControlChars.Tab & _
                        "                            Top Users Color :  " & ControlChars.CrLf & "                                            "))

            Dim RadComboBoxTopUsersComboBox As Telerik.Web.UI.RadComboBox = Me.__BuildControlTopUsersComboBox()

            __parser.AddParsedSubObject(RadComboBoxTopUsersComboBox)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.Tab & ControlChars.Tab & ControlChars.Tab & ControlChars.Tab & _
                        "                            <br /><br />" & ControlChars.CrLf & _
                        "                                            Top Passwords Color :  " & ControlChars.CrLf & _
                        "                                            "))

            Dim TopPasswordsComboBox As Telerik.Web.UI.RadComboBox = Me.__BuildControlTopPasswordsComboBox()

            __parser.AddParsedSubObject(TopPasswordsComboBox)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                        </div>" & ControlChars.CrLf & _
                        "                                    "))

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControlRadMultiPage1 builds the instance of Telerik.Web.UI.RadMultiPage type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage

            Dim __ctrl As Telerik.Web.UI.RadMultiPage

            __ctrl = New Telerik.Web.UI.RadMultiPage

            Me.RadMultiPage1 = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadMultiPage1"
            __ctrl.SelectedIndex = 0
            __ctrl.Width = New System.Web.UI.WebControls.Unit(676, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssClass = "multiPage"
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(245, Byte), Integer))

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf & _
                        "                                <!-- Beginning of Search Results Tab -->" & ControlChars.CrLf & ControlChars.CrLf & _
                        "                                    "))

            Dim RadPageView1 As Telerik.Web.UI.RadPageView = Me.__BuildControlRadPageView1()

            __parser.AddParsedSubObject(RadPageView1)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf & _
                        "                                <!-- End of Search Results Tab -->" & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                        "                                <!-- Beginning of Favorite Passwords Tab -->" & ControlChars.CrLf & ControlChars.CrLf & _
                        "                                    "))

            Dim RadPageView2 As Telerik.Web.UI.RadPageView = Me.__BuildControlRadPageView2()

            __parser.AddParsedSubObject(RadPageView2)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf & _
                        "                                <!-- End of Favorite Passwords Tab -->" & ControlChars.CrLf & ControlChars.CrLf & _
                        "                                <!-- Beginning of Number of Records Tab -->" & ControlChars.CrLf & ControlChars.CrLf & _
                        "                                    "))

            Dim NumberRecordsPage As Telerik.Web.UI.RadPageView = Me.__BuildControlNumberRecordsPage()

            __parser.AddParsedSubObject(NumberRecordsPage)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf & _
                        "                                <!-- End of Number of Records Tab -->" & ControlChars.CrLf & _
                        "                        " & ControlChars.CrLf & _
                        "                                <!-- Beginning of Pager Style Tab -->" & ControlChars.CrLf & _
                        "                                "))

            Dim PagerStylePage As Telerik.Web.UI.RadPageView = Me.__BuildControlPagerStylePage()

            __parser.AddParsedSubObject(PagerStylePage)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf & _
                        "                            <!-- End of Pager Style Tab -->" & ControlChars.CrLf & ControlChars.CrLf & _
                        "                                <!-- Beginning of Statistics Tab -->" & ControlChars.CrLf & _
                        "                                    "))

            Dim StatisticsPage As Telerik.Web.UI.RadPageView = Me.__BuildControlStatisticsPage()

            __parser.AddParsedSubObject(StatisticsPage)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf & _
                        "                                <!-- End of Statistics Tab -->" & ControlChars.CrLf & _
                        "                        " & ControlChars.CrLf & _
                        "                        "))

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControlCancelSaveOptionsButton builds the instance of System.Web.UI.WebControls.LinkButton type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlCancelSaveOptionsButton() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            Me.CancelSaveOptionsButton = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CancelSaveOptionsButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = True
            __ctrl.OnClientClick = "showHideScreenOptions(); return true;"

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Cancel"))

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControlSaveOptionsButton builds the instance of System.Web.UI.WebControls.LinkButton type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlSaveOptionsButton() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            Me.SaveOptionsButton = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SaveOptionsButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = True
            __ctrl.OnClientClick = "showHideScreenOptions(); return true;"

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Save"))

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControlImage6 builds the instance of System.Web.UI.WebControls.Image type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlImage6() As System.Web.UI.WebControls.Image

            Dim __ctrl As System.Web.UI.WebControls.Image

            __ctrl = New System.Web.UI.WebControls.Image

            Me.Image6 = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image6"
            __ctrl.ImageUrl = "~/images/search.png"
            __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControlRadCodeBlock2 builds the instance of Telerik.Web.UI.RadCodeBlock type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock

            Dim __ctrl As Telerik.Web.UI.RadCodeBlock

            __ctrl = New Telerik.Web.UI.RadCodeBlock

            Me.RadCodeBlock2 = __ctrl

            __ctrl.ID = "RadCodeBlock2"
            __ctrl.SetRenderMethodDelegate(AddressOf Me.__RenderRadCodeBlock2)

            Return __ctrl

        End Function

        '''<summary>
        '''__RenderRadCodeBlock2 method renders the contents of the inline template.
        '''</summary>
        Private Sub __RenderRadCodeBlock2(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)

            __w.Write("" & ControlChars.CrLf & "                    ")

            If Request.QueryString("PasswordListID") = "" Then

                __w.Write("" & ControlChars.CrLf & "                    &nbsp;&nbsp;Search Results - All Password Lists" & ControlChars.CrLf & _
                    "                    ")

            Else

                __w.Write("" & ControlChars.CrLf & "                    &nbsp;&nbsp;Search Results - ")

                __w.Write(System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Session("PasswordList"))))

                __w.Write("" & ControlChars.CrLf & "                    ")

            End If

        End Sub

        '''<summary>
        '''__BuildControl__control122 builds the instance of System.Web.UI.Control type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control122(ByVal __ctrl As System.Web.UI.Control)

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ControlChars.CrLf & "                        <div>No records found or you must enter so" & _
                        "me search criteria.</div>" & ControlChars.CrLf & "                    "))

        End Sub

        '''<summary>
        '''__BuildControl__control130 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control130() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "View & Compare History of Changes"
            __ctrl.ImageUrl = "~/images/clock.png"
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control131 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control131() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Toggle Favorite Status"
            __ctrl.ImageUrl = "~/images/star2.png"
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control132 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control132() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "View Individual Password Permissions"
            __ctrl.ImageUrl = "~/images/user.png"
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control133 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control133() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Copy or Move to Different Password List"
            __ctrl.ImageUrl = "~/images/action_copymove.png"
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control134 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control134() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "View Linked Passwords"
            __ctrl.ImageUrl = "~/images/link2.png"
            __ctrl.Visible = False
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control135 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control135() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Unlink Password"
            __ctrl.ImageUrl = "~/images/unlink.png"
            __ctrl.Visible = False
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control136 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control136() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Copy or Email Password Permalink"
            __ctrl.ImageUrl = "~/images/web_link.png"
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control137 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control137() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Expire Password Now"
            __ctrl.ImageUrl = "~/images/expire.png"
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control138 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control138() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "View Documents"
            __ctrl.ImageUrl = "~/images/action_document.png"
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control139 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control139() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Delete"
            __ctrl.ImageUrl = "~/images/delete.gif"
            __ctrl.SetAttribute("style", "cursor: pointer;")

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control129 builds the instance of Telerik.Web.UI.RadMenuItemCollection type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control129(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

            Dim RadMenuItem1 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control130()
            __ctrl.Add(RadMenuItem1)
            Dim RadMenuItem2 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control131()
            __ctrl.Add(RadMenuItem2)
            Dim RadMenuItem3 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control132()
            __ctrl.Add(RadMenuItem3)
            Dim RadMenuItem4 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control133()
            __ctrl.Add(RadMenuItem4)
            Dim RadMenuItem5 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control134()
            __ctrl.Add(RadMenuItem5)
            Dim RadMenuItem6 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control135()
            __ctrl.Add(RadMenuItem6)
            Dim RadMenuItem7 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control136()
            __ctrl.Add(RadMenuItem7)
            Dim RadMenuItem8 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control137()
            __ctrl.Add(RadMenuItem8)
            Dim RadMenuItem9 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control138()
            __ctrl.Add(RadMenuItem9)
            Dim RadMenuItem10 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control139()
            __ctrl.Add(RadMenuItem10)

        End Sub

        '''<summary>
        '''__BuildControl__control128 builds the instance of Telerik.Web.UI.RadMenuItem type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control128() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.GroupSettings.OffsetY = 2
            __ctrl.GroupSettings.OffsetX = 1
            __ctrl.PostBack = False
            __ctrl.SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
            __ctrl.ImageUrl = "~/images/action2.png"
            __ctrl.HoveredImageUrl = "~/images/action2_hover.png"
            __ctrl.ExpandedImageUrl = "~/images/action2_expanded.png"
            __ctrl.Value = "RootMenu"
            Me.__BuildControl__control129(__ctrl.Items)

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control127 builds the instance of Telerik.Web.UI.RadMenuItemCollection type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control127(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

            Dim RadMenuItem1 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control128()
            __ctrl.Add(RadMenuItem1)

        End Sub

        '''<summary>
        '''__BuildControl__control126 builds the instance of Telerik.Web.UI.RadMenu type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control126() As Telerik.Web.UI.RadMenu

            Dim __ctrl As Telerik.Web.UI.RadMenu

            __ctrl = New Telerik.Web.UI.RadMenu

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadMenu1"
            __ctrl.EnableEmbeddedSkins = False
            __ctrl.Skin = "Action"
            __ctrl.SetAttribute("style", "padding-left: 10px;")
            __ctrl.OnClientItemClicking = "onGridMenuClicked"
            __ctrl.BorderColor = System.Drawing.Color.Transparent
            __ctrl.BackColor = System.Drawing.Color.Transparent
            __ctrl.ForeColor = System.Drawing.Color.Transparent
            __ctrl.ClickToOpen = True
            __ctrl.ExpandAnimation.Duration = 1
            __ctrl.CollapseAnimation.Duration = 1
            Me.__BuildControl__control127(__ctrl.Items)

            AddHandler __ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control125 builds the instance of System.Web.UI.Control type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control125(ByVal __ctrl As System.Web.UI.Control)

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ControlChars.CrLf & "                                    "))

            Dim RadMenu1 As Telerik.Web.UI.RadMenu = Me.__BuildControl__control126()

            __parser.AddParsedSubObject(RadMenu1)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ControlChars.CrLf & "                                "))

        End Sub

        '''<summary>
        '''__BuildControl__control124 builds the instance of Telerik.Web.UI.GridTemplateColumn type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control124() As Telerik.Web.UI.GridTemplateColumn

            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

            __ctrl = New Telerik.Web.UI.GridTemplateColumn

            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control125), Nothing)
            __ctrl.UniqueName = "ActionsColumn"
            __ctrl.HeaderText = "Actions"
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)

            Return __ctrl

        End Function

        '''<summary>
        '''__BuildControl__control142 builds the instance of System.Web.UI.WebControls.Image type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control142() As System.Web.UI.WebControls.Image

            Dim __ctrl As System.Web.UI.WebControls.Image

            __ctrl = New System.Web.UI.WebControls.Image

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordListImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")

            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control142

            Return __ctrl

        End Function

        '''<summary>
        '''__DataBinding__control142 method sets the data binding expressions for the associated control.
        '''</summary>
        Public Sub __DataBinding__control142(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem

            Dim target As System.Web.UI.WebControls.Image

            target = CType(sender, System.Web.UI.WebControls.Image)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

            target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "PL_ImageFileName").ToString = "", "~/images/bullet_key.png", "~/images/lookupimages/" & Me.Eval("PL_ImageFileName").ToString), System.Globalization.CultureInfo.CurrentCulture)
            target.ToolTip = System.Convert.ToString(Me.Eval("PasswordList") & "<br>(Tree Path = " & Me.Eval("TreePath") & ")", System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        '''<summary>
        '''__BuildControl__control144 builds the instance of System.Web.UI.DataBoundLiteralControl type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control144() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl

            __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control144

            Return __ctrl

        End Function

        '''<summary>
        '''__DataBind__control144 method sets the data binding expressions for the control.
        '''</summary>
        Public Sub __DataBind__control144(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.DataBoundLiteralControl

            target = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(CStr(Me.Eval("Title"))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        '''<summary>
        '''__BuildControl__control143 builds the instance of System.Web.UI.WebControls.LinkButton type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control143() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LinkButton1"
            __ctrl.CommandName = "EditPassword"
            Dim LinkButton_control As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control144()

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(LinkButton_control)

            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control143

            Return __ctrl

        End Function

        '''<summary>
        '''__DataBinding__control143 method sets the data binding expressions for the associated control.
        '''</summary>
        Public Sub __DataBinding__control143(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem

            Dim target As System.Web.UI.WebControls.LinkButton

            target = CType(sender, System.Web.UI.WebControls.LinkButton)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

            target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("PasswordList"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        '''<summary>
        '''__BuildControl__control145 builds the instance of System.Web.UI.WebControls.Image type.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control145() As System.Web.UI.WebControls.Image

            Dim __ctrl As System.Web.UI.WebControls.Image

            __ctrl = New System.Web.UI.WebControls.Image

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NotesImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")

            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control145

            Return __ctrl

        End Function

    End Class
End Namespace
