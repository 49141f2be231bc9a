Imports System.Windows.Forms
Imports VisualStudio

''' <summary>Jobs A1 to A10 through Connect as the Visual Studio stand-in starts it.</summary>
Public Class IdeTests

    <Fact>
    Public Sub ToolsCommandOpensTheWindowAndAnalysesTheActivePage()
        Using ide As New IdeSession()
            Dim command As ToolStripItem = ide.Host.ToolsMenu.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Search Engine Optimization")
            ide.Host.Ide.ItemOperations.OpenFile(ide.Page("Default.aspx"))
            command.PerformClick()
            Dim control As SEOInformerControl = ide.ToolWindow(Of SEOInformerControl)()
            Assert.NotNull(control)
            IdeSession.WaitFor(Function() control.PageStats IsNot Nothing AndAlso Not control.PageStats.IsLoading)
            Application.DoEvents()
            Assert.Null(control.PageStats.Exception)
            Assert.Equal("Oak garden furniture", control.PageStats.PageTitle)
            Assert.True(control.PageStats.HaveSeoControl)
        End Using
    End Sub
End Class
