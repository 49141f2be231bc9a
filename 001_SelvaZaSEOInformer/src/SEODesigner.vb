' Gives SeoControl its design-time look and commands. In place of real output the designer draws a
' small bordered box labelled SEO Informer, and an About verb opens a dialog.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing
Imports System.IO
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.Design
Imports System.Web.UI.WebControls

Public Class SEODesigner
    Inherits ControlDesigner

    Private _SEOInformerControlInstance As SeoControl
    Private _verbs As DesignerVerbCollection


    Public Overrides Sub Initialize(ByVal Component As System.ComponentModel.IComponent)
        ' The component is converted to SeoControl on assignment, so this designer expects to be
        ' attached through the Designer attribute on that class.
        _SEOInformerControlInstance = Component
        MyBase.Initialize(Component)
        SetViewFlags(ViewFlags.TemplateEditing, True)
    End Sub

    Public Overrides Function GetDesignTimeHtml() As String
        ' The writers are closed in the outer Finally, which runs after the Return value has
        ' already been taken from sb, so the markup is kept.
        Dim sb As New StringWriter()
        Dim w As New HtmlTextWriter(sb)
        Try
            Try
                Dim label As New Label()
                With label
                    .Text = "&nbsp; SEO Informer&nbsp; "
                    .Font.Size = New FontUnit(FontSize.Smaller)
                    .Font.Name = "Arial"
                End With

                Dim panel As New Panel()
                With panel
                    .BorderStyle = BorderStyle.Outset
                    .BorderWidth = Unit.Pixel(1)
                    .BackColor = System.Drawing.SystemColors.Control
                    .Controls.Add(label)
                End With

                panel.RenderControl(w)
                Return sb.ToString()
            Catch exp As System.Exception
                ' Any failure while building the preview is shown as text on the design surface
                ' instead of being thrown to the designer.
                Return "Error in GetDesignTimeHTML: " + exp.Message
            End Try
        Finally
            w.Close()
            sb.Close()
        End Try
    End Function


    Public Overrides ReadOnly Property Verbs() As System.ComponentModel.Design.DesignerVerbCollection
        Get
            ' The collection is built once and cached, so the same single About verb is returned
            ' on every call.
            If (_verbs Is Nothing) Then
                _verbs = New DesignerVerbCollection()
                _verbs.Add(New DesignerVerb("About", New EventHandler(AddressOf OnAbout)))
            End If
            Return _verbs

        End Get
    End Property

    Public Sub OnAbout(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As New frmAbout
        ' ShowDialog blocks until the form closes, and only then is the form disposed.
        frm.ShowDialog()
        frm.Dispose()
    End Sub


End Class
