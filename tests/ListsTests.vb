Imports System.Diagnostics
Imports System.Net
Imports System.Net.Http
Imports System.Reflection
Imports System.Text
Imports System.Text.RegularExpressions

' Password lists and folders: create, edit, folders, permissions, CSV import, documents, recycle bin, access requests.
Public Class ListsTests

    ' The value the page gives the option with this text in a select list (the list controls post option positions).
    Private Shared Function OptionValue(ByVal s As Site, ByVal selectName As String, ByVal text As String) As String
        ' Singleline lets the pattern span lines, and the lazy .*? stops at the first </select>
        ' after the named select. An unknown name gives an empty string.
        Dim list = Regex.Match(s.Html, "<select[^>]*name=""" & Regex.Escape(selectName) & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        ' [^<]*? allows text before the wanted text, such as indentation, while \s*< requires the
        ' option text to end with it. Returns the option's value, or an empty string if none
        ' matches.
        Return Regex.Match(list, "<option[^>]*value=""([^""]*)""[^>]*>[^<]*?" & Regex.Escape(text) & "\s*<").Groups(1).Value
    End Function

    ' A list made through the Add Password List page (under a folder when parent is given); its ID.
    Private Shared Function NewList(ByVal s As Site, ByVal name As String, Optional ByVal parent As String = "0") As String
        s.Get("/passwords/shared/addpasswordlist.aspx?private=False&NavFrom=")
        ' parent is posted as HiddenSelectedTreeNode: "0" saves at the top level, and a folder's
        ' ID saves the list under that folder (see DeletedFolder_HandsItsListsToItsParent).
        s.PostBack("SaveButton", "", Form("PasswordList", name, "Description", name & " accounts", "HiddenSelectedTreeNode", parent))
        Return Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = '" & name & "'")
    End Function

    ' Posts the page's form with a file, as a browser does for an upload control.
    Friend Shared Sub PostFile(ByVal s As Site, ByVal field As String, ByVal fileName As String, ByVal content As String, ByVal button As String, ByVal ParamArray values() As String)
        Dim body As New MultipartFormDataContent()
        ' Copies every hidden input, such as the view state, HTML-decoding its value. The pattern
        ' needs the attributes in the order type, name, value.
        For Each m As Match In Regex.Matches(s.Html, "<input type=""hidden"" name=""([^""]+)""[^>]*value=""([^""]*)""")
            body.Add(New StringContent(WebUtility.HtmlDecode(m.Groups(2).Value)), m.Groups(1).Value)
        Next
        ' values holds name/value pairs. An odd count makes values(i + 1) run past the end and
        ' throw.
        For i = 0 To values.Length - 1 Step 2
            body.Add(New StringContent(values(i + 1)), values(i))
        Next
        ' The button is sent with its name as both field name and value, so the page knows which
        ' submit button posted.
        body.Add(New StringContent(button), button)
        body.Add(New ByteArrayContent(Encoding.UTF8.GetBytes(content)), field, fileName)
        ' Posts through the Site's own HttpClient, so the request carries the same default headers
        ' and whatever sign-in that client keeps.
        Dim client = CType(GetType(Site).GetField("m_Client", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(s), HttpClient)
        Dim response = client.PostAsync(s.Url, body).Result
        ' RequestMessage.RequestUri is the address of the last request after any redirects the
        ' client followed, so Url names the page the post ended on.
        s.Url = response.RequestMessage.RequestUri
        s.Html = response.Content.ReadAsStringAsync().Result
    End Sub

    ' Posts back the row menu item with this text (the grids' row menus post "menu, item path"),
    ' in the grid row showing rowText.
    Private Shared Sub MenuClick(ByVal s As Site, ByVal itemText As String, ByVal rowText As String)
        ' Finds rowText's first occurrence, then the last "<tr" before it, which is the start of
        ' that row. The menu matched below is therefore the first one from this row onward.
        Dim row = s.Html.LastIndexOf("<tr", s.Html.IndexOf(rowText, StringComparison.Ordinal), StringComparison.Ordinal)
        ' Group 1 is the row menu's control ID ending in RadMenu1, and group 2 is the item path
        ' posted as the event argument. An optional icon may sit before the item text.
        Dim m = Regex.Match(s.Html.Substring(row), "__doPostBack\(&#39;([^&]*RadMenu1)&#39;,&#39;([^&]*)&#39;\)"">(?:<img[^>]*>)?\s*" & Regex.Escape(itemText))
        s.PostBack(m.Groups(1).Value, m.Groups(2).Value)
    End Sub

    ' Grants a user a permission through the Add Permissions page (search, select, grant, save).
    Private Shared Sub Grant(ByVal s As Site, ByVal listID As String, ByVal userID As String, ByVal grantButton As String)
        s.Get("/passwords/shared/addpermissions.aspx?PasswordListID=" & listID)
        s.Post(Form("SearchTextBox", userID, "SearchButton.x", "1", "SearchButton.y", "1"))
        ' Option value 0 is the first search result; the grant button named by grantButton moves
        ' it into that permission's box.
        s.Post(Form("SearchResultsListBox", "0"), grantButton)
        ' Nothing is written until SaveButton is posted.
        s.PostBack("SaveButton")
    End Sub

    <Fact>
    Public Sub PasswordList_IsCreatedWithItsCreatorAsAdministrator()
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Web Servers")
        Assert.Equal("Web Servers accounts", Sql("SELECT Description FROM PasswordLists WHERE PasswordListID = " & id))
        ' The page gives the creator 'A' on the new list without any grant step.
        Assert.Equal("A", Sql("SELECT Permissions FROM PasswordListsACL WHERE PasswordListID = " & id & " AND UserID = '" & Installed.AdminUserID & "'"))
        ' Exactly one column-settings row is written for the new list.
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM PasswordListColumnSettings WHERE PasswordListID = " & id))
    End Sub

    <Fact>
    Public Sub PasswordList_IsCreatedFromATemplate()
        Dim s = SignIn.Administrator()
        s.Get("/passwords/templates/add.aspx")
        ' The random suffix keeps this template's name from matching one left by an earlier run,
        ' so OptionValue picks this one.
        Dim name = "Routers " & Guid.NewGuid().ToString("N").Substring(0, 6)
        s.PostBack("SaveButton", "", Form("PasswordList", name, "ExpiryDateResetOption", "on", "ResetExpiryDate", "30"))
        ' The template's ID is read from the query of the page the save redirected to.
        Dim template = Regex.Match(s.Url.Query, "PasswordListTemplateID=(\d+)").Groups(1).Value
        Assert.Equal("30", Sql("SELECT ResetExpiryDate FROM PasswordListTemplates WHERE PasswordListTemplateID = " & template))

        s.Get("/passwords/shared/addpasswordlist.aspx?private=False&NavFrom=")
        ' Choosing the template posts back its option value, and the page then takes the
        ' template's settings into the form.
        s.PostBack("CopyTemplate", "", Form("CopyTemplate", OptionValue(s, "CopyTemplate", name)))
        s.PostBack("SaveButton", "", Form("PasswordList", "Core " & name, "Description", "Routers", "HiddenSelectedTreeNode", "0"))
        ' The new list carries the template's ResetExpiryDate of 30.
        Assert.Equal("30", Sql("SELECT ResetExpiryDate FROM PasswordLists WHERE PasswordList = 'Core " & name & "'"))
    End Sub

    <Fact>
    Public Sub PasswordList_IsEdited()
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Databases")
        s.Get("/passwords/shared/editpasswordlist.aspx?PasswordListID=" & id)
        ' Ticks the second generic field and names it Port.
        s.PostBack("SaveButton", "", Form("Description", "SQL and MariaDB", "GenericField2CheckBox", "on", "GenericField2Textbox", "Port"))
        Assert.Equal("SQL and MariaDB", Sql("SELECT Description FROM PasswordLists WHERE PasswordListID = " & id))
        ' The settings column keeps the field's options as one semicolon-separated string, with
        ' the label Port third.
        Assert.Equal("True;False;Port;1;1;0;", Sql("SELECT GenericField2_Settings FROM PasswordListColumnSettings WHERE PasswordListID = " & id))
        ' The 3-field customisations of the older pages follow, and the grid column appears.
        Assert.Equal("1" & vbTab & "Port" & vbTab & "1", Sql("SELECT c.GenericField2_Visible, c.GenericField2_Label, g.GenericField2_Visible FROM PasswordListCustomisations c JOIN PasswordListColumns g ON g.PasswordListID = c.PasswordListID WHERE c.PasswordListID = " & id))
    End Sub

    ' Add New Folder and Add New Shared Password List as the navigation tree opens them, with its selected node.
    <Fact>
    Public Sub Folder_IsAddedAndAListPlacedInIt()
        Dim s = SignIn.Administrator()
        Dim name = "Branches " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' PasswordListID=0 adds the folder at the top level.
        s.Get("/passwords/shared/addfolder.aspx?PasswordListID=0")
        s.PostBack("SaveButton", "", Form("Folder", name, "Description", "Branch offices"))
        ' Folder = 1 tells the folder apart from lists that could share its name.
        Dim folder = Sql("SELECT PasswordListID FROM PasswordLists WHERE PasswordList = '" & name & "' AND Folder = 1")
        ' The folder's page (its script adds the screen width); its Folder Options for the creator, an Admin.
        Assert.Equal("/passwords/shared/default_getscreenwidth.aspx?PasswordListID=" & folder, s.Url.PathAndQuery)
        ' Passing screenwidth directly skips the script page that would add it.
        s.Get("/passwords/shared/default.aspx?PasswordListID=" & folder & "&screenwidth=1280")
        Assert.Contains("FolderOptionsButton", s.Html)

        ' With the folder's ID in the query, no HiddenSelectedTreeNode is posted, yet the list
        ' must land under the folder.
        s.Get("/passwords/shared/addpasswordlist.aspx?PasswordListID=" & folder & "&private=False")
        s.PostBack("SaveButton", "", Form("PasswordList", name & " Routers", "Description", "Routers"))
        Assert.Equal(folder, Sql("SELECT ParentListID FROM PasswordLists WHERE PasswordList = '" & name & " Routers'"))

        ' The tree shows the folder with the folder image, the list beneath it.
        s.Get("/navigation/passwords.aspx")
        ' The tree must show the folder's image and name, then a nested list whose first item is
        ' the new list.
        Assert.Matches("folder\.png""[^>]*>\s*" & name & "</\w+><ul[^>]*>\s*<li[^>]*><a[^>]*><img[^>]*>\s*" & name & " Routers<", s.Html)
    End Sub

    <Fact>
    Public Sub Folder_IsEditedAndAListMovedUnderIt()
        Dim s = SignIn.Administrator()
        ' The folder's ACL row starts as 'V', so the final 'A' can only come from the move below.
        Sql("INSERT INTO PasswordLists (PasswordList, Description, Folder) VALUES ('Infra', 'Infrastructure', 1); INSERT INTO PasswordListsACL (PasswordListID, UserID, Permissions) VALUES (LAST_INSERT_ID(), '" & Installed.AdminUserID & "', 'V')")
        Dim folder = Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE Folder = 1")
        s.Get("/passwords/shared/editfolder.aspx?PasswordListID=" & folder)
        s.PostBack("SaveButton", "", Form("Folder", "Infrastructure"))
        Assert.Equal("Infrastructure", Sql("SELECT PasswordList FROM PasswordLists WHERE PasswordListID = " & folder))
        ' FolderSaved() opens the folder's page (through the page that adds the screen width), with the new name.
        Assert.Contains("FolderSaved();", s.Html)
        ' The saved page's script must open the folder through the screen-width page.
        Assert.Contains("'default_getscreenwidth.aspx?PasswordListID=" & folder & "'", s.Html)
        s.Get("/passwords/shared/default_getscreenwidth.aspx?PasswordListID=" & folder)
        s.Get("/passwords/shared/default.aspx?PasswordListID=" & folder & "&screenwidth=1280")
        Assert.Contains("Most Active Users and Passwords - Infrastructure", s.Html)

        ' Dragged onto the folder in the navigation tree.
        Dim id = NewList(s, "Switches")
        s.Get("/navigation/passwords.aspx")
        Dim paths As New Dictionary(Of String, String)
        ' Maps each tree node's text to the drag path its setData call carries. If two nodes share
        ' a text, the later one wins.
        For Each m As Match In Regex.Matches(s.Html, "setData\(&#39;text&#39;,&#39;([0-9_]+)&#39;\);""[^>]*>(?:<img[^>]*>)?\s*([^<]*)<")
            paths(m.Groups(2).Value.Trim()) = m.Groups(1).Value
        Next
        ' Posts the tree's drop event as "d:" followed by the dragged node's path, then the target
        ' node's path.
        s.PostBack("RadTreeView1", "d:" & paths("Switches") & ":" & paths("Infrastructure"))
        Assert.Equal(folder, Sql("SELECT ParentListID FROM PasswordLists WHERE PasswordListID = " & id))
        ' The folder takes the permissions of the lists beneath it.
        Assert.Equal("A", Sql("SELECT Permissions FROM PasswordListsACL WHERE PasswordListID = " & folder & " AND UserID = '" & Installed.AdminUserID & "'"))
    End Sub

    <Fact>
    Public Sub User_IsGrantedListAccess_AndShowsInThePermissions()
        SignIn.CreateFormsUser("grantee", "Secret-123", "Gina", "Grant")
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Printers")
        Grant(s, id, "grantee", "GrantViewButton")
        ' After the save, the page redirects to the list's permissions view, which must name the
        ' grantee.
        Assert.Equal("/passwords/shared/viewpasswordlistpermissions.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("grantee", s.Html)
        Assert.Equal("V", Sql("SELECT Permissions FROM PasswordListsACL WHERE PasswordListID = " & id & " AND UserID = 'grantee'"))

        ' Granting again adds no second entry.
        Grant(s, id, "grantee", "GrantModifyButton")
        ' GROUP_CONCAT would show two values if a second row were written. "V" alone means the
        ' modify grant added no row and left the view grant.
        Assert.Equal("V", Sql("SELECT GROUP_CONCAT(Permissions) FROM PasswordListsACL WHERE PasswordListID = " & id & " AND UserID = 'grantee'"))
    End Sub

    <Fact>
    Public Sub UserWithViewAccess_CannotEditTheList()
        SignIn.CreateFormsUser("viewer", "Secret-123")
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Phones")
        Grant(s, id, "viewer", "GrantViewButton")
        Dim v = SignIn.AsUser("viewer", "Secret-123")
        v.Get("/passwords/shared/editpasswordlist.aspx?PasswordListID=" & id)
        ' View access alone must not open the edit page.
        Assert.Equal("/error/insufficientpermissions.aspx", v.Url.AbsolutePath.ToLower())
    End Sub

    <Fact>
    Public Sub CsvImport_AddsTwoPasswordsAndRefusesTheMalformedRow()
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Imported")
        s.Get("/passwords/shared/importcsv.aspx?PasswordListID=" & id)
        PostFile(s, "RadUpload1", "import-" & id & ".csv", "Title,UserName,Description,Password" & vbCrLf & "web01,root,Web,Secret-1" & vbCrLf & "db01,sa,Database,Secret-2" & vbCrLf & "broken,only two" & vbCrLf, "ImportPasswordsButton")
        Assert.Equal("/passwords/shared/importfailures.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Contains("'1' errors", s.Html)
        Assert.Contains("'2' successful", s.Html)
        ' The failures page names the refused row by its line number.
        Assert.Contains("Line 4", s.Html)
        ' Only the two well-formed rows become passwords.
        Assert.Equal("db01,web01", Sql("SELECT GROUP_CONCAT(Title ORDER BY Title) FROM Passwords WHERE PasswordListID = " & id))
    End Sub

    <Fact>
    Public Sub Document_IsUploadedRenamedAndDownloaded()
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Documented")
        s.Get("/passwords/documents/adddocument.aspx?PasswordListDocument=True&PasswordListID=" & id)
        ' Description is sent as an extra form value next to the file.
        PostFile(s, "AsyncUpload1", "runbook.txt", "restart order: db, web", "SaveButton", "Description", "Runbook")
        Dim doc = Sql("SELECT DocumentID FROM PasswordListDocuments WHERE PasswordListID = " & id)

        s.Get("/passwords/documents/editdocument.aspx?DocumentID=" & doc & "&PasswordListDocument=True&PasswordListID=" & id & "&LinkID=")
        ' Only the name is changed; the description must stay as uploaded.
        s.Post(Form("DocumentName", "runbook-v2.txt"), "SaveButton")
        Assert.Equal("runbook-v2.txt" & vbTab & "Runbook", Sql("SELECT DocumentName, DocumentDescription FROM PasswordListDocuments WHERE DocumentID = " & doc))

        s.Get("/passwords/documents/passwordlistdocuments.aspx?PasswordListID=" & id)
        Assert.Contains("runbook-v2.txt", s.Html)
        ' hiddenDocumentProperties joins the document's ID and name with "¿". The response body is
        ' the file's content, which is why Html is compared to it directly.
        s.PostBack("OpenDocumentButton", "", Form("hiddenDocumentProperties", doc & "¿runbook-v2.txt"))
        Assert.Equal("restart order: db, web", s.Html)
    End Sub

    <Fact>
    Public Sub Password_IsDeletedAndRestoredFromTheRecycleBin()
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Recycled")
        ' Putting the list's ID in the title makes it unique, so MenuClick finds this row.
        Dim title = "mail" & id
        Sql("INSERT INTO Passwords (PasswordListID, Title, UserName, Password) VALUES (" & id & ", '" & title & "', 'postmaster', 'Secret-9')")
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        MenuClick(s, "Delete", title)
        ' Deleting only marks the password Deleted = 1; the row stays for the recycle bin.
        Assert.Equal("1", Sql("SELECT Deleted FROM Passwords WHERE PasswordListID = " & id))

        s.Get("/passwords/shared/recyclebin.aspx?PasswordListID=" & id)
        Assert.Contains(title, s.Html)
        MenuClick(s, "Restore", title)
        ' Restoring clears the mark on the same row.
        Assert.Equal("0", Sql("SELECT Deleted FROM Passwords WHERE PasswordListID = " & id))
    End Sub

    <Fact>
    Public Sub AccessRequest_IsSentAndApproved()
        SignIn.CreateFormsUser("requester", "Secret-123", "Rita", "Request")
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Requested")
        Dim r = SignIn.AsUser("requester", "Secret-123")
        ' Permissions=M in the query is the access being asked for; PasswordID=0 asks for the
        ' whole list.
        r.Get("/passwords/shared/requestaccesspopup.aspx?PasswordListID=" & id & "&PasswordID=0&Title=&Description=&Permissions=M")
        r.Post(Form("Reason", "On call this week"), "SubmitButton")
        Assert.Equal("/passwords/shared/accessrequestsent.aspx", r.Url.AbsolutePath.ToLower())
        Dim request = Sql("SELECT AccessRequestID FROM AccessRequests WHERE UserID = 'requester'")

        ' NavFromEmail=True makes the prep page hand the request to Add Permissions with the
        ' requester already chosen.
        s.Get("/passwords/shared/accessrequestprep.aspx?AccessRequestID=" & request & "&NavFromEmail=True")
        Assert.Equal("/passwords/shared/addpermissions.aspx", s.Url.AbsolutePath.ToLower())
        s.PostBack("SaveButton2")
        Assert.Equal("/passwords/shared/accessrequestcompleted2.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Equal("M", Sql("SELECT Permissions FROM PasswordListsACL WHERE PasswordListID = " & id & " AND UserID = 'requester'"))
        ' A request is removed once it has been approved.
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM AccessRequests WHERE AccessRequestID = " & request))
    End Sub

    <Fact>
    Public Sub AccessRequest_IsDenied()
        SignIn.CreateFormsUser("denied", "Secret-123")
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Guarded")
        Dim r = SignIn.AsUser("denied", "Secret-123")
        r.Get("/passwords/shared/requestaccesspopup.aspx?PasswordListID=" & id & "&PasswordID=0&Title=&Description=&Permissions=V")
        r.Post(Form("Reason", "Curious"), "SubmitButton")
        Dim request = Sql("SELECT AccessRequestID FROM AccessRequests WHERE UserID = 'denied'")

        s.Get("/passwords/shared/accessrequestprep.aspx?AccessRequestID=" & request)
        s.PostBack("DenyRequestButton")
        Assert.Equal("/passwords/shared/accessrequestdenied.aspx", s.Url.AbsolutePath.ToLower())
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM AccessRequests WHERE AccessRequestID = " & request))
        ' Denying grants nothing to the requester on any list.
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM PasswordListsACL WHERE UserID = 'denied'"))
        ' A request already actioned ends on the completed page.
        s.Get("/passwords/shared/accessrequestprep.aspx?AccessRequestID=" & request)
        Assert.Equal("/passwords/shared/accessrequestcompleted.aspx", s.Url.AbsolutePath.ToLower())
    End Sub

    <Fact>
    Public Sub ListAccess_IsRequestedFromInsufficientPrivileges()
        SignIn.CreateFormsUser("outsider", "Secret-123", "Otto", "Outside")
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Closed")
        Dim r = SignIn.AsUser("outsider", "Secret-123")
        r.Get("/passwords/auth/default.aspx?PasswordListID=" & id)
        ' Opening a list without rights ends on this error page, whose script holds the
        ' request-access address.
        Assert.Equal("/error/insufficientpermissions3.aspx", r.Url.AbsolutePath.ToLower())
        ' where the combo's "Request 'Admin' Access" goes
        r.Get(Regex.Match(r.Html, "var requestAccessUrl = ""([^""]*)""").Groups(1).Value & "&AccessType=Edit")
        r.Post(Form("Reason", "Standing in for list " & id), "SubmitButton")
        Assert.Equal("/passwords/shared/accessrequestsent.aspx", r.Url.AbsolutePath.ToLower())
        ' PasswordID 0 marks a request for the whole list, not for one password.
        Assert.Equal("0" & vbTab & "A", Sql("SELECT PasswordID, Permissions FROM AccessRequests WHERE UserID = 'outsider' AND PasswordListID = " & id))
        Dim mail = MailFolder()
        ' The local mail server saves each message as a file. Its X-Rcpt-To header shows the
        ' request went to the administrator's address.
        Assert.Contains(IO.Directory.GetFiles(mail).Select(Function(f) IO.File.ReadAllText(f)), Function(m) m.Contains("Standing in for list " & id) AndAlso m.Contains("X-Rcpt-To: admin@example.com"))
    End Sub

    <Fact>
    Public Sub RecentActivity_IsFilteredOnThePasswordChosen()
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Filtered")
        Sql("INSERT INTO Passwords (PasswordListID, Title, UserName, Password) VALUES (" & id & ", 'Gateway', 'gw', 'Secret-1'), (" & id & ", 'Printer', 'pr', 'Secret-2')")
        ' The two passwords' IDs are read back, so the audit rows below can name them.
        Dim gateway = Sql("SELECT PasswordID FROM Passwords WHERE PasswordListID = " & id & " AND Title = 'Gateway'")
        Dim printer = Sql("SELECT PasswordID FROM Passwords WHERE PasswordListID = " & id & " AND Title = 'Printer'")
        ' the printer's record names the gateway's number, the gateway's none
        Sql("INSERT INTO Auditing (UserID, Activity, Description, PasswordListID, PasswordID) VALUES ('admin', 'Password Viewed', 'gateway opened', " & id & ", " & gateway & "), " &
            "('admin', 'Password Viewed', 'printer moved from rack " & gateway & "', " & id & ", " & printer & ")")
        s.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & id)
        ' The filter must go by the gateway's PasswordID, so the printer row that merely mentions
        ' the gateway's number in its text stays out.
        MenuClick(s, "Filter Recent Activity on this Record", "Gateway")
        Assert.Contains("gateway opened", s.Html)
        Assert.DoesNotContain("printer moved", s.Html)
    End Sub

    <Fact>
    Public Sub BulkPermissions_GrantOneUserDifferentRightsOnTwoLists()
        SignIn.CreateFormsUser("bulkuser", "Secret-123", "Bo", "Bulk")
        Dim s = SignIn.Administrator()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The shared tag ties both lists to this run, so OptionValue finds them among lists left
        ' by others.
        Dim first = NewList(s, "BulkA" & tag), second = NewList(s, "BulkB" & tag)
        s.Get("/passwords/shared/bulkpermissions.aspx")
        s.Post(Form("SearchTextBox", "bulkuser", "SearchButton.x", "1", "SearchButton.y", "1"))
        ' Choosing the user posts back and loads that user's current list rights into the boxes.
        s.PostBack("SearchResultsListBox", "", Form("SearchResultsListBox", "0"))
        ' Each grant button moves the selected list into its permission's box; nothing reaches the
        ' database before SaveButton.
        s.Post(Form("AvailablePasswordLists", OptionValue(s, "AvailablePasswordLists", "BulkA" & tag)), "GrantViewButton")
        ' The second list goes to the admin box, so one save writes 'V' on the first list and 'A'
        ' on the second.
        s.Post(Form("AvailablePasswordLists", OptionValue(s, "AvailablePasswordLists", "BulkB" & tag)), "GrantListAdminButton")
        s.PostBack("SaveButton")
        Assert.Equal("V", Sql("SELECT Permissions FROM PasswordListsACL WHERE PasswordListID = " & first & " AND UserID = 'bulkuser'"))
        Assert.Equal("A", Sql("SELECT Permissions FROM PasswordListsACL WHERE PasswordListID = " & second & " AND UserID = 'bulkuser'"))

        ' Still on the same page, the user not chosen again: moved back out of the admin box and saved.
        s.Post(Form("ListAdminAccessListBox", OptionValue(s, "ListAdminAccessListBox", "BulkB" & tag)), "RevokeListAdminButton")
        s.PostBack("SaveButton")
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM PasswordListsACL WHERE PasswordListID = " & second & " AND UserID = 'bulkuser'"))

        ' Opened again and moved back out of the view box, the list loses the access on save. (The page moves an
        ' item by adding it to the other box, which takes it out of the first one as the Telerik boxes do.)
        s.Get("/passwords/shared/bulkpermissions.aspx")
        s.Post(Form("SearchTextBox", "bulkuser", "SearchButton.x", "1", "SearchButton.y", "1"))
        ' Reloading the page brings the saved view grant back into the view box, so it can be
        ' revoked.
        s.PostBack("SearchResultsListBox", "", Form("SearchResultsListBox", "0"))
        s.Post(Form("ViewPasswordsAccessListBox", OptionValue(s, "ViewPasswordsAccessListBox", "BulkA" & tag)), "RevokeViewButton")
        s.PostBack("SaveButton")
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM PasswordListsACL WHERE PasswordListID = " & first & " AND UserID = 'bulkuser'"))
    End Sub

    <Fact>
    Public Sub DeletedFolder_HandsItsListsToItsParent()
        Dim s = SignIn.Administrator()
        Sql("INSERT INTO PasswordLists (PasswordList, Description, Folder) VALUES ('Doomed', 'Doomed folder', 1); INSERT INTO PasswordListsACL (PasswordListID, UserID, Permissions) VALUES (LAST_INSERT_ID(), '" & Installed.AdminUserID & "', 'A')")
        Dim folder = Sql("SELECT MAX(PasswordListID) FROM PasswordLists WHERE PasswordList = 'Doomed'")
        Dim id = NewList(s, "Orphan", folder)
        Assert.Equal(folder, Sql("SELECT ParentListID FROM PasswordLists WHERE PasswordListID = " & id))
        s.Get("/passwords/shared/editfolder.aspx?PasswordListID=" & folder)
        ' Posting with no extra form values presses only the delete button.
        s.Post(Nothing, "DeleteButton")
        Assert.Equal("0", Sql("SELECT COUNT(*) FROM PasswordLists WHERE PasswordListID = " & folder))
        ' The list moves to the dropped folder's parent, which is the top level (0).
        Assert.Equal("0", Sql("SELECT ParentListID FROM PasswordLists WHERE PasswordListID = " & id))
    End Sub

    <Fact>
    Public Sub UnknownList_EndsOnRecordNotFound()
        Dim s = SignIn.Administrator()
        ' A list ID that does not exist must end on record-not-found rather than an error.
        s.Get("/passwords/shared/editfolder.aspx?PasswordListID=999999")
        Assert.Equal("/error/recordnotfound.aspx", s.Url.AbsolutePath.ToLower())
    End Sub

    ' A second upload of the same file name is saved under a numbered name; the import reads that new file.
    <Fact>
    Public Sub CsvImport_OfAFileNamedAsAnEarlierOne_ImportsTheNewFile()
        Dim s = SignIn.Administrator()
        Dim id = NewList(s, "Reimported")
        For Each title In {"first", "second"}
            s.Get("/passwords/shared/importcsv.aspx?PasswordListID=" & id)
            ' The same file name is used both times. If the import read the first upload again,
            ' "first" would be imported twice and "second" never.
            PostFile(s, "RadUpload1", "same-" & id & ".csv", "Title,Password" & vbCrLf & title & ",Secret-1" & vbCrLf, "ImportPasswordsButton")
        Next
        ' One row of each title shows each import read its own upload.
        Assert.Equal("first,second", Sql("SELECT GROUP_CONCAT(Title ORDER BY Title) FROM Passwords WHERE PasswordListID = " & id))
    End Sub


    ' A separate password, copied or loaded, is kept when saved and never written into the page.
    <Fact>
    Public Sub PasswordList_CopiedSeparatePassword_IsSavedUnseen()
        Dim s = SignIn.Administrator()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim source = NewList(s, "Guarded" & tag), id = NewList(s, "Copy" & tag)
        ' The source list is given list-level authentication with its own password.
        Sql("UPDATE PasswordLists SET AuthenticationType = 1, AuthenticationPassword = 'List-Pass" & tag & "' WHERE PasswordListID = " & source)
        s.Get("/passwords/shared/editpasswordlist.aspx?PasswordListID=" & id)
        s.PostBack("CopyPasswordList", "", Form("CopyPasswordList", OptionValue(s, "CopyPasswordList", "Guarded" & tag)))
        ' Copying settings from the source must not write its password into the page.
        Assert.DoesNotContain("List-Pass" & tag, s.Html)
        s.PostBack("SaveButton")
        s.Get("/passwords/shared/editpasswordlist.aspx?PasswordListID=" & id)
        ' Even after the save, the reopened edit page must not show the password.
        Assert.DoesNotContain("List-Pass" & tag, s.Html)
        s.PostBack("SaveButton", "", Form("Description", "kept"))
        ' A later save with only a new description keeps the copied type and password.
        Assert.Equal("1" & vbTab & "List-Pass" & tag, Sql("SELECT AuthenticationType, AuthenticationPassword FROM PasswordLists WHERE PasswordListID = " & id))
    End Sub

    <Fact>
    Public Sub PasswordList_CopiedSettingsSetBackToNone_AreNotSaved()
        Dim s = SignIn.Administrator()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim source = NewList(s, "Source" & tag), id = NewList(s, "Target" & tag)
        Sql("UPDATE PasswordLists SET SetExpiryDate = 30 WHERE PasswordListID = " & source)
        s.Get("/passwords/shared/editpasswordlist.aspx?PasswordListID=" & id)
        s.PostBack("CopyPasswordList", "", Form("CopyPasswordList", OptionValue(s, "CopyPasswordList", "Source" & tag)))
        ' Choosing the placeholder option again undoes the copied settings before the save.
        s.PostBack("CopyPasswordList", "", Form("CopyPasswordList", OptionValue(s, "CopyPasswordList", "- Copy Settings from Password List -")))
        s.PostBack("SaveButton")
        ' SetExpiryDate stays 0 instead of the source's 30.
        Assert.Equal("0", Sql("SELECT SetExpiryDate FROM PasswordLists WHERE PasswordListID = " & id))
    End Sub

End Class
