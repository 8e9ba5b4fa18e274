Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPdfViewer
Imports BralaFen.Data.PageData
Imports TelvaLin.Toolbox
Namespace BralaFen
Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnPdfCurrentPageChanged(e As Object, i As PdfCurrentPageChangedEventArgs) Handles pdfSplitView.CurrentPageChanged
        Try
            ' Shows position as "4/12" for page 4 of 12.
            txtPageStatusSplit.Text = i.PageNumber & "/" & i.PageCount
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CloseDocumentOnClick(e As Object, i As EventArgs)
        Try
            pdfSplitView.CloseDocument()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoToFirstPageOnClick(e As Object, i As EventArgs) Handles btnFirstSplit.Click
        Try
            pdfSplitView.CurrentPageNumber = 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoToPreviousPageOnClick(e As Object, i As EventArgs) Handles btnPrevSplit.Click
        Try
            pdfSplitView.CurrentPageNumber -= 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoToNextPageOnClick(e As Object, i As EventArgs) Handles btnNextSplit.Click
        Try
            pdfSplitView.CurrentPageNumber += 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GoToLastPageOnClick(e As Object, i As EventArgs) Handles btnLastSplit.Click
        Try
            pdfSplitView.CurrentPageNumber = pdfSplitView.PageCount
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetRangeToCurrentPageOnClick(e As Object, i As EventArgs) Handles btnSplitFrom.Click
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

    Private Sub AppendCurrentPageToRangeOnClick(e As Object, i As EventArgs) Handles btnSplitTo.Click
        ' When KiemTraTTHH returns True nothing is appended; it runs outside the Try, so its
        ' exceptions are not swallowed.
        If KiemTraTTHH() Then
            Return
        End If
        Try
            If chkCustom.Checked Then
                ' Reading Text(0) throws on an empty box; the Catch below swallows it, so nothing
                ' is appended and no message appears.
                If IsNumeric(txtRange.Text(0)) AndAlso txtRange.Text.Contains(Config.NgatPhay) Then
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

    Private Sub ShowPreviewPageOnClick(e As Object, i As EventArgs) Handles btnGotoMerge.Click
        nfMain.SelectedPageIndex = 1
    End Sub

    Private Sub ShowSplitPageOnClick(e As Object, i As EventArgs) Handles btnGotoSplitMode.Click
        nfMain.SelectedPageIndex = 0
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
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
