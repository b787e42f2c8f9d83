' Stands in for the framework's System.Management (the WMI client classes), which Mono leaves
' unimplemented: only the members the program calls, answered from the repository files that
' Repository.vb reads instead of from the WMI service of Windows.
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Enum ManagementStatus
        Failed = &H80041001
        NotFound = &H80041002
        ProviderFailure = &H80041004
        InvalidQuery = &H80041017
        InvalidMethod = &H8004102E
        Timedout = &H80043001
    End Enum

    Public Enum AuthenticationLevel
        Packet = 4
    End Enum

    Public Enum ImpersonationLevel
        Impersonate = 3
    End Enum

    Public Class ManagementException
        Inherits SystemException

        Friend Sub New(code As ManagementStatus, message As String)
            MyBase.New(message)
            ErrorCode = code
        End Sub

        Public ReadOnly Property ErrorCode As ManagementStatus
    End Class

    Public Class ConnectionOptions
        Public Property Authentication As AuthenticationLevel
        Public Property Impersonation As ImpersonationLevel
    End Class

    Public Class ManagementNamedValueCollection
    End Class

    ' The stand-in answers at once, so timeouts and block sizes have nothing to act on.
    Public Class EnumerationOptions
        Public Sub New(context As ManagementNamedValueCollection, timeout As TimeSpan, blockSize As Integer, rewindable As Boolean, returnImmediatley As Boolean, useAmendedQualifiers As Boolean, ensureLocatable As Boolean, prototypeOnly As Boolean, directRead As Boolean, enumerateDeep As Boolean)
        End Sub
    End Class

    Public Class InvokeMethodOptions
        Public Sub New(context As ManagementNamedValueCollection, timeout As TimeSpan)
        End Sub
    End Class

    Public Class ObjectQuery
        Public Sub New(query As String)
            QueryString = query
        End Sub

        Public Property QueryString As String
    End Class

    ' An object path: [\\Server\namespace:]Class[.Key="value",Key2='value'].
    Public Class ManagementPath
        Friend ReadOnly Server As String = ""
        Friend ReadOnly NamespacePath As String = ""

        Public Sub New(path As String)
            If path.StartsWith("\\") OrElse path.StartsWith("//") Then
                Dim slash = path.IndexOfAny({"\"c, "/"c}, 2)
                Server = If(slash < 0, path.Substring(2), path.Substring(2, slash - 2))
                path = If(slash < 0, "", path.Substring(slash + 1))
            End If
            Dim colon = path.Split("."c, "="c)(0).IndexOf(":"c)
            If colon >= 0 Then
                NamespacePath = path.Substring(0, colon)
                path = path.Substring(colon + 1)
            ElseIf Server <> "" Then
                NamespacePath = path
                path = ""
            End If
            RelativePath = path
        End Sub

        ' Setting it points the same object at another class or instance of that computer.
        Public Property RelativePath As String

        Friend ReadOnly Property ClassName As String
            Get
                Return RelativePath.Split("."c, "="c)(0).Trim()
            End Get
        End Property

        ' The key values after the class name, by key name.
        Friend ReadOnly Property Keys As Dictionary(Of String, String)
            Get
                Dim result As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Dim dot = RelativePath.IndexOf("."c)
                If dot < 0 Then Return result
                Dim text = RelativePath.Substring(dot + 1)
                Dim length = 0
                For Each m As Match In Regex.Matches(text, "\G\s*(\w+)\s*=\s*(?:""((?:[^""\\]|\\.)*)""|'((?:[^'\\]|\\.)*)'|([^,""']*))\s*(?:,|$)")
                    result(m.Groups(1).Value) = Regex.Replace(m.Groups(2).Value & m.Groups(3).Value, "\\(.)", "$1") & m.Groups(4).Value.Trim()
                    length += m.Length
                Next
                If length <> text.Length Then Throw New ArgumentOutOfRangeException("path", "Invalid object path " & RelativePath)
                Return result
            End Get
        End Property
    End Class

    Public Class ManagementScope
        Friend ReadOnly Path As ManagementPath

        Public Sub New(path As String)
            Me.Path = New ManagementPath(path)
        End Sub

        Friend Sub New(path As ManagementPath)
            Me.Path = path
        End Sub

        Public Property Options As New ConnectionOptions

        ' Fails as for an unreachable computer when the computer has no repository.
        Public Sub Connect()
            ' Options is never read here, unlike System.Management, where Connect applies the
            ' authentication and impersonation levels in Options to the WMI connection.
            Repository.Open(Path.Server)
        End Sub
    End Class

    Public Class ManagementBaseObject
        Private ReadOnly data As XElement

        Friend Sub New(data As XElement)
            Me.data = data
        End Sub

        ' The element holding this object's properties.
        Friend Overridable Function Element() As XElement
            Return data
        End Function

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return Repository.ValueOf(Repository.PropertyOf(Element(), propertyName))
            End Get
        End Property

        Public ReadOnly Property Properties As PropertyDataCollection
            Get
                Return New PropertyDataCollection(Me)
            End Get
        End Property
    End Class

    Public Class PropertyDataCollection
        Private ReadOnly owner As ManagementBaseObject

        Friend Sub New(owner As ManagementBaseObject)
            Me.owner = owner
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As PropertyData
            Get
                Return New PropertyData(owner(propertyName))
            End Get
        End Property
    End Class

    Public Class PropertyData
        Friend Sub New(value As Object)
            Me.Value = value
        End Sub

        Public ReadOnly Property Value As Object
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject

        Friend Sub New(data As XElement, path As ManagementPath)
            MyBase.New(data)
            Me.Path = path
        End Sub

        Public ReadOnly Property Path As ManagementPath

        Public ReadOnly Property Scope As ManagementScope
            Get
                Return New ManagementScope(Path)
            End Get
        End Property

        Public Function GetRelated(relatedClass As String) As ManagementObjectCollection
            Return New ManagementObjectCollection(Repository.Related(Path.Server, Element(), relatedClass), Path.Server)
        End Function

        ' Gives the out-parameters the repository holds for this instance's method.
        Public Function InvokeMethod(methodName As String, inParameters As ManagementBaseObject, options As InvokeMethodOptions) As ManagementBaseObject
            ' Nothing is executed, and inParameters and options are ignored: the out-parameters
            ' stored in the repository come back, unlike System.Management, which runs the method
            ' through WMI with the given in-parameters.
            Dim method = Element().Elements("method").FirstOrDefault(Function(m) String.Equals(m.@name, methodName, StringComparison.OrdinalIgnoreCase))
            If method Is Nothing Then Throw New ManagementException(ManagementStatus.InvalidMethod, "Invalid method")
            Return New ManagementBaseObject(method)
        End Function

        ' Puts the out-parameters other than ReturnValue into args, in order, as far as args
        ' reaches, and returns ReturnValue.
        Public Function InvokeMethod(methodName As String, args As Object()) As Object
            Dim result = InvokeMethod(methodName, Nothing, Nothing)
            Dim outs = result.Element().Elements().Where(Function(p) Not Repository.NameIs(p, "ReturnValue")).ToList()
            For i = 0 To Math.Min(outs.Count, If(args Is Nothing, 0, args.Length)) - 1
                args(i) = Repository.ValueOf(outs(i))
            Next
            Return result("ReturnValue")
        End Function
    End Class

    Public Class ManagementClass
        Inherits ManagementObject

        Public Sub New(path As String)
            MyBase.New(Nothing, New ManagementPath(path))
        End Sub

        ' The instance that the keys of the path pick, as Win32_Share.Name="C$" does.
        Friend Overrides Function Element() As XElement
            Dim found = Repository.Open(Path.Server).Elements().FirstOrDefault(Function(e) Repository.IsAt(e, Path))
            If found Is Nothing Then Throw New ManagementException(ManagementStatus.NotFound, "Not found")
            Return found
        End Function

        Public Function GetInstances() As ManagementObjectCollection
            Return New ManagementObjectCollection(Repository.Open(Path.Server).Elements().Where(Function(e) Repository.NameIs(e, Path.ClassName)), Path.Server)
        End Function
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly scope As ManagementScope
        Private ReadOnly query As ObjectQuery

        Public Sub New(scope As ManagementScope, query As ObjectQuery)
            Me.scope = scope
            Me.query = query
        End Sub

        Public Sub New(scope As ManagementScope, query As ObjectQuery, options As EnumerationOptions)
            ' options is dropped here, unlike System.Management, which enumerates with it.
            Me.New(scope, query)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim wql As New WqlQuery(query.QueryString)
            Return New ManagementObjectCollection(wql.Run(Repository.Open(scope.Path.Server).Elements()), scope.Path.Server)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(instances As IEnumerable(Of XElement), server As String)
            ' Each object's path holds root\cimv2 and the class name only, whatever namespace the
            ' scope gave and without key values, unlike System.Management, where an object's path
            ' is its full path including its keys.
            items = instances.Select(Function(e) New ManagementObject(e, New ManagementPath("\\" & If(server = "", ".", server) & "\root\cimv2:" & e.Name.LocalName))).ToList()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public NotInheritable Class ManagementDateTimeConverter
        ' Converts a DMTF datetime, yyyymmddHHMMSS.mmmmmmsUUU with UUU the minutes from UTC, to
        ' local time. Fields written as asterisks take their lowest value; "***" keeps the time.
        Public Shared Function ToDateTime(dmtfDate As String) As DateTime
            Dim m = Regex.Match(dmtfDate, "^(\d{4}|\*{4})(\d\d|\*\*)(\d\d|\*\*)(\d\d|\*\*)(\d\d|\*\*)(\d\d|\*\*)\.(\d{6}|\*{6})([+-])(\d{3}|\*{3})$")
            If Not m.Success Then Throw New ArgumentOutOfRangeException("dmtfDate")
            Dim part = Function(i As Integer, lowest As Integer) If(m.Groups(i).Value.StartsWith("*"), lowest, Integer.Parse(m.Groups(i).Value))
            Dim time = New DateTime(part(1, 1), part(2, 1), part(3, 1), part(4, 0), part(5, 0), part(6, 0)).AddTicks(part(7, 0) * 10L)
            If m.Groups(9).Value.StartsWith("*") Then Return time
            Return New DateTimeOffset(time, TimeSpan.FromMinutes(If(m.Groups(8).Value = "-", -1, 1) * part(9, 0))).LocalDateTime
        End Function
    End Class

End Namespace
