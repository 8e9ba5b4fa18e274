' Stand-in for DevExpress.XtraPdfViewer (not served here). A renderer is not rebuilt: this viewer
' draws no page. It reads the page count of the loaded file with PDFsharp, keeps the current page
' between 1 and PageCount, raises CurrentPageChanged when the page changes, and shows as text the
' file's name and "page n of m".
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

Namespace DevExpress.XtraPdfViewer
    Public Class PdfCurrentPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(pageNumber As Integer, pageCount As Integer)
            Me.PageNumber = pageNumber
            Me.PageCount = pageCount
        End Sub

        Public ReadOnly Property PageNumber As Integer
        Public ReadOnly Property PageCount As Integer
    End Class

    Public Delegate Sub PdfCurrentPageChangedEventHandler(sender As Object, e As PdfCurrentPageChangedEventArgs)

    Public Class PdfViewer
        Inherits Control

        Private _fileName As String
        Private _currentPageNumber As Integer

        Public Event CurrentPageChanged As PdfCurrentPageChangedEventHandler

        Public Sub New()
            BackColor = SystemColors.AppWorkspace
            ForeColor = Color.White
        End Sub

        Public ReadOnly Property PageCount As Integer

        Public Property CurrentPageNumber As Integer
            Get
                Return _currentPageNumber
            End Get
            Set(value As Integer)
                If PageCount = 0 Then Return
                value = Math.Min(PageCount, Math.Max(1, value))
                If value = _currentPageNumber Then Return
                _currentPageNumber = value
                OnCurrentPageChanged()
            End Set
        End Property

        Public Sub LoadDocument(documentPath As String)
            ' No password is passed, so PDFsharp throws here on a file with an open password,
            ' whereas the DevExpress viewer asks for one through its PasswordRequested event.
            Using document = PdfReader.Open(documentPath, PdfDocumentOpenMode.Import)
                _PageCount = document.PageCount
            End Using
            _fileName = System.IO.Path.GetFileName(documentPath)
            _currentPageNumber = If(_PageCount = 0, 0, 1)
            OnCurrentPageChanged()
        End Sub

        Public Sub CloseDocument()
            _fileName = Nothing
            _PageCount = 0
            _currentPageNumber = 0
            Invalidate()
        End Sub

        Private Sub OnCurrentPageChanged()
            Invalidate()
            RaiseEvent CurrentPageChanged(Me, New PdfCurrentPageChangedEventArgs(_currentPageNumber, PageCount))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _fileName Is Nothing Then Return
            Dim text = _fileName & Environment.NewLine & String.Format("page {0} of {1}", _currentPageNumber, PageCount)
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub
    End Class
End Namespace
