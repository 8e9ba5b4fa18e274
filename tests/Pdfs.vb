Imports System.IO
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

' PdfClass.UnProtected writes one fixed temporary file, so tests must not run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test PDFs whose page n is 100 + n points wide, so a page is known by its width, and a way to
''' answer the dialogs the program opens.
''' </summary>
Friend Module Pdfs

    Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Function MakePdf(folder As String, name As String, pageCount As Integer, Optional password As String = "") As String
        Dim file As String = Path.Combine(folder, name & ".pdf")
        Using document As New PdfDocument
            For page As Integer = 1 To pageCount
                document.AddPage().Width = PdfSharp.Drawing.XUnit.FromPoint(100 + page)
            Next
            If password <> "" Then
                document.SecuritySettings.UserPassword = password
                ' The owner password differs, as a user knows a protected file by the password that opens it.
                document.SecuritySettings.OwnerPassword = password & "-owner"
            End If
            document.Save(file)
        End Using
        Return file
    End Function

    ''' <summary>The page numbers of the file, as MakePdf made them.</summary>
    Function Pages(file As String, Optional password As String = "") As Integer()
        Using document = PdfReader.Open(file, password, PdfDocumentOpenMode.Import)
            Return document.Pages.Cast(Of PdfPage)().Select(Function(p) CInt(p.Width.Point) - 100).ToArray()
        End Using
    End Function

    ''' <summary>Runs the action while each dialog that opens is answered OK, with the answer typed into its text box; returns how many were.</summary>
    Function Answering(action As Action, Optional answer As String = "") As Integer
        Dim answered As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not answered.Contains(f)).ToList()
                        answered.Add(dialog)
                        For Each box In AllControls(dialog).OfType(Of TextBox)()
                            box.Text = answer
                        Next
                        dialog.DialogResult = DialogResult.OK
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return answered.Count
    End Function

    Private Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

End Module
