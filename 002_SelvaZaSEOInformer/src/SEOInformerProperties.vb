' Holds the add-in settings as one XML document exposed to COM. The constructor reads the settings
' file beside the executing assembly and falls back to the embedded default resource when that
' file is missing or empty. Save writes the whole document back to the same path. The properties
' read and write single nodes by XPath, so editors that change a returned node alter this
' in-memory document until Save is called.
Imports System.Runtime.InteropServices
Imports System.Xml
Imports System.IO
<ClassInterface(ClassInterfaceType.AutoDual)> _
Public Class SEOInformerProperties
    Implements PropertiesInterface
    Private _settings As XmlDocument

    Public Sub New()
        MyBase.New()
        Dim raw As String = Nothing
        If (File.Exists(Me.GetFileName)) Then
            Using fs As New StreamReader(Me.GetFileName)
                raw = fs.ReadToEnd
                fs.Close()
            End Using
        End If
        If (String.IsNullOrEmpty(raw)) Then
            raw = My.Resources.Settings
        End If
        _settings = New XmlDocument
        ' With no resolver, external DTDs and entities referenced by the settings text are not
        ' fetched.
        _settings.XmlResolver = Nothing
        _settings.LoadXml(raw)
    End Sub

    Friend Sub Save()
        _settings.Save(GetFileName)
    End Sub

    Private Function GetFileName() As String
        Return IO.Path.Combine(IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location), "SelvaZa.SEOInformer.Settings")
    End Function

#Region " Application Properties "

    Public Property HelpURLBase() As String Implements PropertiesInterface.HelpURLBase
        Get
            ' Assumes the helpURLBase element exists; otherwise SelectSingleNode returns Nothing
            ' and reading InnerText throws.
            Return _settings.SelectSingleNode("//settings/application/helpURLBase").InnerText
        End Get
        Set(ByVal value As String)
            _settings.SelectSingleNode("//settings/application/helpURLBase").InnerText = value
        End Set
    End Property

#End Region

#Region " Recommendations "

    Public ReadOnly Property Recommendations() As Xml.XmlNode
        Get
            Return _settings.SelectSingleNode("//settings/recommendations")
        End Get
    End Property

    Public ReadOnly Property Recommendations(ByVal expert As String, ByVal engine As String) As Xml.XmlNode
        Get
            Return _settings.SelectSingleNode(String.Format("//settings/recommendations/expert[@id=""{0}""]/engine[@id=""{1}""]", expert, engine))
        End Get
    End Property

    Public ReadOnly Property Recommendation(ByVal expert As String, ByVal engine As String, ByVal id As String) As Xml.XmlNode Implements PropertiesInterface.Recommendation
        Get
            ' The ids are placed inside double-quoted XPath predicates, and a missing expert,
            ' engine or recommendation yields Nothing.
            Return _settings.SelectSingleNode(String.Format("//settings/recommendations/expert[@id=""{0}""]/engine[@id=""{1}""]/recommendation[@id=""{2}""]", expert, engine, id))
        End Get
    End Property

#End Region

End Class
