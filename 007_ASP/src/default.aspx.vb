' Generates a batch of random passwords from options shown on the page, screens each one against a
' bad-password list, and lets the user save those options. On the first request the page checks
' the session, sizes the output box, copies the strength policy into session keys and fills the
' option controls from the stored generator options. A Generate click loads the bad-password table
' into a page field, and CheckForBadPasswords reads that field for each generated password. The
' two CheckedChanged handlers turn each option group and its validators on or off, using the same
' rules that PopulateFields applies on first load.
Imports System.Web.HttpContext
Imports cs_lib
Imports System.Data.SqlClient
Imports System.Data
Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class passwords_generate_default
  Inherits System.Web.UI.Page

  ''' <summary>
  ''' A new page instance is built for each request, so this table is empty until
  ''' GenerateButton_Click fills it; CheckForBadPasswords must only run after that in the same
  ''' request.
  ''' </summary>
  Dim BadPasswordsDataTable As New DataTable


  Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    ' Setup runs only on the first request; on postbacks, view state keeps the control values and
    ' their enabled state, so reloading here would overwrite the user's edits.
    If Page.IsPostBack = False Then

      'Check the users session is valid
      cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

      'Set style for randompasswords
      If Page.Request.Browser.Browser = "IE" Then
        ' Internet Explorer gets a fixed CSS height, while other browsers get a row count of 21
        ' instead.
        RandomPasswords.Style("height") = "330px;"
      Else
        RandomPasswords.Rows = 21
      End If

      'Query the Password Strength Policy
      QueryPasswordStrengthPolicy("1")

      'Populate the form
      PopulateFields()

      ' When this session flag is true, the save button is disabled on the server, returns false
      ' on the client so it cannot post back, and gets the disabled link style.
      If Session("PassiveNode") = True Then
        SaveButton.Enabled = False
        SaveButton.Attributes("OnClick") = "return false;"
        SaveButton.CssClass = "LinkButton_Disabled"
      End If

    End If
  End Sub


  ''' <summary>
  ''' Copies the policy's columns into session keys for later requests to read. If there are several
  ''' rows, the last row's values win; if there are none, the user is sent to the record-not-found
  ''' page.
  ''' </summary>
  Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)
    Dim strQuery As String = ""
    Dim pwdstrengthpolicy As New DataTable
    Dim dr As DataRow

    pwdstrengthpolicy = cs_lib.QueryPasswordStrengthPolicy(PasswordStrengthPolicyID)
    If pwdstrengthpolicy.Rows.Count = 0 Then
      Response.Redirect("/error/recordnotfound.aspx")
    Else
      For Each dr In pwdstrengthpolicy.Rows
        Session("MinimumLowerCaseCharacters") = dr.Item("MinimumLowerCaseCharacters")
        Session("MinimumUpperCaseCharacters") = dr.Item("MinimumUpperCaseCharacters")
        Session("MinimumNumericCharacters") = dr.Item("MinimumNumericCharacters")
        Session("MinimumSymbolCharacters") = dr.Item("MinimumSymbolCharacters")
        Session("PreferredPasswordLength") = dr.Item("PreferredPasswordLength")
        Session("RequiresUpperAndLowerCase") = dr.Item("RequiresUpperAndLowerCase")
        Session("CalculationWeightings") = dr.Item("CalculationWeightings")
      Next
    End If
    'Dispose controls
    pwdstrengthpolicy.Dispose()
  End Sub


  ''' <summary>
  ''' Loads the stored generator options, record "0", into the controls, then enables or disables
  ''' each option group and its validators to match its checkbox, so a disabled group is not
  ''' validated. If there are several rows, the last row's values remain; if there are none, the
  ''' user is redirected.
  ''' </summary>
  Sub PopulateFields()
    Dim pwdgeneratoroptions As New DataTable
    Dim dr As DataRow

    pwdgeneratoroptions = QueryPasswordGeneratorOptions("0")
    If pwdgeneratoroptions.Rows.Count = 0 Then
      Response.Redirect("/error/recordnotfound.aspx")
    Else
      For Each dr In pwdgeneratoroptions.Rows
        ' The number of passwords is always reset to 15 rather than read from the stored options.
        NoPasswords.Text = "15"
        IncludeAlphaSpecial.Checked = dr.Item("PG_IncludeAlphaSpecial")
        MinLength.Text = dr.Item("PG_MinLength").ToString
        MaxLength.Text = dr.Item("PG_MaxLength").ToString
        ' Checked is a Boolean, so these string values rely on VB's implicit conversion from
        ' "True" or "False".
        LowerCaseChars.Checked = dr.Item("PG_LowerCaseChars").ToString
        UpperCaseChars.Checked = dr.Item("PG_UpperCaseChars").ToString
        NumberChars.Checked = dr.Item("PG_NumericChars").ToString
        IncludeHigherAlphaRatio.Checked = dr.Item("PG_HigherAlphaRatio").ToString
        IncludeAmbiguousChars.Checked = dr.Item("PG_AmbiguousChars").ToString
        IncludeSpecialChars.Checked = dr.Item("PG_SpecialChars").ToString
        SpecialChars.Text = dr.Item("PG_SpecialCharsText").ToString
        IncludeBrackets.Checked = dr.Item("PG_BracketChars").ToString
        BracketChars.Text = dr.Item("PG_BracketCharsText").ToString
        IncludeWordPhrases.Checked = dr.Item("PG_IncludeWordPhrases")
        NumberOfWords.Text = dr.Item("PG_NumberOfWords")
        MaxWordLength.Text = dr.Item("PG_MaximumWordLength")
        ' Setting SelectedValue to a value that is not among the list's items throws, so the
        ' stored value must match an item defined in the markup.
        PrefixAppend.SelectedValue = dr.Item("PG_PrefixAppendWords")
        SeparateWords.SelectedValue = dr.Item("PG_SeparateWordsWith")

        If IncludeAlphaSpecial.Checked = True Then
          MaxLength.Enabled = True
          MinLength.Enabled = True
          LowerCaseChars.Enabled = True
          UpperCaseChars.Enabled = True
          NumberChars.Enabled = True
          IncludeHigherAlphaRatio.Enabled = True
          IncludeAmbiguousChars.Enabled = True
          IncludeSpecialChars.Enabled = True
          SpecialChars.Enabled = True
          IncludeBrackets.Enabled = True
          BracketChars.Enabled = True
          AS_MinLength_ExpressionsValidator.Enabled = True
          AS_MaxLength_ExpressionValidator.Enabled = True
          AS_MinLength_RequiredFieldValidator.Enabled = True
          AS_MaxLength_RequiredFieldValidator.Enabled = True
        Else
          MaxLength.Enabled = False
          MinLength.Enabled = False
          LowerCaseChars.Enabled = False
          UpperCaseChars.Enabled = False
          NumberChars.Enabled = False
          IncludeHigherAlphaRatio.Enabled = False
          IncludeAmbiguousChars.Enabled = False
          IncludeSpecialChars.Enabled = False
          SpecialChars.Enabled = False
          IncludeBrackets.Enabled = False
          BracketChars.Enabled = False
          AS_MinLength_ExpressionsValidator.Enabled = False
          AS_MaxLength_ExpressionValidator.Enabled = False
          AS_MinLength_RequiredFieldValidator.Enabled = False
          AS_MaxLength_RequiredFieldValidator.Enabled = False
        End If

        If IncludeWordPhrases.Checked = True Then
          NumberOfWords.Enabled = True
          MaxWordLength.Enabled = True
          PrefixAppend.Enabled = True
          SeparateWords.Enabled = True
          WP_NumberWords_RegularExpressionValidator.Enabled = True
          WP_MaximumWords_RegularExpressionValidator.Enabled = True
          WP_NumberWords_RequiredFieldValidator.Enabled = True
          WP_MaximumWords_RequiredFieldValidator.Enabled = True
        Else
          NumberOfWords.Enabled = False
          MaxWordLength.Enabled = False
          PrefixAppend.Enabled = False
          SeparateWords.Enabled = False
          WP_NumberWords_RegularExpressionValidator.Enabled = False
          WP_MaximumWords_RegularExpressionValidator.Enabled = False
          WP_NumberWords_RequiredFieldValidator.Enabled = False
          WP_MaximumWords_RequiredFieldValidator.Enabled = False
        End If
      Next
    End If
    'Dispose controls
    pwdgeneratoroptions.Dispose()
  End Sub


  ''' <summary>
  ''' Makes every option control, and the save button, read-only in one step; the button also gets
  ''' "return false;" on the client so it cannot post back.
  ''' </summary>
  Sub LockFields()
    NoPasswords.Text = "15"
    IncludeAlphaSpecial.Enabled = False
    MinLength.Enabled = False
    MaxLength.Enabled = False
    LowerCaseChars.Enabled = False
    UpperCaseChars.Enabled = False
    NumberChars.Enabled = False
    IncludeHigherAlphaRatio.Enabled = False
    IncludeAmbiguousChars.Enabled = False
    IncludeSpecialChars.Enabled = False
    SpecialChars.Enabled = False
    IncludeBrackets.Enabled = False
    BracketChars.Enabled = False
    IncludeWordPhrases.Enabled = False
    NumberOfWords.Enabled = False
    MaxWordLength.Enabled = False
    PrefixAppend.Enabled = False
    SeparateWords.Enabled = False
    SaveButton.Enabled = False
    SaveButton.Attributes("OnClick") = "return false;"
    SaveButton.CssClass = "LinkButton_Disabled"
  End Sub


  Protected Sub GenerateButton_Click(sender As Object, e As System.EventArgs) Handles GenerateButton.Click
    Dim lcount As Integer = 0
    Dim strPassword As String
    Dim strBadPasswordMatched As String
    Dim strBadPasswordMatchedMessage As String = ""
    Dim strBadPasswordMatchedPassword As String
    Dim strBadPasswordMatchedPasswordMessage As String
    strBadPasswordMatched = ""
    strBadPasswordMatchedPassword = ""
    RandomPasswords.Text = ""

    BadPasswordsDataTable = cs_lib.QueryBadPasswords("")

    strBadPasswordMatchedPasswordMessage = ""

    ' NoPasswords.Text is converted implicitly to an integer; "15" gives 15 iterations, and "0"
    ' gives none.
    For lcount = 1 To NoPasswords.Text

      ' Arguments are positional and follow the order the generator expects; the numeric text
      ' fields are passed as strings.
      strPassword = RandomPassword.Generate(IncludeAlphaSpecial.Checked, IncludeWordPhrases.Checked, MinLength.Text, MaxLength.Text, LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, _
        IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, NumberOfWords.Text, MaxWordLength.Text, PrefixAppend.SelectedValue, SeparateWords.SelectedValue)

      'Check the password against the Bad Password List
      If Session("BadPasswordStrengthIndicator") <> 0 Then
        ' A non-empty result is a match: that password moves to a separate list as "password ----
        ' message" and does not appear among the clean ones.
        strBadPasswordMatched = CheckForBadPasswords(strPassword)
        If strBadPasswordMatched <> "" Then
          strBadPasswordMatchedMessage = "Bad Password match against '" & strBadPasswordMatched & "' as set by your Security Administrators"
          strBadPasswordMatchedPassword = strBadPasswordMatchedPassword & strPassword & " ---- " & strBadPasswordMatchedMessage & (vbCrLf)
        Else
          RandomPasswords.Text &= strPassword & (vbCrLf)
        End If
      Else
        RandomPasswords.Text &= strPassword & (vbCrLf)
      End If

    Next

    'Combine the bad passwords matched and add to random passwords
    If strBadPasswordMatchedPasswordMessage <> "" Then
      RandomPasswords.Text &= vbCrLf & strBadPasswordMatchedPasswordMessage
    End If

    ' Matched passwords are appended after the clean list, separated by a blank line. For example,
    ' 15 passwords with 2 matches give 13 clean lines, an empty line, then 2 annotated lines.
    If strBadPasswordMatchedPassword <> "" Then
      If strBadPasswordMatchedPasswordMessage <> "" Then
        RandomPasswords.Text &= strBadPasswordMatchedPassword
      Else
        RandomPasswords.Text &= vbCrLf & strBadPasswordMatchedPassword
      End If
    End If

  End Sub

  '----------------------
  'Check For Bad Passwords
  '----------------------
  Protected Function CheckForBadPasswords(ByVal strPassword As String) As String
    Dim objDataRow As DataRow
    Dim strRedirectURL As String = ""
    Dim strBadPasswordMatched As String = ""
    Dim BadPasswordMatch As String = "False"

    ' Both the password and each list entry are lowercased, so matching ignores case.
    strPassword = LCase(strPassword)
    Try
      'query bad passwords
      For Each objDataRow In BadPasswordsDataTable.Rows
        ' Exact match pass: the first row equal to the password wins, and the lowered password is
        ' returned, which equals that entry.
        If strPassword = LCase(objDataRow.Item("BadPassword")) Then
          strBadPasswordMatched = strPassword
          BadPasswordMatch = "True"
          Exit For
        End If
      Next

      'Perform the RegExMatching against the password list
      If Session("UseRegExMatchingBadPasswords") = True Then
        'Perform the RegEx matching
        If BadPasswordMatch = "False" Then
          ' Substring pass, run only when the session flag is true and the exact pass found
          ' nothing; it returns the list entry rather than the password. For example,
          ' "summer2020x" has no exact match, but it contains "summer", so "summer" is returned.
          For Each objDataRow In BadPasswordsDataTable.Rows
            If strPassword.Contains(LCase(objDataRow.Item("BadPassword"))) Then
              strBadPasswordMatched = LCase(objDataRow.Item("BadPassword"))
              Exit For
            End If
          Next
        End If
      End If

    Catch exException As Exception
      If exException.Message = "RedirectException" Then
        HttpContext.Current.Response.Redirect(strRedirectURL, True)
      Else
        ' Any other exception redirects to the error page with the message and stack trace
        ' URL-encoded. Because endResponse is False, execution continues into Finally.
        HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(exException.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(exException.StackTrace), False)
      End If
    Finally
      ' Assigning the function name in Finally sets the return value on both the normal and
      ' exception paths, giving any match found so far, or "".
      CheckForBadPasswords = strBadPasswordMatched

    End Try
  End Function

  'Save the password generator options
  Protected Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click
    ' IsValid reflects only the validators that are currently enabled, so an option group that is
    ' switched off cannot block the save.
    If Page.IsValid = False Then
      Exit Sub
    End If

    ' Persists the current control values. Here the IncludeBrackets flag comes before the
    ' SpecialChars text, an argument order that differs from RandomPassword.Generate.
    UpdatePasswordGeneratorOptions(IncludeAlphaSpecial.Checked, IncludeWordPhrases.Checked, MinLength.Text, MaxLength.Text, LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, IncludeBrackets.Checked, SpecialChars.Text, _
        BracketChars.Text, NumberOfWords.Text, MaxWordLength.Text, PrefixAppend.SelectedValue, SeparateWords.SelectedValue)

  End Sub

  ''' <summary>
  ''' Runs during the postback that carries the checkbox change. The four validators follow the
  ''' checkbox, so the length fields are required and checked only while this group is on.
  ''' </summary>
  Protected Sub IncludeAlphaSpecial_CheckedChanged(sender As Object, e As System.EventArgs) Handles IncludeAlphaSpecial.CheckedChanged
    AS_MinLength_ExpressionsValidator.Enabled = IncludeAlphaSpecial.Checked
    AS_MaxLength_ExpressionValidator.Enabled = IncludeAlphaSpecial.Checked
    AS_MinLength_RequiredFieldValidator.Enabled = IncludeAlphaSpecial.Checked
    AS_MaxLength_RequiredFieldValidator.Enabled = IncludeAlphaSpecial.Checked
    If IncludeAlphaSpecial.Checked = True Then
      MaxLength.Enabled = True
      MinLength.Enabled = True
      LowerCaseChars.Enabled = True
      UpperCaseChars.Enabled = True
      NumberChars.Enabled = True
      IncludeHigherAlphaRatio.Enabled = True
      IncludeAmbiguousChars.Enabled = True
      IncludeSpecialChars.Enabled = True
      SpecialChars.Enabled = True
      IncludeBrackets.Enabled = True
      BracketChars.Enabled = True
    Else
      MaxLength.Enabled = False
      MinLength.Enabled = False
      LowerCaseChars.Enabled = False
      UpperCaseChars.Enabled = False
      NumberChars.Enabled = False
      IncludeHigherAlphaRatio.Enabled = False
      IncludeAmbiguousChars.Enabled = False
      IncludeSpecialChars.Enabled = False
      SpecialChars.Enabled = False
      IncludeBrackets.Enabled = False
      BracketChars.Enabled = False
    End If
  End Sub

  ''' <summary>
  ''' Does the same for the word-phrase group: its four validators and its four inputs follow the
  ''' IncludeWordPhrases checkbox.
  ''' </summary>
  Protected Sub IncludeWordPhrases_CheckedChanged(sender As Object, e As System.EventArgs) Handles IncludeWordPhrases.CheckedChanged
    WP_NumberWords_RegularExpressionValidator.Enabled = IncludeWordPhrases.Checked
    WP_MaximumWords_RegularExpressionValidator.Enabled = IncludeWordPhrases.Checked
    WP_NumberWords_RequiredFieldValidator.Enabled = IncludeWordPhrases.Checked
    WP_MaximumWords_RequiredFieldValidator.Enabled = IncludeWordPhrases.Checked
    If IncludeWordPhrases.Checked = True Then
      NumberOfWords.Enabled = True
      MaxWordLength.Enabled = True
      PrefixAppend.Enabled = True
      SeparateWords.Enabled = True
    Else
      NumberOfWords.Enabled = False
      MaxWordLength.Enabled = False
      PrefixAppend.Enabled = False
      SeparateWords.Enabled = False
    End If
  End Sub

End Class
