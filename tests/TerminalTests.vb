Imports TerminalStandIn

''' <summary>The terminal jobs, against the stand-in started on a free port for each test.</summary>
Public Class TerminalTests
    Inherits FormTest

    Private ReadOnly terminal As New Terminal(0)
    Private ReadOnly commands As New IO.StringWriter()

    Public Sub New()
        terminal.Log = IO.TextWriter.Synchronized(commands)
        ' Run never returns; a background thread keeps it from holding the test process open.
        Dim serve As New Threading.Thread(AddressOf terminal.Run) With {.IsBackground = True}
        serve.Start()
    End Sub

    Private Sub Connect(Optional ByVal port As Integer = 0)
        Form.txtNBIOSname.Text = "localhost"
        Form.txtPortNum.Text = CStr(If(port = 0, terminal.Port, port))
        Form.btnTcpConnect.PerformClick()
    End Sub

    ''' <summary>A terminal that answers the four requests of a connect, then resets the link and
    ''' listens no more; returns its port.</summary>
    Private Function DroppingTerminal() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim serve As New Threading.Thread(
            Sub()
                Using client = listener.AcceptTcpClient()
                    ' Stopping the listener after the first accept means later connects to this
                    ' port are refused.
                    listener.Stop()
                    For i = 1 To 4
                        ' Each read is taken as one whole request; the answer is "OK" with a NUL
                        ' and no value.
                        client.GetStream().Read(New Byte(255) {}, 0, 256)
                        client.GetStream().Write({79, 75, 0}, 0, 3)
                    Next
                    ' Linger on with zero time makes the close send a reset instead of an orderly
                    ' shutdown.
                    client.LingerState = New Net.Sockets.LingerOption(True, 0)
                End Using
            End Sub) With {.IsBackground = True}
        serve.Start()
        Return CType(listener.LocalEndpoint, Net.IPEndPoint).Port
    End Function

    <Fact>
    Public Sub ConnectShowsTheTerminal()
        OpenForm()
        Connect()
        Assert.Equal("02-00-00-00-C0-62", Form.lblMACaddress.Text)
        Assert.StartsWith("Stand-in", Form.lblFirmware.Text)
        Assert.Equal("127.0.0.1", Form.lblIPadrs.Text)
        Assert.Equal("COMM ON", Form.lblConnect.Text)
        Assert.True(Form.btnRD_AllData.Enabled AndAlso Form.btnWR_AllData.Enabled)
    End Sub

    <Fact>
    Public Sub ANameThatDoesNotResolveIsNotConnected()
        OpenForm()
        ' Names under .invalid never resolve, so connect fails before any socket opens.
        Form.txtNBIOSname.Text = "no-such-terminal.invalid"
        Assert.Equal({"TCP Error"}, Click(Form.btnTcpConnect, "OK"))
        Assert.Equal("COMM OFF", Form.lblConnect.Text)
        Assert.False(Form.btnRD_AllData.Enabled)
    End Sub

    <Fact>
    Public Sub WriteAllThenReadAllBringsTheSettingsBack()
        OpenForm()
        Connect()
        ' Index 2 reads back as "POP before SMTP".
        Form.cmbCertificate.SelectedIndex = 2
        Form.txtSMTPadrs.Text = "smtp.example.jp"
        Form.txtSMTPport.Text = "587"
        Form.txtPOP3adrs.Text = "pop.example.jp"
        Form.txtUSERname.Text = "user1"
        Form.txtPassWord.Text = "secret"
        Form.txtFrName.Text = "terminal1"
        Form.txtADRname0.Text = "山田太郎"
        Form.txtADRadrs0.Text = "yamada@example.jp"
        Form.txtADRname1.Text = "Sato"
        Form.txtADRadrs1.Text = "sato@example.jp"
        ' Leaving the address book fills the recipient lists before choices are made in them.
        Form.TabControl1.SelectedTab = Form.TabPage3
        Form.TabControl1.SelectedTab = Form.TabPage4
        Form.cmbTrig2.SelectedIndex = 3
        ' Index 2 is the second entry and index 1 the first, which is why the read shows the two
        ' names in that order.
        Form.cmbTOCC20.SelectedIndex = 2
        Form.cmbTOCC21.SelectedIndex = 1
        Form.txtSubject2.Text = "温度警報"
        Form.txtBody2.Text = "1行目" & vbCrLf & "2行目"
        Form.txtLimit0.Text = "512"
        Form.txtHyst0.Text = "25"
        Form.txtTmStart.Text = "630"
        Form.txtTmInterval.Text = "30"
        Form.TabControl1.SelectedTab = Form.TabPage1
        Assert.Equal({"Write to Terminal", "Write data to Terminal", "Written data to Terminal"},
                     Click(Form.btnWR_AllData, "OK", "OK", "OK"))

        OpenForm()
        Connect()
        Assert.Equal({"Read data from Terminal", "Read data from Terminal"}, Click(Form.btnRD_AllData, "OK", "OK"))
        Assert.Equal("POP before SMTP", Form.cmbCertificate.Text)
        Assert.Equal("smtp.example.jp", Form.txtSMTPadrs.Text)
        Assert.Equal("587", Form.txtSMTPport.Text)
        Assert.Equal("pop.example.jp", Form.txtPOP3adrs.Text)
        Assert.Equal("user1", Form.txtUSERname.Text)
        Assert.Equal("secret", Form.txtPassWord.Text)
        Assert.Equal("terminal1", Form.txtFrName.Text)
        ' txtNetBIOSorg was never typed; read-all fills it with the name used to connect.
        Assert.Equal("localhost", Form.txtNetBIOSorg.Text)
        Assert.Equal("山田太郎", Form.txtADRname0.Text)
        Assert.Equal("yamada@example.jp", Form.txtADRadrs0.Text)
        Assert.Equal("変化時", Form.cmbTrig2.Text)
        Assert.Equal({"Sato", "山田太郎", "-------"}, {Form.cmbTOCC20.Text, Form.cmbTOCC21.Text, Form.cmbTOCC22.Text})
        Assert.Equal("温度警報", Form.txtSubject2.Text)
        Assert.Equal("1行目" & vbCrLf & "2行目", Form.txtBody2.Text)
        Assert.Equal({"512", "25"}, {Form.txtLimit0.Text, Form.txtHyst0.Text})
        Assert.Equal({"630", "30"}, {Form.txtTmStart.Text, Form.txtTmInterval.Text})
        Assert.StartsWith("20xx-xx-xx", Form.txtBodyB.Text)
    End Sub

    <Fact>
    Public Sub ReadAllShowsARecipientWhoseAddressWasClearedAsNone()
        OpenForm()
        Connect()
        Form.txtADRname0.Text = "A" : Form.txtADRadrs0.Text = "a@example.jp"
        Form.txtADRname1.Text = "B" : Form.txtADRadrs1.Text = "b@example.jp"
        Form.txtADRname2.Text = "C" : Form.txtADRadrs2.Text = "c@example.jp"
        Form.TabControl1.SelectedTab = Form.TabPage3
        Form.TabControl1.SelectedTab = Form.TabPage1
        ' Index 3 picks the third entry; its address is then cleared before writing.
        Form.cmbTOCC00.SelectedIndex = 3
        Form.txtADRadrs2.Text = ""
        Click(Form.btnWR_AllData, "OK", "OK", "OK")

        ' The same form and connection read back, and a recipient with no address shows as none.
        Assert.Equal({"Read data from Terminal", "Read data from Terminal"}, Click(Form.btnRD_AllData, "OK", "OK"))
        Assert.Equal("-------", Form.cmbTOCC00.Text)
    End Sub

    <Fact>
    Public Sub ALinkThatDropsIsReportedAndLeftOff()
        OpenForm()
        Connect(DroppingTerminal())
        ' The dropping terminal spent its four answers on connect, so the first read meets the
        ' reset. The error leaves the link off and Connect usable again.
        Assert.Equal({"Read data from Terminal", "TCP Error"}, Click(Form.btnRD_AllData, "OK", "OK"))
        Assert.Equal("COMM OFF", Form.lblConnect.Text)
        Assert.True(Form.btnTcpConnect.Enabled)

        Connect(DroppingTerminal())
        ' Waiting lets the reset arrive before Reset is clicked, so Reset itself reports the
        ' dropped link.
        Form.Wait(100)
        Assert.Equal({"TCP Error"}, Click(Form.btnReset, "OK"))
        Assert.Equal("COMM OFF", Form.lblConnect.Text)
    End Sub

    <Fact>
    Public Sub ASetPasswordGuardsTheNextReadAll()
        OpenForm()
        Connect()
        ' The name box matches the connect name, as a write needs.
        Form.txtNetBIOSorg.Text = "localhost"
        Form.txtSMTPadrs.Text = "smtp.example.jp"
        Form.txtSetPassWD.Text = "pw1"
        Click(Form.btnWR_AllData, "OK", "OK")

        OpenForm()
        Connect()
        Assert.Equal({"Setting Pass Word", "Pass Word Error"}, Click(Form.btnRD_AllData, "wrong", "OK"))
        ' Cancel ends the job with no further dialog.
        Assert.Equal({"Setting Pass Word"}, Click(Form.btnRD_AllData, "Cancel"))
        Assert.DoesNotContain("BLC", commands.ToString())
        Assert.Equal({"Setting Pass Word", "Read data from Terminal", "Read data from Terminal"},
                     Click(Form.btnRD_AllData, "pw1", "OK", "OK"))
        Assert.Equal("smtp.example.jp", Form.txtSMTPadrs.Text)
    End Sub

    <Fact>
    Public Sub DisconnectAndResetEachLeaveTheTerminalOff()
        OpenForm()
        Connect()
        Form.btnTcpCut.PerformClick()
        Assert.Equal("COMM OFF", Form.lblConnect.Text)
        Assert.False(Form.btnRD_AllData.Enabled OrElse Form.btnWR_AllData.Enabled)

        Connect()
        Assert.Equal("COMM ON", Form.lblConnect.Text)
        Form.btnReset.PerformClick()
        Assert.Equal("COMM OFF", Form.lblConnect.Text)
        Assert.False(Form.btnRD_AllData.Enabled OrElse Form.btnWR_AllData.Enabled)
        ' Waiting gives the serving thread time to log BRX before the log is read.
        Form.Wait(200)
        Assert.Contains("BRX", commands.ToString())
    End Sub

    <Fact>
    Public Sub ClosingKeepsOnlyANameThatConnected()
        OpenForm()
        Connect()
        ' Closing after a successful connect saves the connected name for the next start.
        Form.Close()
        Assert.Equal("localhost", IO.File.ReadAllText("NetBIOSname.dat").Trim())

        IO.File.Delete("NetBIOSname.dat")
        OpenForm()
        Connect()
        ' A name edited after connecting never connected, so closing writes no file.
        Form.txtNBIOSname.Text = "edited"
        Form.Close()
        Assert.False(IO.File.Exists("NetBIOSname.dat"))
    End Sub
End Class
