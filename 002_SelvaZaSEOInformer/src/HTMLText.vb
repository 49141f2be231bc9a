''' <summary>
''' A run of text between tags, kept as written: entities are not decoded.
''' </summary>
Public Class HTMLText
    Inherits HTMLNode

    Private mText As String

    Friend Sub New(ByVal text As String)
        mText = text
    End Sub

    Public ReadOnly Property Text() As String
        Get
            Return mText
        End Get
    End Property

    Public Overrides ReadOnly Property HTML() As String
        Get
            Return mText
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return mText
    End Function

End Class
