' Lists the repositories stored under the backend data path, and lets the user add one by URL,
' delete one, or count how many are outdated. Adding or deleting reloads the list from disk
' through load_repositorys, which rebuilds both the repos list and the ListView. The update check
' reads only repos, so it reflects the last load.
Imports MetroSuite

Public Class Repositorys

    Private f1 As Form1

    ''' <summary>
    ''' Holds the Repository objects from the most recent load_repositorys call; it is cleared and
    ''' rebuilt on each call.
    ''' </summary>
    Private repos As New List(Of ELROREX.Drucker.Backend.Repository)

#Region "Funktionen"

    Public Sub New(ByVal par As Form1)


        InitializeComponent()

        f1 = par
        load_repositorys()

    End Sub

#End Region
#Region "EventHandlers"

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

        ' Closes this view by removing it from its parent's controls.
        Parent.Controls.Remove(Me)

    End Sub

    Private Sub cmd_add_repo_Click(sender As Object, e As EventArgs) Handles cmd_add_repo.Click
        Dim tmp As New InBox("Bitte geben sie die URL des Repositorys ein.", "ELROREX Drucker", False, "")
        ' Cancelling the dialog or leaving the input empty exits before any repository is created.
        If tmp.ShowDialog() <> DialogResult.OK OrElse tmp.txt_input.Text = "" Then Exit Sub

        Dim r As New ELROREX.Drucker.Backend.Repository(tmp.txt_input.Text)
        r.save(r.localpath, False)

        load_repositorys()

    End Sub

    Private Sub continue_add_repo(text As String, cancel As Boolean)

    End Sub

    Private Sub cmd_rem_repo_Click(sender As Object, e As EventArgs) Handles cmd_rem_repo.Click
        If Me.ListView1.SelectedItems.Count = 0 Then Exit Sub
        If MsgBox("Möchten sie das Repository wirklich löschen? Sie löschen damit auch alle Unternehmen, die in ihm sind.", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            ' The folder to delete is found by the selected row's first column, which
            ' load_repositorys fills with the repository name.
            My.Computer.FileSystem.DeleteDirectory(ELROREX.Drucker.Backend.Funktionen.datapath & "\" & Me.ListView1.SelectedItems(0).Text, FileIO.DeleteDirectoryOption.DeleteAllContents)
            load_repositorys()
        End If
    End Sub

    Private Sub continue_rem_repo(result As MsgBoxResult)
        If result = MsgBoxResult.Ok Then

        End If
    End Sub

    Public Sub load_repositorys()

        ListView1.Items.Clear()
        repos.Clear()

        For Each f As String In My.Computer.FileSystem.GetDirectories(ELROREX.Drucker.Backend.Funktionen.datapath)
            ' Only subfolders that contain info.fphrepo are loaded as repositories; other folders
            ' are skipped.
            If My.Computer.FileSystem.FileExists(f & "\info.fphrepo") Then
                repos.Add(New ELROREX.Drucker.Backend.Repository(f))
            End If
        Next

        For Each r As ELROREX.Drucker.Backend.Repository In repos
            With ListView1.Items.Add(r.name)
                .SubItems.Add(r.comment)
            End With
        Next

        ListView1.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)

    End Sub

    Private Sub cmd_check_updates_Click(sender As Object, e As EventArgs) Handles cmd_check_updates.Click

        Dim anz As Integer = 0

        For Each repo As ELROREX.Drucker.Backend.Repository In repos
            ' Counts each repository whose newest() returns False, so two outdated repositories
            ' out of three gives a count of 2.
            If repo.newest() = False Then
                anz = anz + 1
            End If
        Next
        MsgBox("Für " & anz & " Repositorys gibt es eine neuere Version.")

    End Sub

#End Region

End Class
