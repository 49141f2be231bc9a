''' <summary>
''' Shows a heading with Next and Previous buttons and reports clicks through two events. Previous
''' raises NavButtonSelected with -1. Next raises NavButtonSelected with 1, but when
''' CloseButtonVisible is on it raises CloseButtonSelected instead, so that one button also serves
''' to close. Setting CloseButtonVisible swaps the Next image between the close and right-arrow
''' resources and hides Previous when closing is on or shows it when off. That setter therefore
''' overrides any earlier NavPreviousVisible value, so set that visibility afterwards if both are
''' needed. The enabled and visible properties pass straight through to the buttons, and a disabled
''' Next raises neither event because its click handler does not run.
''' </summary>
Public Class panelHeading

    'This delegate and event handle the Events raised by
    'the Navigation Controls (Next, Previous Controls)

    Public Delegate Sub NavButtonSelectedEventHandler(ByVal direction As Integer)
    Public Event NavButtonSelected As NavButtonSelectedEventHandler

    'This delegate and event handle the Events raised by
    'the Close Button
    Public Delegate Sub CloseButtonSelectedEventHandler()
    Public Event CloseButtonSelected As CloseButtonSelectedEventHandler

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If (_closeButton) Then
            RaiseEvent CloseButtonSelected()
        Else
            RaiseEvent NavButtonSelected(1)
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        RaiseEvent NavButtonSelected(-1)
    End Sub

    Public Property NavNextEnabled() As Boolean
        Get
            Return btnNext.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnNext.Enabled = value
        End Set
    End Property

    Public Property NavPreviousEnabled() As Boolean
        Get
            Return btnPrevious.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnPrevious.Enabled = value
        End Set
    End Property

    Public Property Heading() As String
        Get
            Return lblHeading.Text
        End Get
        Set(ByVal value As String)
            lblHeading.Text = value
        End Set
    End Property

    Public Property NavNextVisible() As Boolean
        Get
            Return btnNext.Visible
        End Get
        Set(ByVal value As Boolean)
            btnNext.Visible = value
        End Set
    End Property

    Public Property NavPreviousVisible() As Boolean
        Get
            Return btnPrevious.Visible
        End Get
        Set(ByVal value As Boolean)
            btnPrevious.Visible = value
        End Set
    End Property

    Public Property CloseButtonVisible() As Boolean
        Get
            Return _closeButton
        End Get
        Set(ByVal value As Boolean)
            _closeButton = value
            If (_closeButton) Then
                btnNext.Image = My.Resources.tb_close
            Else
                btnNext.Image = My.Resources.tb_arrow_right
            End If
            btnPrevious.Visible = Not (_closeButton)
        End Set
    End Property

    Private _closeButton As Boolean
End Class
