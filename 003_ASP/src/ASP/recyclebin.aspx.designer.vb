Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_shared_recyclebin_aspx
        Inherits Global.passwords_shared_recyclebin

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/recyclebin.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/passwords/shared/recyclebin.aspx"
                dependencies(1) = "~/passwords/shared/recyclebin.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "~/App_Themes/Menu.Action.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return __ctrl
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.WriteUTF8ResourceString(__w, 3779, 1386, True)
            If Request.QueryString("RefreshTree") = "True" Then
                __w.Write(vbCrLf & "            //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx" & vbCrLf & "            window.parent.RefreshPasswordsTree('")
                __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
                __w.Write("');" & vbCrLf & "        ")
            End If
            Me.WriteUTF8ResourceString(__w, 5165, 1330, True)
            If Request.QueryString("QuickNav") <> "true" Then
                __w.Write(" //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx" & vbCrLf & "            var comboBox = $find(""")
                __w.Write(RadComboBox1.ClientID)
                __w.Write(""");" & vbCrLf & "            var input = comboBox.get_inputDomElement();" & vbCrLf & "            input.focus();" & vbCrLf & "            ")
            End If
            Me.WriteUTF8ResourceString(__w, 6495, 2423, False)
            __w.Write(RadAjaxManager1.ClientID)
            Me.WriteUTF8ResourceString(__w, 8918, 2966, False)
            If Session("AutoHidePasswords").ToString() <> "" Then
                __w.Write(vbCrLf & "                timeOutValue = parseInt(")
                __w.Write(Session("AutoHidePasswords"))
                __w.Write(") * 1000;" & vbCrLf & "                ")
            End If
            If Session("AutoHidePasswordsComplexity").ToString() <> "" Then
                Me.WriteUTF8ResourceString(__w, 11884, 343, True)
                __w.Write(Session("AutoHidePasswordsComplexity"))
                Me.WriteUTF8ResourceString(__w, 12227, 971, True)
            End If
            If Session("AutoHidePasswordsLength").ToString() <> "" Then
                Me.WriteUTF8ResourceString(__w, 13198, 337, True)
                __w.Write(Session("AutoHidePasswordsLength"))
                Me.WriteUTF8ResourceString(__w, 13535, 676, True)
            End If
            Me.WriteUTF8ResourceString(__w, 14211, 1954, True)
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
            Me.WriteUTF8ResourceString(__w, 16165, 550, True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control2())
            __parser.AddParsedSubObject(Me.__BuildControl__control3())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16715, 258, True))
            __parser.AddParsedSubObject(Me.__BuildControl__control4())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf & "    " & vbCrLf & "   #searchSubmit1{  " & vbCrLf & "       margin-top: 2px;" & vbCrLf & "       position: absolute;" & vbCrLf & vbTab & "   margin-left: -21px !important;" & vbCrLf & "   }  " & vbCrLf & "</style>" & vbCrLf))
            __parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock1())
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim __ctrl As New Telerik.Web.UI.RadToolTipManager()
            Me.RadToolTipManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadToolTipManager1"
            __ctrl.Skin = "Windows7"
            __ctrl.AutoTooltipify = True
            __ctrl.OffsetY = 15
            __ctrl.AutoCloseDelay = 20000
            __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadFilter1() As Telerik.Web.UI.RadFilter
            Dim __ctrl As New Telerik.Web.UI.RadFilter()
            Me.RadFilter1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadFilter1"
            __ctrl.FilterContainerID = "RadGrid1"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control8())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "RadAjaxManager1"
            Me.__BuildControl__control7(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control11())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "RadGrid1"
            Me.__BuildControl__control10(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "PasswordColumnsListBox"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control14())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "PasswordColumnsListBox"
            Me.__BuildControl__control13(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadComboBox1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "GeneratePasswordButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control17())
            __ctrl.Add(Me.__BuildControl__control18())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "GeneratePasswordButton"
            Me.__BuildControl__control16(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control21())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "AddAuditLink"
            Me.__BuildControl__control20(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "PasswordViewedLink"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control24())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "PasswordViewedLink"
            Me.__BuildControl__control23(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "MainPanel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control27())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "GridActionsComboBox"
            Me.__BuildControl__control26(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "MainPanel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control30())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "multiple"
            Me.__BuildControl__control29(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "SearchButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control33())
            __ctrl.Add(Me.__BuildControl__control34())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "SearchButton"
            Me.__BuildControl__control32(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadComboBox1"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control36(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(Me.__BuildControl__control37())
            __ctrl.Add(Me.__BuildControl__control38())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "RadComboBox1"
            Me.__BuildControl__control36(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            __ctrl.Add(Me.__BuildControl__control6())
            __ctrl.Add(Me.__BuildControl__control9())
            __ctrl.Add(Me.__BuildControl__control12())
            __ctrl.Add(Me.__BuildControl__control15())
            __ctrl.Add(Me.__BuildControl__control19())
            __ctrl.Add(Me.__BuildControl__control22())
            __ctrl.Add(Me.__BuildControl__control25())
            __ctrl.Add(Me.__BuildControl__control28())
            __ctrl.Add(Me.__BuildControl__control31())
            __ctrl.Add(Me.__BuildControl__control35())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim __ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            Me.__BuildControl__control5(__ctrl.AjaxSettings)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadComboBox1() As Telerik.Web.UI.RadComboBox
            Dim __ctrl As New Telerik.Web.UI.RadComboBox()
            Me.RadComboBox1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadComboBox1"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(360.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
            __ctrl.Skin = "Windows7"
            __ctrl.AutoPostBack = True
            __ctrl.ShowDropDownOnTextboxClick = False
            __ctrl.OpenDropDownOnLoad = False
            __ctrl.ShowToggleImage = False
            __ctrl.ShowWhileLoading = False
            __ctrl.TabIndex = CShort(0)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton() As System.Web.UI.WebControls.ImageButton
            Dim __ctrl As New System.Web.UI.WebControls.ImageButton()
            Me.SearchButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SearchButton"
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/search.gif"
            __ctrl.ToolTip = "Click to search for one or more Passwords"
            __ctrl.CssClass = "searchButton"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlViewGuideImage() As System.Web.UI.WebControls.Image
            Dim __ctrl As New System.Web.UI.WebControls.Image()
            Me.ViewGuideImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ViewGuideImage"
            __ctrl.ImageUrl = "~/images/viewguide.png"
            __ctrl.ToolTip = ""
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onmouseover", "OpenGuideWindow();")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: wait;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock2 = __ctrl
            __ctrl.ID = "RadCodeBlock2"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControlViewGuideImage())
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock2))
            Return __ctrl
        End Function

        Private Sub __RenderRadCodeBlock2(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "                        <h3 class=""passwordList"" style=""padding-bottom: 2px;"">Recycle Bin - ")
            __w.Write(System.Web.HttpUtility.HtmlEncode(CStr(Session("PasswordList"))))
            __w.Write("&nbsp;")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write("</h3>" & vbCrLf & "                        ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control43
            Return __ctrl
        End Function

        Public Sub __DataBind__control43(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("PasswordID"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control43())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control44(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control42), Nothing)
            __ctrl.DataField = "PasswordID"
            __ctrl.UniqueName = "PasswordID"
            __ctrl.SortExpression = "PasswordID"
            __ctrl.HeaderText = "PasswordID"
            __ctrl.DataType = GetType(Integer)
            __ctrl.Visible = False
            Me.__BuildControl__control44(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As Telerik.Web.UI.RadMenuItem
            Dim __ctrl As New Telerik.Web.UI.RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "View & Compare History of Changes"
            __ctrl.ImageUrl = "~/images/clock.png"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As Telerik.Web.UI.RadMenuItem
            Dim __ctrl As New Telerik.Web.UI.RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "View Linked Passwords"
            __ctrl.ImageUrl = "~/images/link.png"
            __ctrl.Visible = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As Telerik.Web.UI.RadMenuItem
            Dim __ctrl As New Telerik.Web.UI.RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Delete"
            __ctrl.ImageUrl = "~/images/delete.gif"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As Telerik.Web.UI.RadMenuItem
            Dim __ctrl As New Telerik.Web.UI.RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Restore"
            __ctrl.ImageUrl = "~/images/restore.png"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control50(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            __ctrl.Add(Me.__BuildControl__control51())
            __ctrl.Add(Me.__BuildControl__control52())
            __ctrl.Add(Me.__BuildControl__control53())
            __ctrl.Add(Me.__BuildControl__control54())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As Telerik.Web.UI.RadMenuItem
            Dim __ctrl As New Telerik.Web.UI.RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.GroupSettings.OffsetY = 2
            __ctrl.GroupSettings.OffsetX = 1
            __ctrl.PostBack = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
            __ctrl.ImageUrl = "~/images/action2.png"
            __ctrl.HoveredImageUrl = "~/images/action2_hover.png"
            __ctrl.ExpandedImageUrl = "~/images/action2_expanded.png"
            __ctrl.Value = "RootMenu"
            Me.__BuildControl__control50(__ctrl.Items)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control48(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            __ctrl.Add(Me.__BuildControl__control49())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As Telerik.Web.UI.RadMenu
            Dim __ctrl As New Telerik.Web.UI.RadMenu()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadMenu1"
            __ctrl.EnableEmbeddedSkins = False
            __ctrl.Skin = "Action"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px;")
            __ctrl.OnClientItemClicking = "onGridMenuClicked"
            __ctrl.BorderColor = System.Drawing.Color.Transparent
            __ctrl.BackColor = System.Drawing.Color.Transparent
            __ctrl.ForeColor = System.Drawing.Color.Transparent
            __ctrl.ClickToOpen = True
            __ctrl.ExpandAnimation.Duration = 1
            __ctrl.CollapseAnimation.Duration = 1
            Me.__BuildControl__control48(__ctrl.Items)
            AddHandler __ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control46(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControl__control47())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control46), Nothing)
            __ctrl.UniqueName = "ActionsColumn"
            __ctrl.HeaderText = "Actions"
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control58
            Return __ctrl
        End Function

        Public Sub __DataBind__control58(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(CStr(Me.Eval("Title"))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LinkButton1"
            __ctrl.CommandName = "ViewPassword"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control58())
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control57
            Return __ctrl
        End Function

        Public Sub __DataBinding__control57(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.CommandArgument = System.Convert.ToString(String.Format("{0}", Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As System.Web.UI.WebControls.Image
            Dim __ctrl As New System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NotesImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control59
            Return __ctrl
        End Function

        Public Sub __DataBinding__control59(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.ImageUrl = System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString() Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString() = "", "~/images/spacer.gif", "~/images/comment.png"), System.Globalization.CultureInfo.CurrentCulture)
            target.Visible = CBool(IIf((System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString() Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString() = "") Or Session("Notes_Visible") = "False", "false", "true"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control61
            Return __ctrl
        End Function

        Public Sub __DataBind__control61(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("Notes").ToString(), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As Telerik.Web.UI.RadToolTip
            Dim __ctrl As New Telerik.Web.UI.RadToolTip()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadToolTip1"
            __ctrl.TargetControlID = "NotesImage"
            __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
            __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
            __ctrl.Skin = "Windows7"
            __ctrl.AutoCloseDelay = 60000
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control61())
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As System.Web.UI.WebControls.ImageButton
            Dim __ctrl As New System.Web.UI.WebControls.ImageButton()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LinkedPasswordButton"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.AlternateText = "This password record is linked to another Password List"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control62
            Return __ctrl
        End Function

        Public Sub __DataBinding__control62(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.ImageUrl = System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/link.png"), System.Globalization.CultureInfo.CurrentCulture)
            target.Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString() Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString() = "", "false", "true"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control56(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControl__control57())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControl__control59())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControl__control60())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControl__control62())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                            " & vbCrLf & "                                        " & vbCrLf & "                                        " & vbCrLf & "                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control56), Nothing)
            __ctrl.DataField = "Title"
            __ctrl.UniqueName = "Title"
            __ctrl.SortExpression = "Title"
            __ctrl.HeaderText = "Title"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control65
            Return __ctrl
        End Function

        Public Sub __DataBind__control65(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control64(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control65())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control64), Nothing)
            __ctrl.UniqueName = "UserName"
            __ctrl.DataField = "UserName"
            __ctrl.SortExpression = "UserName"
            __ctrl.HeaderText = "User Name"
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control68() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, "                                            " & vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control68
            Return __ctrl
        End Function

        Public Sub __DataBind__control68(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString() Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control67(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control68())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control67), Nothing)
            __ctrl.DataField = "Description"
            __ctrl.UniqueName = "Description"
            __ctrl.SortExpression = "Description"
            __ctrl.HeaderText = "Description"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control71
            Return __ctrl
        End Function

        Public Sub __DataBind__control71(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField1").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField1").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control70(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control71())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control70), Nothing)
            __ctrl.DataField = "GenericField1"
            __ctrl.UniqueName = "GenericField1"
            __ctrl.SortExpression = "GenericField1"
            __ctrl.HeaderText = "Field 1"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control74
            Return __ctrl
        End Function

        Public Sub __DataBind__control74(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField2").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField2").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control73(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control74())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control73), Nothing)
            __ctrl.DataField = "GenericField2"
            __ctrl.UniqueName = "GenericField2"
            __ctrl.SortExpression = "GenericField2"
            __ctrl.HeaderText = "Field 2"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control77
            Return __ctrl
        End Function

        Public Sub __DataBind__control77(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField3").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control76(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control77())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control76), Nothing)
            __ctrl.DataField = "GenericField3"
            __ctrl.UniqueName = "GenericField3"
            __ctrl.SortExpression = "GenericField3"
            __ctrl.HeaderText = "Field 3"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As System.Web.UI.WebControls.Image
            Dim __ctrl As New System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AccountTypeImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control80
            Return __ctrl
        End Function

        Public Sub __DataBinding__control80(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.ImageUrl = System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString() = "", "~/images/spacer.gif", "~/images/LookupImages/" & System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()), System.Globalization.CultureInfo.CurrentCulture)
            CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString(), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control79(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControl__control80())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control79), Nothing)
            __ctrl.DataField = "AccountType"
            __ctrl.UniqueName = "AccountType"
            __ctrl.SortExpression = "AccountType"
            __ctrl.HeaderText = "Account Type"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
            __ctrl.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control83
            Return __ctrl
        End Function

        Public Sub __DataBind__control83(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(System.Uri.EscapeDataString(System.Web.HttpUtility.JavaScriptStringEncode(System.Convert.ToString(Me.Eval("URL"), System.Globalization.CultureInfo.CurrentCulture)))))
            target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString() Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("URL").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control82(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control83())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control82), Nothing)
            __ctrl.UniqueName = "URLColumn"
            __ctrl.DataField = "URL"
            __ctrl.SortExpression = "URL"
            __ctrl.HeaderText = "URL"
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control87
            Return __ctrl
        End Function

        Public Sub __DataBind__control87(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CStr(Me.Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MaskedPasswordButton"
            __ctrl.CssClass = "wordwrap"
            __ctrl.ToolTip = "Click to Show or Hide Password"
            __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control87())
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control86
            Return __ctrl
        End Function

        Public Sub __DataBinding__control86(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), Me.Eval("Title"), "", MaskPassword(CStr(Me.Eval("Password"))), GetPasswordStrengthText2(Me.Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                                <div id=""d_clip_container"">" & vbCrLf & "                                                    <div class=""multiple"" id=""")
            __ctrl.SetStaticString(1, """ commandargument=""")
            __ctrl.SetStaticString(2, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                                </div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control88
            Return __ctrl
        End Function

        Public Sub __DataBind__control88(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(Global.cs_lib.XOREncryption("9119", CStr(Me.Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control85(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            <div style=""width: 100%;"">" & vbCrLf & "                                                "))
            __parser.AddParsedSubObject(Me.__BuildControl__control86())
            __parser.AddParsedSubObject(Me.__BuildControl__control88())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control85), Nothing)
            __ctrl.HeaderText = "Password"
            __ctrl.UniqueName = "Password"
            __ctrl.DataField = "Password"
            __ctrl.AllowFiltering = False
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As System.Web.UI.WebControls.Image
            Dim __ctrl As New System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordStrengthImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control91
            Return __ctrl
        End Function

        Public Sub __DataBinding__control91(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()), System.Globalization.CultureInfo.CurrentCulture)
            target.AlternateText = System.Convert.ToString(GetPasswordStrengthText(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control90(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControl__control91())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control90), Nothing)
            __ctrl.HeaderText = "Password Strength"
            __ctrl.UniqueName = "PasswordStrength"
            __ctrl.AllowFiltering = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As Telerik.Web.UI.GridDateTimeColumn
            Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn()
            __ctrl.DataField = "ExpiryDate"
            __ctrl.HeaderText = "Expiry Date"
            __ctrl.SortExpression = "ExpiryDate"
            __ctrl.UniqueName = "ExpiryDate"
            __ctrl.DataType = GetType(System.DateTime)
            __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.AllowFiltering = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control40(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            __ctrl.Add(Me.__BuildControl__control41())
            __ctrl.Add(Me.__BuildControl__control45())
            __ctrl.Add(Me.__BuildControl__control55())
            __ctrl.Add(Me.__BuildControl__control63())
            __ctrl.Add(Me.__BuildControl__control66())
            __ctrl.Add(Me.__BuildControl__control69())
            __ctrl.Add(Me.__BuildControl__control72())
            __ctrl.Add(Me.__BuildControl__control75())
            __ctrl.Add(Me.__BuildControl__control78())
            __ctrl.Add(Me.__BuildControl__control81())
            __ctrl.Add(Me.__BuildControl__control84())
            __ctrl.Add(Me.__BuildControl__control89())
            __ctrl.Add(Me.__BuildControl__control92())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.DataKeyNames = New String() {"PasswordID", "Title", "History", "LinkID", "Description", "Username"}
            __ctrl.ClientDataKeyNames = New String() {"PasswordID", "Title", "History", "LinkID", "Description", "Username"}
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
            Me.__BuildControl__control40(__ctrl.Columns)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control93(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control95(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control96(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control97(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
            __ctrl.OnMasterTableViewCreated = "init"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control94(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            Me.__BuildControl__control95(__ctrl.Selecting)
            Me.__BuildControl__control96(__ctrl.Resizing)
            Me.__BuildControl__control97(__ctrl.ClientEvents)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control99(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control98(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Windows7"
            __ctrl.EnableTheming = True
            Me.__BuildControl__control99(__ctrl.CollapseAnimation)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
            Dim __ctrl As New Telerik.Web.UI.RadGrid()
            Me.RadGrid1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid1"
            __ctrl.AllowPaging = True
            __ctrl.AllowSorting = True
            __ctrl.Skin = "Windows7"
            __ctrl.AutoGenerateColumns = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            __ctrl.PageSize = 10
            __ctrl.ShowStatusBar = True
            __ctrl.EnableLinqExpressions = False
            Me.__BuildControl__control39(__ctrl.MasterTableView)
            Me.__BuildControl__control93(__ctrl.GroupingSettings)
            Me.__BuildControl__control94(__ctrl.ClientSettings)
            Me.__BuildControl__control98(__ctrl.FilterMenu)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlReturnPasswordsButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.ReturnPasswordsButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ReturnPasswordsButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Return to Passwords"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlEmptyRecycleBinButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.EmptyRecycleBinButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "EmptyRecycleBinButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            __ctrl.OnClientClick = "return confirmEmptyRecycleBin();"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Empty Recycle Bin"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlModifyActions() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.ModifyActions = __ctrl
            __ctrl.ID = "ModifyActions"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            __parser.AddParsedSubObject(Me.__BuildControlReturnPasswordsButton())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                "))
            __parser.AddParsedSubObject(Me.__BuildControlEmptyRecycleBinButton())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Grid Layout Actions..."
            __ctrl.Font.Italic = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control102() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = ""
            __ctrl.IsSeparator = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Save Grid Layout"
            __ctrl.Value = "Save"
            __ctrl.ImageUrl = "/images/savegridlayout.png"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control104() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 10 Records"
            __ctrl.Value = "10"
            __ctrl.ImageUrl = "/images/records_10.png"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 15 Records"
            __ctrl.Value = "15"
            __ctrl.ImageUrl = "/images/records_15.png"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control106() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 20 Records"
            __ctrl.Value = "20"
            __ctrl.ImageUrl = "/images/records_20.png"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control107() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to All Records"
            __ctrl.Value = "0"
            __ctrl.ImageUrl = "/images/records_25.png"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control100(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(Me.__BuildControl__control101())
            __ctrl.Add(Me.__BuildControl__control102())
            __ctrl.Add(Me.__BuildControl__control103())
            __ctrl.Add(Me.__BuildControl__control104())
            __ctrl.Add(Me.__BuildControl__control105())
            __ctrl.Add(Me.__BuildControl__control106())
            __ctrl.Add(Me.__BuildControl__control107())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridActionsComboBox() As Telerik.Web.UI.RadComboBox
            Dim __ctrl As New Telerik.Web.UI.RadComboBox()
            Me.GridActionsComboBox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GridActionsComboBox"
            __ctrl.Skin = "Windows7"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(150.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            __ctrl.AutoPostBack = True
            Me.__BuildControl__control100(__ctrl.Items)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridActions() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.GridActions = __ctrl
            __ctrl.ID = "GridActions"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            __parser.AddParsedSubObject(Me.__BuildControlGridActionsComboBox())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlActionsToolbar() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.ActionsToolbar = __ctrl
            __ctrl.ID = "ActionsToolbar"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 8px;")
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlModifyActions())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlGridActions())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16973, 295, True))
            __parser.AddParsedSubObject(Me.__BuildControlRadComboBox1())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlSearchButton())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                        <br />" & vbCrLf & "                        <br />" & vbCrLf & "                        " & vbCrLf & "                        <!-- Beginning of Passwords Grid -->" & vbCrLf & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock2())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlRadGrid1())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlActionsToolbar())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17268, 736, True))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserName_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.UserName_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UserName_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescription_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.Description_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Description_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.GenericField1_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField1_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.GenericField2_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField2_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.GenericField3_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField3_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAccountType_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.AccountType_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AccountType_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlURL_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.URL_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "URL_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPassword_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.Password_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Password_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordStrength_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.PasswordStrength_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordStrength_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDate_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.ExpiryDate_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ExpiryDate_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNotes_Visible() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.Notes_Visible = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Notes_Visible"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1_Label() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.GenericField1_Label = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField1_Label"
            __ctrl.Visible = False
            __ctrl.Text = "GenericField1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2_Label() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.GenericField2_Label = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField2_Label"
            __ctrl.Visible = False
            __ctrl.Text = "GenericField2"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3_Label() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.GenericField3_Label = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField3_Label"
            __ctrl.Visible = False
            __ctrl.Text = "GenericField3"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTheValue() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.TheValue = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "TheValue"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlObjectID() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.ObjectID = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ObjectID"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlObjectValue() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.ObjectValue = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ObjectValue"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordID() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.PasswordID = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordID"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPG_IncludeAlphaSpecial() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.PG_IncludeAlphaSpecial = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PG_IncludeAlphaSpecial"
            __ctrl.Text = ""
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPG_IncludeWordPhrases() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.PG_IncludeWordPhrases = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PG_IncludeWordPhrases"
            __ctrl.Text = ""
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMinLength() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.MinLength = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MinLength"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMaxLength() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.MaxLength = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MaxLength"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLowerCaseChars() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.LowerCaseChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LowerCaseChars"
            __ctrl.Text = "Lower-case"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUpperCaseChars() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.UpperCaseChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UpperCaseChars"
            __ctrl.Text = "Upper-case"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumberChars() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.NumberChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NumberChars"
            __ctrl.Text = "Numbers"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIncludeHigherAlphaRatio() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.IncludeHigherAlphaRatio = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeHigherAlphaRatio"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIncludeAmbiguousChars() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.IncludeAmbiguousChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeAmbiguousChars"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIncludeSpecialChars() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.IncludeSpecialChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeSpecialChars"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSpecialChars() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.SpecialChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SpecialChars"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIncludeBrackets() As System.Web.UI.WebControls.CheckBox
            Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
            Me.IncludeBrackets = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeBrackets"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlBracketChars() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.BracketChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BracketChars"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPG_NumberOfWords() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.PG_NumberOfWords = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PG_NumberOfWords"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPG_MaximumWordLength() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.PG_MaximumWordLength = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PG_MaximumWordLength"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPG_PrefixAppendWords() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.PG_PrefixAppendWords = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PG_PrefixAppendWords"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPG_SeparateWordsWith() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            Me.PG_SeparateWordsWith = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PG_SeparateWordsWith"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhiddenPasswordField() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hiddenPasswordField = __ctrl
            __ctrl.ID = "hiddenPasswordField"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhiddenDocumentProperties() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hiddenDocumentProperties = __ctrl
            __ctrl.ID = "hiddenDocumentProperties"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGetValueButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.GetValueButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GetValueButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordViewedLink() As System.Web.UI.HtmlControls.HtmlAnchor
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlAnchor()
            Me.PasswordViewedLink = __ctrl
            __ctrl.ID = "PasswordViewedLink"
            __ctrl.HRef = "#"
            AddHandler __ctrl.ServerClick, AddressOf Me.AddPasswordViewedEvent
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAddAuditLink() As System.Web.UI.HtmlControls.HtmlAnchor
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlAnchor()
            Me.AddAuditLink = __ctrl
            __ctrl.ID = "AddAuditLink"
            __ctrl.HRef = "#"
            AddHandler __ctrl.ServerClick, AddressOf Me.AddAuditEvent
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.PopUpMessage = __ctrl
            __ctrl.ID = "PopUpMessage"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            __ctrl.Name = "form1"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __parser.AddParsedSubObject(Me.__BuildControlRadToolTipManager1())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __parser.AddParsedSubObject(Me.__BuildControlRadFilter1())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlUserName_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlDescription_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlGenericField1_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlGenericField2_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlGenericField3_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlAccountType_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlURL_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPassword_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPasswordStrength_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlExpiryDate_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlNotes_Visible())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlGenericField1_Label())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlGenericField2_Label())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlGenericField3_Label())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlTheValue())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlObjectID())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlObjectValue())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPasswordID())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & vbCrLf & "         <!-- Beginning of Hidden Password Generator Fields -->" & vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPG_IncludeAlphaSpecial())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPG_IncludeWordPhrases())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlMinLength())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlMaxLength())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlLowerCaseChars())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlUpperCaseChars())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlNumberChars())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlIncludeHigherAlphaRatio())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlIncludeAmbiguousChars())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlIncludeSpecialChars())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlSpecialChars())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlIncludeBrackets())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlBracketChars())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPG_NumberOfWords())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPG_MaximumWordLength())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPG_PrefixAppendWords())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPG_SeparateWordsWith())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18004, 300, True))
            __parser.AddParsedSubObject(Me.__BuildControlhiddenPasswordField())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlhiddenDocumentProperties())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlGetValueButton())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("      " & vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPasswordViewedLink())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlAddAuditLink())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPopUpMessage())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_recyclebin_aspx)
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            __parser.AddParsedSubObject(Me.__BuildControlHead1())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body id=""body"">" & vbCrLf & "    "))
            __parser.AddParsedSubObject(Me.__BuildControlform1())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1578614252
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
