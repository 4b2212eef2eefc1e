Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control162() As Telerik.Web.UI.RadListBoxItem
            Dim result As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Generic Field 8"
            item.Value = "GenericField8"
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 47214
            traceData(3) = 71
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = item
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control163() As Telerik.Web.UI.RadListBoxItem
            Dim result As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Generic Field 9"
            item.Value = "GenericField9"
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 47363
            traceData(3) = 71
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = item
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control164() As Telerik.Web.UI.RadListBoxItem
            Dim result As Telerik.Web.UI.RadListBoxItem
            Dim item As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Generic Field 10"
            item.Value = "GenericField10"
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 47512
            traceData(3) = 73
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = item
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control146(ByVal __ctrl As Telerik.Web.UI.RadListBoxItemCollection)
            Dim item1 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control147()
            __ctrl.Add(item1)
            Dim item2 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control148()
            __ctrl.Add(item2)
            Dim item3 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control149()
            __ctrl.Add(item3)
            Dim item4 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control150()
            __ctrl.Add(item4)
            Dim item5 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control151()
            __ctrl.Add(item5)
            Dim item6 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control152()
            __ctrl.Add(item6)
            Dim item7 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control153()
            __ctrl.Add(item7)
            Dim item8 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control154()
            __ctrl.Add(item8)
            Dim item9 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control155()
            __ctrl.Add(item9)
            Dim item10 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control156()
            __ctrl.Add(item10)
            Dim item11 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control157()
            __ctrl.Add(item11)
            Dim item12 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control158()
            __ctrl.Add(item12)
            Dim item13 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control159()
            __ctrl.Add(item13)
            Dim item14 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control160()
            __ctrl.Add(item14)
            Dim item15 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control161()
            __ctrl.Add(item15)
            Dim item16 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control162()
            __ctrl.Add(item16)
            Dim item17 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control163()
            __ctrl.Add(item17)
            Dim item18 As Telerik.Web.UI.RadListBoxItem = __BuildControl__control164()
            __ctrl.Add(item18)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordColumnsListBox() As Telerik.Web.UI.RadListBox
            Dim result As Telerik.Web.UI.RadListBox
            Dim listBox As Telerik.Web.UI.RadListBox = New Telerik.Web.UI.RadListBox()
            PasswordColumnsListBox = listBox
            listBox.ApplyStyleSheetSkin(Me)
            listBox.ID = "PasswordColumnsListBox"
            listBox.CheckBoxes = True
            Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(250.0, System.Web.UI.WebControls.UnitType.Pixel)
            listBox.Width = size
            size = New System.Web.UI.WebControls.Unit(210.0, System.Web.UI.WebControls.UnitType.Pixel)
            listBox.Height = size
            listBox.Skin = "Metro"
            listBox.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            size = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            listBox.BorderWidth = size
            __BuildControl__control146(listBox.Items)
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = listBox
            traceData(1) = Nothing
            traceData(2) = 44707
            traceData(3) = 3051
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = listBox
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control165() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                </td>" & vbCrLf & "                                                                <td valign=""top"" style=""width: 20px;""></td>" & vbCrLf & "                                                                <td valign=""top"">" & vbCrLf & "                                                                    ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 47758
            traceData(3) = 333
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordListsListBox() As Telerik.Web.UI.RadListBox
            Dim result As Telerik.Web.UI.RadListBox
            Dim listBox As Telerik.Web.UI.RadListBox = New Telerik.Web.UI.RadListBox()
            PasswordListsListBox = listBox
            listBox.ApplyStyleSheetSkin(Me)
            listBox.ID = "PasswordListsListBox"
            listBox.CheckBoxes = True
            Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(400.0, System.Web.UI.WebControls.UnitType.Pixel)
            listBox.Width = size
            size = New System.Web.UI.WebControls.Unit(210.0, System.Web.UI.WebControls.UnitType.Pixel)
            listBox.Height = size
            listBox.Skin = "Metro"
            listBox.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            size = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            listBox.BorderWidth = size
            listBox.CausesValidation = False
            listBox.AutoPostBack = False
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = listBox
            traceData(1) = Nothing
            traceData(2) = 48091
            traceData(3) = 444
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = listBox
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control166() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                </td>" & vbCrLf & "                                                            </tr>" & vbCrLf & "                                                        </table>" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 48535
            traceData(3) = 314
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordsColumnPage() As Telerik.Web.UI.RadPageView
            Dim result As Telerik.Web.UI.RadPageView
            Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            PasswordsColumnPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "PasswordsColumnPage"
            Dim introLiteral As System.Web.UI.LiteralControl = __BuildControl__control143()
            Dim parser As System.Web.UI.IParserAccessor = pageView
            parser.AddParsedSubObject(introLiteral)
            Dim linkButton As System.Web.UI.WebControls.LinkButton = __BuildControlLinkButton1()
            parser.AddParsedSubObject(linkButton)
            Dim tableLiteral As System.Web.UI.LiteralControl = __BuildControl__control145()
            parser.AddParsedSubObject(tableLiteral)
            Dim columnsListBox As Telerik.Web.UI.RadListBox = __BuildControlPasswordColumnsListBox()
            parser.AddParsedSubObject(columnsListBox)
            Dim middleLiteral As System.Web.UI.LiteralControl = __BuildControl__control165()
            parser.AddParsedSubObject(middleLiteral)
            Dim listsListBox As Telerik.Web.UI.RadListBox = __BuildControlPasswordListsListBox()
            parser.AddParsedSubObject(listsListBox)
            Dim endLiteral As System.Web.UI.LiteralControl = __BuildControl__control166()
            parser.AddParsedSubObject(endLiteral)
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = pageView
            traceData(1) = Nothing
            traceData(2) = 43539
            traceData(3) = 5332
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = pageView
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control167() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            <!-- End of Password Columns Tab -->" & vbCrLf & "                        " & vbCrLf & "                                            <!-- Beginning of Passwords Grid Tab -->" & vbCrLf & "                                                ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 48871
            traceData(3) = 246
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control168() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    <div style=""padding: 10px;"">" & vbCrLf & "                                                        For the Passwords Grid below, please select which attributes you would like to show or hide, and how many records you would like to display on the screen." & vbCrLf & "                                                        <br /><br /><br />" & vbCrLf & "                                                        ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 49179
            traceData(3) = 428
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCB1_ShowFilters() As System.Web.UI.WebControls.CheckBox
            Dim result As System.Web.UI.WebControls.CheckBox
            Dim checkBox As System.Web.UI.WebControls.CheckBox = New System.Web.UI.WebControls.CheckBox()
            CB1_ShowFilters = checkBox
            checkBox.ApplyStyleSheetSkin(Me)
            checkBox.ID = "CB1_ShowFilters"
            checkBox.Text = "Filters"
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = checkBox
            traceData(1) = Nothing
            traceData(2) = 49607
            traceData(3) = 67
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = checkBox
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCB1_Header() As System.Web.UI.WebControls.CheckBox
            Dim result As System.Web.UI.WebControls.CheckBox
            Dim checkBox As System.Web.UI.WebControls.CheckBox = New System.Web.UI.WebControls.CheckBox()
            CB1_Header = checkBox
            checkBox.ApplyStyleSheetSkin(Me)
            checkBox.ID = "CB1_Header"
            checkBox.Text = "Header"
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = checkBox
            traceData(1) = Nothing
            traceData(2) = 49674
            traceData(3) = 61
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = checkBox
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control169() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 49735
            traceData(3) = 6
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlShowPHeaderFiltersAlert() As System.Web.UI.WebControls.Image
            Dim result As System.Web.UI.WebControls.Image
            Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            ShowPHeaderFiltersAlert = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "ShowPHeaderFiltersAlert"
            image.ImageUrl = "~/images/red-info-16.png"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            image.Visible = False
            image.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = image
            traceData(1) = Nothing
            traceData(2) = 49741
            traceData(3) = 208
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = image
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control170() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        Number of records per page:<br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 49949
            traceData(3) = 137
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordsRecords() As System.Web.UI.WebControls.TextBox
            Dim result As System.Web.UI.WebControls.TextBox
            Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            PasswordsRecords = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "PasswordsRecords"
            Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(165.0, System.Web.UI.WebControls.UnitType.Pixel)
            textBox.Width = size
            textBox.MaxLength = 100
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = textBox
            traceData(1) = Nothing
            traceData(2) = 50086
            traceData(3) = 94
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = textBox
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control171() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        <strong>Note: </strong>" & vbCrLf & "                                                        specifying 0 will display all records, but can slow down page rendering significantly if you have many records to display." & vbCrLf & "                                                    </div>" & vbCrLf & "                                                ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 50180
            traceData(3) = 441
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordSettingsPage() As Telerik.Web.UI.RadPageView
            Dim result As Telerik.Web.UI.RadPageView
            Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            PasswordSettingsPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "PasswordSettingsPage"
            Dim introLiteral As System.Web.UI.LiteralControl = __BuildControl__control168()
            Dim parser As System.Web.UI.IParserAccessor = pageView
            parser.AddParsedSubObject(introLiteral)
            Dim filtersCheckBox As System.Web.UI.WebControls.CheckBox = __BuildControlCB1_ShowFilters()
            parser.AddParsedSubObject(filtersCheckBox)
            Dim headerCheckBox As System.Web.UI.WebControls.CheckBox = __BuildControlCB1_Header()
            parser.AddParsedSubObject(headerCheckBox)
            Dim spaceLiteral As System.Web.UI.LiteralControl = __BuildControl__control169()
            parser.AddParsedSubObject(spaceLiteral)
            Dim alertImage As System.Web.UI.WebControls.Image = __BuildControlShowPHeaderFiltersAlert()
            parser.AddParsedSubObject(alertImage)
            Dim recordsLiteral As System.Web.UI.LiteralControl = __BuildControl__control170()
            parser.AddParsedSubObject(recordsLiteral)
            Dim recordsTextBox As System.Web.UI.WebControls.TextBox = __BuildControlPasswordsRecords()
            parser.AddParsedSubObject(recordsTextBox)
            Dim noteLiteral As System.Web.UI.LiteralControl = __BuildControl__control171()
            parser.AddParsedSubObject(noteLiteral)
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = pageView
            traceData(1) = Nothing
            traceData(2) = 49117
            traceData(3) = 1526
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = pageView
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control172() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            <!-- End of Passwords GridTab -->" & vbCrLf & "                        " & vbCrLf & "                                            <!-- Beginning of Recent Activity Grid Tab -->" & vbCrLf & "                                                ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 50643
            traceData(3) = 249
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control173() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    <div style=""padding: 10px;"">" & vbCrLf & "                                                        For the Recent Activity Grid below, please select which attributes you would like to show or hide, and how many records you would like to display on the screen." & vbCrLf & "                                                        <br /><br /><br />" & vbCrLf & "                                                        ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 50952
            traceData(3) = 434
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCB2_ShowGrid() As System.Web.UI.WebControls.CheckBox
            Dim result As System.Web.UI.WebControls.CheckBox
            Dim checkBox As System.Web.UI.WebControls.CheckBox = New System.Web.UI.WebControls.CheckBox()
            CB2_ShowGrid = checkBox
            checkBox.ApplyStyleSheetSkin(Me)
            checkBox.ID = "CB2_ShowGrid"
            checkBox.Text = "Visible"
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = checkBox
            traceData(1) = Nothing
            traceData(2) = 51386
            traceData(3) = 64
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = checkBox
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control174() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 51450
            traceData(3) = 1
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCB2_Header() As System.Web.UI.WebControls.CheckBox
            Dim result As System.Web.UI.WebControls.CheckBox
            Dim checkBox As System.Web.UI.WebControls.CheckBox = New System.Web.UI.WebControls.CheckBox()
            CB2_Header = checkBox
            checkBox.ApplyStyleSheetSkin(Me)
            checkBox.ID = "CB2_Header"
            checkBox.Text = "Header"
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = checkBox
            traceData(1) = Nothing
            traceData(2) = 51451
            traceData(3) = 61
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = checkBox
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control175() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 51512
            traceData(3) = 6
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlShowRAVisibleHeaderAlert() As System.Web.UI.WebControls.Image
            Dim result As System.Web.UI.WebControls.Image
            Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            ShowRAVisibleHeaderAlert = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "ShowRAVisibleHeaderAlert"
            image.ImageUrl = "~/images/red-info-16.png"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            image.Visible = False
            image.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = image
            traceData(1) = Nothing
            traceData(2) = 51518
            traceData(3) = 209
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = image
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control176() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        Number of records per page:<br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 51727
            traceData(3) = 137
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRecentActivityRecords() As System.Web.UI.WebControls.TextBox
            Dim result As System.Web.UI.WebControls.TextBox
            Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            RecentActivityRecords = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "RecentActivityRecords"
            Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(165.0, System.Web.UI.WebControls.UnitType.Pixel)
            textBox.Width = size
            textBox.MaxLength = 100
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = textBox
            traceData(1) = Nothing
            traceData(2) = 51864
            traceData(3) = 99
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = textBox
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control177() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        <br /><br />" & vbCrLf & "                                                        <strong>Note: </strong>" & vbCrLf & "                                                        specifying 0 will display all records, but can slow down page rendering significantly if you have many records to display." & vbCrLf & "                                                    </div>" & vbCrLf & "                                                ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 51963
            traceData(3) = 429
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRecentActivityPage() As Telerik.Web.UI.RadPageView
            Dim result As Telerik.Web.UI.RadPageView
            Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            RecentActivityPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "RecentActivityPage"
            Dim introLiteral As System.Web.UI.LiteralControl = __BuildControl__control173()
            Dim parser As System.Web.UI.IParserAccessor = pageView
            parser.AddParsedSubObject(introLiteral)
            Dim gridCheckBox As System.Web.UI.WebControls.CheckBox = __BuildControlCB2_ShowGrid()
            parser.AddParsedSubObject(gridCheckBox)
            Dim blankLiteral As System.Web.UI.LiteralControl = __BuildControl__control174()
            parser.AddParsedSubObject(blankLiteral)
            Dim headerCheckBox As System.Web.UI.WebControls.CheckBox = __BuildControlCB2_Header()
            parser.AddParsedSubObject(headerCheckBox)
            Dim spaceLiteral As System.Web.UI.LiteralControl = __BuildControl__control175()
            parser.AddParsedSubObject(spaceLiteral)
            Dim alertImage As System.Web.UI.WebControls.Image = __BuildControlShowRAVisibleHeaderAlert()
            parser.AddParsedSubObject(alertImage)
            Dim recordsLiteral As System.Web.UI.LiteralControl = __BuildControl__control176()
            parser.AddParsedSubObject(recordsLiteral)
            Dim recordsTextBox As System.Web.UI.WebControls.TextBox = __BuildControlRecentActivityRecords()
            parser.AddParsedSubObject(recordsTextBox)
            Dim noteLiteral As System.Web.UI.LiteralControl = __BuildControl__control177()
            parser.AddParsedSubObject(noteLiteral)
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = pageView
            traceData(1) = Nothing
            traceData(2) = 50892
            traceData(3) = 1522
            traceData(4) = False
            page.__PageInspector_SetTraceData(traceData)
            result = pageView
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control178() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            <!-- End of Recent Activity Grid Tab -->" & vbCrLf & "                        " & vbCrLf & "                                            <!-- Beginning of Grid Paging Style Tab -->" & vbCrLf & "                                            ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 52414
            traceData(3) = 249
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control179() As System.Web.UI.LiteralControl
            Dim result As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                <div style=""padding: 10px;"">" & vbCrLf & "                                                    Please select which Paging style you would like to use for the Passwords and Recent Activity Grids - The pagers will appear in the footer of the grid." & vbCrLf & "                                                    <br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                    <div style=""float: left;"">" & vbCrLf & "                                                        ")
            Dim page As passwords_shared_viewpasswords_aspx = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 52719
            traceData(3) = 474
            traceData(4) = True
            page.__PageInspector_SetTraceData(traceData)
            result = literal
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control181() As System.Web.UI.WebControls.ListItem
            Dim result As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "NextPrev"
            item.Text = "Next Previous Buttons"
            CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 15px;")
            result = item
            Return result
        End Function

    End Class
End Namespace
