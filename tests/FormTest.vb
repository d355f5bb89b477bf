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

    ''' <summary>Clicks the button and answers the dialogs that it opens; returns their captions.</summary>
    Protected Function Click(ByVal button As Button, ByVal ParamArray answers As String()) As List(Of String)
        Using dialogs As New Dialogs(answers)
            button.PerformClick()
            Return dialogs.Captions
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Close()
        Environment.CurrentDirectory = startFolder
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
