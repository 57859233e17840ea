''' <summary>
''' Puts two notes in the folder, opens the main window, which adds To-Do List, and then deletes
''' through the DeleteNotes dialog. Each deletion must remove the file and its dialog entry, reload
''' the main list and count, and select To-Do List in the main window; emptying the dialog disables
''' Button1.
''' </summary>
Public Class DeleteNotesTests
    Inherits FormsTest

    <Fact>
    Public Sub DeletesTheChosenNoteAndKeepsTheMainWindowInStep()
        IO.Directory.CreateDirectory(NotesFolder)
        IO.File.WriteAllText(NotesFolder & "/Shopping", "milk")
        IO.File.WriteAllText(NotesFolder & "/Ideas", "")
        Dim main = ShowMain()
        main.NoteList.Text = "Shopping"
        Dim dialog = Global.Jubiho.My.MyProject.Forms.DeleteNotes
        dialog.Show()

        ' Sorted so the check does not depend on the order the dialog lists the files in.
        Assert.Equal({"Ideas", "Shopping"}, dialog.NoteList.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(t) t))
        dialog.NoteList.FindItemWithText("Shopping").Selected = True
        dialog.Button1.PerformClick()
        Assert.False(IO.File.Exists(NotesFolder & "/Shopping"))
        Assert.Equal({"Ideas"}, dialog.NoteList.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        Assert.Equal({"Ideas", "To-Do List"}, main.NoteList.Items.Cast(Of String)())
        Assert.Equal("2 notes", main.NoteCount.Text)
        Assert.Equal("To-Do List", main.NoteList.Text)
        Assert.True(dialog.Button1.Enabled)

        ' To-Do List is not in the dialog, so deleting Ideas empties it while the main window
        ' still counts one note.
        dialog.NoteList.Items(0).Selected = True
        dialog.Button1.PerformClick()
        Assert.Equal(0, dialog.NoteList.Items.Count)
        Assert.Equal("1 notes", main.NoteCount.Text)
        Assert.False(dialog.Button1.Enabled)
    End Sub
End Class
