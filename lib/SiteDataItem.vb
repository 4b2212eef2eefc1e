' One node of the password list navigation tree, bound to a RadTreeView (DataFieldID "ID",
' DataFieldParentID "ParentID", DataTextField "Text").
Public Class SiteDataItem

    Public Property ID As Integer
    Public Property ParentID As Integer
    Public Property Text As String

    Public Sub New(ByVal ID As Integer, ByVal ParentID As Integer, ByVal Text As String)
        Me.ID = ID
        Me.ParentID = ParentID
        Me.Text = Text
    End Sub

End Class
