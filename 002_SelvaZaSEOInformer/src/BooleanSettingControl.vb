' A control that shows one SEO recommendation as a combo-box choice and writes the user's pick
' back into the settings XML. Setting PageProp preselects the matching item while a loading flag
' is set, so that programmatic change does not write back. Later user selections update the node's
' "value" attribute and raise DataChanged.
Imports System.Windows.Forms

Public Class BooleanSettingControl
    ''' <summary>
    ''' True only while PageProp fills the combo, so the change handler skips programmatic
    ''' selections.
    ''' </summary>
    Private _loading As Boolean
    Private _seoElement As SEOElement

#Region "Events"

    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "Properties"
    Public WriteOnly Property PageProp() As SEOElement
        Set(ByVal value As SEOElement)

            _seoElement = value
            _loading = True
            Try

                _seoElement.LoadRecommendation()

                Dim recommendation As String = _seoElement.FormattedRecommendation

                ' The first item is the fallback when no item text equals the recommendation. The
                ' loop does not stop early, so the last matching item wins.
                Me.comboValue.SelectedIndex = 0

                For itemIndex As Integer = 0 To Me.comboValue.Items.Count - 1
                    If Me.comboValue.Items(itemIndex).ToString = recommendation Then
                        Me.comboValue.SelectedIndex = itemIndex
                    End If
                Next

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Reset after the Try block, so an error shown by the message box does not leave the
            ' handler muted.
            _loading = False

        End Set
    End Property

#End Region

    Private Sub comboValue_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboValue.SelectedIndexChanged
        If (_loading <> True) Then

            Dim node As System.Xml.XmlNode = Globals.SEOInformerSettings.Recommendation(_seoElement.Expert, _seoElement.Engine, _seoElement.Key)
            Dim recomendationValue As String = String.Empty

            If (Me.comboValue.SelectedIndex > -1) Then
                recomendationValue = Me.comboValue.Items(Me.comboValue.SelectedIndex).ToString()

                ' "Yes" and "No", in any case, are stored as "true" and "false". Any other item
                ' text is stored as shown.
                If (recomendationValue.ToLower = "yes") Then
                    recomendationValue = "true"
                End If

                If (recomendationValue.ToLower = "no") Then
                    recomendationValue = "false"
                End If


            End If

            Try
                Dim attr As System.Xml.XmlAttribute
                attr = node.Attributes("value")

                ' A missing attribute is created only when there is a value to store. An existing
                ' one is overwritten, with an empty string if nothing is selected.
                If IsNothing(attr) AndAlso Not String.IsNullOrEmpty(recomendationValue) Then
                    attr = node.OwnerDocument.CreateAttribute("value")
                    attr.Value = recomendationValue
                    node.Attributes.Append(attr)
                ElseIf attr IsNot Nothing Then
                    attr.Value = recomendationValue
                End If

                ' Raised with Nothing as the event args, even when no attribute was changed.
                RaiseEvent DataChanged(Me, Nothing)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
End Class
