Imports System.IO
Imports BralaFen

''' <summary>What a user does in frmMain, driven as the program starts it.</summary>
Public Class frmMainTests

    ''' <summary>
    ''' Show creates the handles and raises Load, so each test drives the form as it runs for a
    ''' user, and the caller disposes it through Using.
    ''' </summary>
    Private Shared Function OpenForm() As frmMain
        Dim form As New frmMain
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MainWindowOpensOnMergePage()
        Using form = OpenForm()
            Assert.Equal("PDF Tool", form.Text)
            ' The merge page is the starting page, and the split page's panel is hidden rather
            ' than just covered.
            Assert.Same(form.npMerge, form.nfMain.SelectedPage)
            Assert.True(form.npMerge.Visible)
            Assert.False(form.npSplit.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub GotoButtonsSwitchPages()
        Using form = OpenForm()
            form.btnGotoSplitMode.PerformClick()
            Assert.Same(form.npSplit, form.nfMain.SelectedPage)
            Assert.False(form.npMerge.Visible)
            form.btnGotoMerge.PerformClick()
            Assert.Same(form.npMerge, form.nfMain.SelectedPage)
        End Using
    End Sub

    ''' <summary>The split page, showing a PDF of pageCount pages added to ucSplitList.</summary>
    Private Shared Function ShowOnSplitPage(folder As String, Optional pageCount As Integer = 5) As frmMain
        Dim form = OpenForm()
        form.btnGotoSplitMode.PerformClick()
        ' Nothing else is done after the add, so whatever appears in pdfSplitView comes from
        ' adding the row alone.
        form.ucSplitList.AddFiles({MakePdf(folder, "source", pageCount)})
        Return form
    End Function

    <Fact>
    Public Sub FocusedSplitFileIsShownAndReloaded()
        Using form = ShowOnSplitPage(NewFolder())
            ' The status shows the current page, a slash, and then the page count.
            Assert.Equal("1/5", form.txtPageStatusSplit.Text)
            form.pdfSplitView.CurrentPageNumber = 3
            ' Reload goes back to page 1 even after the viewer has moved to page 3.
            form.btnReloadSplit.PerformClick()
            Assert.Equal("1/5", form.txtPageStatusSplit.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PagingButtonsMoveWithinTheDocument()
        Using form = ShowOnSplitPage(NewFolder())
            ' On 5 pages, Last gives 5, Next at the end stays at 5, Prev gives 4, First gives 1,
            ' and Prev at the start stays at 1, because the viewer clamps the page number.
            Dim steps = {form.btnLastSplit, form.btnNextSplit, form.btnPrevSplit, form.btnFirstSplit, form.btnPrevSplit}
            Dim seen = steps.Select(Function(button)
                                        button.PerformClick()
                                        Return form.txtPageStatusSplit.Text
                                    End Function).ToArray()
            Assert.Equal({"5/5", "5/5", "4/5", "1/5", "1/5"}, seen)
        End Using
    End Sub

    <Fact>
    Public Sub ClosePdfEmptiesTheViewer()
        Using form = ShowOnSplitPage(NewFolder())
            form.btnCloseSplitPdf.PerformClick()
            ' Closing the PDF drops its page count to 0 rather than only clearing what is drawn.
            Assert.Equal(0, form.pdfSplitView.PageCount)
        End Using
    End Sub

    <Fact>
    Public Sub SelectRangeStartsThePageListOnlyInCustomerMode()
        Using form = ShowOnSplitPage(NewFolder())
            form.txtRange.Text = "keep"
            ' Outside custom mode, the button opens exactly one dialog and leaves txtRange as it
            ' was.
            Assert.Equal(1, Answering(AddressOf form.btnSplitFrom.PerformClick))
            Assert.Equal("keep", form.txtRange.Text)
            form.chkCustom.Checked = True
            form.btnNextSplit.PerformClick()
            form.btnNextSplit.PerformClick()
            ' In custom mode, after two Next clicks the page is 3, so no dialog opens and txtRange
            ' is replaced by that page number and a comma.
            Assert.Equal(0, Answering(AddressOf form.btnSplitFrom.PerformClick))
            Assert.Equal("3,", form.txtRange.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PageToSizeStaysBehindTheLicenceCheckEvenWithALicenceFile()
        Dim licence As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "forged.lic")
        Using form = ShowOnSplitPage(NewFolder())
            form.chkCustom.Checked = True
            form.btnSplitFrom.PerformClick()
            ' At page 1, btnSplitFrom has set txtRange to "1,". btnSplitTo then opens one dialog
            ' instead of closing the range, both with and without the file, so the text stays
            ' "1,".
            Assert.Equal(1, Answering(AddressOf form.btnSplitTo.PerformClick))
            File.WriteAllText(licence, "not a licence")
            Try
                Assert.Equal(1, Answering(AddressOf form.btnSplitTo.PerformClick))
            Finally
                ' The file is deleted in Finally so that later tests never find it.
                File.Delete(licence)
            End Try
            Assert.Equal("1,", form.txtRange.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectedRangesAreAddedRemovedAndCleared()
        Using form = ShowOnSplitPage(NewFolder())
            ' The add button sits inside txtRange's own controls, so it is found there rather than
            ' as a field of the form.
            Dim addButton = form.txtRange.Controls.OfType(Of Button)().First()
            For Each range In {"1,2", "3,5", "4"}
                form.txtRange.Text = range
                addButton.PerformClick()
            Next
            ' Index 1 is the second entry, "3,5", so "1,2" and "4" remain in their order.
            form.lstPagesSplit.SelectedIndex = 1
            form.btnRemoveRange.PerformClick()
            Assert.Equal({"1,2", "4"}, form.lstPagesSplit.Items.Cast(Of String)().ToArray())
            form.btnClearRanges.PerformClick()
            Assert.Empty(form.lstPagesSplit.Items)
        End Using
    End Sub

    ''' <summary>Splits the shown PDF in the chosen mode into files named "part" in a new folder; returns the pages of each file.</summary>
    Private Shared Function SplitInto(form As frmMain, mode As DevExpress.XtraEditors.CheckEdit) As Integer()()
        Dim target As String = NewFolder()
        form.txtPath.Text = target
        form.txtName.Text = "part"
        mode.Checked = True
        ' Any dialog the split opens is answered OK, and the files are read back in name order,
        ' which is taken as the order of the parts.
        Answering(AddressOf form.btnSplit.PerformClick)
        Return Directory.GetFiles(target).OrderBy(Function(f) f).Select(Function(f) Pages(f)).ToArray()
    End Function

    <Fact>
    Public Sub SplitWritesOneFileForEachPartInEachMode()
        Using form = ShowOnSplitPage(NewFolder())
            ' With no mode set, the split writes no file.
            Assert.Empty(SplitInto(form, form.chkNotSet))
            form.txtPages.Value = 2
            ' Every 2 pages of 5 gives 3 files, the last one holding the single leftover page, and
            ' the progress bar ends at 3, the number of files.
            Assert.Equal({({1, 2}), ({3, 4}), ({5})}, SplitInto(form, form.chkEveyPage))
            Assert.Equal(3, form.ProgressBarControl1.Position)
            form.txtFiles.Value = 2
            ' Two files from 5 pages: the first takes 2 pages and the last takes the other 3.
            Assert.Equal({({1, 2}), ({3, 4, 5})}, SplitInto(form, form.chkNoFiles))
            ' Each entry of lstPagesSplit becomes one file with its pages in the listed order, so
            ' "3,1" gives page 3 before page 1.
            form.lstPagesSplit.Items.AddRange({"3,1", "5"})
            Assert.Equal({({3, 1}), ({5})}, SplitInto(form, form.chkCustom))
        End Using
    End Sub

    <Fact>
    Public Sub SplitWithoutAFolderOrNameWritesBesideTheSource()
        Dim folder As String = NewFolder()
        Using form = ShowOnSplitPage(folder, 2)
            form.chkEveyPage.Checked = True
            ' No Answering is used here, so the split must open no modal dialog, since one would
            ' block this call.
            form.btnSplit.PerformClick()
        End Using
        ' With txtPath and txtName empty, the parts are named after the source with _1 and _2 and
        ' written into the source's folder.
        Assert.Equal({"source.pdf", "source_1.pdf", "source_2.pdf"}, Directory.GetFiles(folder).Select(AddressOf Path.GetFileName).OrderBy(Function(f) f).ToArray())
    End Sub

    <Fact>
    Public Sub ProtectedPdfAsksItsPasswordOnceForViewerAndSplit()
        Dim locked As String = MakePdf(NewFolder(), "locked", 3, "secret")
        Using form = OpenForm()
            form.btnGotoSplitMode.PerformClick()
            ' The password is asked once, when the file is added. Reload asks nothing, and the
            ' split reuses the same password.
            Assert.Equal(1, Answering(Sub() form.ucSplitList.AddFiles({locked}), "secret"))
            Assert.Equal("1/3", form.txtPageStatusSplit.Text)
            Assert.Equal(0, Answering(AddressOf form.btnReloadSplit.PerformClick))
            form.chkNoFiles.Checked = True
            form.txtPath.Text = NewFolder()
            form.btnSplit.PerformClick()
            ' txtFiles keeps its starting value, which splits the 3 pages into {1} and {2,3}. The
            ' parts open without a password, because Pages passes none.
            Assert.Equal({({1}), ({2, 3})}, Directory.GetFiles(form.txtPath.Text).OrderBy(Function(f) f).Select(Function(f) Pages(f)).ToArray())
        End Using
    End Sub

    ''' <summary>A merge list of a (2 pages), b (3) and c (1), with b and c checked and a focused; returns the files.</summary>
    Private Shared Function FillMergeList(form As frmMain) As String()
        Dim folder As String = NewFolder()
        Dim files = {MakePdf(folder, "a", 2), MakePdf(folder, "b", 3), MakePdf(folder, "c", 1)}
        form.ucMergeList.AddFiles(files)
        ' The nodes follow the order of the files, so indexes 1 and 2 are b and c.
        form.ucMergeList.tlFiles.Nodes(1).Checked = True
        form.ucMergeList.tlFiles.Nodes(2).Checked = True
        Return files
    End Function

    <Fact>
    Public Sub MergeAddsAllPagesOfTheCheckedFilesToTheFocusedOne()
        Using form = OpenForm()
            Dim files = FillMergeList(form)
            ' The focused file is checked as well. Before chkSimpleMerge is set, the merge opens
            ' one dialog and leaves a unchanged.
            form.ucMergeList.tlFiles.Nodes(0).Checked = True
            Assert.Equal(1, Answering(AddressOf form.btnMerge.PerformClick))
            Assert.Equal({1, 2}, Pages(files(0)))
            form.chkSimpleMerge.Checked = True
            form.btnMerge.PerformClick()
            ' a keeps its 2 pages, then gets b's 3 and c's 1. a is not added to itself even though
            ' it is checked, and the progress bar ends at 2, the count of files merged in.
            Assert.Equal({1, 2, 1, 2, 3, 1}, Pages(files(0)))
            Assert.Equal(2, form.ProgressBarControl2.Position)
        End Using
    End Sub

    <Fact>
    Public Sub CustomMergeWithClearAllKeepsOnlyTheListedPages()
        Using form = OpenForm()
            Dim files = FillMergeList(form)
            form.chkCustomMerge.Checked = True
            form.chkClear.Checked = True
            form.txtMergeRange.Text = "1"
            form.btnMerge.PerformClick()
            ' Clear empties a first, and the range "1" takes page 1 of each checked file, b and c,
            ' so a ends as {1, 1}.
            Assert.Equal({1, 1}, Pages(files(0)))
        End Using
    End Sub
End Class
