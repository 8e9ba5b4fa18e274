' Stand-in for Syncfusion's PdfLoadedDocument (not served here). It hands on to PDFsharp: the file
' is opened with the given password, and Save writes a copy protected as Security then says
' (with no passwords, not protected).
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
            _document = PdfReader.Open(file, password, PdfDocumentOpenMode.Modify)
        End Sub

        Public ReadOnly Property Security As New Syncfusion.Pdf.Security.PdfSecurity

        Public Sub Save(file As String)
            If Security.UserPassword = "" AndAlso Security.OwnerPassword = "" Then
                _document.SecurityHandler.SetEncryptionToNoneAndResetPasswords()
            Else
                _document.SecuritySettings.UserPassword = Security.UserPassword
                _document.SecuritySettings.OwnerPassword = Security.OwnerPassword
            End If
            _document.Save(file)
        End Sub

        Public Sub Close(completely As Boolean)
            _document.Close()
        End Sub
    End Class
End Namespace
