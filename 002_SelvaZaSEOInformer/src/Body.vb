''' <summary>
''' Holds the analysed text of a page body together with one PageFactorArray per kind of element
''' found in it: alt texts, bold, italic and underlined words, headers of levels 1 to 4, and
''' inbound, outbound and internal links. It inherits text, HTML and the keyword metrics from
''' PageFactor, while each array aggregates the same metrics over its own elements. The constructor
''' fills every array with an empty instance, so callers can Add to them or query them straight
''' away, and the setters can replace them later. The keyword position checks run on the body's own
''' cleaned Text, not on the arrays.
''' </summary>
Public Class Body
    Inherits PageFactor

    Public Property AlternateTexts() As PageFactorArray
        Get
            Return m_oAltTexts
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oAltTexts = Value
        End Set
    End Property
    Private m_oAltTexts As PageFactorArray

    Public Property BoldedWords() As PageFactorArray
        Get
            Return m_oBoldedWords
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oBoldedWords = Value
        End Set
    End Property
    Private m_oBoldedWords As PageFactorArray

    Public Property ItalicizedWords() As PageFactorArray
        Get
            Return m_oItalicizedWords
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oItalicizedWords = Value
        End Set
    End Property
    Private m_oItalicizedWords As PageFactorArray

    Public Property Headers1() As PageFactorArray
        Get
            Return m_oHeaders1
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oHeaders1 = Value
        End Set
    End Property
    Private m_oHeaders1 As PageFactorArray

    Public Property Headers2() As PageFactorArray
        Get
            Return m_oHeaders2
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oHeaders2 = Value
        End Set
    End Property
    Private m_oHeaders2 As PageFactorArray

    Public Property Headers3() As PageFactorArray
        Get
            Return m_oHeaders3
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oHeaders3 = Value
        End Set
    End Property
    Private m_oHeaders3 As PageFactorArray

    Public Property Headers4() As PageFactorArray
        Get
            Return m_oHeaders4
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oHeaders4 = Value
        End Set
    End Property
    Private m_oHeaders4 As PageFactorArray

    Public Property UnderlinedWords() As PageFactorArray
        Get
            Return m_oUnderlinedWords
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oUnderlinedWords = Value
        End Set
    End Property
    Private m_oUnderlinedWords As PageFactorArray

    Public Property InboundLinks() As PageFactorArray
        Get
            Return m_oInboundLinks
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oInboundLinks = Value
        End Set
    End Property
    Private m_oInboundLinks As PageFactorArray

    Public Property OutboundLinks() As PageFactorArray
        Get
            Return m_oOutboundLinks
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oOutboundLinks = Value
        End Set
    End Property
    Private m_oOutboundLinks As PageFactorArray

    Public Property InternalLinks() As PageFactorArray
        Get
            Return m_oInternalLinks
        End Get
        Set(ByVal Value As PageFactorArray)
            m_oInternalLinks = Value
        End Set
    End Property
    Private m_oInternalLinks As PageFactorArray

    Public Function HasFrames() As Boolean
        Dim bRetVal As Boolean

        Return bRetVal
    End Function

    ''' <summary>
    ''' Takes the first iWordCount words of Text in search-engine view via
    ''' StringAnalyzer.GetFirstWords and reports whether the keyword occurs at least once in that
    ''' slice; with iWordCount 10, a keyword that first appears at word 12 gives False.
    ''' </summary>
    Public Function KeywordInBeginning(ByVal strKeyword As String, _
                            ByVal iWordCount As Int32) As Boolean
        Return (StringAnalyzer.GetKeywordFrequency(StringAnalyzer.GetFirstWords(Text, iWordCount, StringAnalyzer.ParseOutputType.SearchEngineView), strKeyword) > 0)
    End Function

    ''' <summary>
    ''' Mirror of KeywordInBeginning over the last iWordCount words, so a keyword present only near
    ''' the top of a long body gives False.
    ''' </summary>
    Public Function KeywordInEnd(ByVal strKeyword As String, _
                          ByVal iWordCount As Int32) As Boolean
        Return (StringAnalyzer.GetKeywordFrequency(StringAnalyzer.GetLastWords(Text, iWordCount, StringAnalyzer.ParseOutputType.SearchEngineView), strKeyword) > 0)
    End Function


    ''' <summary>
    ''' Friend, so bodies are built only inside this assembly; the three strings go unchanged to
    ''' PageFactor, which keeps them for Text, HTML and ToString.
    ''' </summary>
    Friend Sub New(ByVal strRawText As String, _
                   ByVal strHTML As String, _
                   ByVal strElementHTML As String)
        MyBase.New(strRawText, strHTML, strElementHTML)

        ' Each collection starts empty rather than Nothing, so the metric methods on an untouched
        ' array return 0 instead of failing.
        m_oBoldedWords = New PageFactorArray
        m_oUnderlinedWords = New PageFactorArray
        m_oItalicizedWords = New PageFactorArray

        m_oHeaders1 = New PageFactorArray
        m_oHeaders2 = New PageFactorArray
        m_oHeaders3 = New PageFactorArray
        m_oHeaders4 = New PageFactorArray

        m_oAltTexts = New PageFactorArray

        m_oInboundLinks = New PageFactorArray
        m_oOutboundLinks = New PageFactorArray
        m_oInternalLinks = New PageFactorArray
    End Sub
End Class
