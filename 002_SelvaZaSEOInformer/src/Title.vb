''' <summary>
''' Wraps a page title as a PageFactor and adds three checks: stop words via StringAnalyzer, all
''' caps when the text equals its upper-cased form (a title without letters also passes), and a
''' head-tag flag fixed at construction.
''' </summary>
Public Class Title
    Inherits PageFactor

    Private m_oFirstInHeadTag As Boolean = False

    Public Function HasStopWords() As Boolean
        Return StringAnalyzer.HasStopWords(Text)
    End Function

    Public Function IsTitleFirstInHeadTag() As Boolean
        Return m_oFirstInHeadTag
    End Function

    Friend Sub New(ByVal strRawText As String, ByVal strHTML As String, ByVal strElementHTML As String, ByVal bFirstInHeadTag As Boolean)
        MyBase.New(strRawText, strHTML, strElementHTML)
        m_oFirstInHeadTag = bFirstInHeadTag
    End Sub

    Public Function HasAllCapsTitle() As Boolean
        Return Text.ToUpper() = Text
    End Function
End Class
