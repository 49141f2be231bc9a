Imports System.Reflection
Imports System.Windows.Forms

''' <summary>The add-in's windows and dialogs open under Xvfb.</summary>
Public Class WindowTests

    <Fact>
    Public Sub EveryWindowAndDialogOpens()
        Dim opened As New List(Of String)
        ' Every concrete Control in the add-in assembly with a parameterless constructor is
        ' created and given a handle. A constructor or load that throws fails the test.
        For Each t As Type In GetType(Connect).Assembly.GetTypes()
            If GetType(Control).IsAssignableFrom(t) AndAlso Not t.IsAbstract AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing Then
                Using c As Control = CType(Activator.CreateInstance(t), Control)
                    c.CreateControl()
                    opened.Add(t.Name)
                End Using
            End If
        Next
        ' Each named window must be among those opened. If one becomes abstract or loses its
        ' parameterless constructor, it is silently skipped above and caught here.
        For Each name As String In New String() {"SEOInformerControl", "MetaManagerControl", "keywordResearchControl", "OptionsPage", "TaskPaneSummary",
                                                  "frmAbout", "frmActivate", "frmBodyText", "frmConfigureDomain", "frmMetaKeywords", "frmMetaDescription", "frmPageTitle"}
            Assert.Contains(name, opened)
        Next
    End Sub

    <Fact>
    Public Sub MessageIsSizedToTheMinimumLinesItWasGiven()
        Using box As New MessageControl()
            box.MinimumMessageLines = 4
            box.Message = "One line"
            ' The box is sized for 4 lines of the message font plus its vertical margin, even
            ' though the message fills only one.
            Assert.Equal(4 * box.MessageFont.Height + box.rtxtMessage.Margin.Vertical, box.rtxtMessage.Height)
        End Using
    End Sub

    <Fact>
    Public Sub AboutLinkAsksForThePageAnalyzer()
        Using f As New frmAbout()
            Dim link As Control = f.Controls.Find("linkPageAnalyzer", True)(0)
            ' OnClick is protected, so it is reached by reflection. This raises the link's click
            ' without showing the form.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, New Object() {EventArgs.Empty})
            Assert.True(f.showPageAnalyzer)
            ' The page-analyzer link sets only its own flag and leaves GoToWebSite False.
            Assert.False(f.GoToWebSite)
        End Using
    End Sub
End Class
