Public Class JMainTests
    Implements IDisposable

    Public Sub New()
        TestSetUp.StartFresh()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSetUp.CloseForms()
    End Sub

    <Fact>
    Public Sub OpensListsCountsAddsAndWritesNotes()
        IO.Directory.CreateDirectory(TestSetUp.NotesFolder)
        IO.File.WriteAllText(TestSetUp.NotesFolder & "/Shopping", "milk")
        Dim main = TestSetUp.ShowMain()

        Assert.Equal("", IO.File.ReadAllText(TestSetUp.NotesFolder & "/To-Do List"))
        Assert.Equal({"Shopping", "To-Do List"}, main.NoteList.Items.Cast(Of String)())
        Assert.Equal("2 notes", main.NoteCount.Text)
        Assert.Equal("To-Do List", main.NoteList.Text)

        main.NoteTitle.Text = "Ideas"
        main.AddNote.PerformClick()
        Assert.True(IO.File.Exists(TestSetUp.NotesFolder & "/Ideas"))
        Assert.Equal({"Ideas", "Shopping", "To-Do List"}, main.NoteList.Items.Cast(Of String)())
        Assert.Equal("3 notes", main.NoteCount.Text)
        Assert.Equal("Ideas", main.NoteList.Text)

        main.NoteText.Text = "a new idea"
        Assert.Equal("a new idea", IO.File.ReadAllText(TestSetUp.NotesFolder & "/Ideas"))
        main.NoteList.Text = "Shopping"
        Assert.Equal("milk", main.NoteText.Text)
    End Sub

    <Fact>
    Public Sub AddingAnEmptyOrExistingTitleMakesNoNewNoteAndKeepsItsText()
        Dim main = TestSetUp.ShowMain()
        main.NoteText.Text = "call home"
        main.AddNote.PerformClick()
        main.NoteTitle.Text = "To-Do List"
        main.AddNote.PerformClick()
        Assert.Equal("1 notes", main.NoteCount.Text)
        Assert.Equal("call home", IO.File.ReadAllText(TestSetUp.NotesFolder & "/To-Do List"))
    End Sub
End Class
