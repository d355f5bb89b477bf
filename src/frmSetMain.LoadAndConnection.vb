' Sets up the settings window for a networked mail terminal. On load it builds indexed control
' arrays from the designer's separate controls, attaches shared key filters and tooltips, and
' fills the trigger and authentication lists. Connecting opens a TCP session by the name or IP
' address and port in the form, then queries the terminal four times through SendGetRep and stores
' the replies in labels and SetPassWord. OpenFlg marks an open stream and guards every close.
' TcpOKflag marks that the name in txtNBIOSname connected and has not been edited since, and only
' then is the name written back to NetBIOSname.dat on closing. Disconnect and reset both drop the
' TcpClient and create a new one.
Imports SetforMail.Win32
Imports SetforMail.CLS_Lite
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Partial Public Class frmSetMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every later handler reaches controls through the arrays built here, so the arrays must exist
    ''' before any event that uses them can fire. The Tag set on each text box is its own array
    ''' index, which the KeyPress handlers read to find their array entry.
    ''' </summary>
    Private Sub frmSetMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i, j As Integer

        ' The initializers set the lengths: 10 names and addresses, 12 subjects and bodies,
        ' 12 x 5 recipients, 8 x 5 labels.
        txtADRname = New TextBox() {txtADRname0, txtADRname1, txtADRname2, txtADRname3, _
                                    txtADRname4, txtADRname5, txtADRname6, txtADRname7, _
                                    txtADRname8, txtADRname9}
        txtADRadrs = New TextBox() {txtADRadrs0, txtADRadrs1, txtADRadrs2, txtADRadrs3, _
                                    txtADRadrs4, txtADRadrs5, txtADRadrs6, txtADRadrs7, _
                                    txtADRadrs8, txtADRadrs9}

        ' Suffixes A and B fill indexes 10 and 11, so txtBodyB is txtBody(11) and cmbTOCCB4 is
        ' cmbTOCC(11, 4).
        txtBody = New TextBox() {txtBody0, txtBody1, txtBody2, txtBody3, txtBody4, txtBody5, _
                                 txtBody6, txtBody7, txtBody8, txtBody9, txtBodyA, txtBodyB}
        txtSubject = New TextBox() {txtSubject0, txtSubject1, txtSubject2, txtSubject3, txtSubject4, _
                        txtSubject5, txtSubject6, txtSubject7, txtSubject8, txtSubject9, _
                        txtSubjectA, txtSubjectB}
        cmbTOCC = New ComboBox(,) {{cmbTOCC00, cmbTOCC01, cmbTOCC02, cmbTOCC03, cmbTOCC04}, _
                                  {cmbTOCC10, cmbTOCC11, cmbTOCC12, cmbTOCC13, cmbTOCC14}, _
                                  {cmbTOCC20, cmbTOCC21, cmbTOCC22, cmbTOCC23, cmbTOCC24}, _
                                  {cmbTOCC30, cmbTOCC31, cmbTOCC32, cmbTOCC33, cmbTOCC34}, _
                                  {cmbTOCC40, cmbTOCC41, cmbTOCC42, cmbTOCC43, cmbTOCC44}, _
                                  {cmbTOCC50, cmbTOCC51, cmbTOCC52, cmbTOCC53, cmbTOCC54}, _
                                  {cmbTOCC60, cmbTOCC61, cmbTOCC62, cmbTOCC63, cmbTOCC64}, _
                                  {cmbTOCC70, cmbTOCC71, cmbTOCC72, cmbTOCC73, cmbTOCC74}, _
                                  {cmbTOCC80, cmbTOCC81, cmbTOCC82, cmbTOCC83, cmbTOCC84}, _
                                  {cmbTOCC90, cmbTOCC91, cmbTOCC92, cmbTOCC93, cmbTOCC94}, _
                                  {cmbTOCCA0, cmbTOCCA1, cmbTOCCA2, cmbTOCCA3, cmbTOCCA4}, _
                                  {cmbTOCCB0, cmbTOCCB1, cmbTOCCB2, cmbTOCCB3, cmbTOCCB4}}
        ' Only rows 0 to 7 have labels, which is why SetLocation stops at 7 and never touches
        ' lblTOCC beyond that row.
        lblTOCC = New Label(,) {{lblTOCC00, lblTOCC01, lblTOCC02, lblTOCC03, lblTOCC04}, _
                               {lblTOCC10, lblTOCC11, lblTOCC12, lblTOCC13, lblTOCC14}, _
                               {lblTOCC20, lblTOCC21, lblTOCC22, lblTOCC23, lblTOCC24}, _
                               {lblTOCC30, lblTOCC31, lblTOCC32, lblTOCC33, lblTOCC34}, _
                               {lblTOCC40, lblTOCC41, lblTOCC42, lblTOCC43, lblTOCC44}, _
                               {lblTOCC50, lblTOCC51, lblTOCC52, lblTOCC53, lblTOCC54}, _
                               {lblTOCC60, lblTOCC61, lblTOCC62, lblTOCC63, lblTOCC64}, _
                               {lblTOCC70, lblTOCC71, lblTOCC72, lblTOCC73, lblTOCC74}}
        cmbTrig = New ComboBox() {cmbTrig0, cmbTrig1, cmbTrig2, cmbTrig3, cmbTrig4, cmbTrig5, _
                                  cmbTrig6, cmbTrig7, cmbTrig8, cmbTrig9, cmbTrigA, cmbTrigB}
        txtLimit = New TextBox() {txtLimit0, txtLimit1, txtLimit2}
        txtHyst = New TextBox() {txtHyst0, txtHyst1, txtHyst2}

        rbtnDHCP = New RadioButton() {rbtnDHCP0, rbtnDHCP1}

        txtIPadr = New TextBox() {txtIPadr0, txtIPadr1, txtIPadr2, txtIPadr3}
        ' Names and addresses share one loop because both arrays hold 10 entries. Each box gets
        ' its own index as Tag so the shared KeyPress handler can tell which box raised the event.
        For i = 0 To 9
            AddHandler txtADRname(i).KeyPress, AddressOf txtADRname_KeyPress
            txtADRname(i).Tag = i
            ToolTip1.SetToolTip(txtADRname(i), "相手の名前です。" & vbCrLf & "送信には使用されません、単なるメモです")
            AddHandler txtADRadrs(i).KeyPress, AddressOf txtADRadrs_KeyPress
            txtADRadrs(i).Tag = i
            ToolTip1.SetToolTip(txtADRadrs(i), "相手のメールアドレスです。" & vbCrLf & "例: abcd-123@xxxx.co.jp")
        Next i

        ' Subjects and bodies start empty here, before any data is read from the terminal.
        For i = 0 To 11
            AddHandler txtBody(i).KeyPress, AddressOf txtBody_KeyPress
            txtBody(i).Tag = i
            txtBody(i).Text = ""
            ToolTip1.SetToolTip(txtBody(i), "メールの本文です。")
            AddHandler txtSubject(i).KeyPress, AddressOf txtSubject_KeyPress
            txtSubject(i).Tag = i
            txtSubject(i).Text = ""
            ToolTip1.SetToolTip(txtSubject(i), "メールの題名です。")
        Next i

        For i = 0 To 11
            For j = 0 To 4
                AddHandler cmbTOCC(i, j).KeyPress, AddressOf cmbTOCC_KeyPress
                ToolTip1.SetToolTip(cmbTOCC(i, j), "宛先を選択して指定します。")
            Next j
        Next i
        For i = 0 To 11
            AddHandler cmbTrig(i).KeyPress, AddressOf cmbTrig_KeyPress
            ' Index 11 is only switched on or off, so its tooltip differs from the trigger tooltip
            ' used for indexes 0 to 10.
            If i < 11 Then
                ToolTip1.SetToolTip(cmbTrig(i), "何をきっかけにメールを送出するかを選択します。" & vbCrLf & "使用しない場合は未使用にします。")
            Else
                ToolTip1.SetToolTip(cmbTrig(i), "使用するかしないかを選択します。")
            End If
        Next i
        For i = 0 To 2
            AddHandler txtLimit(i).KeyPress, AddressOf txtLimit_KeyPress
            ToolTip1.SetToolTip(txtLimit(i), "A/D読み値のどの値を境にOn/Offとするかの値です。" & vbCrLf & "実際にはヒステリシスを加減算して決定されます。")
            AddHandler txtHyst(i).KeyPress, AddressOf txtHyst_KeyPress
            ToolTip1.SetToolTip(txtHyst(i), "上のスレッショルドに履歴特性を付加します。" & vbCrLf & "大きいほど安定しますが動作が遅れます。")
        Next i
        ' The Tag of 0 or 1 is all rbtnDHCP_CheckedChanged uses to decide whether the IP address
        ' boxes are enabled.
        For i = 0 To 1
            AddHandler rbtnDHCP(i).CheckedChanged, AddressOf rbtnDHCP_CheckedChanged
            rbtnDHCP(i).Tag = i
        Next
        For i = 0 To 3
            AddHandler txtIPadr(i).KeyPress, AddressOf txtIPadr_KeyPress
        Next i

        ' Item 0 of every list is 未使用, so a selected index of 0 means the slot is unused for every
        ' trigger. Indexes 0 to 7 offer OFF->ON, ON->OFF and 変化時. Indexes 8 to 10 offer L->H, H->L
        ' and 変化時. Index 11 offers only 使用. For example, on cmbTrig(9) selected index 2 is H->L.
        For i = 0 To cmbTrig.Length - 1
            cmbTrig(i).Items.Add("未使用")
            If i < 8 Then
                cmbTrig(i).Items.Add("OFF->ON")
                cmbTrig(i).Items.Add("ON->OFF")
                cmbTrig(i).Items.Add("変化時")
            ElseIf 8 <= i And i <= 10 Then
                cmbTrig(i).Items.Add("L->H")
                cmbTrig(i).Items.Add("H->L")
                cmbTrig(i).Items.Add("変化時")
            Else
                cmbTrig(i).Items.Add("使用")
            End If
        Next i

        RDBDF = 0
        ' The handlers are already attached, so if this changes the checked state,
        ' rbtnDHCP_CheckedChanged runs and disables the four IP boxes.
        rbtnDHCP(0).Checked = True
        cmbCertificate.Items.Add("認証なし")
        cmbCertificate.Items.Add("LOGIN")
        cmbCertificate.Items.Add("POP before SMTP")
        ' Selects the first entry, 認証なし, as the starting choice. cmbCertificate_KeyPress then
        ' limits the combo to its three list entries.
        cmbCertificate.Text = CStr(cmbCertificate.Items(0))
        ' The help text's rules match txtTmInterval_Leave, which clamps the interval to 5 through
        ' 1440 minutes. In the first example, a start of 10:30 is 10x60+30 = 630.
        lblFixTim.Text = "指定した時間に、端末の状況(デジタル入力8点、アナログ入力3点)をメールします。" & vbCrLf & vbCrLf & _
        "時間指定は、『起点時間』と『間隔時間』で指定します。双方とも単位は分です。" & vbCrLf & vbCrLf & _
        "【 例1 】 午前10時30分から30分おきにメールを送出するように設定します。" & vbCrLf & _
        "          午前10時30分が起点時間となり、0時から10x60+30=630分となり、630が" & vbCrLf & _
        "          指定する起点時間になります。" & vbCrLf & _
        "          間隔時間は30分ですから、30が指定する間隔時間になります。" & vbCrLf & vbCrLf & _
        "【 例2 】 午前8時に、一日に一回メールを送出するように設定します。" & vbCrLf & _
        "　　　　　午前8時00分が起点時間となり、0時から8x60+00=480分となり、480が" & vbCrLf & _
        "　　　　　指定する起点時間になります。" & vbCrLf & _
        "　　　　　間隔時間は24時間ですから、24x60=1440が指定する間隔時間になります。" & vbCrLf & vbCrLf & _
        "なお、本文については、端末側で内容を指定位置に書き込んでいるため、ここでは" & vbCrLf & _
        "編集できません。  また間隔が、5分未満の場合は5分となり、1440を超える場合は、" & vbCrLf & _
        "1440に変更されます。"
        SetLocation()

        ' Until a connection exists, disconnect, read, write and reset stay disabled and the
        ' progress bar is hidden. btnTcpConnect_Click reverses all five.
        btnTcpCut.Enabled = False
        btnRD_AllData.Enabled = False
        btnWR_AllData.Enabled = False
        prgrsbRDWR.Visible = False
        btnReset.Enabled = False
        ' ToolTip delays are in milliseconds: 2 seconds before the first tooltip shows, 10 seconds
        ' before it hides.
        ToolTip1.InitialDelay = 2000
        ToolTip1.ReshowDelay = 1000
        ToolTip1.AutoPopDelay = 10000
        ToolTip1.ShowAlways = True

        lblIPname.Visible = False
        lblIPadrs.Visible = False
        Me.Text = "Setter for Remote Mail Terminal Ver 2.10"
        ' The name saved by FormClosing is restored here. If the file is missing or unreadable,
        ' the fixed default name is used. Either assignment raises txtNBIOSname_TextChanged, which
        ' clears TcpOKflag.
        Try
            Dim sFileName As String = "NetBIOSname.dat"
            Dim objReader As New StreamReader(sFileName)
            txtNBIOSname.Text = objReader.ReadLine()
            objReader.Close()
        Catch ex As Exception
            txtNBIOSname.Text = "RENTANIX-MAIL"
        End Try

    End Sub

    ''' <summary>
    ''' The stream and client are closed only when OpenFlg says a connection is open. The name is
    ''' saved only after a connection succeeded and the name was left unchanged afterwards.
    ''' </summary>
    Private Sub frmSetMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If OpenFlg Then
            MyStream.Close()
            TcpClientA.Close()
        End If
        If TcpOKflag Then
            ' ========== NetBIOS ネームの保存をする =================================================
            Dim sFileName As String = "NetBIOSname.dat"
            Dim objWriter As New StreamWriter(sFileName)
            objWriter.WriteLine(txtNBIOSname.Text)
            objWriter.Close()
        End If

    End Sub

    ''' <summary>
    ''' Any edit to the host name, including the automatic one made in TabPage2_Leave, makes it
    ''' unconfirmed again, so FormClosing will not save it until a later connect succeeds.
    ''' </summary>
    Private Sub txtNBIOSname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNBIOSname.TextChanged
        TcpOKflag = False
    End Sub

    ''' <summary>
    ''' Repositions triggers 0 to 7 in blocks 111 pixels apart. k is i modulo 4, so triggers 4 to 7
    ''' get the same coordinates as 0 to 3. For example, i = 5 gives k = 1: cmbTrig(5) goes to (18,
    ''' 222) and cmbTOCC(5, 2) to (125, 71+40+111 = 222).
    ''' </summary>
    Private Sub SetLocation()
        Dim i, j, k As Integer
        For i = 0 To 7
            If i < 4 Then
                k = i
            Else
                k = i - 4
            End If
            cmbTrig(i).Location = New Point(18, 111 + 111 * k)
            For j = 0 To 4
                cmbTOCC(i, j).Location = New Point(125, 71 + 20 * j + 111 * k)
                lblTOCC(i, j).Location = New Point(98, 74 + 20 * j + 111 * k)

            Next j
            txtSubject(i).Location = New Point(304, 69 + 111 * k)
            txtBody(i).Location = New Point(253, 90 + 111 * k)
        Next i

    End Sub

    ''' <summary>
    ''' The name box accepts either a host name or an IP address. Integer.Parse throws on a
    ''' non-numeric port, and that exception lands in the same Catch as a failed connect.
    ''' </summary>
    Private Sub btnTcpConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTcpConnect.Click
        ' ========== ターミナルと通信する ======================================================
        If OpenFlg = False Then
            Try

                ' TcpClient.ReceiveTimeout is in milliseconds, so a reply that does not arrive
                ' within 2 seconds makes a read fail instead of waiting forever.
                TcpClientA.ReceiveTimeout = 2000
                TcpClientA.Connect(txtNBIOSname.Text, Integer.Parse(txtPortNum.Text))
                MyStream = TcpClientA.GetStream()
                ' OpenFlg is set as soon as the stream exists. If a later query throws, the
                ' connection stays marked open with the buttons enabled, and only TcpOKflag stays
                ' False.
                OpenFlg = True
                txtErrMes.Text = ""

                btnTcpConnect.Enabled = False
                btnTcpCut.Enabled = True
                btnRD_AllData.Enabled = True
                btnWR_AllData.Enabled = True
                prgrsbRDWR.Visible = True
                lblConnect.BackColor = System.Drawing.Color.LawnGreen
                lblConnect.Text = "COMM ON"
                btnRD_AllData.Select()
                btnReset.Enabled = True
                ' ========== ターミナルの MAC アドレスを取得する ======================================================
                SendMessage = System.Text.Encoding.Default.GetBytes("BLM" + vbNullChar)
                Rcv = SendGetRep(SendMessage, False, RW)
                ' Only the first 17 characters of the reply are shown.
                lblMACaddress.Text = Mid(Rcv, 1, 17)
                ' ========== ターミナルのファームウェアーバージョンを読み込む ===========================
                SendMessage = System.Text.Encoding.Default.GetBytes("BLV" + vbNullChar)
                Rcv = SendGetRep(SendMessage, False, RW)
                lblFirmware.Text = Rcv
                ' ========== ターミナルのIPアドレスを取得する =========================================
                SendMessage = System.Text.Encoding.Default.GetBytes("BLI" + vbNullChar)
                Rcv = SendGetRep(SendMessage, False, RW)
                lblIPadrs.Text = Rcv.Trim
                lblIPname.Visible = True
                lblIPadrs.Visible = True
                ' ========== ターミナルのパスワードを読み込む ===========================================
                SendMessage = System.Text.Encoding.Default.GetBytes("BLT" + vbNullChar)
                Rcv = SendGetRep(SendMessage, False, RW)
                SetPassWord = Rcv
                ' The read/write progress count starts at zero for each new session.
                RW_Count = 0
                prgrsbRDWR.Value = RW_Count
                ' Set only after all four queries have succeeded. This is what allows FormClosing
                ' to save the name.
                TcpOKflag = True
                ' ============================================================================================
            Catch ex As Exception
                txtErrMes.Text = ex.ToString

                Dim msg As String = "端末に接続できません" & vbCrLf & _
                                    "DHCPを使わず手動設定されている場合は、その" & vbCrLf & _
                                    "IPアドレス(例192.168.0.117)を Net BIOS Name" & vbCrLf & _
                                    "の欄に記入してください。"
                MessageBox.Show(msg, "TCP Error")

                TcpOKflag = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A closed TcpClient cannot connect again, so a fresh instance is created for the next
    ''' connect. The IP labels are hidden and OpenFlg is cleared even when no connection was open.
    ''' </summary>
    Private Sub btnTcpCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTcpCut.Click
        ' ========== ターミナルとの通信を断つ ================================================
        If OpenFlg Then
            MyStream.Close()
            TcpClientA.Close()
            TcpClientA = Nothing
            Wait(30)
            TcpClientA = New System.Net.Sockets.TcpClient()
            btnTcpConnect.Enabled = True
            btnTcpCut.Enabled = False
            btnRD_AllData.Enabled = False
            btnWR_AllData.Enabled = False
            prgrsbRDWR.Visible = False
            lblConnect.BackColor = System.Drawing.Color.DarkGray
            lblConnect.Text = "COMM OFF"
            btnReset.Enabled = False
        End If
        lblIPname.Visible = False
        lblIPadrs.Visible = False
        OpenFlg = False
    End Sub

    ''' <summary>
    ''' When OpenFlg is set, Me.Close also raises FormClosing, which performs the same close calls
    ''' again before saving the name.
    ''' </summary>
    Private Sub btnTcpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTcpClose.Click
        ' ========== Form のクローズボタン ==================================================
        If OpenFlg Then
            MyStream.Close()
            TcpClientA.Close()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends the reset command, making at most three attempts. When not connected, the jump to XX
    ''' arrives with flg False and goes straight to the disconnected layout. A successful write also
    ''' ends in that branch, so the session always closes afterward.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' ========== 強制的にリセット ==================================================
        Dim flg As Boolean
        ' Counts the attempts left: the first failure leaves 2, the second leaves 1, and the third
        ' reaches 0 and stops retrying.
        Dim i = 3

        If OpenFlg = False Then
            GoTo XX
        End If
        SendMessage = System.Text.Encoding.Default.GetBytes("BRX" + vbNullChar)
RETRY:
        Try
            flg = False
            Wait(RW)

            MyStream.Write(SendMessage, 0, SendMessage.Length)

        Catch ex As Exception
            ' After a failed write, the client is replaced and reconnected so the next attempt has
            ' a new stream to write to.
            txtErrMes.Text = ex.ToString
            TcpClientA.Close()
            TcpClientA = Nothing
            Wait(30)
            TcpClientA = New System.Net.Sockets.TcpClient()
            TcpClientA.ReceiveTimeout = 2000
            Try
                TcpClientA.Connect(txtNBIOSname.Text, Integer.Parse(txtPortNum.Text))
                MyStream = TcpClientA.GetStream()
            Catch
                ' The terminal cannot be reached: the next attempt's write fails as well and counts.
            End Try
            ' Marks the attempt as failed so the code after XX counts it and jumps back to RETRY.
            flg = True
        End Try
XX:
        If flg Then
            ' The exception text shown in the catch is cleared before the next attempt.
            txtErrMes.Text = ""
            Do_Events()
            i -= 1
            If i = 0 Then
                ' Three failed attempts: say so and fall to the disconnected layout.
                MessageBox.Show("端末と通信できません", "TCP Error")
                flg = False
                GoTo XX
            End If
            GoTo RETRY
        Else
            ' Same teardown as btnTcpCut_Click. The two must be kept in step when a control is
            ' added to the connected layout.
            If OpenFlg Then
                MyStream.Close()
                TcpClientA.Close()
                TcpClientA = Nothing
                Wait(30)
                TcpClientA = New System.Net.Sockets.TcpClient()
                btnTcpConnect.Enabled = True
                btnTcpCut.Enabled = False
                btnRD_AllData.Enabled = False
                btnWR_AllData.Enabled = False
                prgrsbRDWR.Visible = False
                lblConnect.BackColor = System.Drawing.Color.DarkGray
                lblConnect.Text = "COMM OFF"
                btnReset.Enabled = False
            End If
            lblIPname.Visible = False
            lblIPadrs.Visible = False
            OpenFlg = False
        End If
    End Sub

    ''' <summary>
    ''' Locks every setting field, plus the Close and Reset buttons. AccessEnable is its exact
    ''' mirror, so a control added to one list must be added to the other. The connect and
    ''' disconnect buttons are left as they are.
    ''' </summary>
    Private Sub AccessDisEnable()
        Dim i, j As Integer
        For i = 0 To 11
            cmbTrig(i).Enabled = False
            txtSubject(i).Enabled = False
            txtBody(i).Enabled = False
            For j = 0 To 4
                cmbTOCC(i, j).Enabled = False
            Next j
        Next i
        For i = 0 To 2
            txtLimit(i).Enabled = False
            txtHyst(i).Enabled = False
        Next i
        For i = 0 To 9
            txtADRname(i).Enabled = False
            txtADRadrs(i).Enabled = False
        Next i
        cmbCertificate.Enabled = False
        txtSMTPadrs.Enabled = False
        txtSMTPport.Enabled = False
        txtPOP3adrs.Enabled = False
        txtUSERname.Enabled = False
        txtPassWord.Enabled = False
        txtPOP3port.Enabled = False

        btnTcpClose.Enabled = False
        btnReset.Enabled = False
    End Sub

    Private Sub AccessEnable()
        Dim i, j As Integer
        For i = 0 To 11
            cmbTrig(i).Enabled = True
            txtSubject(i).Enabled = True
            txtBody(i).Enabled = True
            For j = 0 To 4
                cmbTOCC(i, j).Enabled = True
            Next j
        Next i
        For i = 0 To 2
            txtLimit(i).Enabled = True
            txtHyst(i).Enabled = True
        Next i
        For i = 0 To 9
            txtADRname(i).Enabled = True
            txtADRadrs(i).Enabled = True
        Next i
        cmbCertificate.Enabled = True
        txtSMTPadrs.Enabled = True
        txtSMTPport.Enabled = True
        txtPOP3adrs.Enabled = True
        txtUSERname.Enabled = True
        txtPassWord.Enabled = True
        txtPOP3port.Enabled = True

        btnTcpClose.Enabled = True
        btnReset.Enabled = True
    End Sub

    ''' <summary>
    ''' Marking every key as handled blocks typed text, so each trigger, recipient and certificate
    ''' combo can only take a value from its item list.
    ''' </summary>
    Private Sub cmbTrig_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True

    End Sub

    Private Sub cmbTOCC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True

    End Sub

    Private Sub cmbCertificate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbCertificate.KeyPress
        e.Handled = True

    End Sub

    ''' <summary>
    ''' Accepts only the digits 0 to 9 and backspace. Limit, hysteresis, IP octet and time fields
    ''' all use this same test.
    ''' </summary>
    Private Sub txtLimit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtHyst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtIPadr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub TabPage2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Leave
        If rbtnDHCP(0).Checked Then
            txtNBIOSname.Text = txtNetBIOSorg.Text
        Else
            txtNBIOSname.Text = txtIPadr(0).Text & "." & _
                                txtIPadr(1).Text & "." & _
                                txtIPadr(2).Text & "." & _
                                txtIPadr(3).Text
        End If
    End Sub


    Private Sub txtTmStart_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTmStart.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtTmInterval_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTmInterval.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clamps the interval when focus leaves the box. An empty box has Val 0 and becomes 5, 2000
    ''' becomes 1440, and 30 is kept. The integer assigned to Text is converted to a string.
    ''' </summary>
    Private Sub txtTmInterval_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTmInterval.Leave
        If Val(txtTmInterval.Text) < 5 Then
            txtTmInterval.Text = 5
        ElseIf Val(txtTmInterval.Text) > 1440 Then
            txtTmInterval.Text = 1440
        End If
    End Sub

    ''' <summary>
    ''' Uses only the sender's Tag, not its Checked value. An event from button 0 disables the four
    ''' IP boxes, and an event from button 1 enables them.
    ''' </summary>
    Private Sub rbtnDHCP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer
        Dim rbtn As RadioButton
        Dim P As Integer
        rbtn = CType(sender, RadioButton)
        P = CInt(rbtn.Tag)
        For i = 0 To 3
            If P = 0 Then
                txtIPadr(i).Enabled = False
            Else
                txtIPadr(i).Enabled = True
            End If
        Next i
    End Sub

    ''' <summary>
    ''' The limit is counted in bytes of the system default code page, not in characters. The check
    ''' runs before the new key is added, so a name at 45 bytes can still take a two-byte character
    ''' and reach 47 bytes. Backspace always passes.
    ''' </summary>
    Private Sub txtADRname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim P As Integer
        Dim box As TextBox
        Dim ll As Integer
        box = CType(sender, TextBox)
        P = CInt(box.Tag)
        ll = System.Text.Encoding.Default.GetBytes(txtADRname(P).Text).Length
        If ll >= 46 And (e.KeyChar <> vbBack) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only printable ASCII from ! to ~ is accepted, so spaces and non-ASCII characters cannot be
    ''' typed into an address.
    ''' </summary>
    Private Sub txtADRadrs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar < "!"c Or e.KeyChar > "~"c) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Bodies are limited in bytes by MAXLENMES, in the same way as names. Body 11 rejects every
    ''' key, backspace included, so it cannot be edited by typing.
    ''' </summary>
    Private Sub txtBody_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim j, P As Integer
        Dim box As TextBox
        box = CType(sender, TextBox)
        P = CInt(box.Tag)
        j = System.Text.Encoding.Default.GetBytes(txtBody(P).Text).Length
        If (j >= MAXLENMES And (e.KeyChar <> vbBack)) Or (P = 11) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSubject_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim P As Integer
        Dim box As TextBox
        Dim ll As Integer
        box = CType(sender, TextBox)
        P = CInt(box.Tag)
        ll = System.Text.Encoding.Default.GetBytes(txtSubject(P).Text).Length
        ' Subjects stop taking keys at 62 bytes in the default code page, with backspace always
        ' allowed. A two-byte character typed at 61 bytes can make the subject 63 bytes.
        If ll >= 62 And (e.KeyChar <> vbBack) Then
            e.Handled = True
        End If

    End Sub

End Class
