Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left; width: 140px;""" &
            ">")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57188, 58, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel16() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label16 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label16"
        ctrl.Text = "URL:" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57246, 69, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57315, 50, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlURL() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.URL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57365, 55, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57420, 20, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlURLDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.URLDiv = ctrl
        ctrl.ID = "URLDiv"
        ctrl.Attributes.Add("style", "height: 30px;")
        
        Dim __ctrl As System.Web.UI.Control
        
        __ctrl = Me.__BuildControl__control228
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlLabel16
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control229
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlURL
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control230
        ctrl.Controls.Add(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57134, 312, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57446, 16, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left; width: 140px;""" &
            ">")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57523, 58, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel18() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label18 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label18"
        ctrl.Text = "Expiry Date:" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57581, 77, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57658, 52, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExpiryDate() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.ExpiryDate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDate"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57710, 62, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                </div>" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57772, 38, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExpiryDateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ExpiryDateDiv = ctrl
        ctrl.ID = "ExpiryDateDiv"
        ctrl.Attributes.Add("style", "height: 30px;")
        
        Dim __ctrl As System.Web.UI.Control
        
        __ctrl = Me.__BuildControl__control232
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlLabel18
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control233
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlExpiryDate
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control234
        ctrl.Controls.Add(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57462, 354, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57816, 18, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlline1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.line1 = ctrl
        ctrl.ID = "line1"
        ctrl.Attributes.Add("class", "line")
        ctrl.Attributes.Add("style", "width: 442px; position: relative; margin-top: 5px; padding" &
                    "-bottom: 5px;")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57834, 130, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control236() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57964, 16, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""margin-top: 3px;"">" &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""float: left;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58039, 122, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel17() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label17"
        ctrl.Text = "Password:" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58161, 74, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control238() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58235, 26, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPassword() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.Text = ""
        ctrl.Attributes.Add("style", "padding-right: 10px;")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58261, 89, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control239() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58350, 50, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control240() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58442, 26, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard = ctrl
        ctrl.Attributes.Add("class", "multiple")
        ctrl.ID = "CopyClipboard"
        ctrl.Attributes.Add("passwordvalue", "")
        ctrl.Attributes.Add("title", "Copy to clipboard")
        ctrl.Attributes.Add("commandargument", "Password¿Filler_So_Split_Works_In_ZeroClipboard.js")
        ctrl.Attributes.Add("style", "margin-left: 6px;")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58468, 200, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control241() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58668, 22, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControld_clip_container() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.d_clip_container = ctrl
        ctrl.ID = "d_clip_container"
        
        Dim __ctrl As System.Web.UI.Control
        
        __ctrl = Me.__BuildControl__control240
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlCopyClipboard
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control241
        ctrl.Controls.Add(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58400, 296, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control242() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58696, 24, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.CausesValidation = False
        ctrl.Attributes.Add("style", "margin-left: 4px;")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58720, 184, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control243() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                </div>               " &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58904, 59, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordDiv = ctrl
        ctrl.ID = "PasswordDiv"
        ctrl.Attributes.Add("style", "height: 30px;")
        
        Dim __ctrl As System.Web.UI.Control
        
        __ctrl = Me.__BuildControl__control237
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlLabel17
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control238
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlPassword
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control239
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControld_clip_container
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control242
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlVisibilityButton
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control243
        ctrl.Controls.Add(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 57980, 989, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control244() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58969, 16, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left; width: 14" &
            "0px; height: 27px;"">")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 59089, 72, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Password Strength"
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(27.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 59161, 87, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 59248, 24, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBadPasswordImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        Me.BadPasswordImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswordImage"
        ctrl.ImageUrl = "/images/spacer.gif"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ctrl.Attributes.Add("CausesValidation", "false")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 59272, 128, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 59400, 14, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBadPasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.BadPasswordDiv = ctrl
        ctrl.ID = "BadPasswordDiv"
        ctrl.Attributes.Add("style", "height: 27px; width: 270px; display: none; float: left;")
        
        Dim __ctrl As System.Web.UI.Control
        
        __ctrl = Me.__BuildControl__control245
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlLabel2
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control246
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControlBadPasswordImage
        ctrl.Controls.Add(__ctrl)
        
        __ctrl = Me.__BuildControl__control247
        ctrl.Controls.Add(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 58985, 435, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "            " & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 59420, 28, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control249() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) &
            Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left; width: 14" &
            "0px; height: 27px;"">")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 59555, 72, True)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Password Strength"
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(27.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 59627, 87, False)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control250() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 59714, 24, True)
        Return ctrl
    End Function

End Class
End Namespace
