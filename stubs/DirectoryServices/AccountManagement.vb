' Stand-in for System.DirectoryServices.AccountManagement, which Mono does not ship. Compiled into
' App, it finds groups, their direct members and users over LDAP through the DirectoryEntry and
' DirectorySearcher stand-ins beside it. A domain context "CORP" reaches the domain at
' "LDAP://CORP". Only the members the files call.
Imports System.Collections.Generic
Imports System.Security.Principal

Namespace System.DirectoryServices.AccountManagement

    Public Enum ContextType
        Domain = 1
    End Enum

    Public Enum IdentityType
        DistinguishedName = 3
    End Enum

    Public Class PrincipalContext
        Implements IDisposable
        Private ReadOnly Name As String
        Private ReadOnly _user As String
        Private ReadOnly _password As String

        Public Sub New(contextType As ContextType, name As String)
            Me.New(contextType, name, Nothing, Nothing)
        End Sub

        Public Sub New(contextType As ContextType, name As String, userName As String, password As String)
            Me.Name = name
            _user = userName
            _password = password
        End Sub

        Friend Function Entry(Optional dn As String = Nothing) As DirectoryEntry
            Return New DirectoryEntry("LDAP://" & Name & If(dn Is Nothing, "", "/" & dn), _user, _password, AuthenticationTypes.Secure)
        End Function

        ' The first object under the domain that matches the filter, as a principal of its class.
        Friend Function FindOne(filter As String) As Principal
            Dim found As SearchResult = New DirectorySearcher(Entry()) With {.Filter = filter}.FindOne()
            If found Is Nothing Then Return Nothing
            Return Principal.Make(Me, found.GetDirectoryEntry().Properties)
        End Function

        ' Each call opens its own connection, so there is nothing held to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class Principal
        Implements IDisposable
        Public Property Context As PrincipalContext
        Public Property DistinguishedName As String
        Public Property Name As String
        Public Property SamAccountName As String
        Public Property UserPrincipalName As String
        Public Property DisplayName As String
        Public Property Sid As SecurityIdentifier
        Public Property StructuralObjectClass As String

        Friend Shared Function Make(context As PrincipalContext, p As PropertyCollection) As Principal
            Dim classes As Object = p("objectClass").Value
            Dim structural As String = If(TypeOf classes Is Object(), CStr(DirectCast(classes, Object())(DirectCast(classes, Object()).Length - 1)), CStr(classes))
            Dim result As Principal
            If structural = "group" Then
                result = New GroupPrincipal
            ElseIf structural = "user" OrElse structural = "computer" Then
                result = New UserPrincipal With {.GivenName = p("givenName").Value, .Surname = p("sn").Value, .EmailAddress = p("mail").Value}
            Else
                result = New Principal
            End If
            result.Context = context
            result.StructuralObjectClass = structural
            result.DistinguishedName = p("distinguishedName").Value
            result.Name = p("name").Value
            result.SamAccountName = p("sAMAccountName").Value
            result.UserPrincipalName = p("userPrincipalName").Value
            result.DisplayName = p("displayName").Value
            If p("objectSid").Value IsNot Nothing Then result.Sid = New SecurityIdentifier(DirectCast(p("objectSid").Value, Byte()), 0)
            Return result
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class GroupPrincipal
        Inherits Principal

        ' identityValue is the group's SID in its string form, such as "S-1-5-21-...-1104".
        Public Shared Function FindByIdentity(context As PrincipalContext, identityValue As String) As GroupPrincipal
            Return TryCast(context.FindOne("(&(objectClass=group)(objectSid=" & identityValue & "))"), GroupPrincipal)
        End Function

        ' The direct members: users, groups and other objects named in the group's member attribute.
        Public Function GetMembers() As List(Of Principal)
            Dim members As New List(Of Principal)
            Dim dns As Object = Context.Entry(DistinguishedName).Properties("member").Value
            If dns Is Nothing Then Return members
            For Each dn As String In If(TypeOf dns Is Object(), DirectCast(dns, Object()), {dns})
                members.Add(Principal.Make(Context, Context.Entry(dn).Properties))
            Next
            Return members
        End Function
    End Class

    Public Class UserPrincipal
        Inherits Principal
        Public Property GivenName As String
        Public Property Surname As String
        Public Property EmailAddress As String

        ' identityType is IdentityType.DistinguishedName.
        Public Shared Function FindByIdentity(context As PrincipalContext, identityType As IdentityType, identityValue As String) As UserPrincipal
            Return TryCast(Principal.Make(context, context.Entry(identityValue).Properties), UserPrincipal)
        End Function
    End Class

End Namespace
