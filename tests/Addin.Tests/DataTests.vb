''' <summary>The add-in's SEOData over SEO.config, where a change can't be read or written whole.</summary>
Public Class DataTests

    <Fact>
    Public Sub AChangeThatCannotBeReadOrWrittenWholeFails()
        Dim file As String = Path.GetTempFileName()
        Try
            ' A file cut off partway is not rewritten from the entries before the cut.
            Const broken As String = "<pages><page url=""~/a.aspx"" page-title=""A"" /><page url="
            IO.File.WriteAllText(file, broken)
            Dim data As New SEOData(file)
            Assert.ThrowsAny(Of Exception)(Sub() data.Title("~/b.aspx") = "B")
            Assert.Equal(broken, IO.File.ReadAllText(file))
            ' A file in a missing folder can't be written.
            Dim nowhere As New SEOData(Path.Combine(file & ".missing", "SEO.config"))
            Assert.ThrowsAny(Of Exception)(Sub() nowhere.Title("~/b.aspx") = "B")
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class
