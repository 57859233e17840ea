' Lists the note files in "My Jubiho Notes" under Documents, leaving out "To-Do List", and deletes
' the one the user selects. After a delete it reloads this list and the main form's notes and
' count, and it disables the button once the list is empty.
Imports System.IO

Public Class DeleteNotes
    Private Sub DeleteNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadNotes()
        Dim item As ListViewItem = NoteList.FindItemWithText("To-Do List")
        item.Remove()
        If NoteList.Items.Count = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears the list first, so repeated calls never duplicate items. It does not hide "To-Do
    ''' List" itself; both callers remove that item afterwards.
    ''' </summary>
    Public Sub LoadNotes()
        NoteList.Items.Clear()
        Dim path As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\My Jubiho Notes"
        For Each foundFile As String In Directory.GetFiles(path)
            ' Keeps the file's name: "...\My Jubiho Notes\Shopping" gives "Shopping", whichever
            ' separator the path holds.
            Dim notename As String = IO.Path.GetFileName(foundFile)
            Dim Itm As New ListViewItem
            Itm.Text = notename
            Itm.ImageIndex = 0
            NoteList.Items.Add(Itm)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each failing statement, such as SelectedItems(0) with nothing selected, is skipped and
        ' the following steps still run.
        On Error Resume Next
        File.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\My Jubiho Notes\" & NoteList.SelectedItems(0).Text)
        LoadNotes()
        JMain.LoadNotes()
        JMain.CountNotes()
        Dim item As ListViewItem = NoteList.FindItemWithText("To-Do List")
        item.Remove()
        ' Points the main form's NoteList back at "To-Do List".
        JMain.NoteList.Text = "To-Do List"
        If NoteList.Items.Count = 0 Then
            Button1.Enabled = False
        End If
    End Sub
End Class
