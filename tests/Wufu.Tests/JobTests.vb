' One short test for each job the program offers, through its own forms.
Public Class JobTests

    <Fact>
    Public Sub Start_RunsTheProgramAndStaysUp()
        ' Mono runs the program with the exe path in quotes, so a BaseDirectory with spaces stays
        ' one argument. Output is redirected so that anything the program prints can be shown in
        ' the assertion message, and the shell must be off for that redirection to work.
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Wufu.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        ' MForm builds its list path with backslashes ("\Wufu\Data\"), and MONO_IOMAP=all lets
        ' Mono map such paths onto the Unix file system.
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Using program As Process = Process.Start(start)
            ' A program still running after six seconds counts as staying up. An exit before then
            ' fails the first assertion.
            Threading.Thread.Sleep(6000)
            Dim running As Boolean = Not program.HasExited
            If running Then program.Kill()
            ' Waiting after Kill lets the process end, so both ReadToEnd calls reach the end of
            ' their streams.
            program.WaitForExit()
            Dim printed As String = program.StandardOutput.ReadToEnd() & program.StandardError.ReadToEnd()
            Assert.True(running, printed)
            ' Any exception text printed fails the test, even when the program went on running.
            Assert.DoesNotContain("Exception", printed)
        End Using
    End Sub

    <Fact>
    Public Sub SplashPicture_DoubleClickShowsTheAboutPicture()
        OnUi("Collection",
            Sub(main)
                Dim splash As Global.Wufu.Splash = Forms.Splash
                splash.Show()
                Dim before As Image = splash.BackgroundImage
                DoubleClick(splash.PictureBox1)
                ' The two checks together prove the picture was swapped and that the new one has
                ' the size of the about picture.
                Assert.NotSame(before, splash.BackgroundImage)
                Assert.Equal(Global.Wufu.My.Resources.about_sw.Size, splash.BackgroundImage.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub AddMovie_AddsTheRowsAndWritesTheList()
        OnUi("Collection",
            Sub(main)
                ' MForm passes "Collection" to iCat and "0" to lsta, so this list has no 10-movie
                ' cap.
                main.bAdd.PerformClick()
                AddMovie("Alien", "/posters/alien.png")
                ' No poster is given here, so the last field of this row is empty and its joined
                ' row ends in "|".
                AddMovie("Heat")

                ' The Data folder was missing and is made.
                Dim rows As String() = main.lMovies.Items.Cast(Of ListViewItem)().Select(AddressOf Fields).ToArray()
                ' Each row has eight fields: title, year, director, genre, comments, rating, movie
                ' file and poster file.
                Assert.Equal({"Alien|1977|George Lucas|Sci-Fi|About Alien|9/10|/movies/Alien.avi|/posters/alien.png",
                              "Heat|1977|George Lucas|Sci-Fi|About Heat|9/10|/movies/Heat.avi|"}, rows)
                ' The saved list must match the shown rows in the same order, so each add must
                ' rewrite the whole file.
                Assert.Equal(rows, ReadList("Collection").Cast(Of ListViewItem)().Select(AddressOf Fields).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub Lists_KeepTheirOwnMoviesAndDeleteRemovesThem()
        OnUi("Top 10",
            Sub(main)
                main.bAdd.PerformClick()
                Assert.Equal("Top 10", Forms.AddNewMovie.iCat.Text)
                AddMovie("Alien")
                Forms.AddNewMovie.bClose.PerformClick()

                ' OnUi deleted the Data folder and Collection has no file, so the list reloads
                ' empty.
                main.comboTables.SelectedItem = "Collection"
                Assert.Equal(0, main.lMovies.Items.Count)
                main.comboTables.SelectedItem = "Top 10"
                ' Going back reads "Top 10.mvi", which shows the add was written to that list's
                ' own file.
                Assert.Equal("Alien", main.lMovies.Items(0).Text)

                main.lMovies.Items(0).Selected = True
                ' bDelete removes the selected rows and writes the rest. Zero rows still leave a
                ' file holding an empty list, which is why ReadList finds a count of 0.
                main.bDelete.PerformClick()
                Assert.Equal(0, main.lMovies.Items.Count)
                Assert.Equal(0, ReadList("Top 10").Count)
                Assert.True(main.infopanel.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Browse_PutsTheChosenFilesInTheBoxes()
        OnUi("Collection",
            Sub(main)
                main.bAdd.PerformClick()
                Dim dialog As Global.Wufu.AddNewMovie = Forms.AddNewMovie
                ' GetTempFileName creates real files, so each file dialog can accept the preset
                ' FileName.
                Dim movie As String = Path.GetTempFileName()
                Dim poster As String = Path.GetTempFileName()
                dialog.SelectMovie.FileName = movie
                ' The returned title tells which dialog Button2 opened.
                Assert.Equal("Select a movie file", AcceptModal(AddressOf dialog.Button2.PerformClick))
                dialog.SelectPoster.FileName = poster
                Assert.Equal("Select a poster file", AcceptModal(AddressOf dialog.Button1.PerformClick))
                Assert.Equal(movie, dialog.uMovie.Text)
                Assert.Equal(poster, dialog.uPoster.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AfterAddingOptions_CloseOrClearAndAreRemembered()
        OnUi("Collection",
            Sub(main)
                main.bAdd.PerformClick()
                Dim dialog As Global.Wufu.AddNewMovie = Forms.AddNewMovie
                ' With cClear off, the boxes keep what was typed after an add.
                dialog.cClear.Checked = False
                AddMovie("Alien")
                Assert.Equal("Alien", dialog.uMovieTitle.Text)
                dialog.cClear.Checked = True
                AddMovie("Heat")
                Assert.Equal("", dialog.uMovieTitle.Text)
                Assert.Equal("", dialog.uPoster.Text)

                dialog.cClear.Checked = False
                dialog.cClose.Checked = True
                AddMovie("Ran")
                Assert.True(dialog.IsDisposed)
                Assert.True(main.Enabled)
                ' There is one row per add, including the add that closed the dialog.
                Assert.Equal(3, main.lMovies.Items.Count)

                ' Read back from the saved settings file, as after a restart.
                Global.Wufu.My.MySettings.Default.Reload()
                main.bAdd.PerformClick()
                ' Forms makes a fresh dialog because the old one was disposed. Its checkboxes can
                ' only come from the reloaded settings.
                Assert.True(Forms.AddNewMovie.cClose.Checked)
                Assert.False(Forms.AddNewMovie.cClear.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheDialog_ShowsTheListOrTheInfoPanel()
        OnUi("Collection",
            Sub(main)
                main.bAdd.PerformClick()
                ' The main window stays disabled while the dialog is open.
                Assert.False(main.Enabled)
                Forms.AddNewMovie.bClose.PerformClick()
                Assert.True(main.Enabled)
                Assert.True(main.infopanel.Visible)
                Assert.False(main.lMovies.Visible)

                main.bAdd.PerformClick()
                AddMovie("Alien")
                Forms.AddNewMovie.bClose.PerformClick()
                Assert.True(main.Enabled)
                Assert.True(main.lMovies.Visible)
                Assert.False(main.infopanel.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Poster_OpensFromTheRowAndCopiesImageAndPath()
        OnUi("Collection",
            Sub(main)
                ' A real 30 by 40 PNG lets Image.FromFile load it and makes its size checkable.
                Dim posterFile As String = Path.GetTempFileName()
                Using picture As New Bitmap(30, 40)
                    picture.Save(posterFile, Imaging.ImageFormat.Png)
                End Using
                main.bAdd.PerformClick()
                AddMovie("Alien", posterFile)
                Forms.AddNewMovie.bClose.PerformClick()

                ' lMovies_DoubleClick reads SelectedItems(0), so a row must be selected first.
                main.lMovies.Items(0).Selected = True
                DoubleClick(main.lMovies)
                Dim poster As Global.Wufu.Poster = Forms.Poster
                Assert.True(poster.Visible)
                Assert.Equal(posterFile, poster.lPoster.Text)
                Assert.Equal(New Size(30, 40), poster.PictureBox1.Image.Size)

                ' This button copies the poster path as text, so the clipboard then holds no
                ' image.
                poster.ToolStripButton4.PerformClick()
                Assert.Equal(posterFile, Clipboard.GetText())
                Assert.False(Clipboard.ContainsImage())
                ' Mono's clipboard does not hand an image back to the program that copied it, so the
                ' image copied is seen by its presence.
                poster.ToolStripButton5.PerformClick()
                Assert.True(Clipboard.ContainsImage())
            End Sub)
    End Sub
End Class
