' Declares, as protected WithEvents fields, the server controls of an ASP.NET page that keeps
' session state, so page code can read and set them by name. When the page builds its control tree
' from markup, ASP.NET fills each field with the control whose ID matches. This happens before any
' page event code runs. The controls form a header block followed by six identically shaped
' groups. Each group holds a caption, a text line, a second value line with a copy container and
' an image button, and one outer div wrapping them all.
Imports Telerik.Web.UI
Imports System.Drawing

Partial Public Class passwords_shared_viewpassword
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' A RadCodeBlock lets inline server expressions in the markup it wraps work alongside Telerik
    ''' AJAX partial updates. This field and RadCodeBlock2 give page code a handle on those two
    ''' blocks.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' RadScriptManager derives from the ASP.NET ScriptManager, and a page may hold only one of
    ''' those. It supplies the client scripts that the other Telerik controls here rely on.
    ''' </summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    ''' <summary>
    ''' Because this field is WithEvents, a page method can attach to the manager's AjaxRequest
    ''' event with a Handles clause, with no wiring done in code.
    ''' </summary>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents TreePath As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    ''' <summary>
    ''' The tab strip is WithEvents, so its TabClick event can likewise be handled through a Handles
    ''' clause on a page method.
    ''' </summary>
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Title_Field As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' Each header value sits in a Label inside an HtmlGenericControl div such as TitleDiv. Setting
    ''' the div's Visible to False drops the div and everything in it from the rendered output, so a
    ''' caption and its value can be hidden together without touching the Label.
    ''' </summary>
    Protected WithEvents TitleDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Username As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' The username line has its own copy pair, CopyClipboard2 and d_clip_container2. The numbering
    ''' then runs from 3 through 8 across the six generic groups, so generic field N uses index N +
    ''' 2; for example, field 4 uses CopyClipboard6 and d_clip_container6.
    ''' </summary>
    Protected WithEvents CopyClipboard2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label10 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description As Global.System.Web.UI.WebControls.Label
    Protected WithEvents DescriptionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label14 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents NodeImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AccountType As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AccountTypeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Group 1 sets the pattern all six groups share: a caption Label, a text Label in a TextDiv,
    ''' and a second Label in a PasswordDiv together with its copy pair and an ImageButton. Nothing
    ''' here gathers the groups into a collection, so a change to one group's layout has to be
    ''' repeated by hand for each of the six.
    ''' </summary>
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Password As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CopyClipboard3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' An ImageButton posts the form back when clicked. Since each group's button is a separate
    ''' WithEvents field, every one needs its own Handles entry, either on one shared handler or on
    ''' six.
    ''' </summary>
    Protected WithEvents GenericField1VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField1PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Group 2 mirrors group 1, with index 2 in its names and index 4 on its copy pair.
    ''' </summary>
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Password As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CopyClipboard4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField2PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Password As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CopyClipboard5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField3PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField4TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4Password As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CopyClipboard6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField4PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField5TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5Password As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CopyClipboard7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField5PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField6 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField6TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6Password As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CopyClipboard8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField6PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' This is the outer wrapper of the last group. Hiding it removes field 6's caption, both value
    ''' lines and its button at once.
    ''' </summary>
    Protected WithEvents GenericField6Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

End Class
