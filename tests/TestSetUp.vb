' The forms run on one thread at a time, as in the program.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the tests share: the notes folder and settings under the tests' own HOME, and the
' program's own default instances of its forms, which the forms use to reach each other.
Module TestSetUp
    Public ReadOnly NotesFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "/My Jubiho Notes"

    Public Sub StartFresh()
        If IO.Directory.Exists(NotesFolder) Then IO.Directory.Delete(NotesFolder, True)
        Global.Jubiho.My.MySettings.Default.Reset()
    End Sub

    Public Function ShowMain() As Global.Jubiho.JMain
        Dim main = Global.Jubiho.My.MyProject.Forms.JMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Public Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub
End Module
