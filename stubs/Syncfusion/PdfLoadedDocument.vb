' Stand-in for Syncfusion's PdfLoadedDocument (not served here). It hands on to PDFsharp: the file
' is opened with the given password, the open (user) one or the owner one, and Save writes a copy
' holding its pages, protected as Security then says (with no passwords, not protected).
Imports PdfSharp.Pdf.IO

Namespace Syncfusion.Pdf.Security
    Public Class PdfSecurity
        Public Property Permissions As Integer
        Public Property UserPassword As String = ""
        Public Property OwnerPassword As String = ""
    End Class
End Namespace

Namespace Syncfusion.Pdf.Parsing
    Public Class PdfLoadedDocument
        Private ReadOnly _document As PdfSharp.Pdf.PdfDocument

        Public Sub New(file As String, password As String)
            ' Import is the mode that PDFsharp opens with the open password as well as the owner one.
            _document = PdfReader.Open(file, password, PdfDocumentOpenMode.Import)
        End Sub

        Public ReadOnly Property Security As New Syncfusion.Pdf.Security.PdfSecurity

        Public Sub Save(file As String)
            Using copy As New PdfSharp.Pdf.PdfDocument
                copy.Version = _document.Version
                For Each page As PdfSharp.Pdf.PdfPage In _document.Pages
                    copy.AddPage(page)
                Next
                If Security.UserPassword <> "" OrElse Security.OwnerPassword <> "" Then
                    copy.SecuritySettings.UserPassword = Security.UserPassword
                    copy.SecuritySettings.OwnerPassword = Security.OwnerPassword
                End If
                copy.Save(file)
            End Using
        End Sub

        Public Sub Close(completely As Boolean)
            _document.Close()
        End Sub
    End Class
End Namespace
