' A user control that shows a message with an icon, a heading, a group box caption, a rich text
' body sized to fit its text, and an optional help link. Setting Message resizes the body using
' the current MinimumMessageLines. Setting LinkHelpTopic shows or hides the link. Clicking the
' link looks for the nearest SEOInformerControl ancestor and has its Connect browse to a page that
' webManager builds from LinkType and the topic.
Option Strict On

Imports System

Public Class MessageControl

#Region " Constructor "

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
#End Region

#Region " Declarations "
    Private _image As Images
    Private _linkHelpTopic As String
    Private _linkHelpText As String
    Private _linkType As HelpLinkType
    ''' <summary>
    ''' Zero or a negative value turns the minimum off. It is only read when Message is set, so set
    ''' it before Message for it to apply.
    ''' </summary>
    Private _iMinimumMessageLines As Integer = 5

    Enum Images
        warning
        errorIcon
        info
        tip
    End Enum

    Enum HelpLinkType
        learnMore
        demo
        video
        documentation
    End Enum
#End Region

#Region " Properties "

    Public Property Image() As Images
        Get
            Return _image
        End Get
        Set(ByVal value As Images)
            _image = value
            ' A value outside the enum keeps the previous picture while _image still takes the new
            ' value.
            Select Case _image
                Case Images.warning
                    picIcon.Image = My.Resources.Warning
                Case Images.errorIcon
                    picIcon.Image = My.Resources.Alert
                Case Images.info
                    picIcon.Image = My.Resources.Alert
                Case Images.tip
                    picIcon.Image = My.Resources.Tip
            End Select
        End Set
    End Property

    Public Property LinkType() As HelpLinkType
        Get
            Return _linkType
        End Get
        Set(ByVal value As HelpLinkType)
            _linkType = value
        End Set
    End Property

    Public Property Heading() As String
        Get
            Return Me.lblMsgHeader.Text
        End Get
        Set(ByVal value As String)
            Me.lblMsgHeader.Text = value
        End Set
    End Property

    Public Property Message() As String
        Get
            Return Me.rtxtMessage.Text
        End Get
        Set(ByVal value As String)
            Me.rtxtMessage.Text = value
            ' Resizing here keeps the body height in step with each new text.
            Me.autoSizeMessage()
        End Set
    End Property


    Public Property MinimumMessageLines() As Integer
        Get
            Return _iMinimumMessageLines
        End Get
        Set(ByVal value As Integer)
            _iMinimumMessageLines = value
        End Set
    End Property


    Public Property MessageFont() As Font
        Get
            Return Me.rtxtMessage.Font
        End Get
        Set(ByVal value As Font)
            Me.rtxtMessage.Font = value
        End Set
    End Property


    Public Property MessageColor() As Color
        Get
            Return Me.rtxtMessage.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.rtxtMessage.ForeColor = value
        End Set
    End Property

    Public Property GroupboxHeading() As String
        Get
            Return Me.gboxContents.Text
        End Get
        Set(ByVal value As String)
            Me.gboxContents.Text = value
        End Set
    End Property

    Public Property LinkHelpTopic() As String
        Get
            Return _linkHelpTopic
        End Get
        Set(ByVal value As String)
            _linkHelpTopic = value
            ' A null or empty topic hides the link. LinkHelpText changes only the caption, never
            ' the visibility.
            Me.lnkLearnMore.Visible = Not String.IsNullOrEmpty(_linkHelpTopic)
        End Set
    End Property

    Public Property LinkHelpText() As String
        Get
            Return _linkHelpText
        End Get
        Set(ByVal value As String)
            _linkHelpText = value
            Me.lnkLearnMore.Text = _linkHelpText
        End Set
    End Property
#End Region


#Region " Methods "
    ''' <summary>
    ''' Walks up the Parent chain, not just the direct parent, so the control still works when
    ''' nested inside panels or group boxes. Returns Nothing when no SEOInformerControl encloses it.
    ''' </summary>
    Private Function GetToolWindow() As SEOInformerControl
        Dim ctlParent As Control = Me.Parent
        While Not IsNothing(ctlParent)
            If TypeOf (ctlParent) Is SEOInformerControl Then Return CType(ctlParent, SEOInformerControl)
            ctlParent = ctlParent.Parent
        End While
        Return Nothing
    End Function

    Private Sub lnkLearnMore_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLearnMore.LinkClicked
        ' With no topic, or with no enclosing tool window, the click does nothing.
        If Not String.IsNullOrEmpty(_linkHelpTopic) Then
            Dim toolWindow As SEOInformerControl = GetToolWindow()
            If Not IsNothing(toolWindow) Then
                ' learnMore and documentation both use GetHelpPage and differ only by the section
                ' name passed in.
                Select Case LinkType
                    Case HelpLinkType.learnMore
                        toolWindow.Connect.BrowseURL(webManager.GetHelpPage("learn_more", _linkHelpTopic))
                    Case HelpLinkType.demo
                        toolWindow.Connect.BrowseURL(webManager.GetDemoPage(_linkHelpTopic))
                    Case HelpLinkType.video
                        toolWindow.Connect.BrowseURL(webManager.GetVideoPage(_linkHelpTopic))
                    Case HelpLinkType.documentation
                        toolWindow.Connect.BrowseURL(webManager.GetHelpPage("documentation", _linkHelpTopic))
                End Select
            End If
        End If
    End Sub

    Private Sub autoSizeMessage()
        Dim desiredLnCount As Integer = 0
        ' Null or empty text leaves the height as it was.
        If Not IsNothing(Me.rtxtMessage) AndAlso Not (String.IsNullOrEmpty(Me.rtxtMessage.Text)) Then
            With Me.rtxtMessage
                ' Scroll bars are removed while measuring so the line count reflects the text box
                ' without a scroll bar. They are restored afterwards.
                .ScrollBars = RichTextBoxScrollBars.None
                ' GetLineFromCharIndex at the end of the text gives the zero-based index of the
                ' last display line, including wrapped lines, so adding 1 gives the line count.
                desiredLnCount = .GetLineFromCharIndex(.Text.Length) + 1
                If (Me.MinimumMessageLines > 0) AndAlso (desiredLnCount < Me.MinimumMessageLines) Then
                    desiredLnCount = Me.MinimumMessageLines
                End If
                ' For example, 3 lines with a minimum of 5 becomes 5 lines. With a 13-pixel font
                ' that is 65 pixels plus the vertical margin.
                .Height = (desiredLnCount * .Font.Height) + .Margin.Vertical
                .ScrollBars = RichTextBoxScrollBars.Vertical
                Me.lnkLearnMore.Focus()
            End With
        End If
    End Sub
#End Region

End Class
