''' <summary>
''' One measure of a page: its value for the analysed keyword, worked out by PageStats, and the
''' recommendation for it from the settings of an expert and engine. Percentages (sing) are kept as
''' fractions, as their recommendations are stored.
''' </summary>
Public Class SEOElement

    Private _key As String
    Private _prompt As String
    Private _propertyType As PagePropertyType
    Private _propertyCategory As PagePropertyCategory
    Private _helpDescription As String
    Private _expert As String = "default"
    Private _engine As String = "default"
    Private _value As Object
    Private _recommendation As Recommendation
    ' The recommended answer of a bool measure; Nothing when the settings leave it blank.
    Private _recommendedBoolean As Object

    Public Sub New(ByVal key As String, ByVal prompt As String, ByVal propertyType As PagePropertyType, ByVal propertyCategory As PagePropertyCategory, ByVal helpDescription As String)
        _key = key
        _prompt = prompt
        _propertyType = propertyType
        _propertyCategory = propertyCategory
        _helpDescription = helpDescription
    End Sub

    Public ReadOnly Property Key() As String
        Get
            Return _key
        End Get
    End Property

    Public ReadOnly Property Prompt() As String
        Get
            Return _prompt
        End Get
    End Property

    Public ReadOnly Property PropertyType() As PagePropertyType
        Get
            Return _propertyType
        End Get
    End Property

    Public ReadOnly Property PropertyCategory() As PagePropertyCategory
        Get
            Return _propertyCategory
        End Get
    End Property

    Public ReadOnly Property HelpDescription() As String
        Get
            Return _helpDescription
        End Get
    End Property

    Public Property Expert() As String
        Get
            Return _expert
        End Get
        Set(ByVal value As String)
            _expert = value
        End Set
    End Property

    Public Property Engine() As String
        Get
            Return _engine
        End Get
        Set(ByVal value As String)
            _engine = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean, Integer or Single by PropertyType.
    ''' </summary>
    Public Property Value() As Object
        Get
            Return _value
        End Get
        Set(ByVal value As Object)
            _value = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until LoadRecommendation finds one in the settings.
    ''' </summary>
    Public ReadOnly Property Recommendation() As Recommendation
        Get
            Return _recommendation
        End Get
    End Property

    ''' <summary>
    ''' Reads the recommendation of Key under Expert and Engine from the settings: value and
    ''' highvalue for a range, value "true" or "false" for a bool.
    ''' </summary>
    Public Sub LoadRecommendation()
        _recommendation = Nothing
        _recommendedBoolean = Nothing
        Dim node As Xml.XmlNode = Globals.SEOInformerSettings.Recommendation(Expert, Engine, Key)
        If node Is Nothing Then Return
        Dim isDefault As Boolean = (Expert = "default" AndAlso Engine = "default")
        Dim low As String = If(node.Attributes("value") Is Nothing, String.Empty, node.Attributes("value").Value)
        Dim high As String = If(node.Attributes("highvalue") Is Nothing, low, node.Attributes("highvalue").Value)

        Select Case PropertyType
            Case PagePropertyType.bool
                _recommendation = New Recommendation(isDefault)
                If low.ToLower = "true" OrElse low.ToLower = "false" Then _recommendedBoolean = (low.ToLower = "true")
            Case PagePropertyType.int
                Dim r As New RecommendInteger(isDefault)
                r.Value = CInt(Val(low))
                r.HighValue = CInt(Val(high))
                _recommendation = r
            Case Else
                Dim r As New RecommendSingle(isDefault)
                r.Value = CSng(Val(low))
                r.HighValue = CSng(Val(high))
                _recommendation = r
        End Select
    End Sub

    Public ReadOnly Property FormattedValue() As String
        Get
            If _value Is Nothing Then Return String.Empty
            Select Case PropertyType
                Case PagePropertyType.bool
                    Return YesNo(CBool(_value))
                Case PagePropertyType.int
                    Return CInt(_value).ToString()
                Case Else
                    Return Percent(CSng(_value))
            End Select
        End Get
    End Property

    ''' <summary>
    ''' "Yes" or "No" for a bool, "low - high" for a range, or one number where both bounds are equal.
    ''' </summary>
    Public ReadOnly Property FormattedRecommendation() As String
        Get
            If TypeOf _recommendation Is RecommendInteger Then
                With CType(_recommendation, RecommendInteger)
                    Return If(.Value = .HighValue, .Value.ToString(), .Value & " - " & .HighValue)
                End With
            ElseIf TypeOf _recommendation Is RecommendSingle Then
                With CType(_recommendation, RecommendSingle)
                    Return If(.Value = .HighValue, Percent(.Value), Percent(.Value) & " - " & Percent(.HighValue))
                End With
            ElseIf _recommendedBoolean IsNot Nothing Then
                Return YesNo(CBool(_recommendedBoolean))
            End If
            Return String.Empty
        End Get
    End Property

    ''' <summary>
    ''' True where there is no value or no recommendation to meet.
    ''' </summary>
    Public ReadOnly Property MeetsRecommendation() As Boolean
        Get
            If _value Is Nothing Then Return True
            If TypeOf _recommendation Is RecommendInteger Then
                Return CType(_recommendation, RecommendInteger).Test(CInt(_value))
            ElseIf TypeOf _recommendation Is RecommendSingle Then
                ' Rounded as shown, so a value shown inside the bounds meets them.
                Return CType(_recommendation, RecommendSingle).Test(Math.Round(CDec(_value), 4))
            ElseIf _recommendedBoolean IsNot Nothing Then
                Return CBool(_value) = CBool(_recommendedBoolean)
            End If
            Return True
        End Get
    End Property

    Private Shared Function YesNo(ByVal value As Boolean) As String
        Return If(value, "Yes", "No")
    End Function

    Private Shared Function Percent(ByVal fraction As Single) As String
        Return (fraction * 100).ToString("0.##") & "%"
    End Function

End Class
