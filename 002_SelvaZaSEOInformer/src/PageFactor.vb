''' <summary>
''' Wraps one piece of a page, keeping its raw text, its HTML and the HTML of its element, and
''' answers keyword and word-count questions about it by handing its cleaned Text to StringAnalyzer.
''' Text is derived from RawText through Spider.GetSpiderText on every read and is never stored, so
''' every metric call repeats that conversion and reflects the constructor input. PageFactorArray
''' sums or averages these per-element results.
''' </summary>
Public Class PageFactor
    Inherits PageFactorBase

    Public ReadOnly Property RawText() As String
        Get
            Return m_strRawText
        End Get
    End Property
    Private m_strRawText As String

    Public ReadOnly Property HTML() As String
        Get
            Return m_strHTML
        End Get
    End Property
    Private m_strHTML As String

    ''' <summary>
    ''' Recomputed on each read; metrics such as GetTextCC count characters of this cleaned text,
    ''' not of RawText.
    ''' </summary>
    Public ReadOnly Property Text() As String
        Get
            Return Spider.GetSpiderText(RawText)
        End Get
    End Property

    ''' <summary>
    ''' Returns the element HTML given as the third constructor argument, not Text.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return m_strElementHTML
    End Function

    Private m_strElementHTML As String

    Public Overrides Function GetTextCC() As Integer
        Return Text.Length
    End Function

    Public Overrides Function GetKeywordFrequency(ByVal strKeyword As String) As Int32
        Return StringAnalyzer.GetKeywordFrequency(Text, strKeyword)
    End Function

    Public Overrides Function GetKeywordDensity(ByVal strKeyword As String) As Single
        Return StringAnalyzer.GetKeywordDensity(Text, strKeyword)
    End Function

    Public Function GetFirstWords(ByVal iWordCount As Integer) As String
        Return StringAnalyzer.GetFirstWords(Text, iWordCount, StringAnalyzer.ParseOutputType.SearchEngineView)
    End Function

    Public Function GetLastWords(ByVal iWordCount As Integer) As String
        Return StringAnalyzer.GetLastWords(Text, iWordCount, StringAnalyzer.ParseOutputType.SearchEngineView)
    End Function

    ''' <summary>
    ''' Overload returning the top words by density instead of one keyword's score; the count,
    ''' density range and stop-word switch go unchanged to StringAnalyzer.
    ''' </summary>
    Public Overloads Function GetKeywordDensity(ByVal intNumOfKeywords As Int32, _
                                       ByVal sngMinDensity As Single, ByVal sngMaxDensity As Single, ByVal bIncludeStopWords As Boolean) As List(Of DensityResult)
        Return StringAnalyzer.GetKeywordDensity(Text, intNumOfKeywords, sngMinDensity, sngMaxDensity, bIncludeStopWords)
    End Function

    Public Overrides Function GetKeywordProminence(ByVal strKeyword As String) As Single
        Return StringAnalyzer.GetKeywordProminence(Text, strKeyword)
    End Function

    Public Overrides Function GetWordCount() As Int32
        Return StringAnalyzer.GetWordCount(Text)
    End Function

    Public Function GetWordList() As List(Of String)
        Dim oWA As WordAnalysis
        oWA = StringAnalyzer.TextToParseObj(Text)
        Return oWA.WordCollection
    End Function

    Public Property FromSEOControl() As Boolean
        Get
            Return _fromSEOControl
        End Get
        Set(ByVal value As Boolean)
            _fromSEOControl = value
        End Set
    End Property
    Private _fromSEOControl As Boolean

    Public Function HasKeywordRepeats(ByVal strKeyword As String) As Boolean
        Return StringAnalyzer.HasKeywordRepeats(Text, strKeyword)
    End Function

    Friend Sub New(ByVal strRawText As String, _
                      ByVal strHTML As String, _
                      ByVal strElementHTML As String)

        m_strRawText = strRawText
        m_strHTML = strHTML
        m_strElementHTML = strElementHTML
    End Sub

    ''' <summary>
    ''' Leaves the three strings Nothing; only derived classes can call it.
    ''' </summary>
    Protected Sub New()

    End Sub
End Class
