' Stand-in for the Telerik control library: RadFilter's expression tree and the provider that turns it into a
' filter expression ("[Field] LIKE '%value%'"), which the grid applies as a DataView row filter.
Imports System.Text.RegularExpressions
Imports System.Web.UI

Namespace Telerik.Web.UI

    Public Enum RadFilterGroupOperation
        [And]
        [Or]
        NotAnd
        NotOr
    End Enum

    Public MustInherit Class RadFilterExpression
        Friend MustOverride Function ToSql() As String
    End Class

    Public Class RadFilterContainsFilterExpression
        Inherits RadFilterExpression

        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub

        Public ReadOnly Property FieldName As String
        Public Property Value As String = ""

        Friend Overrides Function ToSql() As String
            ' Quotes are doubled; LIKE's wildcard characters are matched literally.
            Dim text As String = Regex.Replace(Value.Replace("'", "''"), "[\[\]*%]", "[$0]")
            Return "([" & FieldName & "] LIKE '%" & text & "%')"
        End Function
    End Class

    Public Class RadFilterGroupExpression
        Inherits RadFilterExpression

        Public Property GroupOperation As RadFilterGroupOperation
        Public ReadOnly Property Expressions As New List(Of RadFilterExpression)

        Public Sub AddExpression(expression As RadFilterExpression)
            Expressions.Add(expression)
        End Sub

        Friend Overrides Function ToSql() As String
            If Expressions.Count = 0 Then Return ""
            Dim joined As String = String.Join(If(GroupOperation = RadFilterGroupOperation.Or OrElse GroupOperation = RadFilterGroupOperation.NotOr, " OR ", " AND "),
                                               Expressions.Select(Function(e) e.ToSql()).Where(Function(s) s <> ""))
            Dim negate As Boolean = GroupOperation = RadFilterGroupOperation.NotAnd OrElse GroupOperation = RadFilterGroupOperation.NotOr
            Return If(negate, "(NOT (" & joined & "))", "(" & joined & ")")
        End Function
    End Class

    Public Class RadFilterSqlQueryProvider
        Public Property Result As String = ""

        Public Sub ProcessGroup(group As RadFilterGroupExpression)
            Result = group.ToSql()
        End Sub
    End Class

    ''' <summary>Holds the expression tree that the page builds; it shows nothing itself.</summary>
    Public Class RadFilter
        Inherits RadWebControl

        Public Property FilterContainerID As String = ""
        Public ReadOnly Property RootGroup As New RadFilterGroupExpression()

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

End Namespace
