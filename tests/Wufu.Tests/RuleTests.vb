' The rules and error paths that the jobs rest on.
Public Class RuleTests

    <Fact>
    Public Sub EmptyTitle_AddsNothingAndGoesBackToTheTitle()
        OnUi("Collection",
            Sub(main)
                main.bAdd.PerformClick()
                Dim dialog As Global.Wufu.AddNewMovie = Forms.AddNewMovie
                AddMovie("Alien")
                ' Focus is moved off the title box so that a return to it can be seen.
                dialog.uYear.Select()
                AddMovie("")
                Assert.Equal(1, main.lMovies.Items.Count)
                Assert.Equal(1, ReadList("Collection").Count)
                Assert.Same(dialog.uMovieTitle, dialog.ActiveControl)
            End Sub)
    End Sub

    ''' <summary>
    ''' A list marked "1" shows a "No Limit" message box and keeps ten rows. Collection takes an
    ''' eleventh row and opens no window, so AcceptModal returns Nothing.
    ''' </summary>
    <Theory>
    <InlineData("Top 10", 10, "No Limit")>
    <InlineData("Collection", 11, Nothing)>
    Public Sub CappedLists_RefuseAnEleventhMovie(list As String, rows As Integer, message As String)
        OnUi(list,
            Sub(main)
                main.bAdd.PerformClick()
                For number As Integer = 1 To 10
                    AddMovie("Movie " & number)
                Next
                Assert.Equal(message, AcceptModal(Sub() AddMovie("Movie 11")))
                Assert.Equal(rows, main.lMovies.Items.Count)
                Assert.Equal(rows, ReadList(list).Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub CloseAfterAdding_LocksClearAllBoxes()
        OnUi("Collection",
            Sub(main)
                main.bAdd.PerformClick()
                Dim dialog As Global.Wufu.AddNewMovie = Forms.AddNewMovie
                dialog.cClose.Checked = True
                ' While cClose is checked, cClear is disabled, and unchecking cClose enables it
                ' again.
                Assert.False(dialog.cClear.Enabled)
                dialog.cClose.Checked = False
                Assert.True(dialog.cClear.Enabled)
            End Sub)
    End Sub
End Class
