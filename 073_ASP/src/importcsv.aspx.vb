Imports System.IO

Public Class passwords_shared_importcsv
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Telerik.Web.UI.RadToolTipManager
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents GenerateButton As Telerik.Web.UI.RadButton
    Protected WithEvents Step1PageView As Telerik.Web.UI.RadPageView
    Protected WithEvents RadGrid1 As Telerik.Web.UI.RadGrid
    Protected WithEvents ImageComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents AccountTypeDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Step2PageView As Telerik.Web.UI.RadPageView
    Protected WithEvents NotifyUsers As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents RadUpload1 As Telerik.Web.UI.RadUpload
    Protected WithEvents TestImportButton As Telerik.Web.UI.RadButton
    Protected WithEvents ImportPasswordsButton As Telerik.Web.UI.RadButton
    Protected WithEvents Step3PageView As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents HelpButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents CancelButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents ButtonsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents repeaterResults As System.Web.UI.WebControls.Repeater
    Protected WithEvents labelNoInvalidResults1 As System.Web.UI.WebControls.Label
    Protected WithEvents repeaterInvalidResults1 As System.Web.UI.WebControls.Repeater
    Protected WithEvents UserName_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents Description_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField1_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField2_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField3_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents AccountType_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents URL_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents Password_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents ExpiryDate_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents Notes_Visible As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField1_Label As System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2_Label As System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3_Label As System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm
    ''' <summary>
    ''' Maps an uploaded file's original name to the name it was actually saved under when
    ''' RadUpload1_FileExists had to pick a free name. It is a field of the page instance, so it
    ''' only holds entries added during the current request.
    ''' </summary>
    Private renamedFiles As New System.Collections.Generic.Dictionary(Of String, String)

#Region " Page_Load "

    ''' <summary>
    ''' Only the first, non-postback load checks the session status for this page's path and fills
    ''' the account type combo box. Postbacks keep the control state instead.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack = True Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            QueryAccountTypes()
        End If
    End Sub

#End Region

#Region " RadGrid1_NeedDataSource "

    ''' <summary>
    ''' Builds the grid's rows, one per importable column: its display name, a maximum size ("NA"
    ''' where no size applies), and whether it is required. The same pass sets the column checkboxes
    ''' and the generic field label boxes, which GenerateButton_Click reads later.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Dim dt As New DataTable, ds As New DataTable

        dt.Columns.Add("ColumnName")
        dt.Columns.Add("Size")
        dt.Columns.Add("Required")

        ' The list to customise comes from the PasswordListID query string value. An empty result
        ' means the list has no customisation and gets the default layout.
        ds = cs_lib.QueryPasswordListCustomisations(Request.QueryString("PasswordListID"))

        ' Default layout: all eleven columns are listed, with only Title and Password required.
        ' The checkboxes below tick only some of them, so the generated template can hold fewer
        ' columns than the grid shows.
        If ds.Rows.Count = 0 Then
            dt.Rows.Add({"Title", "50", "True"})
            dt.Rows.Add({"UserName", "50", "False"})
            dt.Rows.Add({"Description", "255", "False"})
            dt.Rows.Add({"GenericField1", "50", "False"})
            dt.Rows.Add({"GenericField2", "50", "False"})
            dt.Rows.Add({"GenericField3", "50", "False"})
            dt.Rows.Add({"AccountType", "NA", "False"})
            dt.Rows.Add({"Notes", "8000", "False"})
            dt.Rows.Add({"URL", "200", "False"})
            dt.Rows.Add({"Password", "NA", "True"})
            dt.Rows.Add({"ExpiryDate", "NA", "False"})

            UserName_Visible.Checked = True
            Description_Visible.Checked = True
            GenericField1_Visible.Checked = False
            GenericField2_Visible.Checked = False
            GenericField3_Visible.Checked = False
            AccountType_Visible.Checked = False
            URL_Visible.Checked = False
            Password_Visible.Checked = True
            ExpiryDate_Visible.Checked = True
            Notes_Visible.Checked = True
        Else
            ' Each customisation row adds its own Title row first, because Title is always present
            ' and always required. The columns then follow in the same order GenerateButton_Click
            ' writes them. If there are several rows, the checkboxes end up holding the last row's
            ' values.
            For Each dr As DataRow In ds.Rows
                dt.Rows.Add({"Title", "50", "True"})
                ' The Required value is copied from the customisation row as it stands, not
                ' converted to the "True"/"False" text the default rows use.
                If dr("UserName_Visible") = True Then dt.Rows.Add({"UserName", "50", dr("UserName_Required")})

                If dr("Description_Visible") = True Then dt.Rows.Add({"Description", "255", dr("Description_Required")})

                If dr("GenericField1_Visible") = True Then
                    ' A blank custom label falls back to the generic column name. A set label both
                    ' names the grid row and fills the label text box, so the CSV template header
                    ' uses the same name.
                    If dr("GenericField1_Label").ToString = "" Then
                        dt.Rows.Add({"GenericField1", "50", dr("GenericField1_Required")})
                    Else
                        dt.Rows.Add({dr("GenericField1_Label").ToString, "50", dr("GenericField1_Required")})
                        GenericField1_Label.Text = dr("GenericField1_Label").ToString
                    End If
                End If

                If dr("GenericField2_Visible") = True Then
                    If dr("GenericField2_Label").ToString = "" Then
                        dt.Rows.Add({"GenericField2", "50", dr("GenericField2_Required")})
                    Else
                        dt.Rows.Add({dr("GenericField2_Label").ToString, "50", dr("GenericField2_Required")})
                        GenericField2_Label.Text = dr("GenericField2_Label").ToString
                    End If
                End If

                If dr("GenericField3_Visible") = True Then
                    If dr("GenericField3_Label").ToString = "" Then
                        dt.Rows.Add({"GenericField3", "50", dr("GenericField3_Required")})
                    Else
                        dt.Rows.Add({dr("GenericField3_Label").ToString, "50", dr("GenericField3_Required")})
                        GenericField3_Label.Text = dr("GenericField3_Label").ToString
                    End If
                End If

                ' The account type selector area is shown only when the customised list exposes
                ' the AccountType column.
                If dr("AccountType_Visible") = True Then
                    dt.Rows.Add({"AccountType", "NA", dr("AccountType_Required")})
                    AccountTypeDiv.Visible = True
                End If

                If dr("Notes_Visible") = True Then dt.Rows.Add({"Notes", "8000", dr("Notes_Required")})

                If dr("URL_Visible") = True Then dt.Rows.Add({"URL", "200", dr("URL_Required")})

                If dr("Password_Visible") = True Then dt.Rows.Add({"Password", "NA", dr("Password_Required")})

                If dr("ExpiryDate_Visible") = True Then dt.Rows.Add({"ExpiryDate", "NA", dr("ExpiryDate_Required")})

                UserName_Visible.Checked = dr("UserName_Visible")
                Description_Visible.Checked = dr("Description_Visible")
                GenericField1_Visible.Checked = dr("GenericField1_Visible")
                GenericField2_Visible.Checked = dr("GenericField2_Visible")
                GenericField3_Visible.Checked = dr("GenericField3_Visible")
                AccountType_Visible.Checked = dr("AccountType_Visible")
                Notes_Visible.Checked = dr("Notes_Visible")
                URL_Visible.Checked = dr("URL_Visible")
                Password_Visible.Checked = dr("Password_Visible")
                ExpiryDate_Visible.Checked = dr("ExpiryDate_Visible")
            Next
        End If

        ds.Dispose()

        ' The added rows are marked as unchanged before the table is handed to the grid.
        dt.AcceptChanges()
        RadGrid1.DataSource = dt
    End Sub

#End Region

#Region " GenerateButton_Click "

    ''' <summary>
    ''' Writes a CSV template to the response, listing one header per ticked column in a fixed order
    ''' that starts with Title. The array grows by one slot after each name is stored, so it always
    ''' ends with one more element than there are names, and that last element stays Nothing. For
    ''' example, with only UserName ticked it holds {"Title", "UserName", Nothing}.
    ''' </summary>
    Protected Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click
        Dim arrayIndex As Integer = 0
        Dim fieldsList(arrayIndex) As String

        fieldsList(arrayIndex) = "Title"
        arrayIndex += 1
        ReDim Preserve fieldsList(arrayIndex)

        If UserName_Visible.Checked Then
            fieldsList(arrayIndex) = "UserName"
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        If Description_Visible.Checked Then
            fieldsList(arrayIndex) = "Description"
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        ' Generic columns use whatever text the label boxes hold. If a box is empty, that header
        ' is an empty string.
        If GenericField1_Visible.Checked Then
            fieldsList(arrayIndex) = GenericField1_Label.Text
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        If GenericField2_Visible.Checked Then
            fieldsList(arrayIndex) = GenericField2_Label.Text
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        If GenericField3_Visible.Checked Then
            fieldsList(arrayIndex) = GenericField3_Label.Text
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        If AccountType_Visible.Checked Then
            fieldsList(arrayIndex) = "AccountType"
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        If Notes_Visible.Checked Then
            fieldsList(arrayIndex) = "Notes"
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        If URL_Visible.Checked Then
            fieldsList(arrayIndex) = "URL"
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        If Password_Visible.Checked Then
            fieldsList(arrayIndex) = "Password"
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        If ExpiryDate_Visible.Checked Then
            fieldsList(arrayIndex) = "ExpiryDate"
            arrayIndex += 1
            ReDim Preserve fieldsList(arrayIndex)
        End If

        ' The template is written straight to the page's output writer.
        cs_lib.CreateCSVfileTemplate(fieldsList, Response.Output)
    End Sub

#End Region

#Region " QueryAccountTypes "

    ''' <summary>
    ''' Fills ImageComboBox with one item per account type: the name as text, the ID as value, and
    ''' an image from the lookup images folder. Items are inserted from position 1 upward, so
    ''' whatever already sits at position 0 stays first and the query order is kept after it.
    ''' </summary>
    Protected Sub QueryAccountTypes()
        Dim strSQL As String = ""
        Dim dsCustomers As New DataTable
        Dim newItem As Telerik.Web.UI.RadComboBoxItem
        Dim index As Integer = 1
        Dim i As Boolean = False

        Try
            Dim accountTypeArray() As String = {""}
            dsCustomers = cs_lib.QueryAccountTypes(accountTypeArray)

            For Each dr As DataRow In dsCustomers.Rows
                newItem = New Telerik.Web.UI.RadComboBoxItem
                newItem.Text = dr("AccountType")
                newItem.Value = dr("AccountTypeID")
                newItem.ImageUrl = "/images/LookupImages/" + dr("ImageFileName").ToString
                ImageComboBox.Items.Insert(index, newItem)
                index += 1
            Next
        Catch ex As Exception
            ' Any failure sends the browser to the error page with the exception message and stack
            ' trace URL-encoded in the query string. Passing False does not end the response, so
            ' the Finally block and the rest of the page still run.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        Finally
            ' The table was created before the Try block, so it exists to be disposed even when
            ' the query call throws.
            dsCustomers.Dispose()
        End Try
    End Sub

#End Region

#Region " ImportPasswordsButton_Click "
    ''' <summary>
    ''' Actually run the import of the uploaded file
    ''' </summary>
    Protected Sub ImportPasswordsButton_Click(sender As Object, e As EventArgs) Handles ImportPasswordsButton.Click
        Dim csvFileDir As String = "", csvFileName As String = ""

        ' If the upload control rejected any file, only the rejected list is shown and nothing is
        ' imported.
        If RadUpload1.InvalidFiles.Count > 0 Then
            'File not uploaded
            labelNoInvalidResults1.Visible = False
            repeaterInvalidResults1.Visible = True
            repeaterInvalidResults1.DataSource = RadUpload1.InvalidFiles
            repeaterInvalidResults1.DataBind()
        Else
            If RadUpload1.UploadedFiles.Count > 0 Then
                ' The accepted files are listed before the import runs.
                repeaterResults.DataSource = RadUpload1.UploadedFiles
                repeaterResults.DataBind()

                For Each file As Telerik.Web.UI.UploadedFile In RadUpload1.UploadedFiles
                    csvFileDir = Server.MapPath("~/Upload")
                    ' A file that collided with an existing name is looked up under the name it
                    ' was saved as. The variable is overwritten on each pass, so only the last
                    ' uploaded file's name reaches the import call.
                    If renamedFiles.ContainsKey(file.GetName) Then csvFileName = renamedFiles(file.GetName) Else csvFileName = file.GetName
                Next

                ' Runs the real import into the list given by the query string, using the
                ' session's password list value and the chosen notification option. The final
                ' False means this is not a test run.
                cs_lib.AddPasswordViaCSV(Request.QueryString("PasswordListID"), Session("PasswordList"), csvFileName, NotifyUsers.SelectedValue, False)
            End If
        End If

        ' These session values are cleared after every press of the import button, whether or not
        ' a file was imported.
        Session("ApplyGuestPermissions") = Nothing
        Session("GuestPermissionsSecurityGropID") = Nothing
        Session("ADSecurityGroup") = Nothing
        Session("SecurityGroupName") = Nothing
    End Sub

#End Region

#Region " TestImportButton_Click "
    ''' <summary>
    ''' A test update of the uploaded file. Useful running against large import files, to identify any issues with your CSV file
    ''' </summary>
    Protected Sub TestImportButton_Click(sender As Object, e As EventArgs) Handles TestImportButton.Click
        ' Does the same checks and name resolution as ImportPasswordsButton_Click but calls the
        ' import with its final flag set to True. It also leaves the session values untouched.
        Dim csvFileDir As String = "", csvFileName As String = ""

        If RadUpload1.InvalidFiles.Count > 0 Then
            'File not uploaded
            labelNoInvalidResults1.Visible = False
            repeaterInvalidResults1.Visible = True
            repeaterInvalidResults1.DataSource = RadUpload1.InvalidFiles
            repeaterInvalidResults1.DataBind()
        Else
            ' With no invalid and no uploaded files, neither repeater is bound and no import call
            ' is made.
            If RadUpload1.UploadedFiles.Count > 0 Then
                repeaterResults.DataSource = RadUpload1.UploadedFiles
                repeaterResults.DataBind()

                For Each file As Telerik.Web.UI.UploadedFile In RadUpload1.UploadedFiles
                    csvFileDir = Server.MapPath("~/Upload")
                    If renamedFiles.ContainsKey(file.GetName) Then csvFileName = renamedFiles(file.GetName) Else csvFileName = file.GetName
                Next

                ' The final True marks this as a test run of the import.
                cs_lib.AddPasswordViaCSV(Request.QueryString("PasswordListID"), Session("PasswordList"), csvFileName, NotifyUsers.SelectedValue, True)
            End If
        End If
    End Sub

#End Region

#Region " RadUpload1_FileExists "

    ''' <summary>
    ''' Runs when the target folder already holds a file with the uploaded name. It saves the upload
    ''' under the first free numbered name and records the new name for the import handlers. For
    ''' example, if "list.csv" exists, the code tries "list1.csv"; if that exists too, it tries
    ''' "list2.csv", and so on.
    ''' </summary>
    Protected Sub RadUpload1_FileExists(sender As Object, e As Telerik.Web.UI.Upload.UploadedFileEventArgs) Handles RadUpload1.FileExists
        Dim tryAgain As Integer = 1
        Dim uploadedFile = e.UploadedFile
        Dim targetPath As String
        ' The folder comes from the upload control's own target folder setting, mapped to a
        ' physical path.
        Dim targetDirectory As String = Server.MapPath(RadUpload1.TargetFolder)
        targetPath = Path.Combine(targetDirectory, uploadedFile.GetNameWithoutExtension() + tryAgain.ToString() + uploadedFile.GetExtension())

        ' The counter rises by one on each pass until the combined path names no existing file.
        While File.Exists(targetPath)
            Math.Max(Threading.Interlocked.Increment(tryAgain), tryAgain - 1)
            targetPath = Path.Combine(targetDirectory, uploadedFile.GetNameWithoutExtension() + tryAgain.ToString() + uploadedFile.GetExtension())
        End While
        uploadedFile.SaveAs(targetPath)
        ' Keyed by the original name, so the import buttons can swap in the saved name.
        renamedFiles(uploadedFile.GetName()) = Path.GetFileName(targetPath)
    End Sub

#End Region

#Region " CancelButton_Click "

    ''' <summary>
    ''' Returns to the password list view for the same PasswordListID without importing anything.
    ''' </summary>
    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Response.Redirect("viewpasswords.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
    End Sub

#End Region

End Class
