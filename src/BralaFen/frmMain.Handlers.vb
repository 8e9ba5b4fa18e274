Imports System.IO
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPdfViewer
Imports BralaFen.Data.PageData
Imports TelvaLin.Toolbox
Namespace BralaFen
Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Keeps txtPageStatusSplit in step with the split viewer; an exception while writing it is
    ''' caught and dropped, so the viewer's event never fails.
    ''' </summary>
    Private Sub OnPdfCurrentPageChanged(sender As Object, e As PdfCurrentPageChangedEventArgs) Handles pdfSplitView.CurrentPageChanged
        Try
            ' Shows position as "4/12" for page 4 of 12.
            txtPageStatusSplit.Text = e.PageNumber & "/" & e.PageCount
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CloseDocumentOnClick(sender As Object, e As EventArgs) Handles btnCloseSplitPdf.Click
        Try
            ' Any error from closing is discarded; the selected file and the kept password stay as
            ' they are, so Re-Load shows the same file again.
            pdfSplitView.CloseDocument()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoToFirstPageOnClick(sender As Object, e As EventArgs) Handles btnFirstSplit.Click
        Try
            pdfSplitView.CurrentPageNumber = 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoToPreviousPageOnClick(sender As Object, e As EventArgs) Handles btnPrevSplit.Click
        Try
            ' From page 1 this asks for page 0, and from the last page the next handler asks for
            ' PageCount + 1; the viewer decides what happens with such a page, and any exception
            ' it raises is caught here.
            pdfSplitView.CurrentPageNumber -= 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoToNextPageOnClick(sender As Object, e As EventArgs) Handles btnNextSplit.Click
        Try
            pdfSplitView.CurrentPageNumber += 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GoToLastPageOnClick(sender As Object, e As EventArgs) Handles btnLastSplit.Click
        Try
            pdfSplitView.CurrentPageNumber = pdfSplitView.PageCount
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts a range for AppendCurrentPageToRangeOnClick to finish; both work only while chkCustom
    ''' is checked, the split mode that reads lstPagesSplit.
    ''' </summary>
    Private Sub SetRangeToCurrentPageOnClick(sender As Object, e As EventArgs) Handles btnSplitFrom.Click
        Try
            If chkCustom.Checked Then
                ' Replaces any existing text, starting a new range; on page 3 the box becomes 3
                ' followed by Config.NgatPhay, and the end button then appends e.g. 7.
                txtRange.Text = pdfSplitView.CurrentPageNumber & Config.NgatPhay
            Else
                XtraMessageBox.Show(Config.speChonTuyChinh)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AppendCurrentPageToRangeOnClick(sender As Object, e As EventArgs) Handles btnSplitTo.Click
        ' When KiemTraTTHH returns True nothing is appended; it runs outside the Try, so its
        ' exceptions are not swallowed.
        If KiemTraTTHH() Then
            Return
        End If
        Try
            If chkCustom.Checked Then
                ' AndAlso checks left to right, so txtRange.Text(0) is read only when the text is
                ' not empty. The box must start with a digit and hold the separator: "3," on page
                ' 7 becomes "3,7", while "", ",7" or "x," show the malformed-list message.
                If txtRange.Text <> "" AndAlso IsNumeric(txtRange.Text(0)) AndAlso txtRange.Text.Contains(Config.NgatPhay) Then
                    txtRange.Text = txtRange.Text & pdfSplitView.CurrentPageNumber
                Else
                    XtraMessageBox.Show(Config.speChuoiKySai)
                End If
            Else
                XtraMessageBox.Show(Config.speChonTuyChinh)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ShowMergePageOnClick(sender As Object, e As EventArgs) Handles btnGotoMerge.Click
        ' Index 1 is the merge page only while merge is the second entry of nfMain.Pages;
        ' ShowSplitPageOnClick likewise takes index 0 as the split page.
        nfMain.SelectedPageIndex = 1
    End Sub

    Private Sub ShowSplitPageOnClick(sender As Object, e As EventArgs) Handles btnGotoSplitMode.Click
        nfMain.SelectedPageIndex = 0
    End Sub

    Private Sub ShowFocusedSplitFileOnFocusChanged(sender As Object, e As EventArgs) Handles ucSplitList.FocusedFileChanged
        _selectedFilePath = ucSplitList.FocusedFile
        ' The password belongs to the previous file, so it is cleared before the reload; a
        ' protected new file then prompts again.
        _PDF_Password = ""
        ReloadSplitDocumentOnClick(sender, e)
    End Sub

    Private Sub ReloadSplitDocumentOnClick(sender As Object, e As EventArgs) Handles btnReloadSplit.Click
        ' Nothing is done when no file is focused, because FocusedFile is Nothing on an empty
        ' list.
        If String.IsNullOrEmpty(_selectedFilePath) Then
            Return
        End If
        Try
            Dim shownPath As String = _selectedFilePath
            If IsPasswordProtected(shownPath) Then
                ' Asked once for the file; Re-Loading and the split use the kept password.
                If _PDF_Password = "" Then
                    ' InputBox returns an empty string on Cancel, so the password stays empty and
                    ' the next reload prompts again; UnProtected is still called with the empty
                    ' string.
                    _PDF_Password = InputBox("Password of " & Path.GetFileName(shownPath), "PDF Tool")
                End If
                ' The viewer loads the path UnProtected returns, while _selectedFilePath keeps the
                ' original file, which SplitOnClick opens together with _PDF_Password.
                shownPath = UnProtected(shownPath, _PDF_Password)
            End If
            pdfSplitView.LoadDocument(shownPath)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AddRangeOnButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtRange.ButtonClick
        ' Only the first button of txtRange adds an entry. The text goes in unchecked and unsplit,
        ' and duplicates are allowed, so SplitOnClick makes one file per list entry.
        If e.Button.Index = 0 AndAlso txtRange.Text <> "" Then
            lstPagesSplit.Items.Add(txtRange.Text)
        End If
    End Sub

    Private Sub RemoveRangeOnClick(sender As Object, e As EventArgs) Handles btnRemoveRange.Click
        ' SelectedIndex is -1 when nothing is selected, and RemoveAt(-1) would throw, so the check
        ' comes first.
        If lstPagesSplit.SelectedIndex >= 0 Then
            lstPagesSplit.Items.RemoveAt(lstPagesSplit.SelectedIndex)
        End If
    End Sub

    Private Sub ClearRangesOnClick(sender As Object, e As EventArgs) Handles btnClearRanges.Click
        lstPagesSplit.Items.Clear()
    End Sub

    Private Sub ChooseSaveFolderOnButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPath.ButtonClick
        Using dialog As New FolderBrowserDialog
            If dialog.ShowDialog(Me) = DialogResult.OK Then
                txtPath.Text = dialog.SelectedPath
            End If
        End Using
    End Sub

    Private Sub SplitOnClick(sender As Object, e As EventArgs) Handles btnSplit.Click
        If Not (chkEveyPage.Checked OrElse chkNoFiles.Checked OrElse chkCustom.Checked) Then
            XtraMessageBox.Show("Choose a split mode first.")
            Return
        End If
        Try
            ' Files go to txtPath (else beside the source) as txtName (else the source's name) _1, _2, ...
            Dim folder As String = If(txtPath.Text = "", Path.GetDirectoryName(_selectedFilePath), txtPath.Text)
            Dim name As String = If(txtName.Text = "", Path.GetFileNameWithoutExtension(_selectedFilePath), txtName.Text)
            ' pageCount is read with the password kept by ReloadSplitDocumentOnClick, which is
            ' empty if this file never prompted for one.
            Dim pageCount As Integer = NumberOfPages(_selectedFilePath, _PDF_Password)
            Dim pagesPerFile As Integer = CInt(txtPages.Value)
            Dim parts As Integer = lstPagesSplit.Items.Count
            If chkEveyPage.Checked Then
                ' Rounds up: 10 pages at 3 per file gives (10 + 3 - 1) \ 3 = 4 parts, and the last
                ' part asks for indexes 9 to 11. A pagesPerFile of 0 throws DivideByZeroException,
                ' which the Catch below shows.
                parts = (pageCount + pagesPerFile - 1) \ pagesPerFile
            ElseIf chkNoFiles.Checked Then
                ' Capped at pageCount so that no part is empty; with 0 files or 0 pages, parts is
                ' 0 and the loop below makes nothing.
                parts = Math.Min(CInt(txtFiles.Value), pageCount)
            End If
            ProgressBarControl1.Properties.Maximum = parts
            ProgressBarControl1.Position = 0
            For part As Integer = 0 To parts - 1
                Dim target As String = Path.Combine(folder, name & "_" & (part + 1) & ".pdf")
                ' The range Extract takes zero-based indexes; the page lists hold one-based pages.
                If chkEveyPage.Checked Then
                    Extract(_selectedFilePath, part * pagesPerFile, (part + 1) * pagesPerFile - 1, target, _PDF_Password)
                ElseIf chkNoFiles.Checked Then
                    ' In Visual Basic, * binds tighter than \, so the start is (part * pageCount)
                    ' \ parts. For 10 pages in 3 files this gives indexes 0-2, 3-5 and 6-9, with
                    ' the remainder going to the later parts.
                    Extract(_selectedFilePath, part * pageCount \ parts, (part + 1) * pageCount \ parts - 1, target, _PDF_Password)
                Else
                    ' Each list entry is cut at the separator into page strings for the other
                    ' Extract overload; "3,7" gives "3" and "7".
                    Extract(_selectedFilePath, lstPagesSplit.Items(part).ToString().Split(Config.NgatPhay.ToCharArray()), target, _PDF_Password)
                End If
                ProgressBarControl1.Position = part + 1
            Next
        Catch ex As Exception
            ' An exception ends the loop: files already written stay, later parts are not made,
            ' and the progress bar stays where it stopped.
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub MergeOnClick(sender As Object, e As EventArgs) Handles btnMerge.Click
        If Not (chkSimpleMerge.Checked OrElse chkCustomMerge.Checked) Then
            XtraMessageBox.Show("Choose a merge mode first.")
            Return
        End If
        Try
            ' The focused file receives the pages of the other checked files, in list order.
            Dim target As String = ucMergeList.FocusedFile
            ' The target is dropped from the sources even when it is checked, so it is never
            ' merged into itself; with no other file checked, the loop runs zero times.
            Dim sources As List(Of String) = ucMergeList.CheckedFiles.Where(Function(f) f <> target).ToList()
            ProgressBarControl2.Properties.Maximum = sources.Count
            ProgressBarControl2.Position = 0
            For part As Integer = 0 To sources.Count - 1
                ' Each source is added to the same target in turn. In custom mode every source
                ' gets the same page list from txtMergeRange, and Merge's fourth argument is left
                ' to its default.
                If chkSimpleMerge.Checked Then
                    ' Simple mode takes every page, indexes 0 to NumberOfPages - 1; here the count
                    ' is read without a password, unlike in SplitOnClick.
                    Merge(sources(part), 0, NumberOfPages(sources(part)) - 1, target)
                Else
                    ' "Clear All" empties the target once, before the first file is added.
                    Merge(sources(part), txtMergeRange.Text.Split(Config.NgatPhay.ToCharArray()), target, , chkClear.Checked AndAlso part = 0)
                End If
                ProgressBarControl2.Position = part + 1
            Next
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The expiry check: True, after saying why, unless the licence is in force.
    ''' </summary>
    Private Function KiemTraTTHH() As Boolean
        ' Any status but Licensed blocks the caller, whichever it is; the status is read again for
        ' the message.
        If mstLicense.Status = IntelliLock.Licensing.LicenseStatus.Licensed Then
            Return False
        End If
        XtraMessageBox.Show("No valid licence (" & mstLicense.Status.ToString() & ").")
        Return True
    End Function

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only when disposing is True, that is through Dispose rather
            ' than the finalizer, when managed objects may already be finalized.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if _components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
