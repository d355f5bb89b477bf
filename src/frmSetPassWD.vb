''' <summary>
''' Password entry dialog that writes its result into the shared InputPassWD and closes. OK or Enter
''' copies the typed text, and Cancel stores an empty string.
''' </summary>
Public Class frmSetPassWD

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        InputPassWD = ""
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        InputPassWD = txtPassWD.Text
        Me.Close()
    End Sub

    Private Sub frmSetPassWD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtPassWD.Text = ""
        txtPassWD.Select()
    End Sub

    Private Sub frmSetPassWD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown

    End Sub

    Private Sub txtPassWD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassWD.KeyPress

        Select Case e.KeyChar
            ' Printable ASCII from '!' to '~' and Backspace pass through. Space and all other
            ' characters, including Enter, are swallowed.
            Case "!"c To "~"c, ControlChars.Back
            Case Else
                e.Handled = True
        End Select
        ' Enter still reaches this check after being marked handled, so it acts like OK.
        If e.KeyChar = vbCr Then
            InputPassWD = txtPassWD.Text
            Me.Close()
        End If
    End Sub


End Class
