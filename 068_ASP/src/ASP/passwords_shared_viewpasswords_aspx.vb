' Builds part of the server control tree for the shared password-list view page. Each builder
' method creates one control, stores it in the page member of the same name, applies the
' stylesheet skin and sets fixed properties, then attaches child controls and literal markup in
' render order. Composite builders call the smaller ones, so the options multi-page, the header
' code block, the action divs and the combo boxes are assembled from the bottom up and handed back
' to their callers. Two code blocks replace default child rendering with render delegates that
' write the surrounding HTML and read session values at render time. The header delegate finds its
' children by position, so the order in which they are added must match the indices it renders.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Builds the chart height text box with 400 as its starting text. The control is stored in
        ''' ChartHeight before any property is set, so page code holding that member works with this
        ''' exact instance. The skin is applied before the explicit width, length and text, so these
        ''' local values override any skin defaults. The value stays plain text, so whatever reads
        ''' it has to parse and range-check it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlChartHeight() As TextBox
            Dim result As TextBox
            Dim newTextBox As New TextBox()
            ChartHeight = newTextBox
            newTextBox.ApplyStyleSheetSkin(Me)
            newTextBox.ID = "ChartHeight"
            newTextBox.Width = New Unit(40.0, UnitType.Pixel)
            ' MaxLength only limits what the browser's input element lets a user type. A crafted
            ' post can still send a longer value.
            newTextBox.MaxLength = 100
            newTextBox.Text = "400"
            result = newTextBox
            Return result
        End Function

        ''' <summary>
        ''' Builds the chart settings tab in the order it renders: static markup from the page's
        ''' resource data, the show-charts check box, then the width and height boxes with literal
        ''' captions between them. The page view renders its children in the sequence they were
        ''' added, so moving an add call moves that element on screen.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlChartSettingsPage() As Telerik.Web.UI.RadPageView
            Dim result As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            ChartSettingsPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "ChartSettingsPage"
            Dim showChartsCheckBox As CheckBox
            Dim widthTextBox As TextBox
            Dim heightTextBox As TextBox
            Dim parser As IParserAccessor = pageView
            ' The opening markup of the tab is read from the page's resource data rather than from
            ' a string literal. The two numbers locate that markup within the data and must match
            ' it exactly.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36970, 371, True))
            showChartsCheckBox = __BuildControlCB3_ShowCharts()
            parser.AddParsedSubObject(showChartsCheckBox)
            parser.AddParsedSubObject(New LiteralControl("<br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                        Chart size:&nbsp;&nbsp;Width "))
            widthTextBox = __BuildControlChartWidth()
            parser.AddParsedSubObject(widthTextBox)
            parser.AddParsedSubObject(New LiteralControl(" Height "))
            heightTextBox = __BuildControlChartHeight()
            parser.AddParsedSubObject(heightTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & "                            " & vbCrLf & "                                                    </div>" & vbCrLf & "                                                "))
            result = pageView
            Return result
        End Function

        ''' <summary>
        ''' Assembles the options container at 676 by 250 pixels with a 2-pixel solid border. Five
        ''' page views are built by their own methods and added between literal HTML comments. The
        ''' add order fixes each page's position, so SelectedIndex 0 opens on the password columns
        ''' page, and reordering these calls changes which page a given index selects.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim result As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = multiPage
            multiPage.ApplyStyleSheetSkin(Me)
            multiPage.ID = "RadMultiPage1"
            multiPage.SelectedIndex = 0
            Dim columnsPage As Telerik.Web.UI.RadPageView
            Dim settingsPage As Telerik.Web.UI.RadPageView
            Dim activityPage As Telerik.Web.UI.RadPageView
            Dim pagerPage As Telerik.Web.UI.RadPageView
            Dim chartPage As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor
            multiPage.Width = New Unit(676.0, UnitType.Pixel)
            multiPage.Height = New Unit(250.0, UnitType.Pixel)
            multiPage.CssClass = "multiPage"
            multiPage.BorderStyle = BorderStyle.Solid
            multiPage.BorderWidth = New Unit(2.0, UnitType.Pixel)
            ' FromArgb with three arguments builds an opaque color from red 223, green 233 and
            ' blue 245, which gives a pale blue border.
            multiPage.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
            parser = multiPage
            ' These literal blocks hold only whitespace and HTML comments. They mark in the
            ' rendered output where each tab's page view begins and ends.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            <!-- Beginning of Password Columns Tab -->" & vbCrLf & vbCrLf & "                                                "))
            columnsPage = __BuildControlPasswordsColumnPage()
            parser.AddParsedSubObject(columnsPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            <!-- End of Password Columns Tab -->" & vbCrLf & "                        " & vbCrLf & "                                            <!-- Beginning of Passwords Grid Tab -->" & vbCrLf & "                                                "))
            settingsPage = __BuildControlPasswordSettingsPage()
            parser.AddParsedSubObject(settingsPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            <!-- End of Passwords GridTab -->" & vbCrLf & "                        " & vbCrLf & "                                            <!-- Beginning of Recent Activity Grid Tab -->" & vbCrLf & "                                                "))
            activityPage = __BuildControlRecentActivityPage()
            parser.AddParsedSubObject(activityPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            <!-- End of Recent Activity Grid Tab -->" & vbCrLf & "                        " & vbCrLf & "                                            <!-- Beginning of Pager Style Tab -->" & vbCrLf & "                                            "))
            pagerPage = __BuildControlPagerStylePage()
            parser.AddParsedSubObject(pagerPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                        <!-- End of Pager Style Tab -->" & vbCrLf & vbCrLf & "                                            <!-- Beginning of Chart Settings Tab -->" & vbCrLf & "                                                "))
            chartPage = __BuildControlChartSettingsPage()
            parser.AddParsedSubObject(chartPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            <!-- End of Chart Settings Tab -->" & vbCrLf & "                        " & vbCrLf & "                                    "))
            result = multiPage
            Return result
        End Function

        ''' <summary>
        ''' The cancel link runs showHideScreenOptions in the browser and then returns true, so the
        ''' panel toggles on the client and the postback still goes ahead. Because CausesValidation
        ''' is True, the page's validators run before this click reaches the server, even though it
        ''' is a cancel action.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlCancelSaveOptionsButton() As LinkButton
            Dim result As LinkButton
            Dim newButton As New LinkButton()
            CancelSaveOptionsButton = newButton
            newButton.ApplyStyleSheetSkin(Me)
            newButton.ID = "CancelSaveOptionsButton"
            newButton.CssClass = "stLink"
            newButton.CausesValidation = True
            newButton.OnClientClick = "showHideScreenOptions(); return true;"
            Dim parser As IParserAccessor = newButton
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            result = newButton
            Return result
        End Function

        ''' <summary>
        ''' Uses the same client call and validation setting as the cancel link. Only its ID and
        ''' caption differ, so the server tells the two apart by which button raised the postback.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlSaveOptionsButton() As LinkButton
            Dim result As LinkButton
            Dim newButton As New LinkButton()
            SaveOptionsButton = newButton
            newButton.ApplyStyleSheetSkin(Me)
            newButton.ID = "SaveOptionsButton"
            newButton.CssClass = "stLink"
            newButton.CausesValidation = True
            newButton.OnClientClick = "showHideScreenOptions(); return true;"
            Dim parser As IParserAccessor = newButton
            parser.AddParsedSubObject(New LiteralControl("Save"))
            result = newButton
            Return result
        End Function

        ''' <summary>
        ''' Creates a code block with no child controls. All of its output comes from
        ''' __RenderRadCodeBlock3, so its content is decided again at every render rather than when
        ''' the tree is built.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
            Dim result As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock3 = codeBlock
            codeBlock.ID = "RadCodeBlock3"
            ' Setting a render delegate replaces the block's default child rendering with the
            ' method named here.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock3))
            result = codeBlock
            Return result
        End Function

        ''' <summary>
        ''' Writes leading whitespace and then, only when the session flag is set, a block of markup
        ''' from the page's resource data. Otherwise the block renders nothing but whitespace.
        ''' </summary>
        Private Sub __RenderRadCodeBlock3(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & vbCrLf & "                        ")
            ' The session value is an Object compared with True through late binding. A stored
            ' Boolean True passes. A missing key behaves as the default Boolean, which is False,
            ' so the markup is skipped.
            If Session("NavigatedFromAdministration") = True Then
                Me.WriteUTF8ResourceString(__w, 37341, 282, True)
            End If
        End Sub

        ''' <summary>
        ''' Builds the image placed first in the header block, inside the list heading. TextTop
        ''' alignment and a 2-pixel bottom margin line it up with the heading text beside it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordListImage() As Image
            Dim result As Image
            Dim newImage As New Image()
            PasswordListImage = newImage
            newImage.ApplyStyleSheetSkin(Me)
            newImage.ID = "PasswordListImage"
            newImage.ImageAlign = ImageAlign.TextTop
            CType(newImage, IAttributeAccessor).SetAttribute("style", "margin-bottom: 2px;")
            result = newImage
            Return result
        End Function

        ''' <summary>
        ''' Icon paired with the Admin Access label. The negative top margin nudges it up so it sits
        ''' level with the label text in the right-hand header cell.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPermissionsImage() As Image
            Dim result As Image
            Dim newImage As New Image()
            PermissionsImage = newImage
            newImage.ApplyStyleSheetSkin(Me)
            newImage.ID = "PermissionsImage"
            newImage.ImageUrl = "~/images/useraccount_12x12.png"
            newImage.ImageAlign = ImageAlign.AbsMiddle
            CType(newImage, IAttributeAccessor).SetAttribute("CausesValidation", "false")
            CType(newImage, IAttributeAccessor).SetAttribute("style", "margin-top: -2px; padding-right: 1px;")
            result = newImage
            Return result
        End Function

        ''' <summary>
        ''' The caption is a fixed literal child and the inline style colors it #ff3333, so it
        ''' always renders as red Admin Access text unless its content is changed at run time.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPermissionsLabel() As Label
            Dim result As Label
            Dim newLabel As New Label()
            PermissionsLabel = newLabel
            newLabel.ApplyStyleSheetSkin(Me)
            newLabel.ID = "PermissionsLabel"
            CType(newLabel, IAttributeAccessor).SetAttribute("style", "padding-right: 10px; color: #ff3333;")
            Dim parser As IParserAccessor = newLabel
            parser.AddParsedSubObject(New LiteralControl("Admin Access"))
            result = newLabel
            Return result
        End Function

        ''' <summary>
        ''' Icon paired with the synchronization label. It is pulled up 4 pixels, twice as far as
        ''' the permissions icon, so it aligns with the same text baseline.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlSyncReadyImage() As Image
            Dim result As Image
            Dim newImage As New Image()
            SyncReadyImage = newImage
            newImage.ApplyStyleSheetSkin(Me)
            newImage.ID = "SyncReadyImage"
            newImage.ImageUrl = "~/images/enabled.png"
            newImage.ImageAlign = ImageAlign.AbsMiddle
            CType(newImage, IAttributeAccessor).SetAttribute("CausesValidation", "false")
            CType(newImage, IAttributeAccessor).SetAttribute("style", "margin-top: -4px; padding-right: 1px;")
            result = newImage
            Return result
        End Function

        ''' <summary>
        ''' Fixed-caption label. Its 10-pixel right padding keeps a gap before the guide icon that
        ''' follows it in the header.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlSyncReadyLabel() As Label
            Dim result As Label
            Dim newLabel As New Label()
            SyncReadyLabel = newLabel
            newLabel.ApplyStyleSheetSkin(Me)
            newLabel.ID = "SyncReadyLabel"
            CType(newLabel, IAttributeAccessor).SetAttribute("style", "padding-right: 10px;")
            Dim parser As IParserAccessor = newLabel
            parser.AddParsedSubObject(New LiteralControl("Account Synchronization Ready"))
            result = newLabel
            Return result
        End Function

        ''' <summary>
        ''' Clicking this image calls OpenGuideWindow through a raw onclick attribute. A plain image
        ''' renders as an img element and does not post back, so there is no postback to cancel,
        ''' unlike the link next to it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlViewGuideImage() As Image
            Dim result As Image
            Dim newImage As New Image()
            ViewGuideImage = newImage
            newImage.ApplyStyleSheetSkin(Me)
            newImage.ID = "ViewGuideImage"
            newImage.ImageUrl = "~/images/viewguide.png"
            newImage.ImageAlign = ImageAlign.AbsMiddle
            CType(newImage, IAttributeAccessor).SetAttribute("onclick", "OpenGuideWindow();")
            CType(newImage, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            result = newImage
            Return result
        End Function

        ''' <summary>
        ''' Returning false from the client click stops the link's postback, so only the guide
        ''' window opens. CausesValidation False also keeps validators from running for this
        ''' control.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlViewGuideButton() As LinkButton
            Dim result As LinkButton
            Dim newButton As New LinkButton()
            ViewGuideButton = newButton
            newButton.ApplyStyleSheetSkin(Me)
            newButton.ID = "ViewGuideButton"
            newButton.CssClass = "stLink"
            newButton.CausesValidation = False
            newButton.OnClientClick = "OpenGuideWindow(); return false;"
            Dim parser As IParserAccessor = newButton
            parser.AddParsedSubObject(New LiteralControl("View Guide"))
            result = newButton
            Return result
        End Function

        ''' <summary>
        ''' An ImageButton normally submits the form. Returning false after openMyRadWindow keeps
        ''' the page where it is while the password strength help page opens in a window, with the
        ''' address and two numeric arguments passed as written.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordStrengthImage() As ImageButton
            Dim result As ImageButton
            Dim newButton As New ImageButton()
            PasswordStrengthImage = newButton
            newButton.ApplyStyleSheetSkin(Me)
            newButton.ID = "PasswordStrengthImage"
            newButton.ImageUrl = "~/images/passwordstrength.png"
            newButton.ImageAlign = ImageAlign.AbsMiddle
            newButton.CausesValidation = False
            newButton.OnClientClick = "top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, 610); return false;"
            result = newButton
            Return result
        End Function

        ''' <summary>
        ''' Shares the exact client call with the strength image button, so the icon and the text
        ''' link both open the same help window.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordStrengthButton() As LinkButton
            Dim result As LinkButton
            Dim newButton As New LinkButton()
            PasswordStrengthButton = newButton
            newButton.ApplyStyleSheetSkin(Me)
            newButton.ID = "PasswordStrengthButton"
            newButton.CssClass = "stLink"
            newButton.CausesValidation = False
            newButton.OnClientClick = "top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, 610); return false;"
            Dim parser As IParserAccessor = newButton
            parser.AddParsedSubObject(New LiteralControl("Password Strength Policy"))
            result = newButton
            Return result
        End Function

        ''' <summary>
        ''' Builds the header block's nine children in a fixed order: list image, permissions image
        ''' and label, sync image and label, guide image and link, strength image and link.
        ''' __RenderRadCodeBlock2 reads them back by index 0 through 8. Inserting, removing or
        ''' reordering an add here shifts what each index renders, and having fewer than nine
        ''' children makes that render throw.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim result As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock2 = codeBlock
            codeBlock.ID = "RadCodeBlock2"
            ' The list image is built in its declaration so that it is added first and becomes
            ' Controls(0).
            Dim listImageControl As Image = __BuildControlPasswordListImage()
            Dim permissionsImageControl As Image
            Dim permissionsLabelControl As Label
            Dim syncImageControl As Image
            Dim syncLabelControl As Label
            Dim guideImageControl As Image
            Dim guideButtonControl As LinkButton
            Dim strengthImageControl As ImageButton
            Dim strengthButtonControl As LinkButton
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(listImageControl)
            permissionsImageControl = __BuildControlPermissionsImage()
            parser.AddParsedSubObject(permissionsImageControl)
            permissionsLabelControl = __BuildControlPermissionsLabel()
            parser.AddParsedSubObject(permissionsLabelControl)
            syncImageControl = __BuildControlSyncReadyImage()
            parser.AddParsedSubObject(syncImageControl)
            syncLabelControl = __BuildControlSyncReadyLabel()
            parser.AddParsedSubObject(syncLabelControl)
            guideImageControl = __BuildControlViewGuideImage()
            parser.AddParsedSubObject(guideImageControl)
            guideButtonControl = __BuildControlViewGuideButton()
            parser.AddParsedSubObject(guideButtonControl)
            strengthImageControl = __BuildControlPasswordStrengthImage()
            parser.AddParsedSubObject(strengthImageControl)
            strengthButtonControl = __BuildControlPasswordStrengthButton()
            parser.AddParsedSubObject(strengthButtonControl)
            ' Once the delegate is set, the children are not rendered automatically. Only the ones
            ' the delegate renders explicitly appear in the output.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
            result = codeBlock
            Return result
        End Function

        ''' <summary>
        ''' Writes a one-row table. The left cell holds the h3 heading and the right cell holds the
        ''' status icons and help links. For example, Controls(0), the list image, is drawn inside
        ''' the h3 just before the list name, and Controls(1) through Controls(8) follow in the
        ''' right cell in the order they were added.
        ''' </summary>
        Private Sub __RenderRadCodeBlock2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "                         <table cellpadding=""0"" cellspacing=""0"" style=""width: 100%;"">" & vbCrLf & "                         <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                <h3 class=""passwordList"" style=""padding-bottom: 2px;"">")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write("&nbsp;&nbsp;")
            ' The list name is read from session, converted with CStr and HTML-encoded before it
            ' is written, so characters such as < or & in a list name appear as text instead of
            ' being read as markup.
            __w.Write(HttpUtility.HtmlEncode(CStr(Session("PasswordList"))))
            __w.Write("&nbsp;</h3>" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""padding-top: 9px; text-align: right;"">" & vbCrLf & "                                ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "                                ")
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf & "                                ")
            parameterContainer.Controls(3).RenderControl(__w)
            __w.Write(vbCrLf & "                                ")
            parameterContainer.Controls(4).RenderControl(__w)
            __w.Write(vbCrLf & "                                ")
            parameterContainer.Controls(5).RenderControl(__w)
            __w.Write(vbCrLf & "                                ")
            parameterContainer.Controls(6).RenderControl(__w)
            ' Two non-breaking spaces separate the View Guide link from the strength policy icon
            ' and link that follow it.
            __w.Write("&nbsp;&nbsp;" & vbCrLf & "                                ")
            parameterContainer.Controls(7).RenderControl(__w)
            __w.Write(vbCrLf & "                                ")
            parameterContainer.Controls(8).RenderControl(__w)
            __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                         </tr>" & vbCrLf & "                         </table>" & vbCrLf & "                        " & vbCrLf & "                        " & vbCrLf & "                        ")
        End Sub

        ''' <summary>
        ''' The Add link has no client script and skips validation, so it posts back even when other
        ''' inputs on the page fail their validators.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlAddButton2() As LinkButton
            Dim result As LinkButton
            Dim newButton As New LinkButton()
            AddButton2 = newButton
            newButton.ApplyStyleSheetSkin(Me)
            newButton.ID = "AddButton2"
            newButton.CssClass = "stLink"
            newButton.CausesValidation = False
            Dim parser As IParserAccessor = newButton
            parser.AddParsedSubObject(New LiteralControl("Add"))
            result = newButton
            Return result
        End Function

        ''' <summary>
        ''' Built the same way as the Add link. Its distinct ID and caption are the only things that
        ''' separate its postback from Add's.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlImportButton2() As LinkButton
            Dim result As LinkButton
            Dim newButton As New LinkButton()
            ImportButton2 = newButton
            newButton.ApplyStyleSheetSkin(Me)
            newButton.ID = "ImportButton2"
            newButton.CssClass = "stLink"
            newButton.CausesValidation = False
            Dim parser As IParserAccessor = newButton
            parser.AddParsedSubObject(New LiteralControl("Import"))
            result = newButton
            Return result
        End Function

        ''' <summary>
        ''' Inline div that keeps the Add and Import links on one line with the neighboring actions.
        ''' Each link is followed by a pipe separator, including the last one, so whatever comes
        ''' after the div is set off in the same way.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlModifyActions2() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            ModifyActions2 = div
            div.ID = "ModifyActions2"
            CType(div, IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim addButton As LinkButton
            Dim importButton As LinkButton
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            addButton = __BuildControlAddButton2()
            parser.AddParsedSubObject(addButton)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                "))
            importButton = __BuildControlImportButton2()
            parser.AddParsedSubObject(importButton)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
            result = div
            Return result
        End Function

        ''' <summary>
        ''' Has no OnClientClick, so a click goes straight to a postback without validation.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlDocumentsButton2() As LinkButton
            Dim result As LinkButton
            Dim newButton As New LinkButton()
            DocumentsButton2 = newButton
            newButton.ApplyStyleSheetSkin(Me)
            newButton.ID = "DocumentsButton2"
            newButton.CssClass = "stLink"
            newButton.CausesValidation = False
            Dim parser As IParserAccessor = newButton
            parser.AddParsedSubObject(New LiteralControl("Documents"))
            result = newButton
            Return result
        End Function

        ''' <summary>
        ''' openPasswordListPermalink runs in the browser, and return false cancels the postback, so
        ''' this link makes no server round trip.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPermalinkButton2() As LinkButton
            Dim result As LinkButton
            Dim newButton As New LinkButton()
            PermalinkButton2 = newButton
            newButton.ApplyStyleSheetSkin(Me)
            newButton.ID = "PermalinkButton2"
            newButton.CssClass = "stLink"
            newButton.CausesValidation = False
            newButton.OnClientClick = "openPasswordListPermalink(); return false;"
            Dim parser As IParserAccessor = newButton
            parser.AddParsedSubObject(New LiteralControl("Permalink"))
            result = newButton
            Return result
        End Function

        ''' <summary>
        ''' The first combo item works as a prompt. It is italic and has no Value, unlike the action
        ''' items below it, which each carry a Value.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control129() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Grid Layout Actions..."
            item.Font.Italic = True
            result = item
            Return result
        End Function

        ''' <summary>
        ''' An empty separator item. Separators cannot be selected, so it only divides the prompt
        ''' from the actions.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control130() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = ""
            item.IsSeparator = True
            result = item
            Return result
        End Function

        ''' <summary>
        ''' The Value "Save" sets the save action apart from the numeric record-count items that
        ''' follow it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control131() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Save Grid Layout"
            item.Value = "Save"
            item.ImageUrl = "/images/savegridlayout.png"
            result = item
            Return result
        End Function

        ''' <summary>
        ''' For the reset items, the Value is the number in the caption: 10 here, then 15 and 20 in
        ''' the next two builders.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control132() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 10 Records"
            item.Value = "10"
            item.ImageUrl = "/images/records_10.png"
            result = item
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control133() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 15 Records"
            item.Value = "15"
            item.ImageUrl = "/images/records_15.png"
            result = item
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control134() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 20 Records"
            item.Value = "20"
            item.ImageUrl = "/images/records_20.png"
            result = item
            Return result
        End Function

        ''' <summary>
        ''' The Value "0" goes with the caption Reset to All Records, so zero stands for all records
        ''' in this list rather than a count of nothing.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control135() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to All Records"
            item.Value = "0"
            item.ImageUrl = "/images/records_25.png"
            result = item
            Return result
        End Function

        ''' <summary>
        ''' Fills the combo's item collection in display order: prompt at index 0, separator at 1,
        ''' Save at 2, then the 10, 15, 20 and all-records items at 3 through 6.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control128(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim headerItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control129()
            __ctrl.Add(headerItem)
            Dim separatorItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control130()
            __ctrl.Add(separatorItem)
            Dim saveItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control131()
            __ctrl.Add(saveItem)
            Dim tenItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control132()
            __ctrl.Add(tenItem)
            Dim fifteenItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control133()
            __ctrl.Add(fifteenItem)
            Dim twentyItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control134()
            __ctrl.Add(twentyItem)
            Dim allItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control135()
            __ctrl.Add(allItem)
        End Sub

        ''' <summary>
        ''' Combo for grid layout actions, 150 pixels wide. AutoPostBack makes each accepted
        ''' selection post back. GridActionsIndexChanging is named as the client handler for the
        ''' changing event, which runs in the browser before that postback. Items are added after
        ''' the properties are set.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlGridActionsComboBox2() As Telerik.Web.UI.RadComboBox
            Dim result As Telerik.Web.UI.RadComboBox
            Dim comboBox As New Telerik.Web.UI.RadComboBox()
            GridActionsComboBox2 = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "GridActionsComboBox2"
            ' The skin name is set after ApplyStyleSheetSkin, so this explicit value overrides any
            ' stylesheet skin default.
            comboBox.Skin = "Windows7"
            comboBox.Width = New Unit(150.0, UnitType.Pixel)
            comboBox.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            comboBox.AutoPostBack = True
            __BuildControl__control128(comboBox.Items)
            result = comboBox
            Return result
        End Function

        ''' <summary>
        ''' Inline wrapper that holds only the grid actions combo, so the combo sits on the same
        ''' line as the other action groups and can be addressed through the GridActions2 member.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlGridActions2() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GridActions2 = div
            div.ID = "GridActions2"
            CType(div, IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim comboBox As Telerik.Web.UI.RadComboBox
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            comboBox = __BuildControlGridActionsComboBox2()
            parser.AddParsedSubObject(comboBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            result = div
            Return result
        End Function

        ''' <summary>
        ''' Prompt item for a second action list. Like the grid-actions prompt, it has italic text
        ''' and no Value.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control137() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "List Administrator Actions..."
            item.Font.Italic = True
            result = item
            Return result
        End Function

        ''' <summary>
        ''' A separator that also carries caption text and a 5-pixel height. Because it is a
        ''' separator, it cannot be selected even though it has text.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control138() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password List Actions"
            item.IsSeparator = True
            item.Height = New Unit(5.0, UnitType.Pixel)
            result = item
            Return result
        End Function

        ''' <summary>
        ''' "Permissions" is the value the combo reports as selected when this item is chosen, and
        ''' it is shown with its own action icon.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control139() As Telerik.Web.UI.RadComboBoxItem
            Dim result As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "View Password List Permissions"
            item.Value = "Permissions"
            item.ImageUrl = "/images/action_permissions.png"
            result = item
            Return result
        End Function

    End Class

End Namespace
