Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

Namespace BralaFen
Public Module PdfClass
#Region "PDF"

    Public _PDF_Password As String = ""
    ''' <summary>
    ''' Extract From Pdf File And Save in file
    ''' </summary>
    ''' <param name="_Base">Full path PDF to Extract</param>
    ''' <param name="_FromPage">From Page No</param>
    ''' <param name="_ToPage">To Page No</param>
    ''' <param name="_To">Full path Save PDF After Extract</param>
    Sub Extract(_Base As String, _FromPage As Integer, _ToPage As Integer, _To As String, Optional _Password As String = "")
        If (_Password <> "") Then
            _Base = UnProtected(_Base, _Password)
        End If

        ' Import mode is what lets PDFsharp copy these pages into another document.
        Dim _ImportPDF As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(_Base, PdfDocumentOpenMode.Import)
        Dim _ExportPDF As New PdfDocument

        ' _FromPage and _ToPage are zero-based indexes, and the upper bound is clamped to the last
        ' page. For a 10-page file, 0 to 99 copies indexes 0..9. If _FromPage is past the last
        ' index, no page is copied.
        For i As Integer = _FromPage To Math.Min(_ImportPDF.PageCount - 1, _ToPage)
            _ExportPDF.Version = _ImportPDF.Version
            ' The title is overwritten on every pass, so the saved file keeps only the last value.
            _ExportPDF.Info.Title = String.Format("Page {0} of {1}", i + 1, _ImportPDF.Info.Title)
            _ExportPDF.Info.Creator = _ImportPDF.Info.Creator
            _ExportPDF.AddPage(_ImportPDF.Pages(i))
        Next

        _ImportPDF.Close()
        _ExportPDF.Save(_To)
        _ExportPDF.Close()

    End Sub
    ''' <summary>
    ''' Extract From Pdf File And Save in file
    ''' </summary>
    ''' <param name="_Base">Full path PDF to Extract</param>
    ''' <param name="_Pages">Array Of Page No</param>
    ''' <param name="_To">Full path Save PDF After Extract</param>
    Sub Extract(_Base As String, _Pages() As String, _To As String, Optional _Password As String = "")
        If (_Password <> "") Then
            _Base = UnProtected(_Base, _Password)
        End If

        Dim _ImportPDF As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(_Base, PdfDocumentOpenMode.Import)
        Dim _ExportPDF As New PdfDocument

        For i As Integer = 0 To _Pages.Length - 1
            _ExportPDF.Version = _ImportPDF.Version
            ' Here i + 1 is the position in _Pages, not the page number taken.
            _ExportPDF.Info.Title = String.Format("Page {0} of {1}", i + 1, _ImportPDF.Info.Title)
            _ExportPDF.Info.Creator = _ImportPDF.Info.Creator
            ' Entries here are one-based page numbers, as in the array Merge overload, so "1" takes
            ' the first page. A non-numeric entry makes CInt throw before anything is saved.
            _ExportPDF.AddPage(_ImportPDF.Pages(CInt(_Pages(i).Trim) - 1))
        Next

        _ImportPDF.Close()
        _ExportPDF.Save(_To)
        _ExportPDF.Close()

    End Sub
    ''' <summary>
    ''' Merge Pages From Pdf File To Another Pdf File
    ''' </summary>
    ''' <param name="_Base">Full path PDF Will Get Pages</param>
    ''' <param name="_FromPage">From Page No</param>
    ''' <param name="_ToPage">To Page No</param>
    ''' <param name="_To">Full path Pdf That Will Up</param>
    Sub Merge(_Base As String, _FromPage As Integer, _ToPage As Integer, _To As String, Optional _Password As String = "")
        If (_Password <> "") Then
            _Base = UnProtected(_Base, _Password)
        End If

        Dim _ImportPDF As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(_Base, PdfDocumentOpenMode.Import)

        Dim _UpdatePDF As PdfSharp.Pdf.PdfDocument
        ' An existing target is opened for modification and saved over itself. Otherwise a new
        ' document is created at that path.
        If FileIO.FileSystem.FileExists(_To) Then
            _UpdatePDF = PdfSharp.Pdf.IO.PdfReader.Open(_To, PdfDocumentOpenMode.Modify)
        Else
            _UpdatePDF = New PdfDocument
        End If

        For i As Integer = _FromPage To Math.Min(_ImportPDF.PageCount - 1, _ToPage)
            _UpdatePDF.Version = _ImportPDF.Version
            _UpdatePDF.Info.Title = String.Format("Page {0} of {1}", i + 1, _ImportPDF.Info.Title)
            _UpdatePDF.Info.Creator = _ImportPDF.Info.Creator
            _UpdatePDF.AddPage(_ImportPDF.Pages(i))
        Next

        _ImportPDF.Close()
        _UpdatePDF.Save(_To)
        _UpdatePDF.Close()

    End Sub
    ''' <summary>
    ''' Merge Pages From Pdf File To Another Pdf File
    ''' </summary>
    ''' <param name="_Base">Full path PDF Will Get Pages</param>
    ''' <param name="_Pages">Array Of Page No</param>
    ''' <param name="_To">Full path Pdf That Will Up</param>
    Sub Merge(_Base As String, _Pages() As String, _To As String, Optional _Password As String = "", Optional _Clear As Boolean = False)
        If (_Password <> "") Then
            _Base = UnProtected(_Base, _Password)
        End If

        Dim _ImportPDF As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(_Base, PdfDocumentOpenMode.Import)

        Dim _UpdatePDF As PdfSharp.Pdf.PdfDocument
        If FileIO.FileSystem.FileExists(_To) Then
            _UpdatePDF = PdfSharp.Pdf.IO.PdfReader.Open(_To, PdfDocumentOpenMode.Modify)
        Else
            _UpdatePDF = New PdfDocument
        End If

        If _Clear Then
            ' Pages are removed from the end so that removing one never shifts the indexes still
            ' to be visited.
            For i As Integer = _UpdatePDF.PageCount - 1 To 0 Step -1
                _UpdatePDF.Pages.RemoveAt(i)
            Next
        End If

        For i As Integer = 0 To _Pages.Length - 1
            _UpdatePDF.Version = _ImportPDF.Version
            _UpdatePDF.Info.Title = String.Format("Page {0} of {1}", i + 1, _ImportPDF.Info.Title)
            _UpdatePDF.Info.Creator = _ImportPDF.Info.Creator
            ' Entries here are one-based page numbers, so "1" takes the first page. The string is
            ' converted implicitly before the subtraction.
            _UpdatePDF.AddPage(_ImportPDF.Pages(_Pages(i) - 1))
        Next

        _ImportPDF.Close()
        _UpdatePDF.Save(_To)
        _UpdatePDF.Close()

    End Sub

    ''' <summary>
    ''' Count Pdf File Number Of Pages
    ''' </summary>
    ''' <param name="_Path">Full Path To File</param>
    ''' <returns>Number Of Pages</returns>
    Function NumberOfPages(_Path As String, Optional _Password As String = "") As Integer
        If (_Password <> "") Then
            _Path = UnProtected(_Path, _Password)
        End If

        Dim _ImportPDF As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(_Path, PdfDocumentOpenMode.Import)
        NumberOfPages = _ImportPDF.PageCount
        _ImportPDF.Close()
    End Function

    Private Function SetPasswordEvent(e As PdfPasswordProviderArgs) As Object
        e.Password = _PDF_Password
        Return e
    End Function

    Public Function UnProtected(_Base As String, _Password As String) As String
        Dim loadedDocument As Syncfusion.Pdf.Parsing.PdfLoadedDocument = New Syncfusion.Pdf.Parsing.PdfLoadedDocument(_Base, _Password)
        'Un Protect the loaded PDF Document. 
        loadedDocument.Security.Permissions = 0
        loadedDocument.Security.UserPassword = String.Empty
        loadedDocument.Security.OwnerPassword = String.Empty
        'Save the document and close it
        Dim tempBase As String = My.Computer.FileSystem.SpecialDirectories.Temp + "\ProtectedPdf.pdf"
        loadedDocument.Save(tempBase)
        loadedDocument.Close(True)

        Return tempBase
    End Function

    Public Function IsPasswordProtected(_Path As String) As Boolean
        Dim _PasswordAsked As Boolean = False
        Try
            Dim _ImportPDF As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(_Path, PdfDocumentOpenMode.Import,
                Sub(args)
                    _PasswordAsked = True
                    args.Abort = True
                End Sub)
            _ImportPDF.Close()
            Return False
        Catch ex As Exception
            Return _PasswordAsked
        End Try
    End Function

#End Region
End Module
End Namespace
