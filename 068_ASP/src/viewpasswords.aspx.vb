' Declares the code-behind of an ASP.NET page, with one per-instance DataTable and a parameterless
' constructor that adds no setup.
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI.WebControls

Imports System.Web.UI
Imports System.Web.UI.HtmlControls


Imports System.Xml.XPath

Imports Telerik.Web.UI
Imports Telerik.Web.UI.Calendar
Imports Telerik.Charting

Imports Infragistics.Excel
Imports Infragistics.Documents.Excel
Imports System.Web.Configuration
Imports System.Configuration.ConfigurationManager

Partial Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' ASP.NET creates a new page object for each request, so this table starts empty every time
    ''' and its rows last only for that request.
    ''' </summary>
    Dim BadPasswordsDataTable As New DataTable

    Public Sub New()
    End Sub

End Class
