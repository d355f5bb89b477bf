<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs each test in a folder of its own, the program's current folder, with the main form open;
''' a form closes as the program's does, which ends its connection.</summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Protected Form As frmSetMain

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Protected Function OpenForm() As frmSetMain
        If Form IsNot Nothing Then Form.Close()
        Form = New frmSetMain()
        Form.Show()
        Return Form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Close()
        Environment.CurrentDirectory = startFolder
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
