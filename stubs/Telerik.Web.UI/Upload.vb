' Stand-in for the Telerik control library: RadUpload and RadAsyncUpload as plain file inputs; the posted files are
' checked, saved to TargetFolder and listed in UploadedFiles / InvalidFiles before the page's click handlers run.
Imports System.IO
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Files are matched to a RadUpload by an input name equal to its UniqueID. OnPreRender sets
    ''' multipart encoding on the form when it has none, so the file inputs send their contents.
    ''' </summary>
    <Flags>
    Public Enum ControlObjectsVisibility
        None = 0
        CheckBoxes = 1
        RemoveButtons = 2
        ClearButtons = 4
        AddButton = 8
        DeleteButton = 16
        [Default] = 11
        All = 31
    End Enum

    Public Class UploadedFile
        Private ReadOnly _file As HttpPostedFile

        Public Sub New(file As HttpPostedFile)
            _file = file
        End Sub

        Public ReadOnly Property FileName As String
            Get
                Return _file.FileName
            End Get
        End Property

        Public ReadOnly Property ContentLength As Integer
            Get
                Return _file.ContentLength
            End Get
        End Property

        Public ReadOnly Property ContentType As String
            Get
                Return _file.ContentType
            End Get
        End Property

        Public ReadOnly Property InputStream As Stream
            Get
                Return _file.InputStream
            End Get
        End Property

        ''' <summary>The file name without the client's folder.</summary>
        Public Function GetName() As String
            Return Path.GetFileName(_file.FileName.Replace("\"c, "/"c))
        End Function

        Public Function GetNameWithoutExtension() As String
            Return Path.GetFileNameWithoutExtension(GetName())
        End Function

        Public Function GetExtension() As String
            Return Path.GetExtension(GetName())
        End Function

        Public Sub SaveAs(fileName As String)
            _file.SaveAs(fileName)
        End Sub

        Public Sub SaveAs(fileName As String, overwrite As Boolean)
            If overwrite OrElse Not File.Exists(fileName) Then _file.SaveAs(fileName)
        End Sub
    End Class

    Public Class AsyncUploadStrings
        Public Property [Select] As String = "Select"
        Public Property Remove As String = "Remove"
    End Class

    ''' <summary>File inputs named by the UniqueID; files are taken in OnLoad of a postback.</summary>
    Public Class RadUpload
        Inherits RadWebControl

        Public Property TargetFolder As String = ""
        Public Property AllowedFileExtensions As String() = New String() {}
        Public Property OverwriteExistingFiles As Boolean
        Public Property MaxFileInputsCount As Integer = 1
        ''' <summary>
        ''' Stored only: RenderContents draws bare file inputs and none of these objects, while
        ''' Telerik's RadUpload shows the checkboxes and buttons this value selects.
        ''' </summary>
        Public Property ControlObjectsVisibility As ControlObjectsVisibility = ControlObjectsVisibility.Default
        Public ReadOnly Property UploadedFiles As New List(Of UploadedFile)
        Public ReadOnly Property InvalidFiles As New List(Of UploadedFile)

        Public Event FileExists As EventHandler(Of Upload.UploadedFileEventArgs)

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not Page.IsPostBack OrElse Not IsEnabled Then Return
            Dim files As HttpFileCollection = Page.Request.Files
            For i As Integer = 0 To files.Count - 1
                If files.AllKeys(i) <> UniqueID OrElse files(i).FileName = "" Then Continue For
                Dim posted As New UploadedFile(files(i))
                If AllowedFileExtensions.Length > 0 AndAlso Not AllowedFileExtensions.Any(Function(x) String.Equals(x, posted.GetExtension(), StringComparison.OrdinalIgnoreCase)) Then
                    InvalidFiles.Add(posted)
                    Continue For
                End If
                UploadedFiles.Add(posted)
                If TargetFolder = "" Then Continue For
                Dim target As String = Path.Combine(Page.Server.MapPath(TargetFolder), posted.GetName())
                If File.Exists(target) AndAlso Not OverwriteExistingFiles Then
                    RaiseEvent FileExists(Me, New Upload.UploadedFileEventArgs(posted))
                Else
                    posted.SaveAs(target)
                End If
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Page.Form IsNot Nothing AndAlso Page.Form.Enctype = "" Then Page.Form.Enctype = "multipart/form-data"
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For i As Integer = 1 To Math.Max(1, MaxFileInputsCount)
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "file")
                writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
                If AllowedFileExtensions.Length > 0 Then writer.AddAttribute("accept", String.Join(",", AllowedFileExtensions))
                If Not IsEnabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                AddInputAttributes(writer)
                writer.RenderBeginTag(HtmlTextWriterTag.Input)
                writer.RenderEndTag()
            Next
        End Sub

        Protected Overridable Sub AddInputAttributes(writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class RadAsyncUpload
        Inherits RadUpload

        Public Property TemporaryFileExpiration As TimeSpan
        ''' <summary>
        ''' Only OnClientFileUploaded is rendered; the other client events, TemporaryFileExpiration
        ''' and Localization are never used here, though Telerik calls and applies them from its own
        ''' upload script.
        ''' </summary>
        Public Property OnClientFileSelected As String = ""
        Public Property OnClientFileUploaded As String = ""
        Public Property OnClientFileUploadFailed As String = ""
        Public Property OnClientFileUploadRemoved As String = ""
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Localization As New AsyncUploadStrings()

        ' The file goes up with the next postback: choosing it is its upload for the page's script.
        Protected Overrides Sub AddInputAttributes(writer As HtmlTextWriter)
            If OnClientFileUploaded <> "" Then writer.AddAttribute("onchange", "var n = this.value.replace(/^.*[\\\/]/, ''); " & OnClientFileUploaded & "(this, {get_fileName: function () { return n; }});")
        End Sub
    End Class

End Namespace

Namespace Telerik.Web.UI.Upload

    Public Class UploadedFileEventArgs
        Inherits EventArgs

        Public Sub New(file As UploadedFile)
            UploadedFile = file
        End Sub

        Public ReadOnly Property UploadedFile As UploadedFile
    End Class

End Namespace
