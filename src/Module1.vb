''' <summary>
''' Shares the password that the entry form stores when it closes.
''' </summary>
Module Module1
    Public InputPassWD As String
End Module
