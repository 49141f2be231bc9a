''' <summary>
''' Shows a heading label, a picture and an expand button. A click flips ViewExpanded, and setting
''' that property from code or a click stores the state, picks image index 0 when expanded or 1 when
''' collapsed, and raises ViewChanged even when the value is unchanged. Loading the control sets it
''' expanded, so listeners receive ViewChanged(True) at load. ViewButtonVisible hides the button
''' without touching the stored state.
''' </summary>
Public Class headingControl
    Public Event ViewChanged(ByVal expanded As Boolean)

    Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        ViewExpanded = Not (_currentViewExpanded)
    End Sub

    Private _currentViewExpanded As Boolean

    Public Property ViewButtonVisible() As Boolean
        Get
            Return btnExpand.Visible
        End Get
        Set(ByVal value As Boolean)
            btnExpand.Visible = value
        End Set
    End Property

    Public Property ViewExpanded() As Boolean
        Get
            Return _currentViewExpanded
        End Get
        Set(ByVal value As Boolean)
            _currentViewExpanded = value
            btnExpand.ImageIndex = CInt(IIf(_currentViewExpanded, 0, 1))
            RaiseEvent ViewChanged(_currentViewExpanded)
        End Set
    End Property

    Public Property ImagePicture() As System.Drawing.Image
        Get
            Return pictureImage.Image
        End Get
        Set(ByVal picture As System.Drawing.Image)
            pictureImage.Image = picture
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

    Private Sub headingControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ViewExpanded = True
    End Sub
End Class
