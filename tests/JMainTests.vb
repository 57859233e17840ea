''' <summary>
''' Drives JMain through its controls against real files. Loading makes an empty To-Do List beside
''' existing notes, lists and counts them and selects To-Do List. AddNote makes a file and selects
''' it, typing writes the selected note at once, and selecting another note loads its text. The
''' second test shows that an empty title or an existing title adds nothing.
''' </summary>
Public Class JMainTests
    Inherits FormsTest

    <Fact>
    Public Sub OpensListsCountsAddsAndWritesNotes()
        IO.Directory.CreateDirectory(NotesFolder)
        IO.File.WriteAllText(NotesFolder & "/Shopping", "milk")
        Dim main = ShowMain()

        Assert.Equal("", IO.File.ReadAllText(NotesFolder & "/To-Do List"))
        Assert.Equal({"Shopping", "To-Do List"}, main.NoteList.Items.Cast(Of String)())
        Assert.Equal("2 notes", main.NoteCount.Text)
        Assert.Equal("To-Do List", main.NoteList.Text)

        main.NoteTitle.Text = "Ideas"
        main.AddNote.PerformClick()
        Assert.True(IO.File.Exists(NotesFolder & "/Ideas"))
        Assert.Equal({"Ideas", "Shopping", "To-Do List"}, main.NoteList.Items.Cast(Of String)())
        Assert.Equal("3 notes", main.NoteCount.Text)
        Assert.Equal("Ideas", main.NoteList.Text)

        ' TextChanged writes the file immediately; there is no separate save step.
        main.NoteText.Text = "a new idea"
        Assert.Equal("a new idea", IO.File.ReadAllText(NotesFolder & "/Ideas"))
        main.NoteList.Text = "Shopping"
        Assert.Equal("milk", main.NoteText.Text)
    End Sub

    <Fact>
    Public Sub AddingAnEmptyOrExistingTitleMakesNoNewNoteAndKeepsItsText()
        Dim main = ShowMain()
        ' The text goes to To-Do List, selected on load. An empty title exits early, and an
        ' existing title only appends an empty string, so the count stays at 1 and the text
        ' survives.
        main.NoteText.Text = "call home"
        main.AddNote.PerformClick()
        main.NoteTitle.Text = "To-Do List"
        main.AddNote.PerformClick()
        Assert.Equal("1 notes", main.NoteCount.Text)
        Assert.Equal("call home", IO.File.ReadAllText(NotesFolder & "/To-Do List"))
    End Sub
End Class
