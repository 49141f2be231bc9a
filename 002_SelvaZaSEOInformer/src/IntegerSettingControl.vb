''' <summary>
''' Edits an integer recommendation as a low and a high value in two numeric boxes, and writes each
''' change straight into the shared settings XML. Assigning PageProp loads the element's
''' recommendation into the boxes while a loading flag mutes the change handler. Only user edits
''' reach the XML and raise DataChanged for the options page.
''' </summary>
Public Class IntegerSettingControl
    Private _loading As Boolean
    Private _seoElement As SelvaZa.SEOInformer.SEOElement
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public WriteOnly Property PageProp() As SelvaZa.SEOInformer.SEOElement
        Set(ByVal value As SelvaZa.SEOInformer.SEOElement)
            _seoElement = value
            _loading = True
            Try
                _seoElement.LoadRecommendation()
                numLowValue.Value = CType(_seoElement.Recommendation, SelvaZa.SEOInformer.RecommendInteger).Value
                numHighValue.Value = CType(_seoElement.Recommendation, SelvaZa.SEOInformer.RecommendInteger).HighValue
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            _loading = False
        End Set
    End Property

    Private Sub numLowValue_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLowValue.ValueChanged, numHighValue.ValueChanged
        If _loading = False Then
            Dim attrname As String
            Dim node As Xml.XmlNode = SelvaZa.SEOInformer.Globals.SEOInformerSettings.Recommendation(_seoElement.Expert, _seoElement.Engine, _seoElement.Key)
            ' The box value is rounded to an Int32, and the sender decides whether "value" or
            ' "highvalue" is written.
            Dim x As Integer = Convert.ToInt32(CType(sender, NumericUpDown).Value)

            attrname = "value"
            If (sender Is numHighValue) Then attrname = "highvalue"

            Try
                Dim attr As Xml.XmlAttribute = node.Attributes(attrname)
                ' A missing attribute is only created for values above zero, so setting 0 on an
                ' absent attribute writes nothing but still raises DataChanged.
                If IsNothing(attr) AndAlso x > 0 Then
                    attr = node.OwnerDocument.CreateAttribute(attrname)
                    attr.Value = x.ToString
                    node.Attributes.Append(attr)
                ElseIf Not IsNothing(attr) Then
                    attr.Value = x.ToString
                End If
                RaiseEvent DataChanged(Me, Nothing)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
