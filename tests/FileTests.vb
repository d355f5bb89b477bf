''' <summary>The .dtm file jobs: save, load and verify, through the form's buttons and the real file dialogs.</summary>
Public Class FileTests
    Inherits FormTest

    ''' <summary>
    ''' Files live in the test's own folder, which Dispose deletes with everything in it.
    ''' </summary>
    Private Function PathOf(ByVal name As String) As String
        Return IO.Path.Combine(Folder, name)
    End Function

    ''' <summary>Types settings into every tab, as read from a terminal named term1.</summary>
    Private Sub FillSettings(ByVal settingPassword As String)
        ' A new form is opened, so nothing from an earlier fill carries over.
        OpenForm()
        ' The two name boxes agree; saving compares them and refuses when they differ.
        Form.txtNetBIOSorg.Text = "term1"
        Form.txtNBIOSname.Text = "term1"
        Form.cmbCertificate.SelectedIndex = 1
        Form.txtSMTPadrs.Text = "smtp.example.jp"
        Form.txtSMTPport.Text = "587"
        Form.txtPassWord.Text = "secret"
        Form.txtSetPassWD.Text = settingPassword
        Form.chkSSL.Checked = True
        Form.txtADRname0.Text = "山田太郎"
        Form.txtADRadrs0.Text = "yamada@example.jp"
        Form.txtADRname1.Text = "Sato"
        Form.txtADRadrs1.Text = "sato@example.jp"
        ' Leaving the address book fills the recipient lists. Index 2 of cmbTOCC90 is then the
        ' second entry: item 0 is "-------" and item 1 is the first entry.
        Form.TabControl1.SelectedTab = Form.TabPage3
        Form.TabControl1.SelectedTab = Form.TabPage1
        Form.cmbTrig9.SelectedIndex = 2
        Form.cmbTOCC90.SelectedIndex = 2
        Form.txtSubject9.Text = "温度警報"
        Form.txtBody9.Text = "1行目" & vbCrLf & "2行目"
        Form.txtLimit1.Text = "512"
        Form.txtTmInterval.Text = "30"
    End Sub

    <Fact>
    Public Sub SaveWritesTheSettingsWithThePasswordsEncoded()
        FillSettings("pw1")
        ' The file dialog is answered with the path and the confirmation with OK.
        Assert.Equal({"Save As", "Written data to File"}, Click(Form.cmdSaveFile, PathOf("a.dtm"), "OK"))
        Dim lines = IO.File.ReadAllLines(PathOf("a.dtm"))
        Dim main = lines(0).Split(ControlChars.Tab)
        Assert.Equal({"term1", "True", "smtp.example.jp", "587"}, {main(0), main(1), main(7), main(8)})
        ' Field 12 holds txtPassWord and field 14 the setting password, both written in encoded
        ' form rather than as typed.
        Assert.Equal("i[Yh[j", main(12))
        Assert.Equal("fm'", main(14))
        Assert.Equal("山田太郎", lines(1).Split(ControlChars.Tab)(0))
        ' ReadAllLines also splits at the body's own CRLF, so this field holds only the body's
        ' first line.
        Assert.Equal("1行目", lines(6).Split(ControlChars.Tab)(9))
    End Sub

    <Fact>
    Public Sub SaveRefusesANameChangedAgainstTheTerminals()
        FillSettings("")
        ' The connect name no longer matches txtNetBIOSorg. The only dialog is the refusal, the
        ' name is set back and no file is written.
        Form.txtNBIOSname.Text = "term2"
        Assert.Equal({"Write to File"}, Click(Form.cmdSaveFile, "OK"))
        Assert.Equal("term1", Form.txtNBIOSname.Text)
        Assert.Empty(IO.Directory.GetFiles(Folder, "*.dtm"))
    End Sub

    <Fact>
    Public Sub LoadBringsASavedFileBackAfterItsPassword()
        FillSettings("pw1")
        Click(Form.cmdSaveFile, PathOf("a.dtm"), "OK")

        ' A fresh form, so the loaded values can only come from the file.
        OpenForm()
        ' A wrong password stops the load after the error, and the fields stay empty.
        Assert.Equal({"Open", "Setting Pass Word", "Pass Word Error"}, Click(Form.cmdLoadFile, PathOf("a.dtm"), "wrong", "OK"))
        Assert.Equal("", Form.txtSMTPadrs.Text)
        Assert.Equal({"Open", "Setting Pass Word", "Read data form File"}, Click(Form.cmdLoadFile, PathOf("a.dtm"), "pw1", "OK"))
        Assert.Equal({"term1", "LOGIN", "smtp.example.jp", "587"},
                     {Form.txtNBIOSname.Text, Form.cmbCertificate.Text, Form.txtSMTPadrs.Text, Form.txtSMTPport.Text})
        Assert.Equal({"secret", "pw1"}, {Form.txtPassWord.Text, Form.txtSetPassWD.Text})
        Assert.True(Form.chkSSL.Checked)
        Assert.Equal({"山田太郎", "sato@example.jp"}, {Form.txtADRname0.Text, Form.txtADRadrs1.Text})
        Assert.Equal({"H->L", "Sato"}, {Form.cmbTrig9.Text, Form.cmbTOCC90.Text})
        Assert.Equal("温度警報", Form.txtSubject9.Text)
        Assert.Equal("1行目" & vbCrLf & "2行目", Form.txtBody9.Text)
        Assert.Equal({"512", "30"}, {Form.txtLimit1.Text, Form.txtTmInterval.Text})
        ' txtBodyB was never typed in FillSettings, yet after loading it begins with this text.
        Assert.StartsWith("20xx-xx-xx", Form.txtBodyB.Text)
    End Sub

    <Fact>
    Public Sub LoadOfABrokenFileSaysSo()
        ' A file holding just one name line is rejected as a whole with a File Error.
        IO.File.WriteAllText(PathOf("broken.dtm"), "term1" & vbCrLf)
        OpenForm()
        Assert.Equal({"Open", "File Error"}, Click(Form.cmdLoadFile, PathOf("broken.dtm"), "OK"))
    End Sub

    <Fact>
    Public Sub VerifyMarksOnlyTheFieldThatDiffers()
        FillSettings("")
        Click(Form.cmdSaveFile, PathOf("a.dtm"), "OK")
        Assert.Equal({"Open", "Verify OK"}, Click(Form.cmdVerify, PathOf("a.dtm"), "OK"))

        Form.txtSubject3.Text = "changed"
        Assert.Equal({"Open", "Verify NG"}, Click(Form.cmdVerify, PathOf("a.dtm"), "OK"))
        Dim yellow As New List(Of String)
        ' The walk is recursive because the fields sit inside tab pages rather than directly on
        ' the form.
        Dim look As Action(Of Control) = Sub(parent)
                                             For Each c As Control In parent.Controls
                                                 If c.BackColor = Color.Yellow Then yellow.Add(c.Name)
                                                 look(c)
                                             Next
                                         End Sub
        look(Form)
        Assert.Equal({"txtSubject3"}, yellow)
    End Sub

    <Fact>
    Public Sub VerifyReadsABodyBrokenWithLfAloneAsEqual()
        FillSettings("")
        ' The body is saved with a lone LF; verify still finds it equal, so LF alone and CRLF
        ' compare alike.
        Form.txtBody9.Text = "1行目" & vbLf & "2行目"
        Click(Form.cmdSaveFile, PathOf("a.dtm"), "OK")
        Assert.Equal({"Open", "Verify OK"}, Click(Form.cmdVerify, PathOf("a.dtm"), "OK"))
    End Sub
End Class
