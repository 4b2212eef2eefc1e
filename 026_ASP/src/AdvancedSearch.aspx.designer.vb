Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control106(ByVal __ctrl As Global.Telerik.Web.UI.RadListBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control107())
        __ctrl.Add(Me.__BuildControl__control108())
        __ctrl.Add(Me.__BuildControl__control109())
        __ctrl.Add(Me.__BuildControl__control110())
        __ctrl.Add(Me.__BuildControl__control111())
        __ctrl.Add(Me.__BuildControl__control112())
        __ctrl.Add(Me.__BuildControl__control113())
        __ctrl.Add(Me.__BuildControl__control114())
        __ctrl.Add(Me.__BuildControl__control115())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSearchResultsColumns() As Global.Telerik.Web.UI.RadListBox
        Dim __ctrl As Global.Telerik.Web.UI.RadListBox
        __ctrl = New Global.Telerik.Web.UI.RadListBox
        Me.SearchResultsColumns = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchResultsColumns"
        __ctrl.CheckBoxes = True
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control106(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34467, 1533, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & vbCrLf &
            "                                                <td style=""vertical-align: top; width: 20px;"">" & vbCrLf &
            "                                                " & vbCrLf &
            "                                                </td>" & vbCrLf & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    <strong>Please Note: </strong>It's possible to search for values in Generic Fields here, but it's not possible to display the columns as each Password List can have different <strong>Field Types</strong> for these columns." & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>                                            " & vbCrLf &
            "                                            </table>" & vbTab & vbTab & vbTab & vbTab & "                            " & vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36000, 941, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadPageView1() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.RadPageView1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadPageView1"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control105()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlSearchResultsColumns())
        __parser.AddParsedSubObject(Me.__BuildControl__control116())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33864, 3099, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control117() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                                <!-- End of Search Results Tab -->" & vbCrLf & vbCrLf & vbCrLf &
            "                                <!-- Beginning of Favorite Passwords Tab -->" & vbCrLf & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36963, 192, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control118() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        <div style=""padding: 10px; float: left;"">" & vbCrLf &
            "                                            Please specify which columns you would like displayed on this screen for 'Favorite Passwords'." & vbCrLf &
            "                                            <br /><br />" & vbCrLf &
            "                                            " & vbCrLf &
            "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37209, 610, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Title"
        __ctrl.Value = "Title"
        __ctrl.Enabled = False
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38106, 84, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Tree Path"
        __ctrl.Value = "TreePath"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38252, 60, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "User Name"
        __ctrl.Value = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38374, 60, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Description"
        __ctrl.Value = "Description"
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38496, 80, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Account Type"
        __ctrl.Value = "AccountType"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38638, 66, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "URL"
        __ctrl.Value = "URL"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38766, 49, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password"
        __ctrl.Value = "Password"
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38877, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Strength"
        __ctrl.Value = "PasswordStrength"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39013, 76, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Expiry Date"
        __ctrl.Value = "ExpiryDate"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39151, 64, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control119(ByVal __ctrl As Global.Telerik.Web.UI.RadListBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control120())
        __ctrl.Add(Me.__BuildControl__control121())
        __ctrl.Add(Me.__BuildControl__control122())
        __ctrl.Add(Me.__BuildControl__control123())
        __ctrl.Add(Me.__BuildControl__control124())
        __ctrl.Add(Me.__BuildControl__control125())
        __ctrl.Add(Me.__BuildControl__control126())
        __ctrl.Add(Me.__BuildControl__control127())
        __ctrl.Add(Me.__BuildControl__control128())
    End Sub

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
        __ctrl.Skin = "Metro"
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control119(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37819, 1597, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & vbCrLf &
            "                                                <td style=""vertical-align: top; width: 20px;"">" & vbCrLf &
            "                                                " & vbCrLf &
            "                                                </td>" & vbCrLf & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39416, 397, True})
        Return __ctrl
    End Function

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
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39813, 171, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39984, 60, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHideFavoritePasswordsAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.HideFavoritePasswordsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideFavoritePasswordsAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40044, 250, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("<br /><br />" & vbCrLf &
            "                                                    <strong>Please Note: </strong>As each Password List can have different <strong>Field Types</strong> for Generic Fields, it's not possible to show these columns in the Favorite Passwords grid." & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>                                            " & vbCrLf &
            "                                            </table>" & vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40294, 547, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadPageView2() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.RadPageView2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadPageView2"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control118()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlFavoritePasswordsColumns())
        __parser.AddParsedSubObject(Me.__BuildControl__control129())
        __parser.AddParsedSubObject(Me.__BuildControlHideFavoritePasswords())
        __parser.AddParsedSubObject(Me.__BuildControl__control130())
        __parser.AddParsedSubObject(Me.__BuildControlHideFavoritePasswordsAlert())
        __parser.AddParsedSubObject(Me.__BuildControl__control131())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37155, 3708, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                                <!-- End of Favorite Passwords Tab -->" & vbCrLf & vbCrLf &
            "                                <!-- Beginning of Number of Records Tab -->" & vbCrLf & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40863, 193, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        <div style=""padding: 10px;"">" & vbCrLf &
            "                                            Please specify the number of Records to display on the screen for the Search Results and Favorite Passwords." & vbCrLf &
            "                                            <br /><br /><br />" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & "                            Number of records per page:<br />" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41115, 389, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumberOfRecords() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.NumberOfRecords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberOfRecords"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(165, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41504, 93, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            <br /><br />" & vbCrLf &
            "                                            <strong>Note: </strong>" & vbCrLf &
            "                                            specifying 0 will display all records, but can slow down page rendering significantly if you have many records to display." & vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41597, 381, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumberRecordsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.NumberRecordsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberRecordsPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control133()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlNumberOfRecords())
        __parser.AddParsedSubObject(Me.__BuildControl__control134())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41056, 944, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                                <!-- End of Number of Records Tab -->" & vbCrLf &
            "                        " & vbCrLf &
            "                                <!-- Beginning of Grid Paging Style Tab -->" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42000, 210, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <div style=""padding: 10px;"">" & vbCrLf &
            "                                        Please select which Paging style you would like to use for the Search Results and Favourite Passwords Grids - The pagers will appear in the footer of the grid." & vbCrLf &
            "                                                    <br /><br />" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & "                                    <div style=""float: left;"">" & vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42266, 459, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "NextPrev"
        __ctrl.Text = "Next Previous Buttons"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 15px;")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Slider"
        __ctrl.Text = "Slider"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Numeric Pages"
        __ctrl.Text = ""
        __ctrl.Text = "Numeric Pages"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control137(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control138())
        __ctrl.Add(Me.__BuildControl__control139())
        __ctrl.Add(Me.__BuildControl__control140())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPagerStyleRadioButton() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.PagerStyleRadioButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PagerStyleRadioButton"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control137(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42725, 613, False})
        Return __ctrl
    End Function

End Class
End Namespace
