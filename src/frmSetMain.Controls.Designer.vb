Partial Class frmSetMain
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents lblConnect As System.Windows.Forms.Label
    Friend WithEvents lblMACaddress As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblExplain1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNBIOSname As System.Windows.Forms.TextBox
    Friend WithEvents btnTcpConnect As System.Windows.Forms.Button
    Friend WithEvents prgrsbRDWR As System.Windows.Forms.ProgressBar
    Friend WithEvents btnTcpClose As System.Windows.Forms.Button
    Friend WithEvents btnWR_AllData As System.Windows.Forms.Button
    Friend WithEvents btnRD_AllData As System.Windows.Forms.Button
    Friend WithEvents cmdLoadFile As System.Windows.Forms.Button
    Friend WithEvents cmdSaveFile As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtFrName As System.Windows.Forms.TextBox
    Friend WithEvents txtSetPassWD As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents chkSSL As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtPOP3port As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtIPadr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIPadr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtIPadr3 As System.Windows.Forms.TextBox
    Friend WithEvents txtIPadr0 As System.Windows.Forms.TextBox
    Friend WithEvents rbtnDHCP1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnDHCP0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSMTPport As System.Windows.Forms.TextBox
    Friend WithEvents txtPassWord As System.Windows.Forms.TextBox
    Friend WithEvents txtUSERname As System.Windows.Forms.TextBox
    Friend WithEvents txtPOP3adrs As System.Windows.Forms.TextBox
    Friend WithEvents cmbCertificate As System.Windows.Forms.ComboBox
    Friend WithEvents txtSMTPadrs As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtADRadrs5 As System.Windows.Forms.TextBox
    Friend WithEvents txtADRadrs4 As System.Windows.Forms.TextBox
    Friend WithEvents txtADRadrs3 As System.Windows.Forms.TextBox
    Friend WithEvents txtADRadrs2 As System.Windows.Forms.TextBox
    Friend WithEvents txtADRadrs1 As System.Windows.Forms.TextBox

#End Region

End Class
