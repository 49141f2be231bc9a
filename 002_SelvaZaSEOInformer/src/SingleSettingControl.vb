' Two numeric boxes edit the low and high ends of one element's range recommendation as
' percentages. Setting PageProp loads them, and later edits write back to that element's settings
' XML node and raise DataChanged.
Imports SelvaZa.SEOInformer.Globals

Public Class SingleSettingControl

    Dim _loading As Boolean
    Private _seoElement As SEOElement

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public WriteOnly Property PageProp() As SEOElement
        Set(ByVal value As SEOElement)
            _seoElement = value


            ' _loading stays True while the boxes are filled, because setting their values fires
            ' ValueChanged, which would otherwise write the loaded values straight back into the
            ' settings.
            _loading = True
            Try
                _seoElement.LoadRecommendation()
                Dim rs As RecommendSingle = _seoElement.Recommendation
                ' A stored fraction is shown as a percentage, so 0.025 appears as 2.5.
                numLowValue.Value = rs.Value * 100
                numHighValue.Value = rs.HighValue * 100
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            _loading = False
        End Set
    End Property

    ''' <summary>
    ''' One handler serves both boxes, and the sender decides whether the value or highvalue
    ''' attribute is written.
    ''' </summary>
    Private Sub numLowValue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLowValue.ValueChanged, numHighValue.ValueChanged
        If Not _loading Then
            Dim node As Xml.XmlNode = SEOInformerSettings.Recommendation(_seoElement.Expert, _seoElement.Engine, _seoElement.Key)
            ' The boxes show percentages and the settings hold fractions, so 2.5 is stored as 0.025.
            Dim curval As Decimal = CType(sender, NumericUpDown).Value / 100
            Dim attrname As String = "value"
            If sender Is Me.numHighValue Then
                attrname = "highvalue"
            End If

            Try
                Dim attr As Xml.XmlAttribute = node.Attributes(attrname)
                ' A missing attribute is created only for a value above zero, so setting a box to
                ' 0 when no attribute exists leaves the node unchanged.
                If IsNothing(attr) AndAlso curval > 0 Then
                    attr = node.OwnerDocument.CreateAttribute(attrname)
                    attr.Value = curval.ToString
                    node.Attributes.Append(attr)
                ElseIf Not IsNothing(attr) Then
                    attr.Value = curval.ToString
                End If

                RaiseEvent DataChanged(Me, Nothing)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
