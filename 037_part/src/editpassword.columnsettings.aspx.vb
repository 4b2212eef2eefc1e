Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Web
Imports Telerik.Web.UI

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState
    ''' <summary>
    ''' Configures the edit form from the column settings of the password list named by the
    ''' PasswordListID query value. With no settings row, a fixed default layout is used. Otherwise
    ''' each row's settings set visibility, required markers, validators and custom-field inputs.
    ''' Any exception in here sends the user to the error page rather than propagating.
    ''' </summary>
    Public Sub ApplyColumnSettings()
        ' The table is created up front, so the Finally has an object to dispose if the query
        ' throws before assignment.
        Dim dtPasswordListColumnSettings As New DataTable
        ' Serves as the For Each loop variable below. It holds each settings row in turn and means
        ' nothing outside that loop.
        Dim drPasswordListColumnSettings As DataRow
        ' Each array gets one settings column split on semicolons and is overwritten on every pass
        ' of the row loop. The standard columns are read only at parts 0 and 1, and
        ' PasswordStrength only at part 0. The generic-field arrays are also read at parts 2, 3
        ' and 5, and at part 6 for the select and radio types.
        Dim UserName_Settings(), Description_Settings(), AccountType_Settings(), URL_Settings(), Password_Settings(), PasswordStrength_Settings(), ExpiryDate_Settings(), Notes_Settings(), GenericField1_Settings(), GenericField2_Settings(), GenericField3_Settings(), GenericField4_Settings(), GenericField5_Settings(), GenericField6_Settings(), GenericField7_Settings(), GenericField8_Settings(), GenericField9_Settings(), GenericField10_Settings() As String


        ' One Try covers everything from the query to the last control update. A failure at any
        ' step, even halfway through a row, keeps the controls already set and passes to the Catch
        ' redirect.
        Try
            ' The returned table replaces the empty one made at the declaration. The Finally
            ' disposes whichever table the variable holds at that moment. The query value is
            ' passed as read, so a missing PasswordListID reaches the query as Nothing.
            dtPasswordListColumnSettings = QueryPasswordListColumnSettings(Request.QueryString("PasswordListID"))

            ' No settings are stored for this list. The default shows the standard fields, hides
            ' account type and all ten generic fields, and makes nothing required, with the
            ' password comparison off as well.
            If dtPasswordListColumnSettings.Rows.Count = 0 Then
                ' The title row is shown in both branches, because no settings column controls it.
                TitleDiv.Visible = True
                ' This branch resets only the controls it names. PasswordStrengthVisible,
                ' StrengthStatus and the generic fields' labels, types, generator IDs and
                ' visibility checkboxes keep the values that markup or view state gave them.
                UserNameDiv.Visible = True
                ' The Boolean True is stored here as the text "True".
                UsernameVisible.Text = True
                ' Here and below, each required marker and its validator are set as a pair, so the
                ' form marks as required exactly the fields it checks.
                UserName_Required.Visible = False
                UserName_RequiredFieldValidator.Enabled = False
                ' Description is shown and optional in the default layout, like URL, expiry date
                ' and notes below.
                DescriptionDiv.Visible = True
                Description_Required.Visible = False
                Description_RequiredFieldValidator.Enabled = False
                ' Account type is the only standard field hidden by default. Its validator is off
                ' too, so the hidden field cannot stop a submit.
                AccountTypeDiv.Visible = False
                AccountType_Required.Visible = False
                AccountType_RequiredFieldValidator.Enabled = False
                ' URL is shown with no required marker and no validator.
                URLDiv.Visible = True
                URL_Required.Visible = False
                URL_RequiredFieldValidator.Enabled = False
                ' PasswordDiv is shown, and PasswordVisible below stores the same flag as the text
                ' "True". The settings branch writes part 0 into PasswordVisible exactly as stored
                ' instead.
                PasswordDiv.Visible = True
                PasswordVisible.Text = True
                Password_Required.Visible = False
                Password_RequiredFieldValidator.Enabled = False
                ' The confirm box is still shown on the next line, so in this layout
                ' CompareValidator1 does not reject a confirmation that differs from the password.
                CompareValidator1.Enabled = False
                ' The confirm box's validator is also off, so an empty confirmation passes here.
                ConfirmPasswordDiv.Visible = True
                ConfirmPassword_Required.Visible = False
                ConfirmPassword_RequiredFieldValidator.Enabled = False
                ' The strength row is shown, but PasswordComplianceStrengthDiv, StrengthStatusDiv,
                ' StrengthStatus and PasswordStrengthVisible are not touched in this branch. The
                ' settings branch sets every one of these except StrengthStatusDiv on each row.
                PasswordStrengthDiv.Visible = True
                ' The expiry date row is shown, and its marker and validator are switched off
                ' next.
                ExpiryDateDiv.Visible = True

                ExpiryDate_Required.Visible = False
                ExpiryDate_RequiredFieldValidator.Enabled = False
                ' Notes is shown, but the Notes tab in RadTabStrip1 is not touched in this branch
                ' and keeps its visibility from markup.
                NotesDiv.Visible = True
                Notes_Required.Visible = False
                Notes_RequiredFieldValidator.Enabled = False
                ' All ten generic fields are hidden and made optional. Their type texts and labels
                ' are not set here. CheckPasswordButton_Click reads GenericField1FieldType and its
                ' siblings, and AddAuditLink_Click reads GenericField1Label and its siblings, so
                ' both see whatever markup or view state left there.
                GenericField1Div.Visible = False

                GenericField1_Required.Visible = False
                GenericField1_RequiredFieldValidator.Enabled = False
                ' Fields 2 to 10 get the same three settings as field 1: div hidden, marker
                ' hidden, validator off.
                GenericField2Div.Visible = False

                GenericField2_Required.Visible = False
                GenericField2_RequiredFieldValidator.Enabled = False
                GenericField3Div.Visible = False

                GenericField3_Required.Visible = False
                GenericField3_RequiredFieldValidator.Enabled = False
                GenericField4Div.Visible = False

                GenericField4_Required.Visible = False
                GenericField4_RequiredFieldValidator.Enabled = False
                GenericField5Div.Visible = False

                GenericField5_Required.Visible = False
                GenericField5_RequiredFieldValidator.Enabled = False
                GenericField6Div.Visible = False

                GenericField6_Required.Visible = False
                GenericField6_RequiredFieldValidator.Enabled = False
                GenericField7Div.Visible = False

                GenericField7_Required.Visible = False
                GenericField7_RequiredFieldValidator.Enabled = False
                GenericField8Div.Visible = False

                GenericField8_Required.Visible = False
                GenericField8_RequiredFieldValidator.Enabled = False
                GenericField9Div.Visible = False

                GenericField9_Required.Visible = False
                GenericField9_RequiredFieldValidator.Enabled = False
                GenericField10Div.Visible = False

                GenericField10_Required.Visible = False
                GenericField10_RequiredFieldValidator.Enabled = False
            Else

                ' Each row is applied in full. With more than one row, the last row decides
                ' visibility, labels and flags, while select and radio choices pile up across
                ' rows.
                For Each drPasswordListColumnSettings In dtPasswordListColumnSettings.Rows
                    ' This runs once per settings row, and the title stays visible whatever the
                    ' row holds.
                    TitleDiv.Visible = True

                    ' Each settings column is a semicolon-separated string read by position: 0
                    ' visible, 1 required, 2 label, 3 field type, 5 password generator ID, 6
                    ' comma-separated choices. For example "True;False;Region;4;;7;North,South"
                    ' gives visible "True", required "False", label "Region", type "4", generator
                    ' ID "7" and choices "North,South". A semicolon inside a label shifts every
                    ' later part. The column value is late-bound, so a DBNull column has no Split
                    ' and throws into the Catch.
                    UserName_Settings = drPasswordListColumnSettings.Item("UserName_Settings").Split(";")
                    ' A column name missing from the table throws ArgumentException when read, and
                    ' the Catch turns that into the error-page redirect.
                    Description_Settings = drPasswordListColumnSettings.Item("Description_Settings").Split(";")
                    ' Account type parts 0 and 1 feed its div, its marker and the guarded
                    ' validator further down.
                    AccountType_Settings = drPasswordListColumnSettings.Item("AccountType_Settings").Split(";")

                    ' An empty settings string splits into one empty element, so the later read of
                    ' part 1 throws IndexOutOfRangeException.
                    URL_Settings = drPasswordListColumnSettings.Item("URL_Settings").Split(";")

                    ' Password part 0 drives the password div, the confirm box, the compare
                    ' validator and, through the strength checks, the strength rows. Part 1 drives
                    ' the required state of both the password and its confirmation.
                    Password_Settings = drPasswordListColumnSettings.Item("Password_Settings").Split(";")
                    ' Only part 0 of the strength column is read, and any further parts are
                    ' ignored.
                    PasswordStrength_Settings = drPasswordListColumnSettings.Item("PasswordStrength_Settings").Split(";")
                    ' Expiry date uses parts 0 and 1 in the same way as URL.
                    ExpiryDate_Settings = drPasswordListColumnSettings.Item("ExpiryDate_Settings").Split(";")

                    ' Notes part 0 is applied to both the notes div and the Notes tab.
                    Notes_Settings = drPasswordListColumnSettings.Item("Notes_Settings").Split(";")
                    ' The generic-field columns are the only ones read past part 1: the label at
                    ' 2, the type at 3, the generator ID at 5 and the choices at 6. Part 4 is read
                    ' nowhere in this method.
                    GenericField1_Settings = drPasswordListColumnSettings.Item("GenericField1_Settings").Split(";")
                    GenericField2_Settings = drPasswordListColumnSettings.Item("GenericField2_Settings").Split(";")
                    GenericField3_Settings = drPasswordListColumnSettings.Item("GenericField3_Settings").Split(";")
                    GenericField4_Settings = drPasswordListColumnSettings.Item("GenericField4_Settings").Split(";")
                    GenericField5_Settings = drPasswordListColumnSettings.Item("GenericField5_Settings").Split(";")
                    GenericField6_Settings = drPasswordListColumnSettings.Item("GenericField6_Settings").Split(";")
                    GenericField7_Settings = drPasswordListColumnSettings.Item("GenericField7_Settings").Split(";")
                    GenericField8_Settings = drPasswordListColumnSettings.Item("GenericField8_Settings").Split(";")
                    GenericField9_Settings = drPasswordListColumnSettings.Item("GenericField9_Settings").Split(";")
                    GenericField10_Settings = drPasswordListColumnSettings.Item("GenericField10_Settings").Split(";")



                    ' Part 5 is read for all ten generic fields, shown or hidden. Every
                    ' GenericField settings string therefore needs at least six parts. A shorter
                    ' one throws IndexOutOfRangeException and ends on the error page.
                    GenericField1PasswordGeneratorID.Text = GenericField1_Settings(5)
                    ' The generator IDs are copied as raw text. Nothing here checks that they are
                    ' numeric, and an empty part 5 gives an empty ID.
                    GenericField2PasswordGeneratorID.Text = GenericField2_Settings(5)
                    GenericField3PasswordGeneratorID.Text = GenericField3_Settings(5)
                    GenericField4PasswordGeneratorID.Text = GenericField4_Settings(5)
                    GenericField5PasswordGeneratorID.Text = GenericField5_Settings(5)
                    GenericField6PasswordGeneratorID.Text = GenericField6_Settings(5)
                    GenericField7PasswordGeneratorID.Text = GenericField7_Settings(5)
                    GenericField8PasswordGeneratorID.Text = GenericField8_Settings(5)
                    GenericField9PasswordGeneratorID.Text = GenericField9_Settings(5)
                    GenericField10PasswordGeneratorID.Text = GenericField10_Settings(5)

                    ' The visible flag is converted to Boolean and kept in the checkbox. The
                    ' per-field blocks below test the checkbox, not the string, so these
                    ' assignments must run before them. Text that does not convert to Boolean,
                    ' such as an empty part, throws InvalidCastException.
                    GenericField1_Visible.Checked = GenericField1_Settings(0)
                    ' The checkbox gets the part after conversion to Boolean, so "True" and "true"
                    ' both check it.
                    GenericField2_Visible.Checked = GenericField2_Settings(0)
                    GenericField3_Visible.Checked = GenericField3_Settings(0)
                    GenericField4_Visible.Checked = GenericField4_Settings(0)
                    GenericField5_Visible.Checked = GenericField5_Settings(0)
                    GenericField6_Visible.Checked = GenericField6_Settings(0)
                    GenericField7_Visible.Checked = GenericField7_Settings(0)
                    GenericField8_Visible.Checked = GenericField8_Settings(0)
                    GenericField9_Visible.Checked = GenericField9_Settings(0)
                    GenericField10_Visible.Checked = GenericField10_Settings(0)

                    ' The field type is kept as text. Each Select Case below compares it with
                    ' integer cases, so it must be numeric text, and non-numeric text throws on
                    ' the comparison. A number outside 1 to 6 matches no case, and the input divs
                    ' and ControlToValidate stay as the markup sets them.
                    GenericField1FieldType.Text = GenericField1_Settings(3)
                    ' These type texts are what CheckPasswordButton_Click later compares with "1",
                    ' "4" and "5" to choose the text box, the combo or the radio list as the
                    ' source of the domain or host.
                    GenericField2FieldType.Text = GenericField2_Settings(3)
                    GenericField3FieldType.Text = GenericField3_Settings(3)
                    GenericField4FieldType.Text = GenericField4_Settings(3)
                    GenericField5FieldType.Text = GenericField5_Settings(3)
                    GenericField6FieldType.Text = GenericField6_Settings(3)
                    GenericField7FieldType.Text = GenericField7_Settings(3)
                    GenericField8FieldType.Text = GenericField8_Settings(3)
                    GenericField9FieldType.Text = GenericField9_Settings(3)
                    GenericField10FieldType.Text = GenericField10_Settings(3)

                    ' The div gets the value converted to Boolean, while UsernameVisible gets the
                    ' stored text unchanged. In the empty-table branch it gets "True", converted
                    ' from the Boolean.
                    UserNameDiv.Visible = UserName_Settings(0)
                    ' Because the text is copied unchanged, a stored "true" stays lowercase here
                    ' while the div above still becomes visible.
                    UsernameVisible.Text = UserName_Settings(0)
                    ' The marker and the validator each convert the same part 1 text to Boolean.
                    ' Within one row they end in the same state.
                    UserName_Required.Visible = UserName_Settings(1)
                    UserName_RequiredFieldValidator.Enabled = UserName_Settings(1)

                    ' Unlike account type, the description validator follows part 1 whatever part
                    ' 0 says.
                    DescriptionDiv.Visible = Description_Settings(0)
                    Description_Required.Visible = Description_Settings(1)
                    Description_RequiredFieldValidator.Enabled = Description_Settings(1)

                    ' The account type div and its marker follow parts 0 and 1 directly. Only the
                    ' validator is gated on visibility below.
                    AccountTypeDiv.Visible = AccountType_Settings(0)
                    AccountType_Required.Visible = AccountType_Settings(1)
                    ' The account type validator is enabled only while the field is shown. A
                    ' hidden account type marked required never turns its validator on.
                    If AccountType_Settings(0) = True Then
                        ' For example, "True;True" shows the field and enables the validator.
                        ' "False;True" hides the field and leaves the validator off, while the
                        ' marker control on the line above is still set visible.
                        AccountType_RequiredFieldValidator.Enabled = AccountType_Settings(1)
                    Else
                        ' The Boolean comparison above converts part 0, so text such as "False" or
                        ' "0" lands here.
                        AccountType_RequiredFieldValidator.Enabled = False
                    End If

                    ' URL follows the plain pattern: part 0 sets the div, and part 1 sets both the
                    ' marker and the validator, with no gating between them.
                    URLDiv.Visible = URL_Settings(0)
                    URL_Required.Visible = URL_Settings(1)
                    URL_RequiredFieldValidator.Enabled = URL_Settings(1)


                    ' PasswordDiv gets part 0 converted to Boolean, while PasswordVisible on the
                    ' next line keeps the stored text as it is.
                    PasswordDiv.Visible = Password_Settings(0)
                    PasswordVisible.Text = Password_Settings(0)

                    ' Password has no separate confirm column, so the required state of both boxes
                    ' comes from this one part 1.
                    Password_Required.Visible = Password_Settings(1)
                    Password_RequiredFieldValidator.Enabled = Password_Settings(1)

                    ' The compare validator and the confirm box follow the password's visible
                    ' flag. The confirm box's required marker and validator follow the password's
                    ' required flag.
                    CompareValidator1.Enabled = Password_Settings(0)
                    ' For example, "False;True" hides the confirm box and turns CompareValidator1
                    ' off, yet the lines above and below still enable both required validators
                    ' from part 1.
                    ConfirmPasswordDiv.Visible = Password_Settings(0)
                    ConfirmPassword_Required.Visible = Password_Settings(1)
                    ConfirmPassword_RequiredFieldValidator.Enabled = Password_Settings(1)

                    ' Hides the strength and status rows when the password itself is hidden. The
                    ' strength block below runs afterwards and keeps PasswordStrengthDiv and
                    ' PasswordComplianceStrengthDiv off too whenever the password is hidden.
                    If Password_Settings(0) = False Then
                        ' These rows are hidden only in this branch. When the password is shown,
                        ' StrengthStatusDiv, line1 and line2 keep what markup or an earlier row
                        ' left, because no later code sets them back to visible.
                        PasswordStrengthDiv.Visible = False
                        ' PasswordComplianceStrengthDiv is hidden here and again in the strength
                        ' block below, so the two checks agree whenever the password is hidden.
                        PasswordComplianceStrengthDiv.Visible = False

                        StrengthStatusDiv.Visible = False
                        line1.Visible = False
                        line2.Visible = False

                    End If

                    ' Comparing the stored text with False converts it to Boolean, so it must be
                    ' text such as "True" or "False". PasswordStrengthVisible gets the Boolean as
                    ' text, "True" or "False".
                    If PasswordStrength_Settings(0) = False OrElse Password_Settings(0) = False Then
                        ' For example, strength part "False" with password part "True" hides both
                        ' strength divs and shortens the caption to "Status:".
                        PasswordStrengthDiv.Visible = False
                        PasswordComplianceStrengthDiv.Visible = False
                        ' PasswordStrengthVisible ends as the text "False" whenever either flag is
                        ' off.
                        PasswordStrengthVisible.Text = False
                        ' The &nbsp; entity is HTML. A Label writes its text without encoding, so
                        ' it renders as a non-breaking space after the caption.
                        StrengthStatus.Text = "Status:&nbsp;"
                    Else
                        ' Both strength divs appear only when the strength flag and the password
                        ' flag are both true.
                        PasswordStrengthDiv.Visible = True
                        PasswordComplianceStrengthDiv.Visible = True
                        PasswordStrengthVisible.Text = True
                        ' The longer caption "Strength Status:" is used only when the strength
                        ' meter is shown.
                        StrengthStatus.Text = "Strength Status:&nbsp;"
                    End If

                    ' Expiry date follows part 0 for its div, and part 1 for its marker and
                    ' validator.
                    ExpiryDateDiv.Visible = ExpiryDate_Settings(0)
                    ExpiryDate_Required.Visible = ExpiryDate_Settings(1)
                    ExpiryDate_RequiredFieldValidator.Enabled = ExpiryDate_Settings(1)

                    ' NotesDiv and the Notes tab take the same part 0, so the tab and the content
                    ' behind it are hidden or shown together.
                    NotesDiv.Visible = Notes_Settings(0)
                    ' The Notes tab is found by its displayed text. If that text changes in
                    ' markup, FindTabByText returns Nothing, the Visible assignment throws, and
                    ' the user lands on the error page.
                    CType(RadTabStrip1.FindTabByText("Notes"), ControlItem).Visible = Notes_Settings(0)
                    ' The notes marker and validator follow part 1 whether or not the notes are
                    ' shown.
                    Notes_Required.Visible = Notes_Settings(1)
                    Notes_RequiredFieldValidator.Enabled = Notes_Settings(1)


                    ' This test reads the checkbox set from part 0 earlier, so the visible branch
                    ' and the checkbox state always agree for field 1.
                    If GenericField1_Visible.Checked = True Then
                        ' An empty label keeps the default caption and leaves the validator's
                        ' ErrorMessage as set in markup. Only a custom label rewrites the message,
                        ' for example to "Region is a required field".
                        If GenericField1_Settings(2) = "" Then
                            ' This default caption is what AddAuditLink_Click wraps in parentheses
                            ' for a copied generic password, giving "(Generic Field 1)". A custom
                            ' label such as "PIN" gives "(PIN)" instead.
                            GenericField1Label.Text = "Generic Field 1"
                        Else
                            GenericField1Label.Text = GenericField1_Settings(2)
                            GenericField1_RequiredFieldValidator.ErrorMessage = GenericField1_Settings(2) & " is a required field"
                        End If
                        ' The div is shown only in this branch and hidden in the Else branch, so
                        ' part 0 alone decides whether field 1 appears.
                        GenericField1Div.Visible = True

                        ' The required marker and validator follow part 1 only inside this visible
                        ' branch. The hidden branch below forces both off.
                        GenericField1_Required.Visible = GenericField1_Settings(1)
                        ' For example, part 1 "True" enables the validator, and the type below
                        ' then chooses which input it checks.
                        GenericField1_RequiredFieldValidator.Enabled = GenericField1_Settings(1)

                        ' Type codes: 1 text, 2 free text, 3 password, 4 select, 5 radio, 6 date.
                        ' Each case shows exactly one input div and points the required validator
                        ' at that input's ID. The IDs are plain strings, so renaming an input in
                        ' markup needs the matching string here.
                        Select Case (GenericField1FieldType.Text)
                            ' The case values are integers, so the type text is compared as a
                            ' number, and "01" also matches Case 1. CheckPasswordButton_Click
                            ' compares the same text with "1" as a string, so it would not read
                            ' "01" as a text box.
                            Case 1
                                GenericField1TextDiv.Visible = True
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                ' ControlToValidate takes a control ID. With type 1 and part 1
                                ' "True", an empty GenericField1 text box fails validation.
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1"
                            ' Free text is a separate input from the plain text box and has its
                            ' own ID, so the validator is moved to it.
                            Case 2
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = True
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1FreeText"
                            ' The password type shows the GenericField1Password input. Its
                            ' generator ID was already copied from part 5 above, whatever the
                            ' type.
                            Case 3
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = True
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Password"
                            Case 4
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = True
                                GenericField1RadioDiv.Visible = False
                                ' The combo div is shown first, and its items are then built from
                                ' part 6.
                                GenericField1DateDiv.Visible = False

                                ' Part 6 is read only for select and radio types, so those need at
                                ' least seven parts. Choices are split on commas with no trimming
                                ' and no removal of blanks. For example, "North, South," gives
                                ' "North", " South" and an empty last item, and an empty part 6
                                ' gives one empty item. A choice cannot contain a comma.
                                Dim SelectArray1() As String = GenericField1_Settings(6).Split(",")
                                ' Despite its name, arraysize is the index of the current choice.
                                ' It runs from 0 to one less than the number of choices.
                                Dim arraysize As Integer
                                arraysize = 0
                                ' Split returns at least one element, so this loop runs at least
                                ' once, even for an empty part 6.
                                While arraysize < SelectArray1.Count

                                    Dim combo As New RadComboBoxItem()

                                    ' Text and value are the same string. When field 1 holds the
                                    ' domain or host, the SelectedValue that
                                    ' CheckPasswordButton_Click reads is therefore the choice
                                    ' exactly as shown, such as "corp".
                                    Dim comboitem As New RadComboBoxItem(SelectArray1(arraysize).ToString, SelectArray1(arraysize).ToString)
                                    ' Items are appended to whatever the combo already holds. A
                                    ' second settings row, or a second call of this method, adds
                                    ' the same choices again.
                                    GenericField1Select.Items.Add(comboitem)

                                    arraysize += 1
                                End While
                                ' The validator is pointed at the combo's ID only after the items
                                ' are in place.
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Select"
                            Case 5
                                ' Type 5 shows the radio list and hides the other five inputs.
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = True
                                GenericField1DateDiv.Visible = False

                                ' The radio list reads the same part 6 as the combo, and the same
                                ' comma rules apply.
                                Dim SelectArray1() As String = GenericField1_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray1.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray1(arraysize).ToString
                                    someitem.Value = SelectArray1(arraysize).ToString

                                    ' The first option is preselected, so the radio list starts
                                    ' with a value chosen.
                                    If arraysize = 0 Then
                                        ' For example, choices "North,South" give two radio items
                                        ' with "North" selected.
                                        someitem.Selected = True
                                    End If

                                    ' Items are appended to the list, so a second settings row
                                    ' adds another set of options after the first, each set with
                                    ' its own first item marked selected.
                                    GenericField1Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                ' Because the first option is preselected, a required radio field
                                ' passes as long as that first choice has a value. An empty part 6
                                ' gives one blank, selected item, and a required validator treats
                                ' that as empty.
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Radio"
                            Case 6
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = True
                                ' Type 6 shows the date input and points the validator at
                                ' "GenericField1Date".
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Date"

                        End Select
                    Else
                        ' A hidden custom field is never required, whatever part 1 says.
                        GenericField1Div.Visible = False

                        ' The input divs and ControlToValidate are not changed when the field is
                        ' hidden. They keep their earlier state, and the outer div hides them all.
                        GenericField1_Required.Visible = False
                        GenericField1_RequiredFieldValidator.Enabled = False
                    End If


                    ' Generic field 2 follows the same rules as generic field 1, using
                    ' GenericField2_Settings and the GenericField2 controls.
                    If GenericField2_Visible.Checked = True Then
                        ' For example, "True;False;;1;;;" keeps the caption "Generic Field 2" and
                        ' the markup error message, shows the text input and leaves the field
                        ' optional.
                        If GenericField2_Settings(2) = "" Then
                            GenericField2Label.Text = "Generic Field 2"
                        Else
                            GenericField2Label.Text = GenericField2_Settings(2)
                            ' The message changes only for a custom label. With an empty label,
                            ' the validator keeps whatever message it already has, which may be
                            ' one that an earlier row set.
                            GenericField2_RequiredFieldValidator.ErrorMessage = GenericField2_Settings(2) & " is a required field"
                        End If
                        GenericField2Div.Visible = True

                        ' For example, part 1 "False" hides the marker and disables the validator,
                        ' whatever type is chosen below.
                        GenericField2_Required.Visible = GenericField2_Settings(1)
                        GenericField2_RequiredFieldValidator.Enabled = GenericField2_Settings(1)

                        ' When field 2 holds the domain or host, CheckPasswordButton_Click reads
                        ' GenericField2, GenericField2Select or GenericField2Radio, matching codes
                        ' 1, 4 and 5 here.
                        Select Case (GenericField2FieldType.Text)
                            Case 1
                                GenericField2TextDiv.Visible = True
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2"
                            Case 2
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = True
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2FreeText"
                            Case 3
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = True
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Password"
                            Case 4
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = True
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False

                                ' For example, part 6 "corp,lab" adds two combo items, each with
                                ' text equal to its value.
                                Dim SelectArray2() As String = GenericField2_Settings(6).Split(",")
                                Dim arraysize As Integer
                                arraysize = 0
                                While arraysize < SelectArray2.Count
                                    Dim combo As New RadComboBoxItem()

                                    Dim comboitem As New RadComboBoxItem(SelectArray2(arraysize).ToString, SelectArray2(arraysize).ToString)
                                    GenericField2Select.Items.Add(comboitem)

                                    arraysize += 1
                                End While
                                ' A required select field is checked against GenericField2Select,
                                ' the control filled above.
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Select"
                            Case 5
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = True
                                GenericField2DateDiv.Visible = False

                                ' The radio choices are split in their own case, so only the list
                                ' for the chosen type is filled, and the combo gets nothing for
                                ' type 5.
                                Dim SelectArray2() As String = GenericField2_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray2.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray2(arraysize).ToString
                                    someitem.Value = SelectArray2(arraysize).ToString

                                    If arraysize = 0 Then
                                        someitem.Selected = True
                                    End If

                                    GenericField2Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                ' A required radio field is checked against GenericField2Radio,
                                ' whose first option was preselected above.
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Radio"
                            Case 6
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = True
                                ' The date type fills no list and only moves the validator to
                                ' "GenericField2Date".
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Date"
                        End Select
                    Else
                        ' Hiding field 2 does not clear items that earlier rows added to its combo
                        ' or radio list.
                        GenericField2Div.Visible = False
                        GenericField2_Required.Visible = False
                        GenericField2_RequiredFieldValidator.Enabled = False
                    End If


                    ' Generic field 3 follows the same rules as generic field 1, using
                    ' GenericField3_Settings and the GenericField3 controls.
                    If GenericField3_Visible.Checked = True Then
                        ' For example, "True;True;Host;1;;;" sets the caption "Host" and the
                        ' message "Host is a required field", shows the text box and enables its
                        ' validator on "GenericField3".
                        If GenericField3_Settings(2) = "" Then
                            GenericField3Label.Text = "Generic Field 3"
                        Else
                            GenericField3Label.Text = GenericField3_Settings(2)
                            GenericField3_RequiredFieldValidator.ErrorMessage = GenericField3_Settings(2) & " is a required field"
                        End If
                        GenericField3Div.Visible = True

                        GenericField3_Required.Visible = GenericField3_Settings(1)
                        GenericField3_RequiredFieldValidator.Enabled = GenericField3_Settings(1)

                        Select Case (GenericField3FieldType.Text)
                            Case 1
                                GenericField3TextDiv.Visible = True
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3"
                            Case 2
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = True
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3FreeText"
                            Case 3
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = True
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Password"
                            Case 4
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = True
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False

                                ' For example, part 6 "a,,b" gives three items. The middle one has
                                ' empty text and an empty value, because empty entries are kept.
                                Dim SelectArray3() As String = GenericField3_Settings(6).Split(",")
                                Dim arraysize As Integer
                                arraysize = 0
                                While arraysize < SelectArray3.Count
                                    Dim combo As New RadComboBoxItem()

                                    Dim comboitem As New RadComboBoxItem(SelectArray3(arraysize).ToString, SelectArray3(arraysize).ToString)
                                    GenericField3Select.Items.Add(comboitem)

                                    arraysize += 1
                                End While
                                ' When field 3 is the domain or host field,
                                ' CheckPasswordButton_Click reads this combo's SelectedValue for
                                ' type "4".
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Select"
                            Case 5
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = True
                                GenericField3DateDiv.Visible = False

                                Dim SelectArray3() As String = GenericField3_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray3.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray3(arraysize).ToString
                                    someitem.Value = SelectArray3(arraysize).ToString
                                    If arraysize = 0 Then
                                        someitem.Selected = True
                                    End If
                                    GenericField3Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                ' With type 5, CheckPasswordButton_Click reads GenericField3Radio,
                                ' which starts with its first choice selected.
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Radio"
                            Case 6
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = True
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Date"
                        End Select
                    Else
                        ' A hidden field 3 still has its type text and generator ID set from this
                        ' row, because those assignments run before the visibility test. Its label
                        ' is left unchanged.
                        GenericField3Div.Visible = False
                        GenericField3_Required.Visible = False
                        GenericField3_RequiredFieldValidator.Enabled = False
                    End If

                    ' Generic field 4 follows the same rules as generic field 1, using
                    ' GenericField4_Settings and the GenericField4 controls.
                    If GenericField4_Visible.Checked = True Then
                        ' For example, "True;False;Site;5;;;East,West" gives the caption "Site", a
                        ' radio list with "East" selected, and an optional validator aimed at
                        ' "GenericField4Radio".
                        If GenericField4_Settings(2) = "" Then
                            GenericField4Label.Text = "Generic Field 4"
                        Else
                            GenericField4Label.Text = GenericField4_Settings(2)
                            GenericField4_RequiredFieldValidator.ErrorMessage = GenericField4_Settings(2) & " is a required field"
                        End If
                        GenericField4Div.Visible = True

                        ' The marker and the validator take part 1 only here, inside the visible
                        ' branch.
                        GenericField4_Required.Visible = GenericField4_Settings(1)
                        GenericField4_RequiredFieldValidator.Enabled = GenericField4_Settings(1)

                        Select Case (GenericField4FieldType.Text)
                            Case 1
                                GenericField4TextDiv.Visible = True
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4"
                            Case 2
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = True
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4FreeText"
                            Case 3
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = True
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Password"
                            Case 4
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = True
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False

                                ' Like the other select cases, this fills GenericField4Select only
                                ' while type 4 is chosen.
                                Dim SelectArray4() As String = GenericField4_Settings(6).Split(",")
                                Dim arraysize As Integer
                                arraysize = 0
                                While arraysize < SelectArray4.Count
                                    Dim combo As New RadComboBoxItem()

                                    Dim comboitem As New RadComboBoxItem(SelectArray4(arraysize).ToString, SelectArray4(arraysize).ToString)
                                    GenericField4Select.Items.Add(comboitem)

                                    arraysize += 1
                                End While
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Select"
                            Case 5
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = True
                                GenericField4DateDiv.Visible = False

                                Dim SelectArray4() As String = GenericField4_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray4.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray4(arraysize).ToString
                                    someitem.Value = SelectArray4(arraysize).ToString
                                    If arraysize = 0 Then
                                        someitem.Selected = True
                                    End If
                                    GenericField4Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Radio"
                            Case 6
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = True
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Date"
                        End Select
                    Else
                        ' In this branch GenericField4_Visible is already unchecked from part 0,
                        ' and the field ends hidden and optional.
                        GenericField4Div.Visible = False
                        GenericField4_Required.Visible = False
                        GenericField4_RequiredFieldValidator.Enabled = False
                    End If


                    ' Generic field 5 follows the same rules as generic field 1, using
                    ' GenericField5_Settings and the GenericField5 controls.
                    If GenericField5_Visible.Checked = True Then
                        ' For example, "True;True;Expires;6;;;" shows the date input, enables the
                        ' validator on "GenericField5Date" and sets the message "Expires is a
                        ' required field".
                        If GenericField5_Settings(2) = "" Then
                            GenericField5Label.Text = "Generic Field 5"
                        Else
                            GenericField5Label.Text = GenericField5_Settings(2)
                            GenericField5_RequiredFieldValidator.ErrorMessage = GenericField5_Settings(2) & " is a required field"
                        End If
                        GenericField5Div.Visible = True

                        GenericField5_Required.Visible = GenericField5_Settings(1)
                        GenericField5_RequiredFieldValidator.Enabled = GenericField5_Settings(1)

                        Select Case (GenericField5FieldType.Text)
                            Case 1
                                GenericField5TextDiv.Visible = True
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5"
                            Case 2
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = True
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5FreeText"
                            Case 3
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = True
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Password"
                            Case 4
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = True
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False

                                ' Choices for field 5 come only from its own part 6. Fields never
                                ' share lists.
                                Dim SelectArray5() As String = GenericField5_Settings(6).Split(",")
                                Dim arraysize As Integer
                                arraysize = 0
                                While arraysize < SelectArray5.Count
                                    Dim combo As New RadComboBoxItem()

                                    Dim comboitem As New RadComboBoxItem(SelectArray5(arraysize).ToString, SelectArray5(arraysize).ToString)
                                    GenericField5Select.Items.Add(comboitem)

                                    arraysize += 1
                                End While
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Select"
                            Case 5
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = True
                                GenericField5DateDiv.Visible = False

                                ' Radio items for field 5 are built the same way as for field 1.
                                Dim SelectArray5() As String = GenericField5_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray5.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray5(arraysize).ToString
                                    someitem.Value = SelectArray5(arraysize).ToString

                                    If arraysize = 0 Then
                                        someitem.Selected = True
                                    End If

                                    GenericField5Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Radio"
                            Case 6
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = True
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Date"
                        End Select
                    Else
                        ' The hidden branch forces both required controls off, even with part 1
                        ' "True".
                        GenericField5Div.Visible = False
                        GenericField5_Required.Visible = False
                        GenericField5_RequiredFieldValidator.Enabled = False
                    End If

                    ' Generic field 6 follows the same rules as generic field 1, using
                    ' GenericField6_Settings and the GenericField6 controls.
                    If GenericField6_Visible.Checked = True Then
                        ' For example, "True;False;;2;;;" keeps the caption "Generic Field 6" and
                        ' shows the free-text input, with no required check.
                        If GenericField6_Settings(2) = "" Then
                            GenericField6Label.Text = "Generic Field 6"
                        Else
                            GenericField6Label.Text = GenericField6_Settings(2)
                            GenericField6_RequiredFieldValidator.ErrorMessage = GenericField6_Settings(2) & " is a required field"
                        End If
                        GenericField6Div.Visible = True

                        GenericField6_Required.Visible = GenericField6_Settings(1)
                        GenericField6_RequiredFieldValidator.Enabled = GenericField6_Settings(1)

                        Select Case (GenericField6FieldType.Text)
                            Case 1
                                GenericField6TextDiv.Visible = True
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6"
                            Case 2
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = True
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6FreeText"
                            Case 3
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = True
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Password"
                            Case 4
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = True
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False

                                ' For field 6, choices keep any surrounding spaces. "A ,B" yields
                                ' "A " and "B" as both text and value.
                                Dim SelectArray6() As String = GenericField6_Settings(6).Split(",")
                                Dim arraysize As Integer
                                arraysize = 0
                                While arraysize < SelectArray6.Count
                                    Dim combo As New RadComboBoxItem()

                                    Dim comboitem As New RadComboBoxItem(SelectArray6(arraysize).ToString, SelectArray6(arraysize).ToString)
                                    GenericField6Select.Items.Add(comboitem)

                                    arraysize += 1
                                End While
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Select"
                            Case 5
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = True
                                GenericField6DateDiv.Visible = False

                                ' The radio case reads part 6 too, so a radio-type column also
                                ' needs at least seven parts.
                                Dim SelectArray6() As String = GenericField6_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray6.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray6(arraysize).ToString
                                    someitem.Value = SelectArray6(arraysize).ToString

                                    If arraysize = 0 Then
                                        someitem.Selected = True
                                    End If

                                    GenericField6Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Radio"
                            Case 6
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = True
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Date"
                        End Select
                    Else
                        ' Field 6 hidden leaves its type text in place for
                        ' CheckPasswordButton_Click, which still reads it if DomainorHostField
                        ' names "GenericField6".
                        GenericField6Div.Visible = False
                        GenericField6_Required.Visible = False
                        GenericField6_RequiredFieldValidator.Enabled = False
                    End If

                    ' Generic field 7 follows the same rules as generic field 1, using
                    ' GenericField7_Settings and the GenericField7 controls.
                    If GenericField7_Visible.Checked = True Then
                        ' For example, "True;True;Key;3;;12;" shows the password input and enables
                        ' its validator. GenericField7PasswordGeneratorID keeps the "12" copied
                        ' from part 5 earlier.
                        If GenericField7_Settings(2) = "" Then
                            GenericField7Label.Text = "Generic Field 7"
                        Else
                            GenericField7Label.Text = GenericField7_Settings(2)
                            GenericField7_RequiredFieldValidator.ErrorMessage = GenericField7_Settings(2) & " is a required field"
                        End If
                        GenericField7Div.Visible = True

                        GenericField7_Required.Visible = GenericField7_Settings(1)
                        GenericField7_RequiredFieldValidator.Enabled = GenericField7_Settings(1)

                        Select Case (GenericField7FieldType.Text)
                            Case 1
                                GenericField7TextDiv.Visible = True
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7"
                            Case 2
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = True
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7FreeText"
                            Case 3
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = True
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Password"
                            Case 4
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = True
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False

                                ' The combo for field 7 receives one item per comma-separated
                                ' choice in part 6.
                                Dim SelectArray7() As String = GenericField7_Settings(6).Split(",")
                                Dim arraysize As Integer
                                arraysize = 0
                                While arraysize < SelectArray7.Count
                                    Dim combo As New RadComboBoxItem()
                                    Dim comboitem As New RadComboBoxItem(SelectArray7(arraysize).ToString, SelectArray7(arraysize).ToString)
                                    GenericField7Select.Items.Add(comboitem)
                                    arraysize += 1
                                End While
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Select"
                            Case 5
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = True
                                GenericField7DateDiv.Visible = False

                                ' The radio list for field 7 is filled only in this case, so it
                                ' stays as it was when the type is 4.
                                Dim SelectArray7() As String = GenericField7_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray7.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray7(arraysize).ToString
                                    someitem.Value = SelectArray7(arraysize).ToString
                                    If arraysize = 0 Then
                                        someitem.Selected = True
                                    End If
                                    GenericField7Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Radio"
                            Case 6
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = True
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Date"
                        End Select
                    Else
                        ' A hidden field 7 keeps any custom label from an earlier row, because the
                        ' label is written only in the visible branch.
                        GenericField7Div.Visible = False
                        GenericField7_Required.Visible = False
                        GenericField7_RequiredFieldValidator.Enabled = False
                    End If

                    ' Generic field 8 follows the same rules as generic field 1, using
                    ' GenericField8_Settings and the GenericField8 controls.
                    If GenericField8_Visible.Checked = True Then
                        ' For example, "False;True;Backup PIN;3;;;" fails the checkbox test. The
                        ' label stays unchanged, and the field ends hidden and optional despite
                        ' part 1.
                        If GenericField8_Settings(2) = "" Then
                            GenericField8Label.Text = "Generic Field 8"
                        Else
                            GenericField8Label.Text = GenericField8_Settings(2)
                            GenericField8_RequiredFieldValidator.ErrorMessage = GenericField8_Settings(2) & " is a required field"
                        End If
                        GenericField8Div.Visible = True

                        GenericField8_Required.Visible = GenericField8_Settings(1)
                        GenericField8_RequiredFieldValidator.Enabled = GenericField8_Settings(1)

                        Select Case (GenericField8FieldType.Text)
                            Case 1
                                GenericField8TextDiv.Visible = True
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8"
                            Case 2
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = True
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8FreeText"
                            Case 3
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = True
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Password"
                            Case 4
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = True
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False

                                ' The choices for field 8 go into GenericField8Select with text
                                ' equal to value.
                                Dim SelectArray8() As String = GenericField8_Settings(6).Split(",")
                                Dim arraysize As Integer
                                arraysize = 0
                                While arraysize < SelectArray8.Count
                                    Dim combo As New RadComboBoxItem()

                                    Dim comboitem As New RadComboBoxItem(SelectArray8(arraysize).ToString, SelectArray8(arraysize).ToString)
                                    GenericField8Select.Items.Add(comboitem)

                                    arraysize += 1
                                End While
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Select"
                            Case 5
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = True
                                GenericField8DateDiv.Visible = False

                                ' The first of field 8's radio choices is preselected, as for the
                                ' other fields.
                                Dim SelectArray8() As String = GenericField8_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray8.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray8(arraysize).ToString
                                    someitem.Value = SelectArray8(arraysize).ToString
                                    If arraysize = 0 Then
                                        someitem.Selected = True
                                    End If
                                    GenericField8Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Radio"
                            Case 6
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = True
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Date"
                        End Select
                    Else
                        ' The div and both required controls are switched off together, so a
                        ' hidden field 8 never blocks a submit.
                        GenericField8Div.Visible = False
                        GenericField8_Required.Visible = False
                        GenericField8_RequiredFieldValidator.Enabled = False
                    End If

                    ' Generic field 9 follows the same rules as generic field 1, using
                    ' GenericField9_Settings and the GenericField9 controls.
                    If GenericField9_Visible.Checked = True Then
                        ' For example, "True;False;Zone;4;;;" with an empty part 6 gives one combo
                        ' item with empty text and an empty value.
                        If GenericField9_Settings(2) = "" Then
                            GenericField9Label.Text = "Generic Field 9"
                        Else
                            GenericField9Label.Text = GenericField9_Settings(2)
                            GenericField9_RequiredFieldValidator.ErrorMessage = GenericField9_Settings(2) & " is a required field"
                        End If
                        GenericField9Div.Visible = True

                        GenericField9_Required.Visible = GenericField9_Settings(1)
                        GenericField9_RequiredFieldValidator.Enabled = GenericField9_Settings(1)

                        Select Case (GenericField9FieldType.Text)
                            Case 1
                                GenericField9TextDiv.Visible = True
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9"
                            Case 2
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = True
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9FreeText"
                            Case 3
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = True
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Password"
                            Case 4
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = True
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False

                                ' When field 9 holds the domain or host and is type 4,
                                ' CheckPasswordButton_Click reads the SelectedValue of the combo
                                ' filled here.
                                Dim SelectArray9() As String = GenericField9_Settings(6).Split(",")
                                Dim arraysize As Integer
                                arraysize = 0
                                While arraysize < SelectArray9.Count
                                    Dim combo As New RadComboBoxItem()

                                    Dim comboitem As New RadComboBoxItem(SelectArray9(arraysize).ToString, SelectArray9(arraysize).ToString)
                                    GenericField9Select.Items.Add(comboitem)

                                    arraysize += 1
                                End While
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Select"
                            Case 5
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = True
                                GenericField9DateDiv.Visible = False

                                ' The radio items for field 9 are appended after any items already
                                ' in the list.
                                Dim SelectArray9() As String = GenericField9_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray9.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray9(arraysize).ToString
                                    someitem.Value = SelectArray9(arraysize).ToString
                                    If arraysize = 0 Then
                                        someitem.Selected = True
                                    End If
                                    GenericField9Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Radio"
                            Case 6
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = True
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Date"
                        End Select
                    Else
                        ' Hiding field 9 leaves its input divs and validator target as the last
                        ' row set them.
                        GenericField9Div.Visible = False
                        GenericField9_Required.Visible = False
                        GenericField9_RequiredFieldValidator.Enabled = False
                    End If

                    ' Generic field 10 follows the same rules as generic field 1, using
                    ' GenericField10_Settings and the GenericField10 controls.
                    If GenericField10_Visible.Checked = True Then
                        ' For example, "True;True;Notes 2;1;;;" sets the caption "Notes 2" and
                        ' validates the text box with ID "GenericField10".
                        If GenericField10_Settings(2) = "" Then
                            GenericField10Label.Text = "Generic Field 10"
                        Else
                            GenericField10Label.Text = GenericField10_Settings(2)
                            GenericField10_RequiredFieldValidator.ErrorMessage = GenericField10_Settings(2) & " is a required field"
                        End If
                        GenericField10Div.Visible = True

                        GenericField10_Required.Visible = GenericField10_Settings(1)
                        GenericField10_RequiredFieldValidator.Enabled = GenericField10_Settings(1)

                        Select Case (GenericField10FieldType.Text)
                            Case 1
                                GenericField10TextDiv.Visible = True
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10"
                            Case 2
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = True
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10FreeText"
                            Case 3
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = True
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Password"
                            Case 4
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = True
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False

                                ' Field 10 uses its own part 6. Like every select case, it needs
                                ' at least seven parts or it throws into the Catch.
                                Dim SelectArray10() As String = GenericField10_Settings(6).Split(",")
                                Dim arraysize As Integer
                                arraysize = 0
                                While arraysize < SelectArray10.Count
                                    Dim combo As New RadComboBoxItem()

                                    Dim comboitem As New RadComboBoxItem(SelectArray10(arraysize).ToString, SelectArray10(arraysize).ToString)
                                    GenericField10Select.Items.Add(comboitem)

                                    arraysize += 1
                                End While
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Select"
                            Case 5
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = True
                                GenericField10DateDiv.Visible = False

                                ' The radio choices for field 10 follow the same split-and-append
                                ' steps as field 1.
                                Dim SelectArray10() As String = GenericField10_Settings(6).Split(",")
                                Dim arraysize As Integer
                                Dim someitem As System.Web.UI.WebControls.ListItem
                                arraysize = 0
                                While arraysize < SelectArray10.Count
                                    someitem = New System.Web.UI.WebControls.ListItem()
                                    someitem.Text = SelectArray10(arraysize).ToString
                                    someitem.Value = SelectArray10(arraysize).ToString
                                    If arraysize = 0 Then
                                        someitem.Selected = True
                                    End If
                                    GenericField10Radio.Items.Add(someitem)
                                    arraysize += 1
                                End While
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Radio"
                            Case 6
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = True
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Date"
                        End Select
                    Else
                        ' This is the last block in the loop body. With another settings row,
                        ' control goes back to the title and applies that row in full over this
                        ' one.
                        GenericField10Div.Visible = False
                        GenericField10_Required.Visible = False
                        GenericField10_RequiredFieldValidator.Enabled = False
                    End If

                Next
            End If

        Catch ex As Exception
            ' A redirect with endResponse False does not end the request. Control returns here,
            ' the Finally runs, and the page goes on through its lifecycle. The error page gets no
            ' message or stack trace, which would show internals in the address.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx", False)

        Finally
            ' This runs after the Catch redirect too, since that redirect does not end the
            ' request. It disposes the table from the query or, if the query threw, the empty
            ' table made at the start.
            dtPasswordListColumnSettings.Dispose()
        End Try

    End Sub


End Class
