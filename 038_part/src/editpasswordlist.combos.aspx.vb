' Fills the Telerik combo boxes on the password list edit page and locks the page's settings when
' the list is linked to a password list template. The two Populate methods read rows into paired
' copy combos, inserting from position 1 and then sorting. QueryPasswordStrengthPolicies and
' QueryPasswordGenerators each load one table and pass it to FillRadComboBox to fill a main combo
' plus ten per-field combos, and redirect to an error page when the table is empty.
' DetermineIfLinkedToTemplate selects the linked template in CopyTemplate, so
' Populate_PasswordListTemplates_Combo has to fill that combo first or there is no item for the
' selection to match.
Imports Telerik.Web.UI

Partial Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The query is keyed on PasswordListID from the query string. When no row comes back, the
    ''' page's controls are left exactly as they were set elsewhere, and only the alert is hidden.
    ''' </summary>
    Public Sub DetermineIfLinkedToTemplate()
        '===========================================================================================================
        ' This sub is used to check whether the password list is linked to a password list template
        ' This is ONLY used if the password list does not contain fields and when it's not a folder either
        ' A function was required as we may incur a call back so that Javasrcipt can prompt the user to 
        ' to make amendments in the template
        '===========================================================================================================
        Dim myTable As New DataTable           ' used to store the records from the DB

        '===========================================================================================================
        ' Check if a template is being used
        myTable = cs_lib.QueryLinkedTemplate(Request.QueryString("PasswordListID"))
        ' Zero rows means the list has no template link, so the alert panel is hidden and nothing
        ' is disabled.
        If myTable.Rows.Count = 0 Then
            LinkedTemplateAlert.Visible = False
        Else
            Dim myRow As DataRow
            LinkedTemplateAlert.Visible = True
            ' Every pass overwrites the alert text and the template selection, so if the query
            ' returns several rows, the last row's name and template ID are the ones shown. The
            ' Enabled assignments repeat on each pass but have the same effect every time.
            For Each myRow In myTable.Rows
                ' InnerHtml renders markup, so the template name from the database is HTML-encoded
                ' before it is placed there.
                LinkedTemplate.InnerHtml = Server.HtmlEncode(myRow.Item("PasswordList").ToString)
                ' The template ID is assigned as an object and converted to the string
                ' SelectedValue expects. It matches an item only if
                ' Populate_PasswordListTemplates_Combo has already added that template's ID as a
                ' value.
                CopyTemplate.SelectedValue = myRow.Item("PasswordListTemplateID")

                ' Both copy pickers are locked so the template link and its copied settings can't
                ' be changed from this page.
                CopyTemplate.Enabled = False
                CopyPasswordList.Enabled = False

                ' From here on, every setting the template governs is made read-only: strength and
                ' generator policies, code page, sync, authentication, export, access rules,
                ' expiry handling and auto-generation scheduling.
                PasswordStrengthComboBox.Enabled = False
                PasswordGeneratorComboBox.Enabled = False
                CodePage.Enabled = False
                SyncPasswordsWith.Enabled = False
                AuthenticationType.Enabled = False
                Password.Enabled = False
                AllowExport.Enabled = False
                TimeBasedAccessRequired.Enabled = False
                HandshakeApprovalRequired.Enabled = False
                PreventPasswordReuseCheckBox.Enabled = False
                PreventPasswordReuse.Enabled = False
                PreventDragDrop.Enabled = False
                PreventBadPasswordUse.Enabled = False
                ProvideAccessReason.Enabled = False
                PreventExpiryDateModification.Enabled = False
                SetExpiryDateOption.Enabled = False
                SetExpiryDate.Enabled = False
                ExpiryDateResetOption.Enabled = False
                ResetExpiryDate.Enabled = False
                AuthenticationPerSession.Enabled = False
                ShowActiveDirectoryActions.Enabled = False
                AutoGenerateExpiredPassword.Enabled = False
                AG_HourRadComboBox.Enabled = False
                AG_MinuteRadComboBox.Enabled = False
                AutoGenerateAddDays.Enabled = False
                AutoGenerateUnlockAD.Enabled = False
                AutoGenerateEmailAlerts.Enabled = False
                ' The standard fields' "show" and "required" toggles are locked, so the field
                ' layout stays as the template defines it.
                UsernameCheckBox.Enabled = False
                UsernameRequiredCheckBox.Enabled = False
                DescriptionCheckBox.Enabled = False
                DescriptionRequiredCheckBox.Enabled = False
                AccountTypeCheckBox.Enabled = False
                AccountTypeRequiredCheckBox.Enabled = False
                URLCheckBox.Enabled = False
                URLRequiredCheckBox.Enabled = False
                PasswordCheckBox.Enabled = False
                PasswordRequiredCheckBox.Enabled = False
                PasswordStrengthCheckBox.Enabled = False
                ExpiryDateCheckBox.Enabled = False
                ExpiryDateRequiredCheckBox.Enabled = False
                NotesCheckBox.Enabled = False
                NotesRequiredCheckBox.Enabled = False
                ' Generic fields 1 to 10 each use the same nine controls: show checkbox, label,
                ' textbox, required flag, field type, strength policy, generator, select values
                ' and radio values. A control added to one generic field needs a matching line
                ' here for all ten.
                GenericField1CheckBox.Enabled = False
                GenericField1Label.Enabled = False
                GenericField1Textbox.Enabled = False
                GenericField1RequiredCheckBox.Enabled = False
                GenField1FieldType.Enabled = False
                GenField1PasswordStrengthPolicy.Enabled = False
                GenField1PasswordGenerator.Enabled = False
                SelectField1Values.Enabled = False
                RadioField1Values.Enabled = False
                GenericField2CheckBox.Enabled = False
                GenericField2Label.Enabled = False
                GenericField2Textbox.Enabled = False
                GenericField2RequiredCheckBox.Enabled = False
                GenField2FieldType.Enabled = False
                GenField2PasswordStrengthPolicy.Enabled = False
                GenField2PasswordGenerator.Enabled = False
                SelectField2Values.Enabled = False
                RadioField2Values.Enabled = False
                GenericField3CheckBox.Enabled = False
                GenericField3Label.Enabled = False
                GenericField3Textbox.Enabled = False
                GenericField3RequiredCheckBox.Enabled = False
                GenField3FieldType.Enabled = False
                GenField3PasswordStrengthPolicy.Enabled = False
                GenField3PasswordGenerator.Enabled = False
                SelectField3Values.Enabled = False
                RadioField3Values.Enabled = False
                GenericField4CheckBox.Enabled = False
                GenericField4Label.Enabled = False
                GenericField4Textbox.Enabled = False
                GenericField4RequiredCheckBox.Enabled = False
                GenField4FieldType.Enabled = False
                GenField4PasswordStrengthPolicy.Enabled = False
                GenField4PasswordGenerator.Enabled = False
                SelectField4Values.Enabled = False
                RadioField4Values.Enabled = False
                GenericField5CheckBox.Enabled = False
                GenericField5Label.Enabled = False
                GenericField5Textbox.Enabled = False
                GenericField5RequiredCheckBox.Enabled = False
                GenField5FieldType.Enabled = False
                GenField5PasswordStrengthPolicy.Enabled = False
                GenField5PasswordGenerator.Enabled = False
                SelectField5Values.Enabled = False
                RadioField5Values.Enabled = False
                GenericField6CheckBox.Enabled = False
                GenericField6Label.Enabled = False
                GenericField6Textbox.Enabled = False
                GenericField6RequiredCheckBox.Enabled = False
                GenField6FieldType.Enabled = False
                GenField6PasswordStrengthPolicy.Enabled = False
                GenField6PasswordGenerator.Enabled = False
                SelectField6Values.Enabled = False
                RadioField6Values.Enabled = False
                GenericField7CheckBox.Enabled = False
                GenericField7Label.Enabled = False
                GenericField7Textbox.Enabled = False
                GenericField7RequiredCheckBox.Enabled = False
                GenField7FieldType.Enabled = False
                GenField7PasswordStrengthPolicy.Enabled = False
                GenField7PasswordGenerator.Enabled = False
                SelectField7Values.Enabled = False
                RadioField7Values.Enabled = False
                GenericField8CheckBox.Enabled = False
                GenericField8Label.Enabled = False
                GenericField8Textbox.Enabled = False
                GenericField8RequiredCheckBox.Enabled = False
                GenField8FieldType.Enabled = False
                GenField8PasswordStrengthPolicy.Enabled = False
                GenField8PasswordGenerator.Enabled = False
                SelectField8Values.Enabled = False
                RadioField8Values.Enabled = False
                GenericField9CheckBox.Enabled = False
                GenericField9Label.Enabled = False
                GenericField9Textbox.Enabled = False
                GenericField9RequiredCheckBox.Enabled = False
                GenField9FieldType.Enabled = False
                GenField9PasswordStrengthPolicy.Enabled = False
                GenField9PasswordGenerator.Enabled = False
                SelectField9Values.Enabled = False
                RadioField9Values.Enabled = False
                GenericField10CheckBox.Enabled = False
                GenericField10Label.Enabled = False
                GenericField10Textbox.Enabled = False
                GenericField10RequiredCheckBox.Enabled = False
                GenField10FieldType.Enabled = False
                GenField10PasswordStrengthPolicy.Enabled = False
                GenField10PasswordGenerator.Enabled = False
                SelectField10Values.Enabled = False
                RadioField10Values.Enabled = False
            Next
        End If
        ' Runs on both branches, so the table from the query is released whether or not a template
        ' was found.
        myTable.Dispose()
    End Sub

    ''' <summary>
    ''' Fills both copy-from-list combos with the password lists the query returns, skipping
    ''' folders. The list being edited is disabled so it can't be picked as its own source.
    ''' </summary>
    Public Sub Populate_PasswordList_Combos()

        Dim myTable As DataTable
        Dim myRow As DataRow
        Dim PasswordList_RadComboBoxItem As RadComboBoxItem
        Dim RadComboBoxItem As RadComboBoxItem
        Dim myName As String

        ' The query gets an array holding a single empty string, the same argument the other
        ' queries in this class receive.
        Dim limitFolderString As String() = {""}
        myTable = cs_lib.QueryPasswordListAccess(limitFolderString)

        ' Add Password Lists
        Dim k As Integer = 1
        ' k starts at 1, so the first Insert needs the combo to hold at least one item already.
        ' Each list is placed after those existing items and after the lists inserted before it.
        For Each myRow In myTable.Rows
            ' Folder is compared as text, so only rows whose value reads exactly "False" are
            ' treated as lists. A null Folder becomes an empty string and that row is skipped too.
            If myRow("Folder").ToString = "False" Then
                PasswordList_RadComboBoxItem = New RadComboBoxItem

                myName = ""
                ' A list at the root is joined with no separator, so "\" and "Servers" give
                ' "\Servers". Deeper lists get " \ " between the parts, so "\Infra" and "Servers"
                ' give "\Infra \ Servers".
                If myRow("TreePath").ToString = "\" Then
                    myName = myRow("TreePath").ToString & myRow("PasswordList")
                Else
                    myName = myRow("TreePath").ToString & " \ " & myRow("PasswordList")
                End If

                PasswordList_RadComboBoxItem.Text = myName
                PasswordList_RadComboBoxItem.Value = myRow("PasswordListID")
                ' The tooltip is the description and a carriage return, followed by the raw tree
                ' path in brackets.
                PasswordList_RadComboBoxItem.ToolTip = myRow("Description") & Chr(13) & "(Tree Path = " & myRow("TreePath").ToString & ")"

                ' Using 2 objects because when you use the same object it removes it from 1 when you put it into the other!
                RadComboBoxItem = New RadComboBoxItem
                RadComboBoxItem.Text = myName
                RadComboBoxItem.Value = myRow("PasswordListID")
                RadComboBoxItem.ToolTip = myRow("Description") & Chr(13) & "(Tree Path = " & myRow("TreePath").ToString & ")"

                ' An empty image name falls back to the app-relative default bullet key. Any other
                ' name is served from the root-relative LookupImages folder.
                If myRow("ImageFileName").ToString = "" Then
                    PasswordList_RadComboBoxItem.ImageUrl = "~/images/bullet_key.png"
                    RadComboBoxItem.ImageUrl = "~/images/bullet_key.png"

                Else
                    PasswordList_RadComboBoxItem.ImageUrl = "/images/LookupImages/" & myRow("ImageFileName").ToString
                    RadComboBoxItem.ImageUrl = "/images/LookupImages/" & myRow("ImageFileName").ToString

                End If

                'Disable current folder from the target combo box
                If myRow("PasswordListID") = Request.QueryString("PasswordListID") Then
                    ' The row's ID is compared late-bound with the query-string value. The list
                    ' being edited stays visible in both combos but can't be chosen as a copy
                    ' source.
                    PasswordList_RadComboBoxItem.Enabled = False
                    RadComboBoxItem.Enabled = False
                End If

                ' Both combos get their own item at the same position k, so the two lists stay in
                ' step before sorting.
                CopyPasswordList.Items.Insert(k, PasswordList_RadComboBoxItem)
                CopyPermissionsPasswordList.Items.Insert(k, RadComboBoxItem)

                k = k + 1

            End If
        Next

        ' SortItems reorders the inserted items using the combo's own sort settings, so the
        ' insertion order by k matters only up to this point.
        CopyPasswordList.DataBind()
        CopyPasswordList.SortItems()

        CopyPermissionsPasswordList.DataBind()
        CopyPermissionsPasswordList.SortItems()

    End Sub

    ''' <summary>
    ''' Fills the two template combos. Unlike the list combos, this one has no folder filter, no
    ''' tree path and no disabled entry. Each item's value is the PasswordListTemplateID that
    ''' DetermineIfLinkedToTemplate later selects.
    ''' </summary>
    Public Sub Populate_PasswordListTemplates_Combo()
        Dim limitFolderString As String() = {""}
        Dim myTable As DataTable
        Dim myRow As DataRow
        Dim PasswordList_RadComboBoxItem As RadComboBoxItem
        Dim RadComboBoxItem As RadComboBoxItem

        myTable = cs_lib.QueryAllPasswordListTemplates(limitFolderString)

        ' Add Password List Templates
        Dim k As Integer = 1
        For Each myRow In myTable.Rows
            PasswordList_RadComboBoxItem = New RadComboBoxItem
            ' The template's display name comes from the PasswordList column. Its value is the
            ' template ID, not a list ID.
            PasswordList_RadComboBoxItem.Text = myRow("PasswordList")
            PasswordList_RadComboBoxItem.Value = myRow("PasswordListTemplateID")
            PasswordList_RadComboBoxItem.ToolTip = myRow("Description")

            ' The image fallback is worked out separately for each of the two item objects.
            ' Changing the image rule means changing both blocks.
            If myRow("ImageFileName").ToString = "" Then
                PasswordList_RadComboBoxItem.ImageUrl = "~/images/bullet_key.png"
            Else
                PasswordList_RadComboBoxItem.ImageUrl = "/images/LookupImages/" & myRow("ImageFileName").ToString
            End If

            RadComboBoxItem = New RadComboBoxItem
            RadComboBoxItem.Text = myRow("PasswordList")
            RadComboBoxItem.Value = myRow("PasswordListTemplateID")
            RadComboBoxItem.ToolTip = myRow("Description")

            If myRow("ImageFileName").ToString = "" Then
                RadComboBoxItem.ImageUrl = "~/images/bullet_key.png"
            Else
                RadComboBoxItem.ImageUrl = "/images/LookupImages/" & myRow("ImageFileName").ToString
            End If

            ' Insert at k starts at position 1, so each template combo needs an existing item at
            ' position 0 before this runs.
            CopyTemplate.Items.Insert(k, PasswordList_RadComboBoxItem)
            CopyPermissionsTemplate.Items.Insert(k, RadComboBoxItem)

            k = k + 1
        Next

        ' Sorting after DataBind orders the templates by the combo's sort settings, replacing the
        ' query order.
        CopyTemplate.DataBind()
        CopyTemplate.SortItems()

        CopyPermissionsTemplate.DataBind()
        CopyPermissionsTemplate.SortItems()

    End Sub

    ''' <summary>
    ''' Loads every strength policy once and reuses the table for the main policy combo and all ten
    ''' generic-field policy combos.
    ''' </summary>
    Public Sub QueryPasswordStrengthPolicies()

        Dim myTable As New DataTable           ' used to store the records from the DB
        Dim limitFolderString As String() = {""}
        myTable = cs_lib.QueryPasswordStrengthPolicy(limitFolderString)


        If myTable.Rows.Count = 0 Then
            ' With no policies the page can't be filled, so the request is sent to the error page.
            ' Response.Redirect ends the response, so the Dispose below doesn't run on this path.
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QueryPasswordStrengthPolicies")
        Else
            ' FillRadComboBox appends items, so calling this method twice on the same request
            ' would list every policy twice in each combo.
            FillRadComboBox(PasswordStrengthComboBox, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField1PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField2PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField3PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField4PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField5PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField6PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField7PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField8PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField9PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField10PasswordStrengthPolicy, myTable, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")

        End If

        myTable.Dispose()

    End Sub

    ''' <summary>
    ''' Works like QueryPasswordStrengthPolicies but for generators. FillRadComboBox also puts a
    ''' "User's Personal Options" entry at the top of each generator combo.
    ''' </summary>
    Public Sub QueryPasswordGenerators()

        Dim myTable As New DataTable           ' used to store the records from the DB
        Dim limitFolderString As String() = {""}
        myTable = cs_lib.QueryPasswordGenerators(limitFolderString)


        If myTable.Rows.Count = 0 Then
            ' Redirects when no generators exist, even though the personal-options entry could
            ' have been offered on its own.
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QueryPasswordGenerators")
        Else
            FillRadComboBox(PasswordGeneratorComboBox, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField1PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField2PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField3PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField4PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField5PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField6PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField7PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField8PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField9PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField10PasswordGenerator, myTable, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
        End If

        myTable.Dispose()

        '===========================================================================================================
        ' Set the previously used policy (if we are returning from the Masterpage to the Home page)
        If Session("PasswordGeneratorID") <> "" Then
            PasswordGeneratorComboBox.SelectedValue = Session("PasswordGeneratorID")
        End If

    End Sub


    ''' <summary>
    ''' Appends one item per table row to the given combo, using the named columns for text, value
    ''' and tooltip. Combos are matched by their ID string, so renaming a generator combo's ID drops
    ''' its extra personal-options entry without any error.
    ''' </summary>
    Private Sub FillRadComboBox(ByVal radComboBox As RadComboBox, ByVal dataTable As DataTable, ByVal myText As String, ByVal myValue As String, ByVal myToolTip As String)
        ' This procedure is called once for each combo box in order to populate it with the indicated data table
        ' so this one procedure works for all the different combo boxes.

        Dim i As Integer

        '===========================================================================================================
        ' Add one extra option for the following radcombos.
        If radComboBox.ID = "PasswordGeneratorComboBox" _
        Or radComboBox.ID = "GenField1PasswordGenerator" _
        Or radComboBox.ID = "GenField2PasswordGenerator" _
        Or radComboBox.ID = "GenField3PasswordGenerator" _
        Or radComboBox.ID = "GenField4PasswordGenerator" _
        Or radComboBox.ID = "GenField4PasswordGenerator" _
        Or radComboBox.ID = "GenField5PasswordGenerator" _
        Or radComboBox.ID = "GenField6PasswordGenerator" _
        Or radComboBox.ID = "GenField7PasswordGenerator" _
        Or radComboBox.ID = "GenField8PasswordGenerator" _
        Or radComboBox.ID = "GenField9PasswordGenerator" _
        Or radComboBox.ID = "GenField10PasswordGenerator" _
        Then
            ' The value "0" marks the choice to use the user's own generator options, which keeps
            ' it apart from the generator IDs loaded from the table.
            Dim RCBI As New RadComboBoxItem With {
                .Text = "User's Personal Options",
                .Value = "0",
                .ToolTip = "Allow the user to use their own Password Generator options for this Password List"
            }

            ' Added before the loop, so this entry always appears ahead of the table rows in the
            ' generator combos.
            radComboBox.Items.Add(RCBI)
        End If

        ' Rows are added in table order after any items the combo already holds. An empty table
        ' adds nothing.
        For i = 0 To dataTable.Rows.Count - 1 ' Zero based index, so < the row count
            ' The text column is converted with ToString, so a null becomes an empty label. The
            ' value column is passed as an object and converted by the constructor's string
            ' parameter.
            Dim RadCboBxItem As New RadComboBoxItem(dataTable.Rows(i).Item(myText).ToString, dataTable.Rows(i).Item(myValue))
            ' The tooltip column is assigned directly, without the ToString conversion the text
            ' column gets.
            RadCboBxItem.ToolTip = dataTable.Rows(i).Item(myToolTip)
            radComboBox.Items.Add(RadCboBxItem)
        Next

    End Sub

End Class
