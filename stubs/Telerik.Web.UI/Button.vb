' Stand-in for the Telerik control library: RadButton as a plain submit button raising Click and Command.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Class RadButtonIcon
        Public Property PrimaryIconUrl As String = ""
        Public Property PrimaryIconLeft As Unit
        Public Property PrimaryIconTop As Unit
        Public Property SecondaryIconUrl As String = ""
        Public Property SecondaryIconRight As Unit
        Public Property SecondaryIconTop As Unit
    End Class

    ''' <summary>
    ''' A button element named by its UniqueID; clicking it submits the form and raises Click (after
    ''' validation when CausesValidation). With AutoPostBack off it only runs OnClientClicked.
    ''' </summary>
    <ParseChildren(True), PersistChildren(False)>
    Public Class RadButton
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Button)
        End Sub

        ''' <summary>Kept in view state: pages set it at run time and read it back on the next postback.</summary>
        Public Property Text As String
            Get
                Return CStr(If(ViewState("Text"), ""))
            End Get
            Set(value As String)
                ViewState("Text") = value
            End Set
        End Property
        Public Property AutoPostBack As Boolean = True
        Public Property CausesValidation As Boolean = True
        Public Property ValidationGroup As String = ""
        Public Property CommandName As String = ""
        Public Property CommandArgument As String = ""
        Public Property NavigateUrl As String = ""
        Public Property OnClientClicked As String = ""
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Icon As New RadButtonIcon()

        Public Event Click As EventHandler
        Public Event Command As CommandEventHandler

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            If CausesValidation Then Page.Validate(ValidationGroup)
            RaiseEvent Click(Me, EventArgs.Empty)
            Dim args As New CommandEventArgs(CommandName, CommandArgument)
            RaiseEvent Command(Me, args)
            RaiseBubbleEvent(Me, args)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Text)
            Dim click As String = ClientCall(OnClientClicked)
            If NavigateUrl <> "" Then
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
                click &= "window.location.href=" & HttpUtility.JavaScriptStringEncode(ResolveUrl(NavigateUrl), True) & ";"
            ElseIf AutoPostBack Then
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "submit")
                If CausesValidation Then click &= "if(typeof Page_ClientValidate=='function'&&!Page_ClientValidate(" & HttpUtility.JavaScriptStringEncode(ValidationGroup, True) & "))return false;"
            Else
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
            End If
            If click <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Onclick, click)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            ' Icons are drawn as img tags before and after the text, and PrimaryIconLeft,
            ' PrimaryIconTop, SecondaryIconRight and SecondaryIconTop are not applied, whereas
            ' Telerik's RadButton positions its icons by them.
            RenderIcon(writer, Icon.PrimaryIconUrl)
            writer.WriteEncodedText(Text)
            RenderIcon(writer, Icon.SecondaryIconUrl)
        End Sub

        Private Sub RenderIcon(writer As HtmlTextWriter, url As String)
            If url = "" Then Return
            writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveUrl(url))
            writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
            writer.AddStyleAttribute("vertical-align", "middle")
            writer.RenderBeginTag(HtmlTextWriterTag.Img)
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
