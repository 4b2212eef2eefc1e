Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock4() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock4 = codeBlock
            codeBlock.ID = "RadCodeBlock4"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock4))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock4(writer As HtmlTextWriter, parameterContainer As Control)
            writer.Write(vbCrLf & vbCrLf & "                        ")
            If Session("NavigatedFromAdministration") = True Then
                Me.WriteUTF8ResourceString(writer, 32828, 350, True)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control108() As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Password Columns"
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control109() As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Passwords Grid"
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control110() As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Recent Activity Grid"
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control111() As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Pager Style"
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control112() As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Chart Settings"
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control107(collection As RadTabCollection)
            Dim columnsTab As RadTab = __BuildControl__control108()
            collection.Add(columnsTab)
            Dim gridTab As RadTab = __BuildControl__control109()
            collection.Add(gridTab)
            Dim activityTab As RadTab = __BuildControl__control110()
            collection.Add(activityTab)
            Dim pagerTab As RadTab = __BuildControl__control111()
            collection.Add(pagerTab)
            Dim chartTab As RadTab = __BuildControl__control112()
            collection.Add(chartTab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As RadTabStrip
            Dim tabStrip As New RadTabStrip()
            RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            tabStrip.Orientation = TabStripOrientation.HorizontalTop
            tabStrip.SelectedIndex = 0
            tabStrip.MultiPageID = "RadMultiPage1"
            tabStrip.Skin = "Windows7"
            Dim width As New Unit(680.0, UnitType.Pixel)
            tabStrip.Width = width
            __BuildControl__control107(tabStrip.Tabs)
            Return tabStrip
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton1() As LinkButton
            Dim button As New LinkButton()
            LinkButton1 = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "LinkButton1"
            button.CssClass = "stLink"
            button.CausesValidation = False
            button.OnClientClick = "selectAllItems(); return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Select All"))
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control114() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Title"
            item.Value = "Title"
            item.Enabled = False
            item.Checked = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control115() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "User Name"
            item.Value = "UserName"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control116() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Description"
            item.Value = "Description"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control117() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Generic Field 1"
            item.Value = "GenericField1"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control118() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Generic Field 2"
            item.Value = "GenericField2"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control119() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Generic Field 3"
            item.Value = "GenericField3"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control120() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Account Type"
            item.Value = "AccountType"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control121() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "URL"
            item.Value = "URL"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control122() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password"
            item.Value = "Password"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control123() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Strength"
            item.Value = "PasswordStrength"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control124() As RadListBoxItem
            Dim item As New RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Expiry Date"
            item.Value = "ExpiryDate"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control113(collection As RadListBoxItemCollection)
            Dim titleItem As RadListBoxItem = __BuildControl__control114()
            collection.Add(titleItem)
            Dim userNameItem As RadListBoxItem = __BuildControl__control115()
            collection.Add(userNameItem)
            Dim descriptionItem As RadListBoxItem = __BuildControl__control116()
            collection.Add(descriptionItem)
            Dim generic1Item As RadListBoxItem = __BuildControl__control117()
            collection.Add(generic1Item)
            Dim generic2Item As RadListBoxItem = __BuildControl__control118()
            collection.Add(generic2Item)
            Dim generic3Item As RadListBoxItem = __BuildControl__control119()
            collection.Add(generic3Item)
            Dim accountTypeItem As RadListBoxItem = __BuildControl__control120()
            collection.Add(accountTypeItem)
            Dim urlItem As RadListBoxItem = __BuildControl__control121()
            collection.Add(urlItem)
            Dim passwordItem As RadListBoxItem = __BuildControl__control122()
            collection.Add(passwordItem)
            Dim strengthItem As RadListBoxItem = __BuildControl__control123()
            collection.Add(strengthItem)
            Dim expiryItem As RadListBoxItem = __BuildControl__control124()
            collection.Add(expiryItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordColumnsListBox() As RadListBox
            Dim listBox As New RadListBox()
            PasswordColumnsListBox = listBox
            listBox.ApplyStyleSheetSkin(Me)
            listBox.ID = "PasswordColumnsListBox"
            listBox.CheckBoxes = True
            Dim size As New Unit(250.0, UnitType.Pixel)
            listBox.Width = size
            size = New Unit(210.0, UnitType.Pixel)
            listBox.Height = size
            listBox.Skin = "Windows7"
            listBox.BorderStyle = WebControls.BorderStyle.None
            size = New Unit(0.0, UnitType.Pixel)
            listBox.BorderWidth = size
            __BuildControl__control113(listBox.Items)
            Return listBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordListsListBox() As RadListBox
            Dim listBox As New RadListBox()
            PasswordListsListBox = listBox
            listBox.ApplyStyleSheetSkin(Me)
            listBox.ID = "PasswordListsListBox"
            listBox.CheckBoxes = True
            Dim size As New Unit(290.0, UnitType.Pixel)
            listBox.Width = size
            size = New Unit(210.0, UnitType.Pixel)
            listBox.Height = size
            listBox.Skin = "Windows7"
            listBox.BorderStyle = WebControls.BorderStyle.None
            size = New Unit(0.0, UnitType.Pixel)
            listBox.BorderWidth = size
            listBox.CausesValidation = False
            listBox.AutoPostBack = False
            Return listBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordsColumnPage() As RadPageView
            Dim pageView As New RadPageView()
            PasswordsColumnPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "PasswordsColumnPage"
            Dim selectAllButton As LinkButton
            Dim columnsListBox, listsListBox As RadListBox
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33178, 649, True))
            selectAllButton = __BuildControlLinkButton1()
            parser.AddParsedSubObject(selectAllButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33827, 292, True))
            columnsListBox = __BuildControlPasswordColumnsListBox()
            parser.AddParsedSubObject(columnsListBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34119, 333, True))
            listsListBox = __BuildControlPasswordListsListBox()
            parser.AddParsedSubObject(listsListBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34452, 314, True))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCB1_ShowFilters() As CheckBox
            Dim check As New CheckBox()
            CB1_ShowFilters = check
            check.ApplyStyleSheetSkin(Me)
            check.ID = "CB1_ShowFilters"
            check.Text = "Filters"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCB1_Header() As CheckBox
            Dim check As New CheckBox()
            CB1_Header = check
            check.ApplyStyleSheetSkin(Me)
            check.ID = "CB1_Header"
            check.Text = "Header"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCB1_Footer() As CheckBox
            Dim check As New CheckBox()
            CB1_Footer = check
            check.ApplyStyleSheetSkin(Me)
            check.ID = "CB1_Footer"
            check.Text = "Footer"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordsRecords() As TextBox
            Dim box As New TextBox()
            PasswordsRecords = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "PasswordsRecords"
            Dim width As New Unit(165.0, UnitType.Pixel)
            box.Width = width
            box.MaxLength = 100
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordSettingsPage() As RadPageView
            Dim pageView As New RadPageView()
            PasswordSettingsPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "PasswordSettingsPage"
            Dim filtersCheck, headerCheck, footerCheck As CheckBox
            Dim recordsBox As TextBox
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34766, 428, True))
            filtersCheck = __BuildControlCB1_ShowFilters()
            parser.AddParsedSubObject(filtersCheck)
            headerCheck = __BuildControlCB1_Header()
            parser.AddParsedSubObject(headerCheck)
            parser.AddParsedSubObject(New LiteralControl(" "))
            footerCheck = __BuildControlCB1_Footer()
            parser.AddParsedSubObject(footerCheck)
            parser.AddParsedSubObject(New LiteralControl("<br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        Number of records per page:<br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        "))
            recordsBox = __BuildControlPasswordsRecords()
            parser.AddParsedSubObject(recordsBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35194, 441, True))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCB2_ShowGrid() As CheckBox
            Dim check As New CheckBox()
            CB2_ShowGrid = check
            check.ApplyStyleSheetSkin(Me)
            check.ID = "CB2_ShowGrid"
            check.Text = "Visible"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCB2_Header() As CheckBox
            Dim check As New CheckBox()
            CB2_Header = check
            check.ApplyStyleSheetSkin(Me)
            check.ID = "CB2_Header"
            check.Text = "Header"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCB2_Footer() As CheckBox
            Dim check As New CheckBox()
            CB2_Footer = check
            check.ApplyStyleSheetSkin(Me)
            check.ID = "CB2_Footer"
            check.Text = "Footer"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRecentActivityRecords() As TextBox
            Dim box As New TextBox()
            RecentActivityRecords = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "RecentActivityRecords"
            Dim width As New Unit(165.0, UnitType.Pixel)
            box.Width = width
            box.MaxLength = 100
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRecentActivityPage() As RadPageView
            Dim pageView As New RadPageView()
            RecentActivityPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "RecentActivityPage"
            Dim showGridCheck, headerCheck, footerCheck As CheckBox
            Dim recordsBox As TextBox
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35635, 434, True))
            showGridCheck = __BuildControlCB2_ShowGrid()
            parser.AddParsedSubObject(showGridCheck)
            parser.AddParsedSubObject(New LiteralControl(" "))
            headerCheck = __BuildControlCB2_Header()
            parser.AddParsedSubObject(headerCheck)
            parser.AddParsedSubObject(New LiteralControl(" "))
            footerCheck = __BuildControlCB2_Footer()
            parser.AddParsedSubObject(footerCheck)
            parser.AddParsedSubObject(New LiteralControl("<br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        Number of records per page:<br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        "))
            recordsBox = __BuildControlRecentActivityRecords()
            parser.AddParsedSubObject(recordsBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36069, 429, True))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control126() As ListItem
            Dim item As New ListItem()
            item.Value = "NextPrev"
            item.Text = ""
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control127() As ListItem
            Dim item As New ListItem()
            item.Value = "Slider"
            item.Text = ""
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control125(collection As ListItemCollection)
            Dim nextPrevItem As ListItem = __BuildControl__control126()
            collection.Add(nextPrevItem)
            Dim sliderItem As ListItem = __BuildControl__control127()
            collection.Add(sliderItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlPagerStyleRadioButton() As RadioButtonList
            Dim radioList As New RadioButtonList()
            PagerStyleRadioButton = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "PagerStyleRadioButton"
            __BuildControl__control125(radioList.Items)
            Return radioList
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As WebControls.Image
            Dim img As New WebControls.Image()
            Image1 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image1"
            img.ImageUrl = "~/images/nav_nextprev.png"
            img.ImageAlign = WebControls.ImageAlign.Middle
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim img As New WebControls.Image()
            Image2 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image2"
            img.ImageUrl = "~/images/nav_slider.png"
            img.ImageAlign = WebControls.ImageAlign.Bottom
            CType(img, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPagerStylePage() As RadPageView
            Dim pageView As New RadPageView()
            PagerStylePage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "PagerStylePage"
            Dim radioList As RadioButtonList
            Dim nextPrevImage, sliderImage As WebControls.Image
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36498, 472, True))
            radioList = __BuildControlPagerStyleRadioButton()
            parser.AddParsedSubObject(radioList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        " & vbCrLf & "                                                        <div style=""position: relative; margin-left: 30px; margin-top: -45px;"">" & vbCrLf & "                                                        "))
            nextPrevImage = __BuildControlImage1()
            parser.AddParsedSubObject(nextPrevImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        "))
            sliderImage = __BuildControlImage2()
            parser.AddParsedSubObject(sliderImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & "                                            "))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCB3_ShowCharts() As CheckBox
            Dim check As New CheckBox()
            CB3_ShowCharts = check
            check.ApplyStyleSheetSkin(Me)
            check.ID = "CB3_ShowCharts"
            check.Text = "Visible"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlChartWidth() As TextBox
            Dim box As New TextBox()
            ChartWidth = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "ChartWidth"
            Dim width As New Unit(40.0, UnitType.Pixel)
            box.Width = width
            box.MaxLength = 100
            box.Text = "300"
            Return box
        End Function

    End Class
End Namespace
