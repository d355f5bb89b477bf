' Declares the form's TCP client, receive buffer, flags and integer tables, builds its controls
' when constructed, and frees its component container when disposed.
Partial Public Class frmSetMain
    Inherits System.Windows.Forms.Form

    Private TcpClientA As New System.Net.Sockets.TcpClient

    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so this holds 251 bytes, indexed 0 to 250.
    ''' </summary>
    Dim RcvBuf(250) As Byte
    Dim OpenFlg As Boolean = False
    ''' <summary>
    ''' Both bounds are inclusive too, giving a 13 by 11 table.
    ''' </summary>
    Dim TOCC(12, 10) As Integer
    Dim RDMOTO(12, 5) As Integer
    Dim SetPassWord As String = ""
    Dim TcpOKflag As Boolean = False
    Dim RW As Integer = 1
    Dim WW As Integer = 2

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
