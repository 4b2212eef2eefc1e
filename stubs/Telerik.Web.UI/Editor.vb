' Stand-in for the Telerik control library: RadEditor as a text area that shows its HTML Content as text: line
' breaks (<br />) as new lines, text decoded, the content's other markup as it stands. Typed text is HTML-encoded,
' and only markup that the content already held stays markup (the text travels URL-encoded in a hidden field so
' that request validation passes it). When only Preview is allowed, it shows the content itself.
Imports System.Collections.Specialized
Imports System.Text.RegularExpressions
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    <Flags>
    Public Enum EditModes
        Design = 1
        Html = 2
        Preview = 4
        All = 7
    End Enum

    Public Enum EditorToolbarMode
        [Default] = 0
        PageTop = 1
        ShowOnFocus = 2
        Floating = 3
    End Enum

    <Flags>
    Public Enum EditorStripFormattingOptions
        None = 0
        NoneSupressCleanMessage = 1
        MSWord = 2
        MSWordNoFonts = 4
        MSWordRemoveAll = 8
        Css = 16
        Font = 32
        Span = 64
        AllExceptNewLines = 128
        All = 256
    End Enum

    Public Enum EditorNewLineModes
        P = 1
        Br = 2
        Div = 4
    End Enum

    <ValidationProperty("Content")>
    Public Class RadEditor
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property Content As String
            Get
                Return CStr(If(ViewState("Content"), ""))
            End Get
            Set(value As String)
                ViewState("Content") = value
            End Set
        End Property

        Public Property EditModes As EditModes = EditModes.All
        Public Property ToolbarMode As EditorToolbarMode
        Public Property ToolsFile As String = ""
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions
        Public Property StripFormattingOptions As EditorStripFormattingOptions
        Public Property NewLineMode As EditorNewLineModes = EditorNewLineModes.P
        Public Property AutoResizeHeight As Boolean
        Public Property EnableResize As Boolean = True
        Public Property MaxTextLength As Integer
        Public Property OnClientLoad As String = ""

        Private ReadOnly Property PreviewOnly As Boolean
            Get
                Return EditModes = EditModes.Preview
            End Get
        End Property

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing OrElse PreviewOnly OrElse Not IsEnabled Then Return False
            Dim text As String = Uri.UnescapeDataString(posted).Replace(vbCrLf, vbLf)
            If text = Shown() Then Return False ' untouched: the content keeps its bytes
            Content = Regex.Replace(text, "<[^<>]*>|[^<]+|<", Function(m) If(m.Value.StartsWith("<") AndAlso m.Value.EndsWith(">") AndAlso Content.Contains(m.Value), m.Value,
                                                                        m.Value.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;"))).Replace(vbLf, "<br />")
            Return False
        End Function

        Private Function Shown() As String
            Return Regex.Replace(Content.Replace("<br />", vbLf), "[^<>]+(?=<|$)", Function(m) HttpUtility.HtmlDecode(m.Value))
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            If PreviewOnly Then
                writer.Write(Content)
                Return
            End If
            Dim text As String = Shown()
            RenderHiddenField(writer, UniqueID, ClientID & "_content", Uri.EscapeDataString(text))
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Height, "100%")
            writer.AddAttribute(HtmlTextWriterAttribute.Rows, "10")
            If MaxTextLength > 0 Then writer.AddAttribute(HtmlTextWriterAttribute.Maxlength, MaxTextLength.ToString())
            If Not IsEnabled Then writer.AddAttribute(HtmlTextWriterAttribute.ReadOnly, "readonly")
            writer.AddAttribute("oninput", "document.getElementById('" & ClientID & "_content').value=encodeURIComponent(this.value);")
            writer.RenderBeginTag(HtmlTextWriterTag.Textarea)
            writer.Write(vbLf) ' a browser drops the one new line that follows <textarea>, not the text's own first line
            writer.WriteEncodedText(text)
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
