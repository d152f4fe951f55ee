Imports System.Runtime.ExceptionServices
Imports System.Runtime.Serialization.Formatters.Binary

' The tests share the Data folder and the settings, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui

    Friend ReadOnly DataDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Wufu", "Data")

    Friend ReadOnly Property Forms As Global.Wufu.My.MyProject.MyForms
        Get
            Return Global.Wufu.My.MyProject.Forms
        End Get
    End Property

    ' Runs a test on a new STA thread, from the main window showing the given list, with no lists
    ' on disk and the settings at their defaults. My.Forms keeps its default instances per thread,
    ' so each test gets its own MForm and dialogs; what fails there is thrown again here.
    Sub OnUi(list As String, test As Action(Of Global.Wufu.MForm))
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    If Directory.Exists(DataDir) Then Directory.Delete(DataDir, True)
                    Global.Wufu.My.MySettings.Default.CHClearAll = "1"
                    Global.Wufu.My.MySettings.Default.CHClose = "0"
                    Forms.MForm.Show()
                    Forms.MForm.comboTables.SelectedItem = list
                    test(Forms.MForm)
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                        openForm.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Fills every box of the dialog as a user does and presses Add Movie.
    Sub AddMovie(title As String, Optional poster As String = "")
        Dim dialog As Global.Wufu.AddNewMovie = Forms.AddNewMovie
        dialog.uMovieTitle.Text = title
        dialog.uYear.Text = "1977"
        dialog.uDirector.Text = "George Lucas"
        dialog.uGenre.Text = "Sci-Fi"
        dialog.uComments.Text = "About " & title
        dialog.uRating.Text = "9/10"
        dialog.uMovie.Text = "/movies/" & title & ".avi"
        dialog.uPoster.Text = poster
        dialog.bAdd.PerformClick()
    End Sub

    ' The fields of a row, in the order AddSon writes them.
    Function Fields(row As ListViewItem) As String
        Return String.Join("|", row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(field) field.Text))
    End Function

    Function ReadList(list As String) As ArrayList
        Using stream As New FileStream(Path.Combine(DataDir, list & ".mvi"), FileMode.Open)
            Return New BinaryFormatter().Deserialize(stream)
        End Using
    End Function

    ' Runs show, and presses the accept button of the modal window (message box or file dialog)
    ' it opens from a Timer, so that no test waits for a click. Returns that window's title, or
    ' Nothing when none opened.
    Function AcceptModal(show As Action) As String
        Dim title As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim modal As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(openForm) openForm.Modal)
                If modal IsNot Nothing Then
                    timer.Stop()
                    title = modal.Text
                    modal.AcceptButton.PerformClick()
                End If
            End Sub
        timer.Start()
        show()
        timer.Dispose()
        Return title
    End Function

    ' Raises a control's DoubleClick, as a double-click of the mouse does.
    Sub DoubleClick(control As Control)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Module
