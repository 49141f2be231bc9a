''' <summary>
''' Shared metric contract letting a single PageFactor and an aggregating PageFactorArray be queried
''' alike; the subclass decides how results combine.
''' </summary>
Public MustInherit Class PageFactorBase
    Public MustOverride Function GetKeywordFrequency(ByVal strKeyword As String) As Integer
    Public MustOverride Function GetKeywordDensity(ByVal strKeyword As String) As Single
    Public MustOverride Function GetKeywordProminence(ByVal strKeyword As String) As Single
    Public MustOverride Function GetWordCount() As Integer
    Public MustOverride Function GetTextCC() As Integer
End Class
