''' <summary>
''' Checks how the program starts. Running the application opens a main form with seven tabs, filled
''' with the name saved in NetBIOSname.dat. With no saved file, an upper-case default name stands.
''' The form's Wait lasts at least as long as asked.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub TheProgramOpensItsMainFormWithTheSavedName()
        IO.File.WriteAllText("NetBIOSname.dat", "terminal-7" & vbCrLf)
        Dim name As String = Nothing
        Dim tabs As Integer
        ' The timer fires inside the message loop that My.Application.Run starts. It reads the
        ' main form and closes it, which ends Run.
        Dim look As New Timer With {.Interval = 100}
        AddHandler look.Tick, Sub()
                                  look.Stop()
                                  Dim main = My.Application.OpenForms.OfType(Of frmSetMain)().Single()
                                  name = main.txtNBIOSname.Text
                                  tabs = main.TabControl1.TabCount
                                  main.Close()
                              End Sub
        look.Start()
        My.Application.Run(New String() {})
        Assert.Equal("terminal-7", name)
        Assert.Equal(7, tabs)
    End Sub

    <Fact>
    Public Sub WithoutTheSavedNameTheDefaultNameStands()
        Assert.Matches("^[A-Z-]+$", OpenForm().txtNBIOSname.Text)
    End Sub

    <Fact>
    Public Sub WaitReturnsNoSoonerThanAsked()
        OpenForm()
        Dim clock = Stopwatch.StartNew()
        Form.Wait(300)
        ' 299 ms allows one millisecond of rounding between the stopwatch and the form's own
        ' timing.
        Assert.True(clock.ElapsedMilliseconds >= 299, clock.ElapsedMilliseconds & " ms")
    End Sub
End Class
