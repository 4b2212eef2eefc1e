' Mono glue: the application class (lib/Global.asax.vb) puts this adapter on every TextBox. Mono writes a
' multi-line box as "<textarea>", a new line, the writer's indentation tabs and the text; a browser drops
' only the new line, so the tabs became part of the value at each postback. Rendered without indentation,
' the box holds the new line and the text, as ASP.NET writes it.
Public Class TextBoxAdapter
    Inherits System.Web.UI.Adapters.ControlAdapter

    Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        Dim indent As Integer = writer.Indent
        writer.Indent = 0
        MyBase.Render(writer)
        writer.Indent = indent
    End Sub
End Class
