' Draws a custom tooltip popup with a diagonal gradient background and a border. It shows an
' optional bold title stored per control, the control's wrapped tooltip text, and a footer bar
' holding an optional image and a fixed help hint. The Popup handler sets the popup size from
' ToolTipWidth and ToolTipHeight before drawing, and Draw lays out every row from those bounds.
' Titles are kept in a Hashtable keyed by control and exposed as the ToolTipTitle extender
' property.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Collections
Imports System.Windows.Forms.ToolTip
Imports System.Drawing
Imports System.Drawing.Drawing2D

'This Tooltip Classes allows to display additional info other than just the lines of text.

<ProvideProperty("ToolTipTitle", GetType(Control))> _
Public Class helpTip
    Inherits ToolTip
    Private _ToolTipTitles As Hashtable
    Private _InfoImage As Image
    Private _tooltipWidth As Integer
    Private _tooltipHeight As Integer

    Public Sub New()
        _ToolTipTitles = New Hashtable()
    End Sub

    'InfoImage - The Image that is shown on the bottom left of the tooltip.
    Public Property InfoImage() As Image
        Get
            Return _InfoImage
        End Get
        Set(ByVal value As Image)
            _InfoImage = value
        End Set
    End Property

    'Tooltip Width - Currently set to 200 by default
    Public Property ToolTipWidth() As Integer
        Get
            ' Comparing an Integer with Nothing tests for zero, so an unset width or an assigned 0
            ' both fall back to 200.
            If _tooltipWidth = Nothing Then
                _tooltipWidth = 200
            End If

            Return _tooltipWidth
        End Get
        Set(ByVal value As Integer)
            _tooltipWidth = value
        End Set
    End Property

    'Tooltip Height - Currently set to 150 by default
    Public Property ToolTipHeight() As Integer
        Get
            ' As with the width, a zero height is replaced by 150.
            If _tooltipHeight = Nothing Then
                _tooltipHeight = 150
            End If

            Return _tooltipHeight
        End Get

        Set(ByVal value As Integer)
            _tooltipHeight = value
        End Set
    End Property

    Private Sub helpTip_Draw(ByVal sender As Object, ByVal e As DrawToolTipEventArgs) Handles Me.Draw
        Dim rect As SizeF

        Dim titleBarHeight As Integer = 20
        Dim infobarHeight As Integer = 20
        Dim gapBetweenTitleAndFirstLine As Integer = 10
        Dim left As Integer = 5
        Dim gapBetweenLinesOfText As Integer = 10

        Dim toolTipTitle As String

        Using gb As New LinearGradientBrush(e.Bounds, Color.AntiqueWhite, Color.LightGreen, LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(gb, e.Bounds)
        End Using

        e.DrawBorder()

        'Draw Title
        toolTipTitle = GetToolTipTitle(e.AssociatedControl)

        ' With no title the title row collapses, so the body starts at y = 0 + 10 = 10 instead of
        ' 20 + 10 = 30.
        If String.IsNullOrEmpty(toolTipTitle) Then
            titleBarHeight = 0 '0 is just for information purposes, this variable is used to draw the 1st line of text (tooltip description)
        Else
            Using bfont As Font = New Font(e.Font, FontStyle.Bold)
                Dim x_pos As Integer = left
                ' Centers the title vertically in the 20-pixel bar; for example, a title 14 pixels
                ' high is drawn at y = (20 - 14) \ 2 = 3.
                Dim y_pos As Integer = (titleBarHeight - CInt(e.Graphics.MeasureString(toolTipTitle, bfont).Height)) \ 2
                e.Graphics.DrawString(toolTipTitle, bfont, Brushes.Black, x_pos, y_pos)
            End Using
        End If

        'Draw tooltip body
        Dim x As Integer, y As Integer
        toolTipTitle = GetToolTip(e.AssociatedControl)
        x = gapBetweenLinesOfText
        y = titleBarHeight + gapBetweenTitleAndFirstLine
        ' Measures the text against the popup width minus 20 pixels so that long text wraps; at
        ' the default width of 200 it wraps at 180.
        rect = e.Graphics.MeasureString(toolTipTitle, e.Font, e.Bounds.Width - 2 * gapBetweenLinesOfText)

        With e.Graphics
            .DrawString(toolTipTitle, e.Font, Brushes.Black, New RectangleF(x, y, rect.Width, rect.Height))

            x = left
            ' The footer separator sits 22 pixels above the bottom edge; at the default height of
            ' 150 it is drawn at y = 128.
            y = e.Bounds.Height - infobarHeight - 2
            e.Graphics.DrawLine(Pens.Black, 0, y, e.Bounds.Width, y)

            If _InfoImage Is Nothing = False Then
                y = y + 2
                e.Graphics.DrawImage(_InfoImage, x, y, _InfoImage.Width, _InfoImage.Height)
                ' The hint text starts after the image, with a 3-pixel gap.
                x = x + (_InfoImage.Width + 3)
            End If

            toolTipTitle = "Click term for more help"
            Using regfont As Font = New Font(e.Font, FontStyle.Regular)
                ' Centers the hint inside the 20-pixel footer below the separator line.
                y = y + (infobarHeight - CInt(e.Graphics.MeasureString(toolTipTitle, regfont).Height)) \ 2
                e.Graphics.DrawString(toolTipTitle, regfont, Brushes.Black, x, y)
            End Using
        End With
    End Sub

    Private Sub helpTip_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles Me.Popup
        e.ToolTipSize = New Drawing.Size(Me.ToolTipWidth, Me.ToolTipHeight)

    End Sub

    'Gets the ToolTip Title From the Hashtable 
    <System.ComponentModel.DefaultValue("")> _
    Public Function GetToolTipTitle(ByVal ctrl As Control) As String
        ' The Hashtable returns Nothing for a control that has no title, and that is turned into
        ' an empty string.
        Dim ret As String = _ToolTipTitles(ctrl)
        If ret Is Nothing Then ret = String.Empty
        Return ret
    End Function

    'Sets the ToolTip Title to the Hashtable
    Public Sub SetToolTipTitle(ByVal ctrl As Control, ByVal value As String)
        ' Clearing a title removes its entry, so Draw then leaves out the title row for that
        ' control.
        If String.IsNullOrEmpty(value) = True Then
            _ToolTipTitles.Remove(ctrl)
        Else
            _ToolTipTitles(ctrl) = value
        End If
    End Sub
End Class
