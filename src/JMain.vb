Public Class JMain
    ' One file a note, named by its title, in the folder that DeleteNotes reads too.
    Dim NotesFolder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\My Jubiho Notes"

    Private Sub JMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IO.Directory.CreateDirectory(NotesFolder)
        ' AppendAllText makes the To-Do List when it is missing and keeps what it holds.
        IO.File.AppendAllText(NotesFolder & "\To-Do List", "")
        LoadNotes()
        CountNotes()
        NoteList.Text = "To-Do List"
        ' The images that Options leaves for the saved theme; the designer's are the yellow ones.
        If My.Settings.CTheme = "ThemeGray" Then ToolStrip1.BackgroundImage = My.Resources.gray_top : ToolStrip2.BackgroundImage = My.Resources.gray_bottom
        ' About checks for a new version when it opens; owned by this window, it stays in front.
        If My.Settings.AutoUpdate Then About.Show(Me)
    End Sub

    Public Sub LoadNotes()
        NoteList.Items.Clear()
        For Each foundFile As String In IO.Directory.GetFiles(NotesFolder)
            NoteList.Items.Add(IO.Path.GetFileName(foundFile))
        Next
    End Sub

    Public Sub CountNotes()
        NoteCount.Text = NoteList.Items.Count & " notes"
    End Sub

    Private Sub AddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNote.Click
        If NoteTitle.Text = "" Then Exit Sub
        IO.File.AppendAllText(NotesFolder & "\" & NoteTitle.Text, "")
        LoadNotes()
        CountNotes()
        NoteList.Text = NoteTitle.Text
    End Sub

    Private Sub NoteList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoteList.SelectedIndexChanged
        If NoteList.Text <> "" Then NoteText.Text = IO.File.ReadAllText(NotesFolder & "\" & NoteList.Text)
    End Sub

    Private Sub NoteText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoteText.TextChanged
        If NoteList.Text <> "" Then IO.File.WriteAllText(NotesFolder & "\" & NoteList.Text, NoteText.Text)
    End Sub

    Private Sub OptionsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsButton.Click
        Options.ShowDialog()
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        DeleteNotes.ShowDialog()
    End Sub

    Private Sub AboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutButton.Click
        About.ShowDialog()
    End Sub
End Class
