' Renders the script block of the view-password page by writing text and values to the writer in a
' fixed order. Runs of fixed text come from a UTF-8 resource, read by offset and length. These
' runs alternate with control client ids and session settings, which become JavaScript values.
' Query string flags (ViewPassword, nav, NavFrom, FromAuditing) and session flags decide which
' script fragments are written. These include whether the window resizes, which grid refresh runs
' in the parent frame after a save, and whether the regex bad-password text is included. Every
' write sits inside a begin/end render tracing pair that must stay balanced on every branch.
Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        ' Each Begin passes the page path, a position and length in the markup source, and a flag
        ' that is True for literal text and False for code spans. The End call that follows closes
        ' it.
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 1326, 5853, True})
        Me.WriteUTF8ResourceString(__w, 0, 5854, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 7179, 58, False})
        If Request.QueryString("ViewPassword") = "true" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 7237, 290, True})
            Me.WriteUTF8ResourceString(__w, 5854, 290, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            ' Whether or not the branch ran, exactly one trace is open after End If, and the next
            ' End call closes it. Removing the Begin or the End inside a branch would unbalance
            ' the tracing on that path.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 7527, 100, False})
        End If
        If Session("NavigatedFromAdministration") = False Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 7627, 338, True})
            Me.WriteUTF8ResourceString(__w, 6144, 338, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 7965, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 7977, 38, True})
        ' Opens the quoted argument to $find. The client id written next lands inside the quotes,
        ' so the script looks up the multipage control by its rendered id rather than its server
        ' id.
        __w.Write(vbCrLf & vbCrLf & "            var pageView = $find(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 8015, 29, False})
        __w.Write(RadMultiPage1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 8044, 532, True})
        Me.WriteUTF8ResourceString(__w, 6482, 532, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 8576, 115, False})
        ' In VB, comparisons bind tighter than Not, so this reads (viewpassword is not "true") And
        ' (nav is not "expcalendarview"). ResizeWindow() is written only when both hold; for
        ' example, ?viewpassword=true leaves it out.
        If Not Request.QueryString("viewpassword") = "true" And Not Request.QueryString("nav") = "expcalendarview" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 8691, 43, True})
            __w.Write(vbCrLf & "            ResizeWindow();" & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 8734, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 8746, 579, True})
        Me.WriteUTF8ResourceString(__w, 7014, 579, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 9325, 30, False})
        ' The stored browser height is written as text straight into the script at this point,
        ' between two resource slices.
        __w.Write(Session("BrowserHeight"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 9355, 570, True})
        Me.WriteUTF8ResourceString(__w, 7593, 570, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 9925, 29, False})
        ' Writes the same client id a second time, for another control lookup in the script text
        ' that follows.
        __w.Write(RadMultiPage1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 9954, 725, True})
        Me.WriteUTF8ResourceString(__w, 8163, 725, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 10679, 60, False})
        ' Only when NavigatedFromAdministration equals "True" does the dialog just close with
        ' "Confirmed" and no grid refresh. Every other value takes the Else path.
        If Session("NavigatedFromAdministration") = "True" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 10739, 122, True})
            __w.Write(vbCrLf & vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");" & vbCrLf & "            " & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 10861, 10, False})
        Else
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 10871, 70, True})
            ' RefreshGrid is tested in the browser, but which refresh call goes inside that test
            ' is chosen here on the server. NavFrom=PasswordsHome calls refreshHomePageGrids; any
            ' other value calls refreshPasswordsGrid. Both run in the top window's shell_frame and
            ' pass the save message.
            __w.Write(vbCrLf & vbCrLf & "                if (RefreshGrid == 'True') {" & vbCrLf & "                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 10941, 62, False})
            If Request.QueryString("NavFrom") = "PasswordsHome" Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11003, 123, True})
                __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshHomePageGrids('Password successfully Saved.');" & vbCrLf & "                    ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11126, 10, False})
            Else
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11136, 123, True})
                __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshPasswordsGrid('Password successfully Saved.');" & vbCrLf & "                    ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11259, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11271, 65, True})
            ' Starts the client-side else branch, whose refresh calls pass an empty message
            ' instead of the save text.
            __w.Write(vbCrLf & "                }" & vbCrLf & "                else {" & vbCrLf & "                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11336, 146, False})
            ' With FromAuditing=true nothing is written between the braces, leaving an empty else
            ' block, so no grid refresh happens. A missing FromAuditing counts as not "true" and
            ' gets the refresh.
            If Request.QueryString("FromAuditing") <> "true" Then
                If Request.QueryString("NavFrom") = "PasswordsHome" Then
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11482, 103, True})
                    __w.Write(vbCrLf & "                        top.frames['shell_frame'].refreshHomePageGrids('');" & vbCrLf & "                        ")
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11585, 10, False})
                Else
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11595, 103, True})
                    __w.Write(vbCrLf & "                        top.frames['shell_frame'].refreshPasswordsGrid('');" & vbCrLf & "                        ")
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11698, 46, False})
                End If
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11744, 129, True})
            ' Closes the client else block and then closes the dialog with "Confirmed". Both
            ' client branches therefore end by closing the window.
            __w.Write(vbCrLf & "                }" & vbCrLf & vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");" & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11873, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 11885, 369, True})
        Me.WriteUTF8ResourceString(__w, 8888, 369, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 12254, 46, False})
        ' The bad-password strength indicator setting is written as-is between the 369-byte slice
        ' and the large 6891-byte slice.
        __w.Write(Session("BadPasswordStrengthIndicator"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 12300, 6890, True})
        Me.WriteUTF8ResourceString(__w, 9257, 6891, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 19190, 60, False})
        ' The 489-byte regex text at offset 16148 is emitted only when this session flag equals
        ' True. When it is skipped, the next slice still starts at 16637, because the offsets are
        ' fixed positions rather than a running total.
        If Session("UseRegExMatchingBadPasswords") = True Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 19250, 489, True})
            Me.WriteUTF8ResourceString(__w, 16148, 489, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 19739, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 19751, 514, True})
        Me.WriteUTF8ResourceString(__w, 16637, 514, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20265, 37, False})
        __w.Write(Session("CalculationWeightings"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20302, 47, True})
        __w.Write("';" & vbCrLf & "            var PreferredPasswordLength = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20349, 39, False})
        __w.Write(Session("PreferredPasswordLength"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20388, 50, True})
        __w.Write("';" & vbCrLf & "            var MinimumLowerCaseCharacters = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20438, 42, False})
        __w.Write(Session("MinimumLowerCaseCharacters"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20480, 48, True})
        __w.Write("';" & vbCrLf & "            var MinimumNumericCharacters = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20528, 40, False})
        __w.Write(Session("MinimumNumericCharacters"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20568, 47, True})
        __w.Write("';" & vbCrLf & "            var MinimumSymbolCharacters = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20615, 39, False})
        __w.Write(Session("MinimumSymbolCharacters"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20654, 50, True})
        __w.Write("';" & vbCrLf & "            var MinimumUpperCaseCharacters = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20704, 42, False})
        __w.Write(Session("MinimumUpperCaseCharacters"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20746, 49, True})
        __w.Write("';" & vbCrLf & "            var RequiresUpperAndLowerCase = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20795, 41, False})
        ' This is the last session setting; the text that follows it comes from the final resource
        ' slice.
        __w.Write(Session("RequiresUpperAndLowerCase"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 20836, 4978, True})
        ' The final 4978-byte slice at offset 17151 (16637+514) completes the script text. After
        ' it, no Begin is left open.
        Me.WriteUTF8ResourceString(__w, 17151, 4978, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

End Class
End Namespace
