Imports System.Configuration
Imports System
Imports System.Xml
Imports System.Reflection
Imports System.Linq
Imports System.Text
Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' Keeps the applicationSettings and userSettings sections named "&lt;assembly&gt;.My.MySettings"
''' as in-memory XmlDocuments. The constructors choose the file and the assembly name, LoadSections
''' copies the raw section XML in, GetValue and SetValue work only on those copies, and nothing
''' reaches the disk until SaveSettings.
''' </summary>
Public Class ConfigXML
    ''' <summary>
    ''' The open configuration. Its section lookups and its FilePath are used again by LoadSections
    ''' and SaveSettings.
    ''' </summary>
    Private cfg As Configuration
    ''' <summary>
    ''' Stays Nothing when the matching section is absent, and every accessor checks for that before
    ''' querying.
    ''' </summary>
    Private xd_app As XmlDocument
    Private xd_user As XmlDocument
    Private AssemblyName As String

    Public Sub New()
        ' Uses the running executable's own config file, and takes the section prefix from the
        ' executing assembly's name.
        cfg = System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        AssemblyName = Reflection.Assembly.GetExecutingAssembly.GetName.Name
        LoadSections()
    End Sub

    Public Sub New(ByVal ConfigPath As String, ByVal ExpectedAssemblyName As String)
        Dim cfm As New ExeConfigurationFileMap

        ' A missing path raises FileNotFoundException before any section is read.
        If System.IO.File.Exists(ConfigPath) Then
            cfm.ExeConfigFilename = ConfigPath
            cfg = System.Configuration.ConfigurationManager.OpenMappedExeConfiguration(cfm, ConfigurationUserLevel.None)
            Dim csg As ConfigurationSectionGroup = cfg.SectionGroups("applicationSettings")
            If IsNothing(csg) Then
                Throw New ApplicationException("Configuration file missing, corrupt, or not the correct version")
            End If
            ' The assembly name is read from the first section's name, cut at its first dot. For
            ' example, "MyApp.My.MySettings" gives "MyApp".
            AssemblyName = csg.Sections(0).SectionInformation.Name.Split("."c)(0)
            ' The file is rejected unless that prefix equals the caller's expected name. This
            ' stops settings being read from another program's file.
            If AssemblyName <> ExpectedAssemblyName Then Throw New ApplicationException("Incorrect Configuration file" & vbCr & _
                                                                                                  "Expecting configuration for " & ExpectedAssemblyName & ", however the configuration file is for " & AssemblyName)
        Else
            Throw New FileNotFoundException
        End If
        LoadSections()
    End Sub

    Enum Section
        Application
        User
    End Enum

    ''' <summary>
    ''' Serializes each loaded document back into its section's raw XML. It then patches the config
    ''' file on disk with those sections.
    ''' </summary>
    Public Sub SaveSettings()
        Dim sb As Text.StringBuilder
        Dim cso As ConfigurationSection
        Dim csu As ConfigurationSection
        Dim xtr As XmlWriter
        Dim xtrs As New XmlWriterSettings
        xtrs.Indent = True
        xtrs.IndentChars = "    "
        xtrs.OmitXmlDeclaration = True

        sb = New Text.StringBuilder
        ' A fresh StringBuilder and writer per section keeps the application XML out of the user
        ' section's raw XML.
        xtr = XmlWriter.Create(sb, xtrs)

        If Not IsNothing(xd_app) Then
            xd_app.Save(xtr)
            cso = cfg.GetSection("applicationSettings/" & AssemblyName & ".My.MySettings")
            cso.SectionInformation.SetRawXml(sb.ToString)
        End If

        sb = New Text.StringBuilder
        xtr = XmlWriter.Create(sb, xtrs)

        If Not IsNothing(xd_user) Then
            xd_user.Save(xtr)
            csu = cfg.GetSection("userSettings/" & AssemblyName & ".My.MySettings")
            csu.SectionInformation.SetRawXml(sb.ToString)
        End If

        ' Mono's Configuration.Save ignores SetRawXml and writes the sections as it first read them,
        ' so each section's new XML replaces its element in the file directly.
        Dim xd As New XmlDocument
        xd.PreserveWhitespace = True
        ' Keeping whitespace leaves the layout of the untouched parts of the file as it was.
        xd.Load(cfg.FilePath)
        For Each grp As String In New String() {"applicationSettings", "userSettings"}
            Dim cs As ConfigurationSection = cfg.GetSection(grp & "/" & AssemblyName & ".My.MySettings")
            Dim xn As XmlNode = xd.SelectSingleNode("/configuration/" & grp & "/" & AssemblyName & ".My.MySettings")
            ' A section is skipped if it is missing from either the configuration object or the
            ' file itself.
            If IsNothing(cs) OrElse IsNothing(xn) Then Continue For
            Dim xf As XmlDocumentFragment = xd.CreateDocumentFragment
            ' A fragment lets the whole new section element take the old node's place in a single
            ' ReplaceChild.
            xf.InnerXml = cs.SectionInformation.GetRawXml
            xn.ParentNode.ReplaceChild(xf, xn)
        Next
        xd.Save(cfg.FilePath)

    End Sub
    ''' <summary>
    ''' Returns Nothing when the section was not loaded or no setting has that name.
    ''' </summary>
    Public Function GetValue(ByVal Sec As Section, ByVal Key As String) As String
        Dim xn As XmlNode = Nothing
        Select Case Sec
            Case Section.Application
                If IsNothing(xd_app) Then Return Nothing
                xn = xd_app.SelectSingleNode("//setting[@name=""" & Key & """]")
            Case Section.User
                If IsNothing(xd_user) Then Return Nothing
                xn = xd_user.SelectSingleNode("//setting[@name=""" & Key & """]")
        End Select
        If Not IsNothing(xn) Then
            ' Multi-line values are stored as "<value><ArrayOfString…></value>". Substring(7,
            ' Length - 15) drops the 7-character "<value>" and the 8-character "</value>", leaving
            ' only the ArrayOfString element to deserialize.
            If xn.InnerXml.StartsWith("<value><ArrayOfString") Then
                Return XMLStringArraytoString(xn.InnerXml.Substring(7, xn.InnerXml.Length - 15))
            Else
                ' InnerText returns the value with XML entities already decoded.
                Return xn.InnerText
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Changes only a setting that already exists. An unknown key or an unloaded section is
    ''' silently ignored, and the change stays in memory until SaveSettings.
    ''' </summary>
    Public Sub SetValue(ByVal Sec As Section, ByVal key As String, ByVal value As String)
        Dim xn As XmlNode = Nothing
        Select Case Sec
            Case Section.Application
                If IsNothing(xd_app) Then Exit Sub
                xn = xd_app.SelectSingleNode("//setting[@name=""" & key & """]")
            Case Section.User
                If IsNothing(xd_user) Then Exit Sub
                xn = xd_user.SelectSingleNode("//setting[@name=""" & key & """]")
        End Select
        If Not IsNothing(xn) Then
            ' A value containing CR is stored as a string array so its lines survive the round
            ' trip. Other values are escaped so characters such as < and & become entities.
            If value.Contains(vbCr) Then
                ' The trailing CR and eight spaces put the closing tag on its own indented line
                ' under the array.
                xn.InnerXml = "<value>" & vbCr & String2XMLStringArray(value) & vbCr & "        </value>"
            Else
                xn.InnerXml = "<value>" & System.Security.SecurityElement.Escape(value) & "</value>"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called only from the constructors, once cfg and AssemblyName are set. Each document is
    ''' created only if its section exists.
    ''' </summary>
    Private Sub LoadSections()
        Dim cso As ConfigurationSection
        Dim csu As ConfigurationSection

        cso = cfg.GetSection("applicationSettings/" & AssemblyName & ".My.MySettings")
        If Not IsNothing(cso) Then
            xd_app = New XmlDocument
            xd_app.LoadXml(cso.SectionInformation.GetRawXml)
        End If

        csu = cfg.GetSection("userSettings/" & AssemblyName & ".My.MySettings")
        If Not IsNothing(csu) Then
            xd_user = New XmlDocument
            xd_user.LoadXml(csu.SectionInformation.GetRawXml)
        End If

    End Sub
    ''' <summary>
    ''' Deserializes an ArrayOfString and joins its items with CRLF. For example, items "a" and "b"
    ''' give "a" CRLF "b", and an empty array gives "".
    ''' </summary>
    Private Shared Function XMLStringArraytoString(ByVal buf As String) As String
        Dim xms As New XmlSerializer(GetType(String()))
        Dim sr As New StringReader(buf)
        Dim a() As String
        a = CType(xms.Deserialize(sr), String())
        If a.Length = 0 Then Return ""
        Return Join(a, vbCrLf)
    End Function

    Private Shared Function String2XMLStringArray(ByVal buf As String) As String
        ' Splitting on CR and trimming LF from each piece handles both CRLF and bare CR. For
        ' example, "a" CRLF "b" becomes {"a", "b"}.
        Dim a() As String = buf.Split(vbCr.ToCharArray)

        For i As Integer = 0 To UBound(a)
            a(i) = a(i).Trim(vbLf.ToCharArray)
        Next

        Dim xtrs As New XmlWriterSettings
        xtrs.Indent = True
        xtrs.IndentChars = "    "
        xtrs.OmitXmlDeclaration = True

        Dim b As New Text.StringBuilder
        Dim xtr As XmlWriter = XmlWriter.Create(b, xtrs)

        Dim xms As New XmlSerializer(GetType(String()))
        xms.Serialize(xtr, a)

        ' The serializer's indented output is split into lines, and each line gets twelve leading
        ' spaces. This nests it under the setting's value element in the file.
        a = b.ToString.Split(vbCr.ToCharArray)
        For i As Integer = 0 To UBound(a)
            a(i) = "            " & a(i).Trim(vbLf.ToCharArray)
        Next

        Return Join(a, vbCr)
    End Function
End Class
