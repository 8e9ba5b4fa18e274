Imports BralaFen

''' <summary>The jobs, driven through frmMain as the program starts it.</summary>
Public Class FormJobTests

    Private Shared Function OpenForm() As frmMain
        Dim form As New frmMain
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MainWindowOpensOnMergePage()
        Using form = OpenForm()
            Assert.Equal("PDF Tool", form.Text)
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
End Class
