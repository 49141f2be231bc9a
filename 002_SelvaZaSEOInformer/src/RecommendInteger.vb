''' <summary>
''' Holds a low and high bound for one counted measure and checks a value against them.
''' </summary>
Public Class RecommendInteger
    Inherits SelvaZa.SEOInformer.Recommendation
    Public Sub New(ByVal blnIsDefault As Boolean)
        MyBase.New(blnIsDefault)
    End Sub

    Private _value As Integer
    Public Property Value() As Integer
        Get
            Return _value
        End Get
        Set(ByVal Value As Integer)
            _value = Value
        End Set
    End Property

    Private _highValue As Integer
    Public Property HighValue() As Integer
        Get
            Return _highValue
        End Get
        Set(ByVal Value As Integer)
            _highValue = Value
        End Set
    End Property

    Public Function Test(ByVal value As Integer) As Boolean
        If value >= Me.Value AndAlso value <= Me.HighValue Then
            Return Me.Pass
        Else
            Return Me.Fail
        End If
    End Function
End Class
