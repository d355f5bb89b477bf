Partial Public Class frmSetMain
    Inherits System.Windows.Forms.Form

#Region "Save File"
    Private Sub cmdSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveFile.Click
        ' A one-element array holding a tab is the field separator on every record. It turns into
        ' the tab string when it is joined into a line or compared with a character string.
        Dim delm(0) As Char
        delm(0) = Chr(9)

        ' Button 0 is the DHCP choice. In that mode the name being saved must equal the one kept
        ' in txtNetBIOSorg. If it differs, the edited name is put back and the save stops. With a
        ' fixed address, the user only has to confirm.
        If rbtnDHCP(0).Checked Then
            If txtNetBIOSorg.Text.Trim <> txtNBIOSname.Text.Trim Then
                MessageBox.Show("Net BIOS Name が変更されています。端末が保持しているNet BIOS Nameと異なると、端末にはアクセスできなくなります。" & vbCrLf & _
                                "どうしても変更する場合は、一旦端末に書き込み、端末を再起動し更にこのソフトも一旦終了して再起動した後にもう１度実行してください。" _
                                , "Write to File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtNBIOSname.Text = txtNetBIOSorg.Text
                Exit Sub
            End If
        Else
            Dim dlg As DialogResult
            dlg = MessageBox.Show("Net BIOS Name がIPアドレスに変更されています。このアドレスが使えることを確認していないと、端末にはアクセスできなくなります。変更してもよろしいですか？" _
                            , "Write to File", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
            If dlg = DialogResult.Cancel Then Exit Sub
        End If

        ' The dialog opens in the process's current directory and offers only .dtm files;
        ' cancelling it writes nothing, though the Net BIOS Name checks above have already run.
        SaveFileDialog1.InitialDirectory = CurDir()
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "DataFile|*.dtm"
        Dim dlg2 As DialogResult
        dlg2 = SaveFileDialog1.ShowDialog()

        Dim OutputFile As String

        If dlg2 = DialogResult.OK Then
            OutputFile = SaveFileDialog1.FileName

            ' The file has seven records in a fixed order: settings, address book, triggers,
            ' thresholds, recipients, subjects and bodies. cmdLoadFile_Click and cmdVerify_Click
            ' read them back in that same order.
            Dim sw As IO.StreamWriter = New IO.StreamWriter(OutputFile)
            Dim EncrypText As String
            Dim RawText As String
            Dim CacuText As String

            Dim i, j As Integer
            Dim work As String

            EncrypText = ""
            ' Each character is stored as the character 10 code points lower, so "k" (107) is
            ' written as "a" (97). A result that is the tab itself (a source code of 19) is
            ' written as "~" so it cannot split the record.
            RawText = txtPassWord.Text

            For i = 1 To Len(RawText)
                work = Chr(Asc(Mid(RawText, i, 1)) - 10)
                If work = delm Then
                    EncrypText += "~"
                Else
                    EncrypText += work
                End If
            Next
            CacuText = ""
            RawText = txtSetPassWD.Text

            For i = 1 To Len(RawText)
                work = Chr(Asc(Mid(RawText, i, 1)) - 10)
                If work = delm Then
                    CacuText += "~"
                Else
                    CacuText += work
                End If
            Next

            ' Record 1 has 16 fields, indexes 0 to 15. They are: original name 0, DHCP flag 1, IP
            ' octets 2-5, certificate index 6, SMTP 7, SMTP port 8, sender name 9, POP3 10, user
            ' 11, shifted password 12, POP3 port 13, shifted setting password 14 and SSL flag 15.
            ' The two Booleans are written as "True" or "False".
            line = txtNetBIOSorg.Text & delm & rbtnDHCP(0).Checked & delm & _
                            txtIPadr(0).Text & delm & txtIPadr(1).Text & delm & _
                            txtIPadr(2).Text & delm & txtIPadr(3).Text & delm & _
                            cmbCertificate.SelectedIndex & delm & txtSMTPadrs.Text & delm & _
                            txtSMTPport.Text & delm & txtFrName.Text & delm & _
                            txtPOP3adrs.Text & delm & txtUSERname.Text & delm & _
                            EncrypText & delm & txtPOP3port.Text & delm & _
                            CacuText & delm & chkSSL.Checked

            sw.WriteLine(line)
            line = ""
            ' Ten name and address pairs make 20 fields. A tab goes between every pair but not
            ' after the last one.
            For i = 0 To 9
                line += txtADRname(i).Text & delm & txtADRadrs(i).Text
                If i < 9 Then line += delm
            Next i
            sw.WriteLine(line)
            line = ""
            ' The trigger choices are stored as list indexes, not text, so the loader puts back
            ' the same positions in the fixed lists built at form load.
            For i = 0 To 11
                line &= cmbTrig(i).SelectedIndex
                If i < 11 Then line += delm
            Next i
            sw.WriteLine(line)

            line = ""
            ' Passes 0 to 2 write the limit and hysteresis of the three analog inputs, which
            ' become fields 0-5. Pass 3 writes the start and interval times as fields 6 and 7.
            For i = 0 To 3
                If i < 3 Then
                    line += txtLimit(i).Text & delm & txtHyst(i).Text

                Else
                    line += txtTmStart.Text & delm & txtTmInterval.Text
                End If
                If i < 3 Then line += delm
            Next i
            sw.WriteLine(line)

            line = ""
            Dim RD As Integer
            ' This writes 60 recipient indexes, row by row: slot i, box j lands at field i*5+j. A
            ' box with nothing chosen (-1) is written as 0. The empty Then branch leaves out the
            ' tab after the last of the 60 values.
            For i = 0 To 11

                For j = 0 To 4
                    RD = cmbTOCC(i, j).SelectedIndex
                    If RD < 0 Then RD = 0
                    line &= RD
                    If i = 11 And j = 4 Then
                    Else
                        line += delm
                    End If
                Next
            Next
            sw.WriteLine(line)
            line = ""
            For i = 0 To 11
                line += txtSubject(i).Text
                If i < 11 Then line += delm
            Next i
            sw.WriteLine(line)
            line = ""
            ' Body text can contain line breaks, so this last record may run over several physical
            ' lines. That is why the readers take the rest of the file as the bodies.
            For i = 0 To 11
                line += txtBody(i).Text
                If i < 11 Then line += delm
            Next i
            sw.WriteLine(line)
            sw.Close()
            ' This clears any yellow marks a Verify left behind, because they no longer match what
            ' is on disk.
            Call Color_Clear()
            MessageBox.Show("全データを指定ファイルに保存しました", "Written data to File")
        End If
    End Sub
#End Region

#Region "Load File"
    ''' <summary>
    ''' This method reads the same seven records that cmdSaveFile_Click writes. When the file holds
    ''' a setting password, it asks for that password before changing any field. A missing field, or
    ''' text that will not convert, throws into the catch below.
    ''' </summary>
    Private Sub cmdLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadFile.Click

        Dim delm() As Char = New Char() {ControlChars.Tab}

        OpenFileDialog1.InitialDirectory = CurDir()
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "DataFile|*.dtm"
        Dim dlg As DialogResult
        dlg = OpenFileDialog1.ShowDialog()

        Dim InputFile As String
        Dim strData() As String
        Dim sr As IO.StreamReader = Nothing

        ' Yellow marks from an earlier Verify are cleared even when the dialog is then cancelled.
        Call Color_Clear()

        Try
            If dlg = DialogResult.OK Then
                InputFile = OpenFileDialog1.FileName

                sr = New IO.StreamReader(InputFile)
                Dim line, EncrypText As String
                Dim CacuText As String

                Dim RawText As String
                Dim i, j, kk As Integer
                Dim RD As Integer

                Dim pChar As String

                line = sr.ReadLine()
                ' If the first line has fewer than 16 fields, indexing below throws and the catch
                ' reports a broken file.
                strData = line.Split(delm)
                EncrypText = strData(12)
                CacuText = strData(14)

                ' This undoes the shift by adding 10 to each code. A stored "~" is first read as
                ' "," (44), which comes back as "6" (54).
                RawText = ""
                For i = 1 To Len(CacuText)
                    pChar = Mid(CacuText, i, 1)
                    If pChar = "~" Then pChar = ","
                    RawText += Chr(Asc(pChar) + 10)
                Next
                ' An empty setting password skips the prompt. Otherwise a cancelled prompt (empty
                ' InputPassWD) or a wrong one stops the load before any field is changed. Exit Sub
                ' still runs the Finally, so the stream is closed.
                If RawText <> "" Then
                    frmSetPassWD.ShowDialog()
                    If InputPassWD = "" Then Exit Sub
                    If RawText <> InputPassWD Then
                        MessageBox.Show("パスワードが違います", "Pass Word Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
                txtSetPassWD.Text = RawText
                RawText = ""
                For i = 1 To Len(EncrypText)
                    pChar = Mid(EncrypText, i, 1)
                    If pChar = "~" Then pChar = ","
                    RawText += Chr(Asc(pChar) + 10)
                Next
                txtPassWord.Text = RawText

                txtNetBIOSorg.Text = strData(0)

                ' The stored "True" or "False" converts to a Boolean here. Any other text throws.
                rbtnDHCP(0).Checked = strData(1)

                txtIPadr(0).Text = strData(2)
                txtIPadr(1).Text = strData(3)
                txtIPadr(2).Text = strData(4)
                txtIPadr(3).Text = strData(5)

                cmbCertificate.SelectedIndex = strData(6)
                txtSMTPadrs.Text = strData(7)
                txtSMTPport.Text = strData(8)
                txtFrName.Text = strData(9)
                txtPOP3adrs.Text = strData(10)
                txtUSERname.Text = strData(11)
                txtPOP3port.Text = strData(13)
                chkSSL.Checked = strData(15)

                If rbtnDHCP(0).Checked = False Then
                    txtNBIOSname.Text = txtIPadr(0).Text & "." & txtIPadr(1).Text & "." & _
                                        txtIPadr(2).Text & "." & txtIPadr(3).Text
                    rbtnDHCP(1).Checked = True
                Else
                    txtNBIOSname.Text = txtNetBIOSorg.Text
                End If

                line = sr.ReadLine()
                strData = line.Split(delm)
                For i = 0 To 9
                    txtADRname(i).Text = strData(i * 2)
                    txtADRadrs(i).Text = strData(i * 2 + 1)
                Next

                ' RDBDF is 0 while UpDateLISTcmbTOCC runs and the recipient boxes are refilled. It
                ' is set back to True once all 60 boxes are restored.
                RDBDF = 0
                Call UpDateLISTcmbTOCC()

                line = sr.ReadLine()
                strData = line.Split(delm)
                For j = 0 To 11
                    ' The text field is turned into a list index. An index past the end of that
                    ' slot's list throws.
                    cmbTrig(j).SelectedIndex = strData(j)
                Next

                line = sr.ReadLine()
                strData = line.Split(delm)
                For i = 0 To 3
                    If i < 3 Then
                        txtLimit(i).Text = strData(i * 2)
                        txtHyst(i).Text = strData(i * 2 + 1)
                    Else
                        txtTmStart.Text = strData(i * 2)
                        txtTmInterval.Text = strData(i * 2 + 1)
                    End If
                Next i

                ' Field kk counts 0 to 59 in the same row-by-row order that Save used. RDMOTO
                ' keeps the TOCC entry for each chosen index.
                line = sr.ReadLine()
                strData = line.Split(delm)
                kk = 0

                For j = 0 To 11
                    For i = 0 To 4
                        RD = CInt(strData(kk))
                        If RD < 0 Then RD = 1
                        cmbTOCC(j, i).SelectedIndex = RD
                        RDMOTO(j, i) = TOCC(j, RD)
                        kk += 1
                    Next
                Next

                RDBDF = True

                line = sr.ReadLine()
                strData = line.Split(delm)

                For i = 0 To 11
                    txtSubject(i).Text = strData(i)
                Next i

                ' The bodies are rebuilt by joining the remaining physical lines with CRLF. The
                ' CRLF added after the last line is then cut off. If nothing is left to read, the
                ' string is empty, Substring gets a length of -2 and throws.
                line = ""
                While sr.EndOfStream = False
                    line += sr.ReadLine() & vbCrLf
                End While
                line = line.Substring(0, line.Length - 2)

                strData = line.Split(delm)

                ' Only bodies 0 to 10 come from the file. Body 11, the timed status mail, is
                ' always set from FixedTimeBody.
                For i = 0 To 11
                    If i < 11 Then
                        txtBody(i).Text = strData(i)
                    Else
                        txtBody(11).Text = FixedTimeBody
                    End If
                Next i

                sr.Close()
                MessageBox.Show("ファイルを読み出して表示しました", "Read data form File")
            End If
        Catch ex As Exception
            MessageBox.Show("ファイルが壊れているか、フォーマットが合いません。", "File Error")
        Finally
            If sr IsNot Nothing Then sr.Close()     'パスワードで中断した時もエラーの時も閉じる
        End Try


    End Sub
#End Region
    ''' <summary>
    ''' This sets the background of every control that Verify can mark back to white. Load and
    ''' Verify call it before they read, and Save calls it after it writes.
    ''' </summary>
    Private Sub Color_Clear()
        Dim i As Integer
        Dim ClearColor As Color
        ClearColor = Color.White

        txtNBIOSname.BackColor = ClearColor
        rbtnDHCP(0).BackColor = ClearColor
        txtIPadr(0).BackColor = ClearColor
        txtIPadr(1).BackColor = ClearColor
        txtIPadr(2).BackColor = ClearColor
        txtIPadr(3).BackColor = ClearColor

        cmbCertificate.BackColor = ClearColor
        txtSMTPadrs.BackColor = ClearColor
        txtSMTPport.BackColor = ClearColor
        txtFrName.BackColor = ClearColor
        txtPOP3adrs.BackColor = ClearColor
        txtUSERname.BackColor = ClearColor
        txtPOP3port.BackColor = ClearColor
        chkSSL.BackColor = ClearColor

        txtPassWord.BackColor = ClearColor
        txtSetPassWD.BackColor = ClearColor

        For i = 0 To 9
            txtADRname(i).BackColor = ClearColor
            txtADRadrs(i).BackColor = ClearColor
        Next i
        For i = 0 To 11
            cmbTrig(i).BackColor = ClearColor
        Next i
        For i = 0 To 3
            If i < 3 Then
                txtLimit(i).BackColor = ClearColor
                txtHyst(i).BackColor = ClearColor
            Else
                txtTmStart.BackColor = ClearColor
                txtTmInterval.BackColor = ClearColor
            End If
        Next i
        Dim j As Integer
        For i = 0 To 11
            For j = 0 To 4
                cmbTOCC(i, j).BackColor = ClearColor
            Next j
        Next i

        For i = 0 To 11
            txtSubject(i).BackColor = ClearColor
        Next i
        For i = 0 To 11
            txtBody(i).BackColor = ClearColor
        Next i

    End Sub

#Region "Verify"
    ''' <summary>
    ''' This parses the file in the same order as cmdLoadFile_Click but changes no values. Each
    ''' field that differs from the form adds one to TotalError and turns its control yellow. The
    ''' result message depends only on whether the count is zero.
    ''' </summary>
    Private Sub cmdVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerify.Click

        Dim delm() As Char = New Char() {ControlChars.Tab}
        Dim TotalError As Integer = 0
        Dim ErrorColor As Color = Color.Yellow

        OpenFileDialog1.InitialDirectory = CurDir()
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "DataFile|*.dtm"
        Dim dlg As DialogResult
        dlg = OpenFileDialog1.ShowDialog()

        Dim InputFile As String
        Dim strData() As String
        Dim sr As IO.StreamReader = Nothing

        Call Color_Clear()

        Try
            If dlg = DialogResult.OK Then
                InputFile = OpenFileDialog1.FileName

                sr = New IO.StreamReader(InputFile)
                Dim line, EncrypText As String
                Dim CacuText As String

                Dim RawText As String
                Dim i, j, kk As Integer

                Dim pChar As String

                line = sr.ReadLine()
                strData = line.Split(delm)
                EncrypText = strData(12)
                CacuText = strData(14)

                RawText = ""
                For i = 1 To Len(CacuText)
                    pChar = Mid(CacuText, i, 1)
                    If pChar = "~" Then pChar = ","
                    RawText += Chr(Asc(pChar) + 10)
                Next
                ' The setting password is compared before the prompt, so a mismatch is marked even
                ' if the user then cancels. A cancelled or wrong prompt ends the check without any
                ' result message.
                If txtSetPassWD.Text <> RawText Then
                    TotalError += 1
                    txtSetPassWD.BackColor = ErrorColor
                End If
                If RawText <> "" Then
                    frmSetPassWD.ShowDialog()
                    If InputPassWD = "" Then Exit Sub
                    If RawText <> InputPassWD Then
                        MessageBox.Show("パスワードが違います", "Pass Word Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
                RawText = ""
                For i = 1 To Len(EncrypText)
                    pChar = Mid(EncrypText, i, 1)
                    If pChar = "~" Then pChar = ","
                    RawText += Chr(Asc(pChar) + 10)
                Next
                If txtPassWord.Text <> RawText Then
                    TotalError += 1
                    txtPassWord.BackColor = ErrorColor
                End If
                ' The comparison uses the saved original name, but the mark goes on the visible
                ' name box, because that is the box Color_Clear resets.
                If txtNetBIOSorg.Text <> strData(0) Then
                    TotalError += 1
                    txtNBIOSname.BackColor = ErrorColor
                End If
                ' The stored text converts to a Boolean for the comparison. Text that will not
                ' convert throws into the catch.
                If rbtnDHCP(0).Checked <> strData(1) Then
                    TotalError += 1
                    rbtnDHCP(0).BackColor = ErrorColor
                End If
                If txtIPadr(0).Text <> strData(2) Then
                    TotalError += 1
                    txtIPadr(0).BackColor = ErrorColor
                End If
                If txtIPadr(1).Text <> strData(3) Then
                    TotalError += 1
                    txtIPadr(1).BackColor = ErrorColor
                End If
                If txtIPadr(2).Text <> strData(4) Then
                    TotalError += 1
                    txtIPadr(2).BackColor = ErrorColor
                End If
                If txtIPadr(3).Text <> strData(5) Then
                    TotalError += 1
                    txtIPadr(3).BackColor = ErrorColor

                End If
                ' The index is compared with the stored text as a number, so "2" matches
                ' SelectedIndex 2.
                If cmbCertificate.SelectedIndex <> strData(6) Then
                    TotalError += 1
                    cmbCertificate.BackColor = ErrorColor
                End If
                If txtSMTPadrs.Text <> strData(7) Then
                    TotalError += 1
                    txtSMTPadrs.BackColor = ErrorColor
                End If
                If txtSMTPport.Text <> strData(8) Then
                    TotalError += 1
                    txtSMTPport.BackColor = ErrorColor
                End If
                If txtFrName.Text <> strData(9) Then
                    TotalError += 1
                    txtFrName.BackColor = ErrorColor
                End If
                If txtPOP3adrs.Text <> strData(10) Then
                    TotalError += 1
                    txtPOP3adrs.BackColor = ErrorColor
                End If
                If txtUSERname.Text <> strData(11) Then
                    TotalError += 1
                    txtUSERname.BackColor = ErrorColor
                End If
                If txtPOP3port.Text <> strData(13) Then
                    TotalError += 1
                    txtPOP3port.BackColor = ErrorColor
                End If
                If chkSSL.Checked <> strData(15) Then
                    TotalError += 1
                    chkSSL.BackColor = ErrorColor

                End If

                line = sr.ReadLine()
                strData = line.Split(delm)

                For i = 0 To 9
                    If txtADRname(i).Text <> strData(i * 2) Then
                        TotalError += 1
                        txtADRname(i).BackColor = ErrorColor
                    End If
                    If txtADRadrs(i).Text <> strData(i * 2 + 1) Then
                        TotalError += 1
                        txtADRadrs(i).BackColor = ErrorColor
                    End If
                Next

                line = sr.ReadLine()
                strData = line.Split(delm)
                For i = 0 To 11
                    If cmbTrig(i).SelectedIndex <> strData(i) Then
                        TotalError += 1
                        cmbTrig(i).BackColor = ErrorColor
                    End If
                Next

                line = sr.ReadLine()
                strData = line.Split(delm)
                For i = 0 To 3
                    If i < 3 Then
                        If txtLimit(i).Text <> strData(i * 2) Then
                            TotalError += 1
                            txtLimit(i).BackColor = ErrorColor
                        End If
                        If txtHyst(i).Text <> strData(i * 2 + 1) Then
                            TotalError += 1
                            txtHyst(i).BackColor = ErrorColor
                        End If
                    Else
                        If txtTmStart.Text <> strData(i * 2) Then
                            TotalError += 1
                            txtTmStart.BackColor = ErrorColor
                        End If
                        If txtTmInterval.Text <> strData(i * 2 + 1) Then
                            TotalError += 1
                            txtTmInterval.BackColor = ErrorColor
                        End If
                    End If
                Next i

                line = sr.ReadLine()
                strData = line.Split(delm)
                kk = 0

                For j = 0 To 11
                    For i = 0 To 4
                        ' Math.Max turns an empty box (-1) into 0, the same rule Save used. An
                        ' unselected box therefore matches a stored 0.
                        If Math.Max(cmbTOCC(j, i).SelectedIndex, 0) <> strData(kk) Then
                            TotalError += 1
                            cmbTOCC(j, i).BackColor = ErrorColor
                        End If
                        kk += 1
                    Next
                Next

                line = sr.ReadLine()
                strData = line.Split(delm)

                For i = 0 To 11
                    If txtSubject(i).Text <> strData(i) Then
                        TotalError += 1
                        txtSubject(i).BackColor = ErrorColor
                    End If
                Next i

                ' The bodies are joined with CRLF the same way as in Load. The trailing CRLF is
                ' then cut off, and an empty remainder throws.
                line = ""
                While sr.EndOfStream = False
                    line += sr.ReadLine() & vbCrLf
                End While
                line = line.Substring(0, line.Length - 2)

                strData = line.Split(delm)

                ' Body 11 is left out because Load never takes it from the file.
                For i = 0 To 10
                    ' Both sides have CRLF changed to LF. A body that differs only in how its line
                    ' breaks are stored is therefore not counted as a mismatch.
                    If txtBody(i).Text.Replace(vbCrLf, vbLf) <> strData(i).Replace(vbCrLf, vbLf) Then
                        TotalError += 1
                        txtBody(i).BackColor = ErrorColor
                    End If
                Next i

                Dim msgText, msgCaption As String
                If TotalError = 0 Then
                    msgText = "Verify OK !" & vbCrLf & "保存ファイルと同一です"
                    msgCaption = "Verify OK"
                Else
                    msgText = "Verify NG !" & vbCrLf & "同一でない箇所はバックカラーが黄色になっています"
                    msgCaption = "Verify NG"
                End If
                MessageBox.Show(msgText, msgCaption)

                sr.Close()

            End If
        Catch ex As Exception
            MessageBox.Show("ファイルが壊れているか、フォーマットが合いません。", "File Error")
        Finally
            If sr IsNot Nothing Then sr.Close()     'パスワードで中断した時もエラーの時も閉じる
        End Try
    End Sub
#End Region
#Region "TEST PROGRAM "
    ''' <summary>
    ''' This puts a fixed string in txtTest and shows "Equal" when reading the text back returns the
    ''' same value.
    ''' </summary>
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Dim txt As String
        txt = "abcdefg"


        txtTest.Text = txt
        If txtTest.Text = "abcdefg" Then
            MsgBox("Equal")
        End If
    End Sub

#End Region

End Class
