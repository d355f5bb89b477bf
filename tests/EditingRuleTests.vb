Imports System.Reflection

''' <summary>The rules that the tabs apply while settings are edited.</summary>
Public Class EditingRuleTests
    Inherits FormTest

    ''' <summary>
    ''' Each test gets a fresh main form, opened after the base constructor has moved into the
    ''' test's own temporary folder.
    ''' </summary>
    Public Sub New()
        OpenForm()
    End Sub

    ''' <summary>Types one key into the box as the keyboard would; true when the form refuses it.</summary>
    Private Shared Function Refuses(ByVal box As Control, ByVal key As Char) As Boolean
        ' OnKeyPress is protected, so reflection calls it on the Control type; this raises
        ' KeyPress through the form's handlers as a real key would, and a handler that sets
        ' Handled is what counts as refusing.
        Dim press As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {press})
        Return press.Handled
    End Function

    <Fact>
    Public Sub LeavingTheAddressBookListsOnlyNamedEntriesWithAnAddress()
        ' Entry 1 has an address with no @ and entry 2 has no name; the expected lists leave both
        ' out and keep a name in Japanese.
        Form.txtADRname0.Text = "Sato"
        Form.txtADRadrs0.Text = "sato@example.jp"
        Form.txtADRname1.Text = "NoAt"
        Form.txtADRadrs1.Text = "example.jp"
        Form.txtADRadrs2.Text = "nameless@example.jp"
        Form.txtADRname3.Text = "山田太郎"
        Form.txtADRadrs3.Text = "yamada@example.jp"
        ' The recipient lists are filled when the address book tab is left, so the test selects
        ' that tab and then leaves it before reading the lists.
        Form.TabControl1.SelectedTab = Form.TabPage3
        Form.TabControl1.SelectedTab = Form.TabPage1
        ' The first item, "-------", stands for no recipient; the named entries follow in entry
        ' order.
        Dim expected = {"-------", "Sato", "山田太郎"}
        Assert.Equal(expected, Form.cmbTOCC04.Items.Cast(Of String)())
        ' A second recipient list with another name gets the same items, so one list is built for
        ' all of them.
        Assert.Equal(expected, Form.cmbTOCCB0.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub TheDhcpChoiceLocksTheAddressBoxesAndNamesTheTerminal()
        ' The address boxes start disabled while DHCP, rbtnDHCP0, is the chosen option.
        Dim boxes = {Form.txtIPadr0, Form.txtIPadr1, Form.txtIPadr2, Form.txtIPadr3}
        Assert.All(boxes, Sub(b) Assert.False(b.Enabled))
        Form.TabControl1.SelectedTab = Form.TabPage2
        Form.rbtnDHCP1.Checked = True
        Assert.All(boxes, Sub(b) Assert.True(b.Enabled))
        Form.txtIPadr0.Text = "127"
        Form.txtIPadr1.Text = "0"
        Form.txtIPadr2.Text = "0"
        Form.txtIPadr3.Text = "1"
        ' Leaving the network tab with a fixed address copies the four parts, joined with dots,
        ' into the name box used to connect.
        Form.TabControl1.SelectedTab = Form.TabPage1
        Assert.Equal("127.0.0.1", Form.txtNBIOSname.Text)

        ' With DHCP chosen again, the name box takes the text of txtNetBIOSorg instead.
        Form.txtNetBIOSorg.Text = "term1"
        Form.TabControl1.SelectedTab = Form.TabPage2
        Form.rbtnDHCP0.Checked = True
        Assert.All(boxes, Sub(b) Assert.False(b.Enabled))
        Form.TabControl1.SelectedTab = Form.TabPage1
        Assert.Equal("term1", Form.txtNBIOSname.Text)
    End Sub

    <Fact>
    Public Sub TheIntervalKeepsFiveTo1440MinutesWhenLeft()
        ' The tab must be shown for Focus to work; the limit is applied when the box loses focus,
        ' so each value is followed by a move to txtTmStart.
        Form.TabControl1.SelectedTab = Form.TabPage7
        Dim kept As New List(Of String)
        ' Worked cases: 3 is raised to 5, 2000 is lowered to 1440, and 30 is kept.
        For Each typed In {"3", "2000", "30"}
            Form.txtTmInterval.Focus()
            Form.txtTmInterval.Text = typed
            Form.txtTmStart.Focus()
            kept.Add(Form.txtTmInterval.Text)
        Next
        Assert.Equal({"5", "1440", "30"}, kept)
    End Sub

    <Fact>
    Public Sub NumberBoxesTakeDigitsOnly()
        ' Each box takes a digit and Backspace and refuses a letter.
        For Each box In New TextBox() {Form.txtSMTPport, Form.txtPOP3port, Form.txtLimit0, Form.txtHyst2,
                                       Form.txtIPadr1, Form.txtTmStart, Form.txtTmInterval}
            Assert.False(Refuses(box, "7"c), box.Name)
            Assert.False(Refuses(box, ControlChars.Back), box.Name)
            Assert.True(Refuses(box, "a"c), box.Name)
        Next
    End Sub

    <Fact>
    Public Sub AddressesTakePrintableAsciiOnly()
        ' Space counts as outside the allowed set, as does a Japanese character, while "@" and
        ' Backspace pass.
        For Each box In New TextBox() {Form.txtSMTPadrs, Form.txtPOP3adrs, Form.txtUSERname, Form.txtPassWord,
                                       Form.txtSetPassWD, Form.txtNBIOSname, Form.txtFrName, Form.txtADRadrs5}
            Assert.False(Refuses(box, "@"c), box.Name)
            Assert.False(Refuses(box, ControlChars.Back), box.Name)
            Assert.True(Refuses(box, " "c), box.Name)
            Assert.True(Refuses(box, "あ"c), box.Name)
        Next
    End Sub

    <Fact>
    Public Sub NamesSubjectsAndBodiesStopAtTheirByteLimits()
        ' Limits are counted in bytes of the system's default encoding, not in characters.
        For Each limit In {New With {.Box = Form.txtADRname4, .Bytes = 46},
                           New With {.Box = Form.txtSubject6, .Bytes = 62},
                           New With {.Box = Form.txtBody6, .Bytes = 200}}
            ' At one byte under the limit, one more single-byte "a" still fits.
            limit.Box.Text = New String("a"c, limit.Bytes - 1)
            Assert.False(Refuses(limit.Box, "a"c), limit.Box.Name)
            ' The text is filled to exactly the limit with a multibyte character at the end. With
            ' "あ" as 2 bytes and a 46-byte limit, that is 44 "a" plus "あ". Any further key is then
            ' over the limit.
            limit.Box.Text = New String("a"c, limit.Bytes - Text.Encoding.Default.GetByteCount("あ")) & "あ"
            Assert.True(Refuses(limit.Box, "a"c), limit.Box.Name)
            Assert.False(Refuses(limit.Box, ControlChars.Back), limit.Box.Name)
        Next
        ' txtBodyB refuses a letter and even Backspace while empty, so typing never changes it.
        Form.txtBodyB.Text = ""
        Assert.True(Refuses(Form.txtBodyB, "a"c))
        Assert.True(Refuses(Form.txtBodyB, ControlChars.Back))
    End Sub

    <Fact>
    Public Sub ThePasswordDialogTakesEnterAsOk()
        ' InputPassWD is cleared so the check below can only pass if this dialog stored the value.
        InputPassWD = Nothing
        Dim dialog = My.Forms.frmSetPassWD
        dialog.Show()
        Assert.True(Refuses(dialog.txtPassWD, " "c))
        dialog.txtPassWD.Text = "pw1"
        ' Enter is not checked as refused; what it does is store the typed password and hide the
        ' dialog.
        Refuses(dialog.txtPassWD, ControlChars.Cr)
        Assert.Equal("pw1", InputPassWD)
        Assert.False(dialog.Visible)
    End Sub
End Class
