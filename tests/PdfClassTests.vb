Imports System.IO
Imports BralaFen

''' <summary>The rules of PdfClass that the split, the merge and the password handling rest on.</summary>
Public Class PdfClassTests

    <Fact>
    Public Sub ExtractClampsTheRangeAndTakesTheListedPages()
        Dim folder As String = NewFolder()
        Dim source As String = MakePdf(folder, "source", 5)
        ' With 5 pages, the range 1 to 99 gives pages 2 to 5: the end is clamped to the last page,
        ' and a start of 1 selects the second page.
        PdfClass.Extract(source, 1, 99, Path.Combine(folder, "range.pdf"))
        Assert.Equal({2, 3, 4, 5}, Pages(Path.Combine(folder, "range.pdf")))
        ' A list of page numbers keeps its own order and tolerates leading spaces, so " 2" still
        ' selects page 2.
        PdfClass.Extract(source, {"4", " 2"}, Path.Combine(folder, "list.pdf"))
        Assert.Equal({4, 2}, Pages(Path.Combine(folder, "list.pdf")))
    End Sub

    <Fact>
    Public Sub ProtectionIsSeenAndUnProtectedGivesAnOpenCopy()
        Dim folder As String = NewFolder()
        Dim locked As String = MakePdf(folder, "locked", 2, "secret")
        Assert.False(PdfClass.IsPasswordProtected(MakePdf(folder, "plain", 1)))
        Assert.True(PdfClass.IsPasswordProtected(locked))
        ' UnProtected opens the file with its open password and returns the path of a copy with
        ' the same pages and no protection.
        Dim copy As String = PdfClass.UnProtected(locked, "secret")
        Assert.False(PdfClass.IsPasswordProtected(copy))
        Assert.Equal({1, 2}, Pages(copy))
    End Sub

    <Fact>
    Public Sub MergeCreatesAddsToAndClearsTheTarget()
        Dim folder As String = NewFolder()
        Dim source As String = MakePdf(folder, "source", 3)
        Dim target As String = Path.Combine(folder, "target.pdf")
        PdfClass.Merge(source, 1, 99, target)
        Assert.Equal({2, 3}, Pages(target))
        PdfClass.Merge(source, {"1"}, target)
        Assert.Equal({2, 3, 1}, Pages(target))
        ' The fourth argument is left out, and True in the fifth empties the target first, so only
        ' pages 3 and 2 remain.
        PdfClass.Merge(source, {"3", "2"}, target, , True)
        Assert.Equal({3, 2}, Pages(target))
    End Sub
End Class
