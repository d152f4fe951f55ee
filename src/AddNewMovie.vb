' Collects one movie's details on a dialog, appends them as a new row of the main form's movie
' list and saves the whole list to a binary file. The main form is disabled while this dialog is
' open. On closing, the main form is enabled again and shows either the list or its info panel,
' depending on whether the list has rows. An add runs bAdd_Click, then AddItem, then AddSon. Two
' check boxes, kept in application settings, decide whether the dialog closes or clears its fields
' after each add.
Imports System.IO

Public Class AddNewMovie

    Private BinFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter

    Private Sub AddNewMovie_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Undoes the disabling done in AddNewMovie_Load.
        MForm.Enabled = True

        ' An empty list is hidden, and the info panel is shown in its place.
        If MForm.lMovies.Items.Count = 0 Then
            MForm.lMovies.Visible = False
            MForm.infopanel.Visible = True
        Else
            MForm.lMovies.Visible = True
            MForm.infopanel.Visible = False
        End If
    End Sub

    Sub CheckLimitTop10()
        If MForm.lMovies.Items.Count = 10 Then
        End If
    End Sub

    Sub CheckLimitBottom10()
        If MForm.lMovies.Items.Count = 10 Then
            MsgBox("Bottom 10 limit is exceed. Delete a movie and add again.", MsgBoxStyle.Exclamation, "Limit Exceed")
        End If
    End Sub

    Private Sub AddNewMovie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' Setting Checked here can raise the CheckedChanged handlers below, which write the same
        ' values back to the settings.
        cClear.Checked = My.Settings.CHClearAll
        cClose.Checked = My.Settings.CHClose

        ' Keeps the main form's list from being changed elsewhere while this dialog adds to it.
        MForm.Enabled = False
        uMovieTitle.Select()
    End Sub

    Private Sub bAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAdd.Click
        ' The folder must exist before AddSon creates the data file in it.
        If Not Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Wufu\Data\") Then
            Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Wufu\Data\")
        End If

        ' An empty title adds nothing and only returns focus to the title box.
        If uMovieTitle.Text = String.Empty Then
            uMovieTitle.Select()
        Else
            AddItem()
        End If
    End Sub

    Sub AddItem()
        If lsta.Text = "1" Then 'If Category ListView is Top 10 enable this condition, because Top 10 only allow 10 items.
            ' When lsta reads "1", a list already holding 10 rows refuses the add, so the list
            ' never grows past 10 this way.
            If MForm.lMovies.Items.Count = 10 Then
                MsgBox(MForm.comboTables.Text + "'s limit is exceed, please delete a movie and add again.", MsgBoxStyle.Exclamation, "No Limit")
            Else
                AddSon()
            End If
        Else
            AddSon()
        End If
    End Sub

    Sub AddSon()
        Dim myFile As FileStream

        Dim nColor As Color = MForm.lMovies.BackColor

        Dim lts As ListViewItem
        ' Columns follow a fixed order: title, year, director, genre, comments, rating, movie path
        ' and poster path. Turning off UseItemStyleForSubItems lets each sub-item keep its own
        ' colours and font.
        lts = MForm.lMovies.Items.Add(uMovieTitle.Text)
        lts.ImageIndex = 0
        lts.UseItemStyleForSubItems = False
        lts.Font = New Font("Consolas", 11, FontStyle.Regular)
        lts.SubItems.Add(uYear.Text, Color.Gainsboro, nColor, New Font("Consolas", 9, FontStyle.Regular))
        lts.SubItems.Add(uDirector.Text, Color.Gainsboro, nColor, New Font("Consolas", 9, FontStyle.Regular))
        lts.SubItems.Add(uGenre.Text, Color.Gainsboro, nColor, New Font("Consolas", 9, FontStyle.Regular))
        lts.SubItems.Add(uComments.Text, Color.Gainsboro, nColor, New Font("Consolas", 9, FontStyle.Regular))
        lts.SubItems.Add(uRating.Text, Color.Gainsboro, nColor, New Font("Consolas", 9, FontStyle.Bold))
        lts.SubItems.Add(uMovie.Text, Color.Gainsboro, nColor, New Font("Consolas", 9, FontStyle.Regular))
        lts.SubItems.Add(uPoster.Text, Color.Gainsboro, nColor, New Font("Consolas", 9, FontStyle.Regular))

        ' FileMode.Create overwrites any file named after iCat's text, so the file always holds
        ' the full current list rather than only the new row.
        myFile = New FileStream(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Wufu\Data\" & iCat.Text & ".mvi", FileMode.Create)

        ' Copies the list's items into one ArrayList, so the whole list is serialized as a single
        ' object.
        BinFormatter.Serialize(myFile, New ArrayList(MForm.lMovies.Items))

        myFile.Close()

        If cClose.Checked = True Then
            Me.Close()
        End If

        If cClear.Checked = True Then
            uMovieTitle.Text = ""
            uYear.Text = ""
            uDirector.Text = ""
            uGenre.Text = ""
            uComments.Text = ""
            uRating.Text = ""
            uMovie.Text = ""
            uPoster.Text = ""
        End If
    End Sub

    Private Sub cClose_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cClose.CheckedChanged
        ' Closing after each add makes clearing the fields pointless, so that option is locked
        ' while cClose is checked.
        If cClose.Checked = True Then
            cClear.Enabled = False
        ElseIf Not cClose.Checked = True Then
            cClear.Enabled = True
        End If

        ' Saved straight away so the next AddNewMovie_Load restores the choice.
        My.Settings.CHClose = cClose.Checked
        My.Settings.Save()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If SelectMovie.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Only the chosen path is stored in the text box. The file itself is not read here.
            uMovie.Text = SelectMovie.FileName
        End If
    End Sub

    Sub InitializeOpenFileDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If SelectPoster.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            uPoster.Text = SelectPoster.FileName
        End If
    End Sub

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    Private Sub cClear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cClear.CheckedChanged
        If cClear.Checked = True Then
            ' Saved at once so the next AddNewMovie_Load restores the box's state.
            My.Settings.CHClearAll = "1"
            My.Settings.Save()
        ElseIf cClear.Checked = False Then
            My.Settings.CHClearAll = "0"
            My.Settings.Save()
        End If
    End Sub
End Class
