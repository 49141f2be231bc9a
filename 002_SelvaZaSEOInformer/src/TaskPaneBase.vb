Public Class TaskPaneBase

#Region "Component Properties"
    Friend ReadOnly Property toolWindow() As SEOInformerControl
        Get
            ' Assumes the panel sits two levels below the SEOInformerControl. If it isn't hosted
            ' that way, Parent is Nothing or the cast fails.
            Return Me.Parent.Parent
        End Get
    End Property

    Protected ReadOnly Property SelectedKeyword() As String
        Get
            Return toolWindow.SelectedKeyword
        End Get
    End Property

    Public Overridable ReadOnly Property Title() As String
        Get
            Return String.Empty
        End Get
    End Property
#End Region

#Region "Panel Content"
    ''' <summary>
    ''' Returns an array of element keys used by a control panel
    ''' </summary>
    Protected Overridable Function GetElements() As String()

    End Function

    ''' <summary>
    ''' Setup any dynamic values that needs to be set when
    ''' loading the panel
    ''' </summary>
    Friend Overridable Sub LoadPanelContent()
        ' Any exception is swallowed, so rows may be left partly filled. If LoadTableData throws,
        ' SetupPanelView is skipped.
        Try
            'Get the data to display
            LoadTableData()
            SetupPanelView()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Panel specific setup
    ''' </summary>
    Protected Overridable Sub SetupPanelView()
    End Sub


    ''' <summary>
    ''' Returns the TableLayoutPanel control of the panel
    ''' </summary>
    Protected Overridable Function GetLayoutPanel() As TableLayoutPanel

    End Function


    ''' <summary>
    ''' Loads the data into the panel findings table
    ''' </summary>
    Private Sub LoadTableData()
        ' The base returns Nothing, so a panel that doesn't override GetElements loads nothing.
        Dim arrElements() As String = GetElements()
        If IsNothing(arrElements) = False Then
            For I As Integer = 0 To arrElements.Length - 1
                Dim strKey As String = arrElements(I)
                ' An empty key skips its row, but the index still advances, so later keys stay
                ' aligned with their rows.
                If String.IsNullOrEmpty(strKey) = False Then
                    Dim selElement As SEOElement = toolWindow.PageStats(strKey)
                    Dim lblDescr As Label = Me.GetLayoutPanel.GetControlFromPosition(1, I)
                    Dim lblRecommendation As Label = Me.GetLayoutPanel.GetControlFromPosition(2, I)
                    If IsNothing(selElement) = False AndAlso IsNothing(lblDescr) = False _
                    AndAlso IsNothing(lblRecommendation) = False Then
                        'Set the label values
                        lblDescr.Text = selElement.FormattedValue
                        lblRecommendation.Text = selElement.FormattedRecommendation
                        If selElement.MeetsRecommendation = True Then
                            lblRecommendation.ForeColor = Color.Black
                        Else
                            ' Red marks a value that fails its recommendation.
                            lblRecommendation.ForeColor = Color.Red
                        End If
                    End If
                End If
            Next
        End If
    End Sub
#End Region

#Region "Help Content"
    Friend Overridable ReadOnly Property HelpTopic() As String
        Get
            Return String.Empty
        End Get
    End Property
#End Region

#Region "Options"
    Friend Overridable ReadOnly Property HasChanges() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overridable Sub SaveChanges()

    End Sub
#End Region

#Region "Help Controls"
    ''' <summary>
    ''' Event handler for the help tips controls
    ''' </summary>
    Private Sub helpLinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        If TypeOf sender Is Control Then
            Dim helpKey As String = CType(sender, Control).Tag
            If String.IsNullOrEmpty(helpKey) = False Then
                'open help pages
                toolWindow.Connect.BrowseURL(webManager.GetHelpPage("term", helpKey))
            End If
        End If

    End Sub


    ''' <summary>
    ''' Initializes and sets up the help control icon
    ''' for the specified element in the control panel
    ''' </summary>
    Friend Sub InitializeHelpControls(ByVal elements As SEOElements)
        Dim arrElements() As String = GetElements()
        If IsNothing(arrElements) = False Then
            'Get each of the help items
            For iElement As Integer = 0 To arrElements.Length - 1
                Dim strKey As String = arrElements(iElement)
                If String.IsNullOrEmpty(strKey) = False Then
                    Dim selElement As SEOElement = Nothing
                    ' Checking ContainsKey first leaves selElement Nothing for unknown keys, so
                    ' that row is skipped.
                    If elements.ContainsKey(strKey) = True Then
                        selElement = elements(strKey)

                    End If
                    ' The control in column 0 must be a LinkLabel, or the cast in AddHandler
                    ' fails.
                    Dim lblHelpLink As Label = Me.GetLayoutPanel.GetControlFromPosition(0, iElement)
                    If IsNothing(selElement) = False AndAlso IsNothing(lblHelpLink) = False Then
                        'Assign elemenet information
                        lblHelpLink.Tag = selElement.Key
                        HelpTip1.SetToolTip(lblHelpLink, selElement.HelpDescription)
                        HelpTip1.SetToolTipTitle(lblHelpLink, selElement.Prompt)
                        'assign event
                        AddHandler CType(lblHelpLink, LinkLabel).LinkClicked, AddressOf Me.helpLinkClicked
                    End If
                End If
            Next

        End If
    End Sub
#End Region
End Class
