Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Web.UI
Imports Telerik.Web.UI
Imports System.Web.Configuration
Imports System.Security.Cryptography
Imports System.Net.Mail

Partial Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

''' <summary>
''' Saves the list's column configuration in two writes. First it builds one semicolon-separated
''' settings string for each of the eighteen columns (eight fixed, ten generic) and passes them all
''' to cs_lib.UpdatePasswordListColumnsSettings. Then it runs a direct UPDATE that sets only those
''' visibility flags whose checkbox differs from its HD_ counterpart. The two writes are separate,
''' so if the second one throws, the settings strings are already stored.
''' </summary>
Sub UpdatePasswordListColumnSettings()
    ' The query string value is converted to Integer implicitly, so a non-numeric value throws
    ' here before anything is saved. The same ID is used for both writes, including the WHERE
    ' clause further down.
    Dim PasswordListID As Integer = Request.QueryString("PasswordListID")
    ' One scratch label is reused for all ten generic fields despite its name. Each block
    ' overwrites it before reading it, so no label carries over from one field to the next.
    Dim GenericField1Label As String = ""
    ' Fixed columns use the same seven-slot layout as generic fields, with the label, type,
    ' policy, generator and value slots left empty. Booleans concatenate as "True" or "False", so
    ' a visible but optional username gives "True;False;;;;;", which splits on ';' into seven
    ' parts.
    Dim PasswordListColumnSettings_UserName As String = UsernameCheckBox.Checked & ";" & UsernameRequiredCheckBox.Checked & ";;;;;"
    ' Required is stored independently of visible, so a hidden but required column is saved as
    ' "False;True;;;;;" without any check here.
    Dim PasswordListColumnSettings_Description As String = DescriptionCheckBox.Checked & ";" & DescriptionRequiredCheckBox.Checked & ";;;;;"
    Dim PasswordListColumnSettings_AccountType As String = AccountTypeCheckBox.Checked & ";" & AccountTypeRequiredCheckBox.Checked & ";;;;;"
    Dim PasswordListColumnSettings_URL As String = URLCheckBox.Checked & ";" & URLRequiredCheckBox.Checked & ";;;;;"
    Dim PasswordListColumnSettings_Password As String = PasswordCheckBox.Checked & ";" & PasswordRequiredCheckBox.Checked & ";;;;;"
    Dim PasswordListColumnSettings_PasswordStrength As String = PasswordStrengthCheckBox.Checked & ";" & PasswordStrengthRequiredCheckBox.Checked & ";;;;;"
    Dim PasswordListColumnSettings_ExpiryDate As String = ExpiryDateCheckBox.Checked & ";" & ExpiryDateRequiredCheckBox.Checked & ";;;;;"
    Dim PasswordListColumnSettings_Notes As String = NotesCheckBox.Checked & ";" & NotesRequiredCheckBox.Checked & ";;;;;"
    Dim PasswordListColumnSettings_GenericField_1 As String = ""
    Dim PasswordListColumnSettings_GenericField_2 As String = ""
    Dim PasswordListColumnSettings_GenericField_3 As String = ""
    Dim PasswordListColumnSettings_GenericField_4 As String = ""
    Dim PasswordListColumnSettings_GenericField_5 As String = ""
    Dim PasswordListColumnSettings_GenericField_6 As String = ""
    Dim PasswordListColumnSettings_GenericField_7 As String = ""
    Dim PasswordListColumnSettings_GenericField_8 As String = ""
    Dim PasswordListColumnSettings_GenericField_9 As String = ""
    Dim PasswordListColumnSettings_GenericField_10 As String = ""

    ' Get FieldLabel to save
    GenericField1Label = GenericField1Textbox.Text
    ' A label left at its default text "Generic Field 1" is saved as an empty label slot. Any
    ' other text, including a blank box, is stored as typed.
    If GenericField1Label = "Generic Field 1" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_1 = GenericField1CheckBox.Checked & ";" & GenericField1RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField1FieldType.SelectedValue & ";" & GenField1PasswordStrengthPolicy.SelectedValue & ";" & GenField1PasswordGenerator.SelectedValue & ";"

    ' The base string ends with ";", so the comma-joined value list becomes the seventh slot. Only
    ' field types "4" and "5" carry a list, read from the select and radio textboxes respectively.
    ' SelectedValue holds a single value, so at most one list is appended, and for any other type
    ' the seventh slot stays empty.
    If GenField1FieldType.SelectedValue = "4" Then
        ' An empty textbox is skipped, which also leaves the seventh slot empty.
        If SelectField1Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField1Values.Text.Split(",")
            ' Each entry is trimmed and re-joined with commas. For example, " red , green ,blue "
            ' gives "red,green,blue". Empty entries between commas survive, so "a,,b" stays
            ' "a,,b".
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            ' TrimEnd strips every trailing comma, not only the one the loop added, so trailing
            ' empty entries vanish too. For example, "a,b," splits into "a", "b" and "", becomes
            ' "a,b,," after the loop and "a,b" after trimming.
            strValues = strValues.TrimEnd(",")
            ' For a visible, required select field labelled Env with values " Dev , Test", the
            ' result is "True;True;Env;4;" followed by the policy and generator values, a
            ' semicolon, and "Dev,Test".
            PasswordListColumnSettings_GenericField_1 += strValues
        End If
    End If

    ' Type "5" repeats the same join using the radio textbox. The select textbox is ignored for
    ' this type even if it holds text.
    If GenField1FieldType.SelectedValue = "5" Then
        If RadioField1Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField1Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            ' Appending with += relies on the base string already ending in the separator.
            ' Assigning instead would drop the first six slots.
            PasswordListColumnSettings_GenericField_1 += strValues
        End If
    End If

    ' Get FieldLabel to save
    GenericField1Label = GenericField2Textbox.Text
    ' Each block checks only its own default text, so "Generic Field 1" typed into field 2 is kept
    ' as a real label.
    If GenericField1Label = "Generic Field 2" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_2 = GenericField2CheckBox.Checked & ";" & GenericField2RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField2FieldType.SelectedValue & ";" & GenField2PasswordStrengthPolicy.SelectedValue & ";" & GenField2PasswordGenerator.SelectedValue & ";"

    ' The blocks for fields 2 to 10 are the same as field 1 except for control names. Any change
    ' to the slot layout has to be repeated in all ten, or the stored strings stop sharing one
    ' format.
    If GenField2FieldType.SelectedValue = "4" Then
        If SelectField2Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField2Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_2 += strValues
        End If
    End If

    If GenField2FieldType.SelectedValue = "5" Then
        If RadioField2Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField2Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_2 += strValues
        End If
    End If

    ' Get FieldLabel to save
    GenericField1Label = GenericField3Textbox.Text
    If GenericField1Label = "Generic Field 3" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_3 = GenericField3CheckBox.Checked & ";" & GenericField3RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField3FieldType.SelectedValue & ";" & GenField3PasswordStrengthPolicy.SelectedValue & ";" & GenField3PasswordGenerator.SelectedValue & ";"

    If GenField3FieldType.SelectedValue = "4" Then
        If SelectField3Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField3Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_3 += strValues
        End If
    End If

    If GenField3FieldType.SelectedValue = "5" Then
        If RadioField3Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField3Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_3 += strValues
        End If
    End If

    ' Get FieldLabel to save
    GenericField1Label = GenericField4Textbox.Text
    If GenericField1Label = "Generic Field 4" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_4 = GenericField4CheckBox.Checked & ";" & GenericField4RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField4FieldType.SelectedValue & ";" & GenField4PasswordStrengthPolicy.SelectedValue & ";" & GenField4PasswordGenerator.SelectedValue & ";"

    If GenField4FieldType.SelectedValue = "4" Then
        If SelectField4Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField4Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_4 += strValues
        End If
    End If

    If GenField4FieldType.SelectedValue = "5" Then
        If RadioField4Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField4Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_4 += strValues
        End If
    End If

    ' Get FieldLabel to save
    GenericField1Label = GenericField5Textbox.Text
    If GenericField1Label = "Generic Field 5" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_5 = GenericField5CheckBox.Checked & ";" & GenericField5RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField5FieldType.SelectedValue & ";" & GenField5PasswordStrengthPolicy.SelectedValue & ";" & GenField5PasswordGenerator.SelectedValue & ";"

    If GenField5FieldType.SelectedValue = "4" Then
        If SelectField5Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField5Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_5 += strValues
        End If
    End If

    If GenField5FieldType.SelectedValue = "5" Then
        If RadioField5Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField5Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_5 += strValues
        End If
    End If

    ' Get FieldLabel to save
    GenericField1Label = GenericField6Textbox.Text
    If GenericField1Label = "Generic Field 6" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_6 = GenericField6CheckBox.Checked & ";" & GenericField6RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField6FieldType.SelectedValue & ";" & GenField6PasswordStrengthPolicy.SelectedValue & ";" & GenField6PasswordGenerator.SelectedValue & ";"

    If GenField6FieldType.SelectedValue = "4" Then
        If SelectField6Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField6Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_6 += strValues
        End If
    End If

    If GenField6FieldType.SelectedValue = "5" Then
        If RadioField6Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField6Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_6 += strValues
        End If
    End If

    ' Get FieldLabel to save
    GenericField1Label = GenericField7Textbox.Text
    If GenericField1Label = "Generic Field 7" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_7 = GenericField7CheckBox.Checked & ";" & GenericField7RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField7FieldType.SelectedValue & ";" & GenField7PasswordStrengthPolicy.SelectedValue & ";" & GenField7PasswordGenerator.SelectedValue & ";"

    If GenField7FieldType.SelectedValue = "4" Then
        If SelectField7Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField7Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_7 += strValues
        End If
    End If

    If GenField7FieldType.SelectedValue = "5" Then
        If RadioField7Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField7Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_7 += strValues
        End If
    End If

    ' Get FieldLabel to save
    GenericField1Label = GenericField8Textbox.Text
    If GenericField1Label = "Generic Field 8" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_8 = GenericField8CheckBox.Checked & ";" & GenericField8RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField8FieldType.SelectedValue & ";" & GenField8PasswordStrengthPolicy.SelectedValue & ";" & GenField8PasswordGenerator.SelectedValue & ";"

    If GenField8FieldType.SelectedValue = "4" Then
        If SelectField8Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField8Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_8 += strValues
        End If
    End If

    If GenField8FieldType.SelectedValue = "5" Then
        If RadioField8Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField8Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_8 += strValues
        End If
    End If

    ' Get FieldLabel to save
    GenericField1Label = GenericField9Textbox.Text
    If GenericField1Label = "Generic Field 9" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_9 = GenericField9CheckBox.Checked & ";" & GenericField9RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField9FieldType.SelectedValue & ";" & GenField9PasswordStrengthPolicy.SelectedValue & ";" & GenField9PasswordGenerator.SelectedValue & ";"

    If GenField9FieldType.SelectedValue = "4" Then
        If SelectField9Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField9Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_9 += strValues
        End If
    End If

    If GenField9FieldType.SelectedValue = "5" Then
        If RadioField9Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField9Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_9 += strValues
        End If
    End If

    ' Get FieldLabel to save
    GenericField1Label = GenericField10Textbox.Text
    If GenericField1Label = "Generic Field 10" Then
        GenericField1Label = ""
    End If

    ' Build greater string here
    PasswordListColumnSettings_GenericField_10 = GenericField10CheckBox.Checked & ";" & GenericField10RequiredCheckBox.Checked & ";" & GenericField1Label & ";" & GenField10FieldType.SelectedValue & ";" & GenField10PasswordStrengthPolicy.SelectedValue & ";" & GenField10PasswordGenerator.SelectedValue & ";"

    If GenField10FieldType.SelectedValue = "4" Then
        If SelectField10Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = SelectField10Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            PasswordListColumnSettings_GenericField_10 += strValues
        End If
    End If

    If GenField10FieldType.SelectedValue = "5" Then
        If RadioField10Values.Text <> "" Then
            ' Before saving hidden field values, we need to trim trailing spaces
            Dim Values As String() = RadioField10Values.Text.Split(",")
            Dim strValues As String = ""
            For Each Value As String In Values
                strValues += Value.Trim() & ","
            Next
            strValues = strValues.TrimEnd(",")
            ' At this point all eighteen strings are complete, and none of them has been written
            ' yet.
            PasswordListColumnSettings_GenericField_10 += strValues
        End If
    End If

    ' Update all the fields in the datatbase here
    cs_lib.UpdatePasswordListColumnsSettings(PasswordListID, PasswordListColumnSettings_UserName, PasswordListColumnSettings_Description, PasswordListColumnSettings_AccountType, PasswordListColumnSettings_URL, PasswordListColumnSettings_Password, PasswordListColumnSettings_PasswordStrength, PasswordListColumnSettings_ExpiryDate, PasswordListColumnSettings_Notes, PasswordListColumnSettings_GenericField_1, PasswordListColumnSettings_GenericField_2, PasswordListColumnSettings_GenericField_3, PasswordListColumnSettings_GenericField_4, PasswordListColumnSettings_GenericField_5, PasswordListColumnSettings_GenericField_6, PasswordListColumnSettings_GenericField_7, PasswordListColumnSettings_GenericField_8, PasswordListColumnSettings_GenericField_9, PasswordListColumnSettings_GenericField_10)

    ' In the second write, the UPDATE is assembled clause by clause. NotesCheckBox has no clause
    ' here, so the visibility of the Notes column is saved only inside its settings string.
    Dim SQL_update_string As String = ""
    SQL_update_string = "UPDATE [PasswordListColumns] SET"

    ' A clause is added only when the checkbox differs from its HD_ counterpart. When they match,
    ' that column is left out of the SET list entirely and keeps its stored value.
    If HD_UserName.Checked <> UsernameCheckBox.Checked Then
        ' Checked is compared with the string "True", which Visual Basic converts to Boolean for
        ' the comparison. The result is the same as testing Checked directly.
        If UsernameCheckBox.Checked = "True" Then
            SQL_update_string += " UserName_Visible = 1,"
        Else
            ' Unchecking writes 0 and checking writes 1. Every clause ends in a comma, and the
            ' TrimEnd below removes the comma after the last one.
            SQL_update_string += " UserName_Visible = 0,"
        End If
    End If

    If HD_Description.Checked <> DescriptionCheckBox.Checked Then
        If DescriptionCheckBox.Checked = "True" Then
            SQL_update_string += " Description_Visible = 1,"
        Else
            SQL_update_string += " Description_Visible = 0,"
        End If
    End If

    If HD_AccountType.Checked <> AccountTypeCheckBox.Checked Then
        If AccountTypeCheckBox.Checked = "True" Then
            SQL_update_string += " AccountType_Visible = 1,"
        Else
            SQL_update_string += " AccountType_Visible = 0,"
        End If
    End If

    If HD_URL.Checked <> URLCheckBox.Checked Then
        If URLCheckBox.Checked = "True" Then
            SQL_update_string += " URL_Visible = 1,"
        Else
            SQL_update_string += " URL_Visible = 0,"
        End If
    End If

    If HD_Password.Checked <> PasswordCheckBox.Checked Then
        If PasswordCheckBox.Checked = "True" Then
            SQL_update_string += " Password_Visible = 1,"
        Else
            SQL_update_string += " Password_Visible = 0,"
        End If
    End If

    If HD_PasswordStrength.Checked <> PasswordStrengthCheckBox.Checked Then
        If PasswordStrengthCheckBox.Checked = "True" Then
            SQL_update_string += " PasswordStrength_Visible = 1,"
        Else
            SQL_update_string += " PasswordStrength_Visible = 0,"
        End If
    End If

    If HD_ExpiryDate.Checked <> ExpiryDateCheckBox.Checked Then
        If ExpiryDateCheckBox.Checked = "True" Then
            SQL_update_string += " ExpiryDate_Visible = 1,"
        Else
            SQL_update_string += " ExpiryDate_Visible = 0,"
        End If
    End If

    ' Generic field clauses follow the same rule. Column names are fixed literals, and the only
    ' value from the request in this statement is the integer ID appended in the WHERE clause.
    If HD_GenericField1.Checked <> GenericField1CheckBox.Checked Then
        If GenericField1CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField1_Visible = 1,"
        Else
            SQL_update_string += " GenericField1_Visible = 0,"
        End If
    End If

    If HD_GenericField2.Checked <> GenericField2CheckBox.Checked Then
        If GenericField2CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField2_Visible = 1,"
        Else
            SQL_update_string += " GenericField2_Visible = 0,"
        End If
    End If

    If HD_GenericField3.Checked <> GenericField3CheckBox.Checked Then
        If GenericField3CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField3_Visible = 1,"
        Else
            SQL_update_string += " GenericField3_Visible = 0,"
        End If
    End If

    If HD_GenericField4.Checked <> GenericField4CheckBox.Checked Then
        If GenericField4CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField4_Visible = 1,"
        Else
            SQL_update_string += " GenericField4_Visible = 0,"
        End If
    End If

    If HD_GenericField5.Checked <> GenericField5CheckBox.Checked Then
        If GenericField5CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField5_Visible = 1,"
        Else
            SQL_update_string += " GenericField5_Visible = 0,"
        End If
    End If

    If HD_GenericField6.Checked <> GenericField6CheckBox.Checked Then
        If GenericField6CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField6_Visible = 1,"
        Else
            SQL_update_string += " GenericField6_Visible = 0,"
        End If
    End If

    If HD_GenericField7.Checked <> GenericField7CheckBox.Checked Then
        If GenericField7CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField7_Visible = 1,"
        Else
            SQL_update_string += " GenericField7_Visible = 0,"
        End If
    End If

    If HD_GenericField8.Checked <> GenericField8CheckBox.Checked Then
        If GenericField8CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField8_Visible = 1,"
        Else
            SQL_update_string += " GenericField8_Visible = 0,"
        End If
    End If

    If HD_GenericField9.Checked <> GenericField9CheckBox.Checked Then
        If GenericField9CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField9_Visible = 1,"
        Else
            SQL_update_string += " GenericField9_Visible = 0,"
        End If
    End If

    If HD_GenericField10.Checked <> GenericField10CheckBox.Checked Then
        If GenericField10CheckBox.Checked = "True" Then
            SQL_update_string += " GenericField10_Visible = 1,"
        Else
            SQL_update_string += " GenericField10_Visible = 0,"
        End If
    End If

    ' Removes the comma after the last clause. For example, with URL and Generic Field 3 changed,
    ' "SET URL_Visible = 1, GenericField3_Visible = 0," becomes "SET URL_Visible = 1,
    ' GenericField3_Visible = 0".
    SQL_update_string = SQL_update_string.TrimEnd(","c)

    ' If no flag changed, the string is back to its base text and no connection is opened at all.
    If SQL_update_string <> "UPDATE [PasswordListColumns] SET" Then

        ' need to add the "WHERE" component to the string here
        SQL_update_string += " WHERE (PasswordListID = " & PasswordListID & ")"

        Dim rows_affected As Integer = 0
        ' The OLE DB provider keyword is put in front of the configured
        ' PasswordstateConnectionString, so the same setting serves this OleDb connection.
        Dim objConn As New OleDbConnection("Provider=SQLOLEDB;" & System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim objCmd As New System.Data.OleDb.OleDbCommand(SQL_update_string, objConn)
        ' Finally closes and disposes the connection and command whether or not ExecuteNonQuery
        ' throws. An exception still reaches the caller after cleanup, with the settings strings
        ' from the first write already saved.
        Try
            objConn.Open()
            rows_affected = objCmd.ExecuteNonQuery()
        Finally
            ' Closing a connection that never opened does nothing, so a failed Open still reaches
            ' both Dispose calls.
            objConn.Close()
            objCmd.Dispose()
            objConn.Dispose()
        End Try
    End If
End Sub


End Class
