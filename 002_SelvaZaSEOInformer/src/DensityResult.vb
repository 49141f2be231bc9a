''' <summary>
''' Pairs one word with its density, as returned in the list from StringAnalyzer.GetKeywordDensity;
''' the Word property reads and writes the _Keyword field.
''' </summary>
Public Class DensityResult
    Private _Keyword As String
    Private _Density As Single

    Public Property Density() As Single
        Get
            Return _Density
        End Get
        Set(ByVal value As Single)
            _Density = value
        End Set
    End Property

    Public Property Word() As String
        Get
            Return _Keyword
        End Get
        Set(ByVal value As String)
            _Keyword = value
        End Set
    End Property
End Class
