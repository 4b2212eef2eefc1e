' Stand-in for System.DirectoryServices (ADSI, a Windows COM facility). Mono's copy throws for
' NativeObject, Invoke and InvokeSet, cannot write numbers, returns binary values as text and reads
' a path without a server ("LDAP://DC=corp,DC=local", "LDAP://RootDSE", "LDAP://CORP") as a host.
' Compiled into App, it does the work over LDAP with Mono's Novell.Directory.Ldap, binding simply
' with the given user (or anonymously) for each operation. Only the members the files call.
' Paths: "" or "LDAP://RootDSE" -> the default server (Mono's setting mainsoft.directoryservices/
' settings "servername", else localhost); "LDAP://DC=corp,DC=local" -> the domain's DNS name
' corp.local; "LDAP://name" -> that server's domain. WinNT:// (local accounts of a Windows server)
' has no host here: it fails as an unreachable server does.
Imports System.Collections.Generic
Imports System.Linq
Imports Novell.Directory.Ldap

Namespace System.DirectoryServices

    <Flags>
    Public Enum AuthenticationTypes
        Secure = 1
    End Enum

    Public Enum SearchScope
        Subtree = 2
    End Enum

    Public Class DirectoryEntry
        Implements IDisposable

        Public ReadOnly Property Path As String
        Public Property Username As String
        Friend ReadOnly Property Password As String
        Public Property AuthenticationType As AuthenticationTypes
        Private _server As String
        Private _dn As String
        Private _properties As PropertyCollection

        Public Sub New()
            Me.New("", Nothing, Nothing, AuthenticationTypes.Secure)
        End Sub

        Public Sub New(path As String)
            Me.New(path, Nothing, Nothing, AuthenticationTypes.Secure)
        End Sub

        Public Sub New(path As String, username As String, password As String)
            Me.New(path, username, password, AuthenticationTypes.Secure)
        End Sub

        Public Sub New(path As String, username As String, password As String, authenticationType As AuthenticationTypes)
            Me.Path = path
            Me.Username = username
            _Password = password
            Me.AuthenticationType = authenticationType
        End Sub

        ' Opens a bound connection; the server and DN are worked out from the path on first use.
        Friend Function Connect() As LdapConnection
            Dim p As String = If(Path, "")
            If p.StartsWith("WinNT:", StringComparison.OrdinalIgnoreCase) Then
                Throw New Runtime.InteropServices.COMException("The network path was not found.", &H80070035)
            End If
            If p.StartsWith("LDAP://", StringComparison.OrdinalIgnoreCase) Then p = p.Substring(7)
            If _server Is Nothing Then
                Dim slash As Integer = p.IndexOf("/"c)
                Dim first As String = If(slash < 0, p, p.Substring(0, slash))
                If first = "" OrElse first.Equals("RootDSE", StringComparison.OrdinalIgnoreCase) Then
                    _server = DefaultServer()
                    _dn = If(first = "", Nothing, "")
                ElseIf first.Contains("=") Then
                    _server = DnsName(first)
                    _dn = first
                Else
                    _server = first
                    _dn = If(slash < 0, Nothing, p.Substring(slash + 1))
                End If
            End If
            Dim host As String = _server, port As Integer = 389
            If host.Contains(":") Then
                port = CInt(host.Substring(host.IndexOf(":"c) + 1))
                host = host.Substring(0, host.IndexOf(":"c))
            End If
            Dim conn As New ReaderSafeConnection()
            conn.Connect(host, port)
            Try
                ' The library binds a name with an empty password anonymously; a domain refuses it as a wrong password.
                If Username <> "" AndAlso Password = "" Then Throw New LdapException("Invalid Credentials", LdapException.INVALID_CREDENTIALS, Nothing)
                conn.Bind(If(Username, ""), If(Password, ""))
                If _dn Is Nothing Then _dn = conn.Read("", {"defaultNamingContext"}).getAttribute("defaultNamingContext").StringValue
            Catch
                conn.Disconnect()
                Throw
            End Try
            Return conn
        End Function

        ' "DC=corp,DC=local" -> "corp.local"
        Friend Shared Function DnsName(dn As String) As String
            Return String.Join(".", dn.Split(","c).Where(Function(r) r.Trim().StartsWith("DC=", StringComparison.OrdinalIgnoreCase)).Select(Function(r) r.Trim().Substring(3)))
        End Function

        Private Shared Function DefaultServer() As String
            Dim settings = TryCast(Configuration.ConfigurationManager.GetSection("mainsoft.directoryservices/settings"), Collections.Specialized.NameValueCollection)
            Return If(settings IsNot Nothing AndAlso settings("servername") <> "", settings("servername"), "localhost")
        End Function

        Friend ReadOnly Property DistinguishedName As String
            Get
                If _dn Is Nothing Then Connect().Disconnect()
                Return _dn
            End Get
        End Property

        Friend ReadOnly Property Server As String
            Get
                If _server Is Nothing Then Connect().Disconnect()
                Return _server
            End Get
        End Property

        ' Binds with the entry's credentials, so a wrong password throws here.
        Public ReadOnly Property NativeObject As Object
            Get
                Connect().Disconnect()
                Return Me
            End Get
        End Property

        Public ReadOnly Property Properties As PropertyCollection
            Get
                If _properties Is Nothing Then
                    Dim conn As LdapConnection = Connect()
                    Try
                        _properties = New PropertyCollection(Values(conn.Read(_dn)))
                    Finally
                        conn.Disconnect()
                    End Try
                End If
                Return _properties
            End Get
        End Property

        Public ReadOnly Property Children As DirectoryEntries
            Get
                Return New DirectoryEntries(Me)
            End Get
        End Property

        ' Writes the properties that were set since they were read.
        Public Sub CommitChanges()
            If _properties Is Nothing Then Return
            Dim mods As New List(Of LdapModification)
            For Each kv In _properties.Changed
                mods.Add(New LdapModification(LdapModification.REPLACE, New LdapAttribute(kv.Key, kv.Value.Select(Function(v) Convert.ToString(v)).ToArray())))
            Next
            If mods.Count = 0 Then Return
            Dim conn As LdapConnection = Connect()
            Try
                conn.Modify(_dn, mods.ToArray())
            Finally
                conn.Disconnect()
            End Try
            _properties = Nothing
        End Sub

        ' Only SetPassword is called: the new password goes to unicodePwd at once.
        Public Function Invoke(methodName As String, ParamArray args As Object()) As Object
            If methodName <> "SetPassword" Then Throw New NotSupportedException(methodName)
            Dim bytes As Byte() = Text.Encoding.Unicode.GetBytes("""" & CStr(args(0)) & """")
            Dim conn As LdapConnection = Connect()
            Try
                Dim signed(bytes.Length - 1) As SByte
                Buffer.BlockCopy(bytes, 0, signed, 0, bytes.Length)
                conn.Modify(_dn, New LdapModification(LdapModification.REPLACE, New LdapAttribute("unicodePwd", signed)))
            Finally
                conn.Disconnect()
            End Try
            Return Nothing
        End Function

        ' Sets a property in the cache, as Properties(name).Value does; CommitChanges writes it.
        Public Sub InvokeSet(propertyName As String, ParamArray args As Object())
            Properties(propertyName).Value = args(0)
        End Sub

        Public Sub Close()
            _properties = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ' An entry's values by attribute name: numbers and binary values as ADSI gives them.
        Friend Shared Function Values(entry As LdapEntry) As Dictionary(Of String, List(Of Object))
            Dim result As New Dictionary(Of String, List(Of Object))(StringComparer.OrdinalIgnoreCase)
            For Each a As LdapAttribute In entry.getAttributeSet()
                Dim list As New List(Of Object)
                Select Case a.Name.ToLowerInvariant()
                    Case "objectsid", "objectguid"
                        For Each v As SByte() In a.ByteValueArray
                            Dim b(v.Length - 1) As Byte
                            Buffer.BlockCopy(v, 0, b, 0, v.Length)
                            list.Add(b)
                        Next
                    Case "useraccountcontrol"
                        list.AddRange(a.StringValueArray.Select(Function(v) CObj(CInt(v))))
                    Case Else
                        list.AddRange(a.StringValueArray)
                End Select
                result(a.Name) = list
            Next
            Return result
        End Function
    End Class

    ' Mono's LDAP library, disconnecting a bound connection, closes its stream before it stops the
    ' connection's reader thread, which may then read the closed stream: the exception there ends
    ' the process. Bound anonymously again first, the reader is stopped before the stream closes.
    Friend Class ReaderSafeConnection
        Inherits LdapConnection

        Public Overrides Sub Disconnect()
            Try
                If Bound Then Bind("", "")
            Catch
            End Try
            MyBase.Disconnect()
        End Sub
    End Class

    Public Class DirectoryEntries
        Private ReadOnly _parent As DirectoryEntry

        Friend Sub New(parent As DirectoryEntry)
            _parent = parent
        End Sub

        ' name is the child's relative name, such as "CN=Jo"; a child that is not there throws.
        Public Function Find(name As String) As DirectoryEntry
            Dim child As New DirectoryEntry("LDAP://" & _parent.Server & "/" & name & "," & _parent.DistinguishedName, _parent.Username, _parent.Password, _parent.AuthenticationType)
            Dim read As PropertyCollection = child.Properties
            Return child
        End Function
    End Class

    Public Class PropertyCollection
        Private ReadOnly _values As Dictionary(Of String, List(Of Object))
        Private ReadOnly _changed As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(values As Dictionary(Of String, List(Of Object)))
            _values = values
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As PropertyValueCollection
            Get
                If Not _values.ContainsKey(propertyName) Then _values(propertyName) = New List(Of Object)
                Return New PropertyValueCollection(_values(propertyName), Sub() _changed.Add(propertyName))
            End Get
        End Property

        Friend ReadOnly Property Changed As IEnumerable(Of KeyValuePair(Of String, List(Of Object)))
            Get
                Return _changed.Select(Function(n) New KeyValuePair(Of String, List(Of Object))(n, _values(n)))
            End Get
        End Property
    End Class

    Public Class PropertyValueCollection
        Private ReadOnly _list As List(Of Object)
        Private ReadOnly _changed As Action

        Friend Sub New(list As List(Of Object), changed As Action)
            _list = list
            _changed = changed
        End Sub

        ' Nothing without a value, the value itself when there is one, else all values.
        Public Property Value As Object
            Get
                Return If(_list.Count = 0, Nothing, If(_list.Count = 1, _list(0), _list.ToArray()))
            End Get
            Set(value As Object)
                _list.Clear()
                If value IsNot Nothing Then _list.Add(value)
                _changed()
            End Set
        End Property

        Public Function Add(value As Object) As Integer
            _list.Add(value)
            _changed()
            Return _list.Count - 1
        End Function
    End Class

    Public Class DirectorySearcher
        Implements IDisposable

        Private ReadOnly SearchRoot As DirectoryEntry
        Public Property Filter As String = "(objectClass=*)"
        Public Property SearchScope As SearchScope = SearchScope.Subtree
        Public Property PageSize As Integer
        Public Property ServerTimeLimit As TimeSpan = TimeSpan.FromSeconds(-1)
        Public ReadOnly Property PropertiesToLoad As New Collections.Specialized.StringCollection

        Public Sub New(searchRoot As DirectoryEntry)
            Me.SearchRoot = searchRoot
        End Sub

        Public Function FindAll() As SearchResultCollection
            Dim results As New SearchResultCollection
            Dim conn As LdapConnection = SearchRoot.Connect()
            Try
                Dim cons As LdapSearchConstraints = conn.SearchConstraints
                cons.ReferralFollowing = False
                ' ADSI takes blanks between the parts of a filter; the LDAP library does not.
                Dim f As String = Text.RegularExpressions.Regex.Replace(Filter, "\)\s+\(", ")(")
                Dim attrs As String() = If(PropertiesToLoad.Count = 0, Nothing, PropertiesToLoad.Cast(Of String)().ToArray())
                Dim found As LdapSearchResults = conn.Search(SearchRoot.DistinguishedName, CInt(SearchScope), f, attrs, False, cons)
                While found.hasMore()
                    Try
                        Dim e As LdapEntry = found.next()
                        results.Add(New SearchResult(New DirectoryEntry("LDAP://" & SearchRoot.Server & "/" & e.DN, SearchRoot.Username, SearchRoot.Password, SearchRoot.AuthenticationType), DirectoryEntry.Values(e)))
                    Catch ex As LdapReferralException
                        ' a reference to another naming context: not followed
                    End Try
                End While
            Finally
                conn.Disconnect()
            End Try
            Return results
        End Function

        Public Function FindOne() As SearchResult
            Return FindAll().FirstOrDefault()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SearchResultCollection
        Inherits List(Of SearchResult)
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SearchResult
        Private ReadOnly _entry As DirectoryEntry

        Friend Sub New(entry As DirectoryEntry, values As Dictionary(Of String, List(Of Object)))
            _entry = entry
            For Each kv In values
                Properties.Add(kv.Key, kv.Value)
            Next
            Properties.Add("adspath", New List(Of Object) From {entry.Path})
        End Sub

        Public ReadOnly Property Properties As New ResultPropertyCollection

        Public Function GetDirectoryEntry() As DirectoryEntry
            Return New DirectoryEntry(_entry.Path, _entry.Username, _entry.Password, _entry.AuthenticationType)
        End Function
    End Class

    Public Class ResultPropertyCollection
        Private ReadOnly _values As New Dictionary(Of String, ResultPropertyValueCollection)(StringComparer.OrdinalIgnoreCase)

        Friend Sub Add(name As String, values As List(Of Object))
            _values(name) = New ResultPropertyValueCollection(values)
        End Sub

        ' A name that was not returned gives an empty collection.
        Default Public ReadOnly Property Item(name As String) As ResultPropertyValueCollection
            Get
                Dim v As ResultPropertyValueCollection = Nothing
                Return If(_values.TryGetValue(name, v), v, New ResultPropertyValueCollection(New List(Of Object)))
            End Get
        End Property
    End Class

    Public Class ResultPropertyValueCollection
        Inherits Collections.ObjectModel.ReadOnlyCollection(Of Object)

        Friend Sub New(values As List(Of Object))
            MyBase.New(values)
        End Sub
    End Class

End Namespace

Namespace System.DirectoryServices.ActiveDirectory

    ' The domain of this machine: the one its default directory server (see DirectoryEntry) holds.
    Public Class Domain
        Public Property Name As String

        Public Shared Function GetComputerDomain() As Domain
            Return New Domain With {.Name = DirectoryEntry.DnsName(CStr(New DirectoryEntry("LDAP://RootDSE").Properties("defaultNamingContext").Value))}
        End Function

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

End Namespace
