' Stands in for the WMI service of Windows (its repository of instances, the associations
' between them, the results of their methods and the WQL query engine), which System.Management
' talks to. Each computer's instances are read from an XML file; README.md describes the layout.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace System.Management

    Friend Module Repository

        ' The CIM types a property's "type" attribute may name, and the .NET types WMI gives
        ' their values as (datetime and ref values are strings, as in WMI).
        Private ReadOnly CimTypes As New Dictionary(Of String, Type) From {
            {"string", GetType(String)}, {"datetime", GetType(String)}, {"ref", GetType(String)},
            {"boolean", GetType(Boolean)}, {"uint8", GetType(Byte)}, {"sint8", GetType(SByte)},
            {"uint16", GetType(UShort)}, {"sint16", GetType(Short)}, {"uint32", GetType(UInteger)},
            {"sint32", GetType(Integer)}, {"uint64", GetType(ULong)}, {"sint64", GetType(Long)},
            {"real32", GetType(Single)}, {"real64", GetType(Double)}, {"object", GetType(ManagementBaseObject)}}

        ' Loads a computer's repository: "", "." and "localhost" mean this computer. The file is
        ' read afresh on each call from the folder SOSOS_WMI_REPOSITORY names at that moment.
        Function Open(server As String) As XElement
            If server = "" OrElse server = "." Then server = "localhost"
            Dim folder = Environment.GetEnvironmentVariable("SOSOS_WMI_REPOSITORY")
            Dim file As String = Nothing
            If folder <> "" AndAlso Directory.Exists(folder) Then
                file = Directory.GetFiles(folder, "*.xml").FirstOrDefault(Function(f) String.Equals(Path.GetFileNameWithoutExtension(f), server, StringComparison.OrdinalIgnoreCase))
            End If
            ' A computer without a repository fails as an unreachable one does under WMI.
            If file Is Nothing Then Throw New COMException("The RPC server is unavailable. (No WMI repository " & server & ".xml in SOSOS_WMI_REPOSITORY)", &H800706BA)
            Return XElement.Load(file)
        End Function

        Function NameIs(e As XElement, name As String) As Boolean
            Return String.Equals(e.Name.LocalName, name, StringComparison.OrdinalIgnoreCase)
        End Function

        ' A property of an instance or embedded object, by case-insensitive name; Nothing when
        ' the element is absent, which reads as a null value.
        Function PropertyOf(obj As XElement, name As String) As XElement
            Return obj.Elements().FirstOrDefault(Function(e) NameIs(e, name) AndAlso e.Name.LocalName <> "method")
        End Function

        ' The value of a property element, typed as WMI types it. An array ("uint16[]") holds
        ' <v> items; an object value holds one element named after the object's class.
        Function ValueOf(p As XElement) As Object
            If p Is Nothing Then Return Nothing
            Dim cim = If(p.@type, "string")
            Dim isArray = cim.EndsWith("[]")
            If isArray Then cim = cim.Substring(0, cim.Length - 2)
            If Not CimTypes.ContainsKey(cim) Then Throw New FormatException("Unknown type """ & p.@type & """ of property " & p.Name.LocalName)
            Dim one As Func(Of XElement, Object) = Function(e) If(cim = "object", New ManagementBaseObject(e.Elements().Single()), Convert.ChangeType(e.Value, CimTypes(cim), CultureInfo.InvariantCulture))
            If Not isArray Then Return one(p)
            Dim items = p.Elements("v").ToList()
            Dim values = Array.CreateInstance(CimTypes(cim), items.Count)
            For i = 0 To items.Count - 1
                values.SetValue(one(items(i)), i)
            Next
            Return values
        End Function

        ' WQL's "=" between a property and a literal: strings compare ignoring case, references
        ' as object paths, other types by value; a null or an array equals nothing.
        Function ValueIs(p As XElement, literal As String) As Boolean
            Dim value = ValueOf(p)
            If value Is Nothing OrElse TypeOf value Is Array Then Return False
            If p.@type = "ref" Then Return SamePath(New ManagementPath(value), New ManagementPath(literal))
            If TypeOf value Is String Then Return String.Equals(value, literal, StringComparison.OrdinalIgnoreCase)
            Try
                Return value.Equals(Convert.ChangeType(literal, value.GetType(), CultureInfo.InvariantCulture))
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is InvalidCastException
                Return False
            End Try
        End Function

        ' Whether two object paths name the same object: same class and key values. Computer and
        ' namespace are not compared, a repository holding one computer's root\cimv2.
        Function SamePath(a As ManagementPath, b As ManagementPath) As Boolean
            Dim ka = a.Keys, kb = b.Keys
            Return String.Equals(a.ClassName, b.ClassName, StringComparison.OrdinalIgnoreCase) AndAlso ka.Count = kb.Count AndAlso
                ka.All(Function(k) kb.ContainsKey(k.Key) AndAlso String.Equals(k.Value, kb(k.Key), StringComparison.OrdinalIgnoreCase))
        End Function

        ' Whether an instance is the object a path names: of its class, with each key of the path
        ' equal to the instance's property of that name.
        Function IsAt(inst As XElement, path As ManagementPath) As Boolean
            Return NameIs(inst, path.ClassName) AndAlso path.Keys.All(Function(k) ValueIs(PropertyOf(inst, k.Key), k.Value))
        End Function

        ' The instances of relatedClass associated with inst, as GetRelated finds them: an
        ' association is any instance with one "ref" property naming inst and another naming the
        ' related one (Win32_GroupUser, Win32_DiskDrivePhysicalMedia and the like).
        Function Related(server As String, inst As XElement, relatedClass As String) As List(Of XElement)
            Dim repo = Open(server)
            Dim links = repo.Elements().Select(Function(a) a.Elements().Where(Function(p) p.@type = "ref").Select(Function(p) New ManagementPath(p.Value)).ToList()).Where(Function(refs) refs.Count > 1).ToList()
            Return repo.Elements().Where(Function(e) NameIs(e, relatedClass) AndAlso links.Any(Function(refs)
                Return Enumerable.Range(0, refs.Count).Any(Function(i) IsAt(inst, refs(i)) AndAlso Enumerable.Range(0, refs.Count).Any(Function(j) j <> i AndAlso IsAt(e, refs(j))))
            End Function)).ToList()
        End Function

    End Module

    ' A WQL data query: SELECT * or a property list FROM a class, with an optional WHERE made of
    ' property = literal tests joined by AND, OR and parentheses. Literals are quoted with ' or "
    ' (a backslash escapes the next character), or are bare numbers and TRUE/FALSE.
    Friend Class WqlQuery
        Private ReadOnly tokens As List(Of String)
        Private pos As Integer
        Private ReadOnly className As String
        Private ReadOnly selected As List(Of String)
        Private ReadOnly condition As Func(Of XElement, Boolean) = Function(e) True

        Friend Sub New(wql As String)
            tokens = Regex.Matches(wql, "\s*(""(?:[^""\\]|\\.)*""|'(?:[^'\\]|\\.)*'|\w+|\S)").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
            Take("SELECT")
            If Not Accept("*") Then
                selected = New List(Of String)
                Do
                    selected.Add(Word())
                Loop While Accept(",")
            End If
            Take("FROM")
            className = Word()
            If Accept("WHERE") Then condition = Disjunction()
            If pos < tokens.Count Then Throw Invalid()
        End Sub

        ' The instances of the class that meet the WHERE, holding only the selected properties.
        Friend Function Run(instances As IEnumerable(Of XElement)) As List(Of XElement)
            Return instances.Where(Function(e) NameIs(e, className) AndAlso condition(e)).Select(Function(e) If(selected Is Nothing, e,
                New XElement(e.Name, e.Elements().Where(Function(p) selected.Any(Function(s) NameIs(p, s)))))).ToList()
        End Function

        Private Function Disjunction() As Func(Of XElement, Boolean)
            Dim test = Conjunction()
            While Accept("OR")
                Dim left = test, right = Conjunction()
                test = Function(e) left(e) OrElse right(e)
            End While
            Return test
        End Function

        Private Function Conjunction() As Func(Of XElement, Boolean)
            Dim test = Factor()
            While Accept("AND")
                Dim left = test, right = Factor()
                test = Function(e) left(e) AndAlso right(e)
            End While
            Return test
        End Function

        Private Function Factor() As Func(Of XElement, Boolean)
            If Accept("(") Then
                Dim inner = Disjunction()
                Take(")")
                Return inner
            End If
            Dim name = Word()
            Take("=")
            Dim t = If(pos < tokens.Count, tokens(pos), "")
            pos += 1
            Dim literal As String
            If t.Length >= 2 AndAlso (t(0) = "'"c OrElse t(0) = """"c) AndAlso t(t.Length - 1) = t(0) Then
                literal = Regex.Replace(t.Substring(1, t.Length - 2), "\\(.)", "$1")
            ElseIf Regex.IsMatch(t, "^\w+$") Then
                literal = t
            Else
                Throw Invalid()
            End If
            Return Function(e) ValueIs(PropertyOf(e, name), literal)
        End Function

        Private Function Accept(token As String) As Boolean
            If pos >= tokens.Count OrElse Not String.Equals(tokens(pos), token, StringComparison.OrdinalIgnoreCase) Then Return False
            pos += 1
            Return True
        End Function

        Private Sub Take(token As String)
            If Not Accept(token) Then Throw Invalid()
        End Sub

        Private Function Word() As String
            If pos >= tokens.Count OrElse Not Regex.IsMatch(tokens(pos), "^\w+$") Then Throw Invalid()
            pos += 1
            Return tokens(pos - 1)
        End Function

        Private Function Invalid() As ManagementException
            Return New ManagementException(ManagementStatus.InvalidQuery, "Invalid query")
        End Function
    End Class

End Namespace
