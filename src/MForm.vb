Public Class MForm

    Private BinFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter

    ' The chosen list's file, named from the list as AddNewMovie.AddSon names it from iCat.Text.
    Private Function ListFile() As String
        Return My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Wufu\Data\" & comboTables.Text & ".mvi"
    End Function

    ' As when AddNewMovie closes: rows present, the list shows; no rows, the info panel shows.
    Private Sub ShowList()
        lMovies.Visible = lMovies.Items.Count > 0
        infopanel.Visible = Not lMovies.Visible
    End Sub

    Private Sub MForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        comboTables.SelectedIndex = 0
    End Sub

    Private Sub comboTables_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboTables.SelectedIndexChanged
        lMovies.Items.Clear()

        If File.Exists(ListFile()) Then
            Dim myFile As New FileStream(ListFile(), FileMode.Open)
            For Each lts As ListViewItem In BinFormatter.Deserialize(myFile)
                lMovies.Items.Add(lts)
            Next
            myFile.Close()
        End If

        ShowList()
    End Sub

    Private Sub bAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAdd.Click
        AddNewMovie.iCat.Text = comboTables.Text
        ' Top 10 and Bottom 10 hold at most 10 movies: AddNewMovie.AddItem caps a list marked "1".
        AddNewMovie.lsta.Text = If(comboTables.Text = "Top 10" OrElse comboTables.Text = "Bottom 10", "1", "0")
        AddNewMovie.Show()
    End Sub

    Private Sub bDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDelete.Click
        If lMovies.SelectedItems.Count > 0 Then
            For Each lts As ListViewItem In New ArrayList(lMovies.SelectedItems)
                lts.Remove()
            Next

            ' Written over as AddSon does, so the file keeps mirroring every row in the list.
            Dim myFile As New FileStream(ListFile(), FileMode.Create)
            BinFormatter.Serialize(myFile, New ArrayList(lMovies.Items))
            myFile.Close()
        End If

        ShowList()
    End Sub

    Private Sub lMovies_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lMovies.DoubleClick
        ' Subitem 7 is the poster file, the last one AddSon adds.
        Dim posterFile As String = lMovies.SelectedItems(0).SubItems(7).Text
        If posterFile <> String.Empty Then
            Poster.lPoster.Text = posterFile
            Poster.PictureBox1.Image = Image.FromFile(posterFile)
            Poster.Show()
        End If
    End Sub
End Class
