''' <summary>
''' Holds a recommended inclusive range, with Value as the low end and HighValue as the high end,
''' and judges a measured number against it. Test returns the inherited Pass when the number falls
''' inside the range, ends included, and Fail otherwise. For example, with Value 0.01 and HighValue
''' 0.03, 0.03 passes and 0.031 fails.
''' </summary>
Public Class RecommendSingle
    Inherits SelvaZa.SEOInformer.Recommendation
    Public Sub New(ByVal blnIsDefault As Boolean)
        MyBase.new(blnIsDefault)
    End Sub

    Private _value As Single
    Public Property Value() As Single
        Get
            Return _value
        End Get
        Set(ByVal Value As Single)
            _value = Value
        End Set
    End Property

    Private _highValue As Single
    Public Property HighValue() As Single
        Get
            Return _highValue
        End Get
        Set(ByVal Value As Single)
            _highValue = Value
        End Set
    End Property

    'Determine how often the value occurs in the document
    Public Function Test(ByVal value As Decimal) As Boolean
        If value >= Me.Value AndAlso value <= Me.HighValue Then
            Return Me.Pass
        Else
            Return Me.Fail
        End If
    End Function
    Public Overrides Function ToString() As String
        Return MyBase.ToString & ": Value " & Me.Value() & " Pass: " & Me.Pass()
    End Function
End Class
