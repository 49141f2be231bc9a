''' <summary>
''' Wraps a page address as a PageFactor with empty HTML parts and reports whether the text holds
''' any of &amp; $ % ? =, so "a.com/p?id=1" passes on ? and =. Every character is scanned even after
''' a match, and ToString returns the same text.
''' </summary>
Public Class URL
    Inherits PageFactor

    Public Function HasSpecialCharacters() As Boolean
        Dim bHasSpecial As Boolean
        Dim strChar As String
        Dim strText As String = Text
        strChar = String.Empty
        bHasSpecial = False
        For i As Integer = 0 To strText.Length - 1
            strChar = strText.Substring(i, 1)
            If InStr("&$%?=", strChar) > 0 Then
                bHasSpecial = True
            End If
        Next
        Return bHasSpecial
    End Function

    Public Function UsingFreeWebHostingProvider() As Boolean
        Return False
    End Function

    Friend Sub New(ByVal strPageURL As String)
        MyBase.New(strPageURL, "", "")
    End Sub

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class
