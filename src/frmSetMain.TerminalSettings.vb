Imports System.Text
Imports System.Net.Sockets
Partial Public Class frmSetMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts only printable ASCII from "!" (0x21) to "~" (0x7E) plus Backspace, so a typed space,
    ''' a control key or any non-ASCII or full-width character is dropped by setting Handled. For
    ''' example, a space (0x20) is below "!" and never reaches the box.
    ''' </summary>
    Private Sub txtSMTPadrs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSMTPadrs.KeyPress
        If e.KeyChar < "!"c Or e.KeyChar > "~"c Then
            If e.KeyChar <> ControlChars.Back Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same printable-ASCII-plus-Backspace key filter as the SMTP address box.
    ''' </summary>
    Private Sub txtPOP3adrs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPOP3adrs.KeyPress
        If e.KeyChar < "!"c Or e.KeyChar > "~"c Then
            If e.KeyChar <> ControlChars.Back Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same key filter, so a typed password cannot contain spaces or non-ASCII characters.
    ''' </summary>
    Private Sub txtPassWord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassWord.KeyPress
        If e.KeyChar < "!"c Or e.KeyChar > "~"c Then
            If e.KeyChar <> ControlChars.Back Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same printable-ASCII-plus-Backspace key filter as the other server fields.
    ''' </summary>
    Private Sub txtUSERname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUSERname.KeyPress
        If e.KeyChar < "!"c Or e.KeyChar > "~"c Then
            If e.KeyChar <> ControlChars.Back Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same key filter for the value that btnRD_AllData_Click later compares against the typed
    ''' password.
    ''' </summary>
    Private Sub txtSetPassWD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSetPassWD.KeyPress
        If e.KeyChar < "!"c Or e.KeyChar > "~"c Then
            If e.KeyChar <> ControlChars.Back Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same key filter. This box holds the host name or dotted IP that SendGetRep reconnects to.
    ''' </summary>
    Private Sub txtNBIOSname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNBIOSname.KeyPress
        If e.KeyChar < "!"c Or e.KeyChar > "~"c Then
            If e.KeyChar <> ControlChars.Back Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only the digits 0 to 9 and Backspace pass, so a port cannot be typed with a sign, spaces or
    ''' letters. For example, "-" is dropped.
    ''' </summary>
    Private Sub txtSMTPport_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSMTPport.KeyPress
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            If e.KeyChar <> ControlChars.Back Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Digits-only filter, the same as the SMTP port box.
    ''' </summary>
    Private Sub txtPOP3port_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPOP3port.KeyPress
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            If e.KeyChar <> ControlChars.Back Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same printable-ASCII-plus-Backspace key filter as the other text settings.
    ''' </summary>
    Private Sub txtFrName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFrName.KeyPress
        If e.KeyChar < "!"c Or e.KeyChar > "~"c Then
            If e.KeyChar <> ControlChars.Back Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Cuts the caller's string in place (ByRef) to at most MAX bytes as measured in
    ''' Encoding.Default, so on a double-byte code page a wide character counts as two bytes. For
    ''' example, "abcdef" with MAX 4 becomes "abcd", and a string already within MAX is left
    ''' untouched.
    ''' </summary>
    Private Sub TextLimit(ByRef TBOX As String, ByVal MAX As Integer)
        Dim btstr() As Byte

        btstr = Encoding.Default.GetBytes(TBOX)
        If btstr.Length > MAX Then
            TBOX = Encoding.Default.GetString(btstr, 0, MAX)
        End If
    End Sub

    ''' <summary>
    ''' Lets the UI process pending messages during long network exchanges, and swallows any
    ''' exception raised from those handlers so the caller's loop keeps running.
    ''' </summary>
    Sub Do_Events()
        '全てを行ってしまうと動作が重くなる
        Try
            Application.DoEvents()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Busy-waits until GetTickCount has advanced by tm, pumping messages on every pass so the form
    ''' keeps repainting. A tm of 0 or less returns after the first check. Because events are
    ''' pumped, clicks can arrive while waiting, which is why the bulk read and write call
    ''' AccessDisEnable first.
    ''' </summary>
    Sub Wait(ByVal tm As Integer)
        Dim i As Integer
        i = GetTickCount()
        Do
            If GetTickCount() - i >= tm Then Exit Do
            Do_Events()
        Loop
    End Sub

    ''' <summary>
    ''' Sends one command and returns the terminal's reply text. It waits tm before writing and
    ''' again before a single Read into RcvBuf. It decodes with Encoding.Default when KN is True,
    ''' otherwise ASCII, keeps the text up to the first NUL, and drops the first two characters. On
    ''' any exception it rebuilds the TCP connection and retries. After three failed attempts it
    ''' disconnects, shows an error and returns "". Each successful exchange advances the shared
    ''' progress bar.
    ''' </summary>
    Private Function SendGetRep(ByVal cm() As Byte, ByVal KN As Boolean, ByVal tm As Integer) As String
        Dim retry As Boolean = False
        Dim i, n As Integer
        Dim str, ans As String
        Dim rtC As Integer = 3

        ans = ""

        ' Without an open connection nothing is sent, and every caller receives an empty reply.
        If OpenFlg = False Then
            Rcv = ""
            Return Rcv
        End If

        Do
            Try
                ' Pausing both before writing and before reading gives the terminal time to become
                ' ready and then to answer. Callers pass RW for reads and WW for writes.
                Call Wait(tm)
                MyStream.Write(cm, 0, cm.Length)
                Call Wait(tm)
                ' Only one Read call is made, so the reply is whatever has arrived in RcvBuf by
                ' then.
                MyStream.Read(RcvBuf, 0, RcvBuf.Length)
                If KN = True Then           'KN=True DBCS Char
                    returnData = Encoding.Default.GetString(RcvBuf)
                Else
                    returnData = Encoding.ASCII.GetString(RcvBuf)
                End If
                Rcv = returnData
                ' Mid is 1-based. Scanning stops at the first NUL character, so the bytes after
                ' the reply's terminator in the fixed-size buffer are not returned.
                For i = 1 To Rcv.Length
                    str = Mid(Rcv, i, 1)
                    If Asc(str) = 0 Then Exit For
                    ans = ans & str
                Next
                Rcv = ans
                ' The first two characters of every reply are removed before use. For example, a
                ' reply "XYabc" followed by NUL yields "abc", while a reply of two characters or
                ' fewer yields "".
                If Rcv.Length > 2 Then
                    Rcv = Mid(Rcv, 3)
                Else
                    Rcv = ""
                End If
            Catch ex As Exception
                ' The old client is closed and replaced by a new one with a 2000 ms receive
                ' timeout. A later Read that gets no data then raises an exception and lands back
                ' here instead of blocking.
                txtErrMes.Text = ex.ToString
                TcpClientA.Close()      'Streamを閉じる
                TcpClientA = Nothing
                Call Wait(30)
                TcpClientA = New TcpClient() '　クライアントとされるＴＣＰクライアントを作成
                TcpClientA.ReceiveTimeout = 2000
                Try
                    ' The target is txtNBIOSname and txtPortNum. A failed connect or an unparsable
                    ' port text is caught silently, and the next attempt is counted as another
                    ' failure.
                    TcpClientA.Connect(txtNBIOSname.Text, Integer.Parse(txtPortNum.Text)) '　Serverへ接続
                    MyStream = TcpClientA.GetStream()
                Catch                   '繋がらなければ次の再トライも失敗として数える
                End Try
                retry = True
            End Try
            ' A clean exchange leaves retry False and ends the loop. Only that path reaches the
            ' progress update below.
            If Not retry Then Exit Do
            retry = False
            txtErrMes.Text = ""
            Do_Events()
            ' rtC starts at 3, so the third failed attempt in a row ends the exchange.
            ' btnTcpCut_Click is called directly to drop the connection. The bulk read and write
            ' handlers test OpenFlg afterwards to skip their success message.
            rtC -= 1                    'エラー時の再トライ回数カウンター
            If rtC = 0 Then             '3回失敗したら通信を断ってエラーを知らせる
                btnTcpCut_Click(btnTcpCut, EventArgs.Empty)
                MessageBox.Show("端末と通信できません", "TCP Error")
                Rcv = ""
                Return Rcv
            End If
        Loop

        RW_Count += 1                   'Progress Bar の加算
        ' "/" is floating division in VB, and the result is rounded into the Integer n. For
        ' example, with MAXCNT 88 the 44th exchange gives 50. The cap keeps the bar at 100 if more
        ' exchanges are made than MAXCNT.
        n = (RW_Count / MAXCNT) * 100
        If n > 100 Then n = 100
        prgrsbRDWR.Value = n
        Return Rcv
    End Function

    ''' <summary>
    ''' Reads ten address-book entries, numbered 0 to 9 as one hex digit. For each entry it sends a
    ''' name query and then an address query, each as a prefix, the index and a NUL terminator, with
    ''' double-byte decoding of the replies. That makes 20 exchanges. It then rebuilds the recipient
    ''' combo lists from the new entries.
    ''' </summary>
    Private Sub RD_Address()
        Dim i As Integer

        txtErrMes.Text = ""
        For i = 0 To 9
            'Get Net Name and Address from Terminal
            SendMessage = Encoding.Default.GetBytes("ALN" & Hex(i) & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
            Rcv = SendGetRep(SendMessage, True, RW)             'ネットワークデータを送信する and 返答を確認
            txtADRname(i).Text = Rcv
            SendMessage = Encoding.Default.GetBytes("ALA" & Hex(i) & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
            Rcv = SendGetRep(SendMessage, True, RW)             'ネットワークデータを送信する and 返答を確認
            txtADRadrs(i).Text = Rcv
        Next
        UpDateLISTcmbTOCC()
    End Sub

    ''' <summary>
    ''' Leaving the address tab rebuilds the recipient lists, so edited names and addresses show up
    ''' in the message settings.
    ''' </summary>
    Private Sub TabPage3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Leave
        UpDateLISTcmbTOCC()
    End Sub

    ''' <summary>
    ''' For each of the 12 message slots, fills its five recipient combos with the same candidates.
    ''' TOCC(slot, item) records which address number each combo item stands for. After a read from
    ''' the terminal it also restores each combo's selection from the raw numbers saved in RDMOTO.
    ''' </summary>
    Private Sub UpDateLISTcmbTOCC()
        Dim i, ii, jj As Integer
        Dim TXT As String
        Dim ATT As String

        'ComboBox(宛先番号選択)のitemをクリア
        For i = 0 To 11
            ii = 0
            For jj = 0 To 4
                cmbTOCC(i, jj).Items.Clear()
            Next
            'Addメンバー一覧の内容から ComboBox(宛先No.選択)項目を作る
            For jj = 0 To 10
                ' Item 0 is always the placeholder "-------", mapped to address number 0. Numbers
                ' 1 to 10 map to address entries 0 to 9.
                If jj = 0 Then
                    TXT = "-------"
                    ATT = "@"
                Else
                    TXT = txtADRname(jj - 1).Text
                    ATT = txtADRadrs(jj - 1).Text
                End If
                ' An entry is offered only if its name is non-empty, does not contain "noname",
                ' and its address contains "@". For example, if only entries 2 and 5 qualify, the
                ' items are "-------", name 2 and name 5, and TOCC(i,0..2) becomes 0, 3, 6.
                If InStr(TXT, "noname") = 0 And InStr(ATT, "@") <> 0 And TXT <> "" Then
                    For j2 As Integer = 0 To 4
                        cmbTOCC(i, j2).Items.Add(TXT)
                    Next
                    TOCC(i, ii) = jj
                    ii += 1
                End If
            Next
            ' RDBDF is set to -1 by RD_Body. Until a read has happened, the combos are refilled
            ' without any selection being restored.
            If RDBDF <> 0 Then                  'Address Data is Readed
                ' Any runtime error while reselecting resumes at the next statement, so one bad
                ' combo does not stop the rest.
                On Error GoTo L0
                For jj = 0 To 4
                    ii = RDMOTO(i, jj)          'Chk Reaed Data (Password etc.)
                    ii = GetItemNo(i, ii)
                    ' A saved number that is no longer among the items (GetItemNo returns 99), or
                    ' an index past the list, falls back to the placeholder item 0.
                    If ii = 99 Then ii = 0
                    If ii > cmbTOCC(i, jj).Items.Count - 1 Then ii = 0
                    cmbTOCC(i, jj).Text = cmbTOCC(i, jj).Items(ii)
                Next
                On Error GoTo 0
            End If
        Next
        Exit Sub
L0:
        Resume Next
    End Sub

    ''' <summary>
    ''' Writes the ten address-book entries back as a prefix, the hex index, the text and a NUL. The
    ''' outgoing text is always encoded with Encoding.Default, and KN only changes how the ignored
    ''' reply is decoded.
    ''' </summary>
    Private Sub WR_Address()
        Dim i As Integer

        For i = 0 To 9
            'Set Net Name and Address to Terminal
            SendMessage = Encoding.Default.GetBytes("ASN" & Hex(i) & txtADRname(i).Text & vbNullChar)
            Rcv = SendGetRep(SendMessage, True, WW)             'ネットワークデータを送信する and 返答を確認
            SendMessage = Encoding.Default.GetBytes("ASA" & Hex(i) & txtADRadrs(i).Text & vbNullChar)
            Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認
        Next
    End Sub

    ''' <summary>
    ''' Reads the 12 message slots. Each slot has a body, a subject, five recipients and a trigger.
    ''' Slots 8 to 10 also have a limit and a hysteresis, and slot 11 also has a start time and an
    ''' interval. That gives 56 exchanges, so a full read is 12 + 20 + 56 = 88. RD_Address must run
    ''' first, because recipients are mapped through the TOCC table built by the list rebuild.
    ''' </summary>
    Private Sub RD_Body()
        Dim i, ii As Integer

        txtErrMes.Text = ""
        For i = 0 To 11
            'Reat SW,AN Body from Terminal
            SendMessage = Encoding.Default.GetBytes("MLB" & Hex(i) & vbNullChar)
            Rcv = SendGetRep(SendMessage, True, RW)             'ネットワークデータを送信する and 返答を確認
            If i < 11 Then
                ' For slot 11 the reply is still fetched and counted, but the box shows
                ' FixedTimeBody instead.
                txtBody(i).Text = Rcv
            Else
                'Case of 11, Fixed Body Data
                txtBody(i).Text = FixedTimeBody
            End If
            'Reat Subject
            SendMessage = Encoding.Default.GetBytes("MLS" & Hex(i) & vbNullChar)
            Rcv = SendGetRep(SendMessage, True, RW)             'ネットワークデータを送信する and 返答を確認
            txtSubject(i).Text = Rcv
            'Reat TOCC
            SendMessage = Encoding.Default.GetBytes("MLT" & Hex(i) & vbNullChar)
            Rcv = SendGetRep(SendMessage, False, RW)             'ネットワークデータを送信する and 返答を確認
            For jj As Integer = 0 To 4               'Change to Combobox item number and set data to Combobox
                ' Each of the five recipients is one hex digit of the reply. For example, "30A00"
                ' gives 3, 0, 10, 0, 0. A missing character makes Val("&H") return 0, which
                ' selects the placeholder.
                ii = Val("&H" + Mid(Rcv, 1 + jj, 1))
                ' The raw number is kept in RDMOTO, so later list rebuilds and GetAtesakiStr can
                ' reselect it.
                RDMOTO(i, jj) = ii                  'Save Data (Password etc.)
                ii = GetItemNo(i, ii)
                If ii = 99 Then ii = 0
                If ii > cmbTOCC(i, jj).Items.Count - 1 Then ii = 0
                cmbTOCC(i, jj).Text = cmbTOCC(i, jj).Items(ii)
            Next

            'Reat Trigger
            SendMessage = Encoding.Default.GetBytes("MLG" & Hex(i) & vbNullChar)    'Hex String
            Rcv = SendGetRep(SendMessage, False, RW)             'ネットワークデータを送信する and 返答を確認
            ' The trigger is the first reply character read as a decimal digit and used directly
            ' as the cmbTrig item index.
            ii = Val(Mid(Rcv, 1, 1))
            cmbTrig(i).Text = cmbTrig(i).Items(ii)
            If 8 <= i And i <= 10 Then
                ' Slots 8 to 10 use the sub-index i-8, so their commands and txtLimit/txtHyst
                ' boxes are numbered 0 to 2.
                SendMessage = Encoding.Default.GetBytes("MLD" & Hex(i - 8) & vbNullChar)
                Rcv = SendGetRep(SendMessage, False, RW)             'ネットワークデータを送信する and 返答を確認
                txtLimit(i - 8).Text = Rcv
                SendMessage = Encoding.Default.GetBytes("MLH" & Hex(i - 8) & vbNullChar)
                Rcv = SendGetRep(SendMessage, False, RW)             'ネットワークデータを送信する and 返答を確認
                txtHyst(i - 8).Text = Rcv
            End If
            If i = 11 Then
                SendMessage = Encoding.Default.GetBytes("MLI" & vbNullChar)
                Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認
                txtTmStart.Text = Rcv
                SendMessage = Encoding.Default.GetBytes("MLJ" & vbNullChar)
                Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認
                txtTmInterval.Text = Rcv
            End If
        Next
        ' Marks that the addresses and recipients are loaded, which enables selection restore in
        ' UpDateLISTcmbTOCC.
        RDBDF = -1                                  'Address & Body Data is Readed
    End Sub

    ''' <summary>
    ''' Linear search of TOCC(idx, 0..10) for a raw address number. It returns the first combo item
    ''' index that holds it, or 99 when absent. For example, with TOCC(i,·) = 0, 3, 6, moto 6 gives
    ''' 2 and moto 4 gives 99.
    ''' </summary>
    Private Function GetItemNo(ByVal idx As Integer, ByVal moto As Integer) As Integer
        Dim i As Integer
        Dim k As Integer = 99

        For i = 0 To 10
            If TOCC(idx, i) = moto Then
                k = i
                Exit For
            End If
        Next
        Return k
    End Function

    ''' <summary>
    ''' Mirrors RD_Body in the same order and with the same 56 exchanges, but sends the values in
    ''' each command after the hex slot index. Slot 11's body box is sent too. The replies are not
    ''' checked.
    ''' </summary>
    Private Sub WR_Body()
        Dim i As Integer
        For i = 0 To 11
            'Set SW,AN Body to Terminal
            SendMessage = Encoding.Default.GetBytes("MSB" & Hex(i) & txtBody(i).Text & vbNullChar)
            Rcv = SendGetRep(SendMessage, True, WW)             'ネットワークデータを送信する and 返答を確認
            ' An extra 5-tick pause follows bodies longer than 50 characters, giving the terminal
            ' more time after a long write.
            If txtBody(i).Text.Length > 50 Then Call Wait(5)
            'Set Subject
            SendMessage = Encoding.Default.GetBytes("MSS" & Hex(i) & txtSubject(i).Text & vbNullChar)
            Rcv = SendGetRep(SendMessage, True, WW)             'ネットワークデータを送信する and 返答を確認
            'Set TOCC
            Dim MotoStr As String
            MotoStr = GetAtesakiStr(i)
            SendMessage = Encoding.Default.GetBytes("MST" & Hex(i) & MotoStr & vbNullChar)
            Rcv = SendGetRep(SendMessage, True, WW)             'ネットワークデータを送信する and 返答を確認
            'Set Trigger
            MotoStr = cmbTrig(i).SelectedIndex
            SendMessage = Encoding.Default.GetBytes("MSG" & Hex(i) & MotoStr & vbNullChar)
            Rcv = SendGetRep(SendMessage, False, WW)             'ネットワーク送信と返答の確認
            If 8 <= i And i <= 10 Then
                SendMessage = Encoding.Default.GetBytes("MSD" & Hex(i - 8) & txtLimit(i - 8).Text & vbNullChar)
                Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認
                SendMessage = Encoding.Default.GetBytes("MSH" & Hex(i - 8) & txtHyst(i - 8).Text & vbNullChar)
                Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認
            End If
            If i = 11 Then
                SendMessage = Encoding.Default.GetBytes("MSI" & txtTmStart.Text & vbNullChar)
                Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認
                SendMessage = Encoding.Default.GetBytes("MSJ" & txtTmInterval.Text & vbNullChar)
                Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the five-digit recipient string for a slot. Each combo's selected item is translated
    ''' back to its address number through TOCC, and each number is appended as one hex digit. No
    ''' selection counts as item 0. For example, selections 0, 2, 1, 0, 0 with TOCC 0, 3, 6 give
    ''' "06300".
    ''' </summary>
    Private Function GetAtesakiStr(ByVal Itm As Integer) As String
        Dim r, No As Integer
        Dim rtn As String = ""

        For r = 0 To 4           'Change to Combobox item number and set data to Combobox
            No = cmbTOCC(Itm, r).SelectedIndex
            If No < 0 Then No = 0
            rtn = rtn + Hex(TOCC(Itm, No))
            ' Updating RDMOTO keeps the next list rebuild reselecting what was just written.
            RDMOTO(Itm, r) = TOCC(Itm, No)         'Save Data (Password etc.)
        Next
        Return rtn
    End Function

    ''' <summary>
    ''' Reads the twelve device settings, each with an argument-free query. It then sets
    ''' txtNBIOSname, the host SendGetRep reconnects to: the dotted IP when DHCP is off, otherwise
    ''' the NetBIOS name the terminal reported.
    ''' </summary>
    Private Sub RD_MainSet()
        Dim i As Integer

        '証明書
        SendMessage = Encoding.Default.GetBytes("BLC" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        i = Val(Rcv)
        ' The reply is read as a number and used directly as the certificate item index.
        cmbCertificate.Text = cmbCertificate.Items(i)

        'MACアドレス
        SendMessage = Encoding.Default.GetBytes("BLM" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        ' Only the first 17 characters of the reply are shown as the MAC address.
        lblMACaddress.Text = Mid(Rcv, 1, 17)

        'DHCP
        SendMessage = Encoding.Default.GetBytes("BLF" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        ' Any non-zero reply selects rbtnDHCP(0) (DHCP on), and zero selects rbtnDHCP(1).
        ' WR_MainSet sends the same mapping back as 1 or 0.
        If Val(Rcv) <> 0 Then                   'No=0:DHCP不使用   No=1:DHCP使用
            rbtnDHCP(0).Checked = True
        Else
            rbtnDHCP(1).Checked = True
        End If

        'IPadr
        SendMessage = Encoding.Default.GetBytes("BLG" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        For i = 0 To 3
            ' The IP arrives as eight hex characters, two per octet. For example, "C0A80001" fills
            ' the boxes with 192, 168, 0 and 1.
            txtIPadr(i).Text = Val("&H" & Mid$(Rcv, 1 + (i * 2), 2)).ToString
        Next

        'SMTP Port
        SendMessage = Encoding.Default.GetBytes("BLD" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        txtSMTPport.Text = Val(Rcv)

        'POP3 Port
        SendMessage = Encoding.Default.GetBytes("BLE" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        txtPOP3port.Text = Val(Rcv)

        'SMTP server address
        SendMessage = Encoding.Default.GetBytes("BLO" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        txtSMTPadrs.Text = Rcv

        'POP3 server address
        SendMessage = Encoding.Default.GetBytes("BLR" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        txtPOP3adrs.Text = Rcv

        'User name
        SendMessage = Encoding.Default.GetBytes("BLQ" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        txtUSERname.Text = Rcv

        'Pass word
        SendMessage = Encoding.Default.GetBytes("BLP" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        txtPassWord.Text = Rcv

        'Net BIOS name
        SendMessage = Encoding.Default.GetBytes("BLS" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        txtNetBIOSorg.Text = Rcv

        'Set PassWord
        SendMessage = Encoding.Default.GetBytes("BLT" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        txtSetPassWD.Text = Rcv                                     'Set Password

        'Friend Name
        SendMessage = Encoding.Default.GetBytes("BLA" & vbNullChar) '　Clientからサーバーへ送信するデータをバイト型配列に変換します。
        Rcv = SendGetRep(SendMessage, False, RW)                   '　受信したデータを解析します
        txtFrName.Text = Rcv

        ' With DHCP off, the terminal is addressed by its fixed IP, so the four octet boxes are
        ' joined into a dotted address for reconnection.
        If rbtnDHCP(0).Checked = False Then
            txtNBIOSname.Text = txtIPadr(0).Text & "." & txtIPadr(1).Text & "." & txtIPadr(2).Text & "." & txtIPadr(3).Text
            rbtnDHCP(1).Checked = True
        Else
            txtNBIOSname.Text = txtNetBIOSorg.Text
        End If
    End Sub

    ''' <summary>
    ''' Writes the twelve device settings in the same set as RD_MainSet reads them, mostly from
    ''' trimmed box text. It then recomputes the reconnection host the same way RD_MainSet does. A
    ''' changed IP or name is only used when SendGetRep next reconnects.
    ''' </summary>
    Private Sub WR_MainSet()
        Dim i As Integer
        Dim MotoStr As String

        i = cmbCertificate.SelectedIndex
        SendMessage = Encoding.Default.GetBytes("BSC" & Hex(i) & vbNullChar)
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        If rbtnDHCP(0).Checked Then i = 1 Else i = 0
        SendMessage = Encoding.Default.GetBytes("BSF" & Hex(i) & vbNullChar)   'DHCP
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        MotoStr = ""
        For i = 0 To 3
            MotoStr = MotoStr & Strings.Right("0" & Hex(Val(txtIPadr(i).Text)), 2)
        Next
        SendMessage = Encoding.Default.GetBytes("BSG" & MotoStr & vbNullChar)  'IPadr
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        MotoStr = txtSMTPport.Text.Trim
        SendMessage = Encoding.Default.GetBytes("BSD" & MotoStr & vbNullChar)  'SMTP Port
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        MotoStr = txtPOP3port.Text.Trim
        SendMessage = Encoding.Default.GetBytes("BSE" & MotoStr & vbNullChar)  'POP3 Port
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        MotoStr = txtSMTPadrs.Text.Trim
        SendMessage = Encoding.Default.GetBytes("BSO" & MotoStr & vbNullChar)  'SMTP server address
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        MotoStr = txtPOP3adrs.Text.Trim
        SendMessage = Encoding.Default.GetBytes("BSR" & MotoStr & vbNullChar)  'POP3 server address
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        MotoStr = txtUSERname.Text.Trim
        SendMessage = Encoding.Default.GetBytes("BSQ" & MotoStr & vbNullChar)  'User name
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        MotoStr = txtPassWord.Text.Trim
        SendMessage = Encoding.Default.GetBytes("BSP" & MotoStr & vbNullChar)   'Pass word
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        MotoStr = txtNetBIOSorg.Text.Trim
        SendMessage = Encoding.Default.GetBytes("BSS" & MotoStr & vbNullChar)   'Net BIOS name
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        MotoStr = txtSetPassWD.Text.Trim
        SendMessage = Encoding.Default.GetBytes("BST" & MotoStr & vbNullChar)   'Set PassWord
        Rcv = SendGetRep(SendMessage, False, WW)             'ネットワークデータを送信する and 返答を確認

        ' Unlike the other fields, the friend name is sent untrimmed and with the read delay RW.
        SendMessage = Encoding.Default.GetBytes("BSA" & txtFrName.Text & vbNullChar)  'Friend Name
        Rcv = SendGetRep(SendMessage, False, RW)             'ネットワークデータを送信する and 返答を確認

        If rbtnDHCP(0).Checked = False Then
            txtNBIOSname.Text = txtIPadr(0).Text & "." & txtIPadr(1).Text & "." & txtIPadr(2).Text & "." & txtIPadr(3).Text
            rbtnDHCP(1).Checked = True
        Else
            txtNBIOSname.Text = txtNetBIOSorg.Text
        End If
    End Sub

    ''' <summary>
    ''' Bulk read. It needs an open connection and, when SetPassWord is set, a matching InputPassWD
    ''' from the password dialog. An empty entry cancels silently. It reads settings, then
    ''' addresses, then message slots. The addresses must come before the slots so the recipient
    ''' mapping is ready.
    ''' </summary>
    Private Sub btnRD_AllData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRD_AllData.Click
        Dim dlgrslt As DialogResult

        If OpenFlg = False Then
            Return
        End If
        If SetPassWord <> "" Then
            frmSetPassWD.ShowDialog()
            If InputPassWD = "" Then Exit Sub
            If SetPassWord <> InputPassWD Then
                MessageBox.Show("パスワードが違います", "Pass Word Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If
        dlgrslt = MessageBox.Show("端末から全データを読み込みますか？", "Read data from Terminal", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
        If dlgrslt = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Call Color_Clear()
        ' The counter is reset so the progress percentage starts from zero for this run of
        ' exchanges.
        RW_Count = 0
        prgrsbRDWR.Visible = True

        ' Controls stay disabled for the whole run because Wait pumps messages between exchanges.
        AccessDisEnable()       'ネットワークアクセス中はメニュー、ツールボタンのメニュー選択を出来なくする

        RD_MainSet()
        RD_Address()
        RD_Body()

        AccessEnable()          'すべてのアクセスを可能者にする

        ' The short pause keeps the finished progress bar visible before it is hidden and reset.
        Call Wait(500)
        prgrsbRDWR.Visible = False
        prgrsbRDWR.Value = 0
        TabControl1.Refresh()
        If OpenFlg = False Then Exit Sub        '通信が途切れた(SendGetRepが知らせた)
        MessageBox.Show("端末から全データを読み込んで表示しました", "Read data from Terminal")
        TcpOKflag = True
    End Sub

    ''' <summary>
    ''' Bulk write, with no password check. With DHCP on, a changed NetBIOS name must be confirmed.
    ''' OK copies it into txtNetBIOSorg, which WR_MainSet sends, and Cancel restores the old name in
    ''' the box but still continues. With DHCP off, declining the fixed-IP warning aborts the write.
    ''' </summary>
    Private Sub btnWR_AllData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWR_AllData.Click
        Dim dlgrslt As DialogResult

        If OpenFlg = False Then
            Return
        End If
        If rbtnDHCP(0).Checked = True Then
            If txtNetBIOSorg.Text.Trim <> txtNBIOSname.Text.Trim Then
                dlgrslt = MessageBox.Show("Net BIOS Name が変更されています。本当に名前を変更しても宜しいですか？" & vbCrLf & _
                                          "変更した場合、次回からのアクセスはこの名称ですることになります。" & vbCrLf & _
                                          "書き込み終了後、端末を再起動しこのソフトも一旦終了後、再起動してください。", _
                                          "Write to Terminal", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
                If dlgrslt = Windows.Forms.DialogResult.OK Then
                    txtNetBIOSorg.Text = txtNBIOSname.Text.Trim
                Else
                    txtNBIOSname.Text = txtNetBIOSorg.Text
                End If
            End If
        Else
            dlgrslt = MessageBox.Show("DHCPを使用しない設定になっています。この場合IPアドレスを" & vbCrLf & _
                                      "Net BIOS Name の代わりに指定します。ただ、このアドレスが" & vbCrLf & _
                                      "使えることを確認していないと、端末にはアクセスできなくな" & vbCrLf & _
                                      "ります。変更してもよろしいですか？", _
                                      "Write to File", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
            If dlgrslt = Windows.Forms.DialogResult.Cancel Then Exit Sub
        End If

        dlgrslt = MessageBox.Show("端末に全データを書き込みますか？", "Write data to Terminal", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
        If dlgrslt = Windows.Forms.DialogResult.Cancel Then Exit Sub

        RW_Count = 0
        prgrsbRDWR.Visible = True

        AccessDisEnable()       'ネットワークアクセス中はメニュー、ツールボタンのメニュー選択を出来なくする

        ' Settings, then addresses, then slots, the same order as the read. WR_Body encodes
        ' recipients through the TOCC table from the most recent list rebuild.
        WR_MainSet()
        WR_Address()
        WR_Body()

        AccessEnable()

        Call Wait(500)
        prgrsbRDWR.Visible = False
        prgrsbRDWR.Value = 0
        Call Color_Clear()
        ' If the connection was dropped during the run, the success message and TcpOKflag are
        ' skipped.
        If OpenFlg = False Then Exit Sub        '通信が途切れた(SendGetRepが知らせた)
        MessageBox.Show("全データを端末に書き込みました", "Written data to Terminal")
        TcpOKflag = True
    End Sub

End Class
