' The forms run on one thread at a time, as in the program.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the tests share: the notes folder and settings under the tests' own HOME, made fresh
' for each test, and the program's own default instances of its forms, which the forms use to
' reach each other, closed after each test.
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected Shared ReadOnly NotesFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "/My Jubiho Notes"

    Public Sub New()
        If IO.Directory.Exists(NotesFolder) Then IO.Directory.Delete(NotesFolder, True)
        Global.Jubiho.My.MySettings.Default.Reset()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    Protected Shared Function ShowMain() As Global.Jubiho.JMain
        Dim main = Global.Jubiho.My.MyProject.Forms.JMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Protected Shared Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub
End Class
