''' <summary>
''' One attribute of an element. A value given without quotes or with none at all is kept as
''' written; an attribute with no value reads as an empty string.
''' </summary>
Public Class HTMLAttribute

    Private mName As String
    Private mValue As String
    Private mHTML As String

    Friend Sub New(ByVal name As String, ByVal value As String, ByVal html As String)
        mName = name
        mValue = value
        mHTML = html
    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return mName
        End Get
    End Property

    Public ReadOnly Property Value() As String
        Get
            Return mValue
        End Get
    End Property

    ''' <summary>
    ''' The attribute as written, such as alt="a picture".
    ''' </summary>
    Public ReadOnly Property HTML() As String
        Get
            Return mHTML
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return mHTML
    End Function

End Class
