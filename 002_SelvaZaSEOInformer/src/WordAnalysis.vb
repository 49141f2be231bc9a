''' <summary>
''' Bundles a keywords string, a word count and a word list as public fields.
''' </summary>
Public Class WordAnalysis
    Public Keywords As String
    Public WordCount As Integer
    Public WordCollection As List(Of String)
End Class
