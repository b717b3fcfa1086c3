<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: each runs in a new working folder that holds the drive D: stand-in (the
''' folder named d:, reached under MONO_IOMAP=all), and every MessageBox that the forms show is
''' answered with OK and its text kept in Messages.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Protected ReadOnly Messages As New List(Of String)
    Private WithEvents Answerer As New Timer With {.Interval = 50}

    Protected Sub New()
        IO.Directory.CreateDirectory(Drive("Friend"))
        IO.File.WriteAllText(Drive("acc-mas.txt"), "")
        IO.File.WriteAllText(Drive("Friend/FS.txt"), "")
        Environment.CurrentDirectory = Folder
        Answerer.Start()
    End Sub

    Protected Function Drive(name As String) As String
        Return IO.Path.Combine(Folder, "d:", name)
    End Function

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each box In Application.OpenForms.OfType(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            box.DialogResult = DialogResult.OK
        Next
    End Sub

    ''' <summary>Types into a box and tabs out of it, as a user would.</summary>
    Protected Shared Sub Type(box As Control, text As String)
        box.Focus()
        box.Text = text
        box.FindForm().SelectNextControl(box, True, True, True, True)
    End Sub

    Protected Shared Sub Click(form As Form, ParamArray names As String())
        For Each name In names
            CType(form.Controls(name), Button).PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing a form can still validate a box and show a message, so the answerer runs on.
        For Each f In Application.OpenForms.OfType(Of Form).ToArray()
            f.Dispose()
        Next
        Answerer.Stop()
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
