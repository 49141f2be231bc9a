Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Strings

Class Spider

    ''' <summary>
    ''' Carriage return, line feed, tab and backspace. Repeats in the set are harmless, because only
    ''' membership is tested.
    ''' </summary>
    Private Const SPIDER_ALWAYS_IGNORE As String = vbCrLf & vbTab _
                                                        & vbNewLine & vbCrLf _
                                                        & vbBack
    Private Const SPIDER_IGNORE_DUPLICATE As String = " "

    ''' <summary>
    ''' Removes tabs, extra spaces, and returns
    ''' </summary>
    Public Shared Function GetSpiderText(ByVal strRawText As String) As String
        Dim strText As String = String.Empty
        Dim strChar As String
        Dim strPrevChar As String = String.Empty

        strChar = String.Empty

        For i As Integer = 0 To strRawText.Length - 1

            strChar = strRawText.Substring(i, 1)

            ' InStr is 1-based and returns 0 when the character is absent.
            If InStr(SPIDER_ALWAYS_IGNORE, strChar) > 0 Then
                'If the character should be ignored always then do nothing
            Else
                If InStr(SPIDER_IGNORE_DUPLICATE, strChar) > 0 Then
                    'If the duplicates are to be ignored and the char is a duplicate
                    If strChar <> strPrevChar Then
                        strText &= strChar
                    End If
                Else
                    'Process all other characters
                    strText &= strChar
                End If
                strPrevChar = strChar   'set the next previous character
            End If

        Next

        Return strText
    End Function

End Class
