' Stand-in for the remote mail terminal, a device that these machines lack. It is not the device:
' it speaks the terminal's TCP protocol as SetforMail uses it, so that the program's own terminal
' jobs can run here. Each request is a three-letter command, its data and a NUL; each answer is
' two characters, the value and a NUL. A command with S second stores its data, and the command
' with L there reads it back; what was never written reads empty. Settings live as long as the
' stand-in runs, across connections and resets.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class Terminal
    Private ReadOnly listener As TcpListener
    Private ReadOnly store As New Dictionary(Of String, Byte())
    ''' <summary>Each command received is written here when set.</summary>
    Public Log As IO.TextWriter

    ''' <summary>Listens on 127.0.0.1; port 0 takes a free one.</summary>
    Public Sub New(ByVal portNumber As Integer)
        listener = New TcpListener(IPAddress.Loopback, portNumber)
        listener.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    ''' <summary>Serves one connection at a time, and accepts again after each close.</summary>
    Public Sub Run()
        Do
            Using client = listener.AcceptTcpClient()
                Serve(client)
            End Using
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Dim stream = client.GetStream()
        Dim request As New List(Of Byte)
        Dim buffer(1023) As Byte
        Do
            Dim count As Integer
            Try
                count = stream.Read(buffer, 0, buffer.Length)
            Catch ex As IO.IOException
                Return
            End Try
            If count = 0 Then Return
            For i = 0 To count - 1
                If buffer(i) <> 0 Then
                    request.Add(buffer(i))
                    Continue For
                End If
                Dim reply = Answer(request.ToArray(), client)
                request.Clear()
                ' BRX restarts the device, which drops the connection.
                If reply Is Nothing Then Return
                stream.Write(reply, 0, reply.Length)
            Next
        Loop
    End Sub

    Private Function Answer(ByVal request As Byte(), ByVal client As TcpClient) As Byte()
        Dim command = Encoding.ASCII.GetString(request, 0, 3)
        ' Address book and mail slot commands carry one hex index, but for the timed mail (I, J).
        Dim indexed = "AM".Contains(command(0)) AndAlso Not "IJ".Contains(command(2))
        Dim head = If(indexed, 4, 3)
        Dim key = command(0) & command(2) & Encoding.ASCII.GetString(request, 3, head - 3)
        If Log IsNot Nothing Then Log.WriteLine(command & key.Substring(2))
        Dim value As Byte() = {}
        Select Case command
            Case "BRX"
                Return Nothing
            Case "BLM"
                value = Encoding.ASCII.GetBytes("02-00-00-00-C0-62")
            Case "BLV"
                value = Encoding.ASCII.GetBytes("Stand-in " & GetType(Terminal).Assembly.GetName().Version.ToString())
            Case "BLI"
                value = Encoding.ASCII.GetBytes(CType(client.Client.LocalEndPoint, IPEndPoint).Address.ToString())
            Case Else
                If command(1) = "S"c Then
                    store(key) = request.Skip(head).ToArray()
                ElseIf command(1) = "L"c AndAlso store.ContainsKey(key) Then
                    value = store(key)
                End If
        End Select
        Return Encoding.ASCII.GetBytes("OK").Concat(value).Concat({CByte(0)}).ToArray()
    End Function
End Class

Module Program
    ''' <summary>Usage: TerminalStandIn [port]; the port is the program's default, 50139, unless given.</summary>
    Sub Main(ByVal args As String())
        Dim standIn As New Terminal(If(args.Length > 0, Integer.Parse(args(0)), 50139))
        standIn.Log = Console.Out
        Console.WriteLine("Terminal stand-in listening on 127.0.0.1:" & standIn.Port)
        standIn.Run()
    End Sub
End Module
