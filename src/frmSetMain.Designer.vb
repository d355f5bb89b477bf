Partial Class frmSetMain
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblIPadrs = New System.Windows.Forms.Label()
        Me.lblIPname = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.txtNetBIOSorg = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnTcpCut = New System.Windows.Forms.Button()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.cmdVerify = New System.Windows.Forms.Button()
        Me.txtErrMes = New System.Windows.Forms.TextBox()
        Me.txtPortNum = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblExplain1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNBIOSname = New System.Windows.Forms.TextBox()
        Me.btnTcpConnect = New System.Windows.Forms.Button()
        Me.prgrsbRDWR = New System.Windows.Forms.ProgressBar()
        Me.btnTcpClose = New System.Windows.Forms.Button()
        Me.btnWR_AllData = New System.Windows.Forms.Button()
        Me.btnRD_AllData = New System.Windows.Forms.Button()
        Me.cmdLoadFile = New System.Windows.Forms.Button()
        Me.cmdSaveFile = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.txtTest = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtFrName = New System.Windows.Forms.TextBox()
        Me.txtSetPassWD = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkSSL = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtPOP3port = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtIPadr2 = New System.Windows.Forms.TextBox()
        Me.txtIPadr1 = New System.Windows.Forms.TextBox()
        Me.txtIPadr3 = New System.Windows.Forms.TextBox()
        Me.txtIPadr0 = New System.Windows.Forms.TextBox()
        Me.rbtnDHCP1 = New System.Windows.Forms.RadioButton()
        Me.rbtnDHCP0 = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtSMTPport = New System.Windows.Forms.TextBox()
        Me.txtPassWord = New System.Windows.Forms.TextBox()
        Me.txtUSERname = New System.Windows.Forms.TextBox()
        Me.txtPOP3adrs = New System.Windows.Forms.TextBox()
        Me.cmbCertificate = New System.Windows.Forms.ComboBox()
        Me.txtSMTPadrs = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtADRadrs9 = New System.Windows.Forms.TextBox()
        Me.txtADRadrs8 = New System.Windows.Forms.TextBox()
        Me.txtADRadrs7 = New System.Windows.Forms.TextBox()
        Me.txtADRadrs6 = New System.Windows.Forms.TextBox()
        Me.txtADRname9 = New System.Windows.Forms.TextBox()
        Me.txtADRname8 = New System.Windows.Forms.TextBox()
        Me.txtADRname7 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtADRadrs5 = New System.Windows.Forms.TextBox()
        Me.txtADRadrs4 = New System.Windows.Forms.TextBox()
        Me.txtADRadrs3 = New System.Windows.Forms.TextBox()
        Me.txtADRadrs2 = New System.Windows.Forms.TextBox()
        Me.txtADRadrs1 = New System.Windows.Forms.TextBox()
        Me.txtADRadrs0 = New System.Windows.Forms.TextBox()
        Me.txtADRname6 = New System.Windows.Forms.TextBox()
        Me.txtADRname5 = New System.Windows.Forms.TextBox()
        Me.txtADRname4 = New System.Windows.Forms.TextBox()
        Me.txtADRname3 = New System.Windows.Forms.TextBox()
        Me.txtADRname2 = New System.Windows.Forms.TextBox()
        Me.txtADRname1 = New System.Windows.Forms.TextBox()
        Me.txtADRname0 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.lblTOCC34 = New System.Windows.Forms.Label()
        Me.lblTOCC33 = New System.Windows.Forms.Label()
        Me.lblTOCC32 = New System.Windows.Forms.Label()
        Me.lblTOCC31 = New System.Windows.Forms.Label()
        Me.lblTOCC30 = New System.Windows.Forms.Label()
        Me.lblTOCC24 = New System.Windows.Forms.Label()
        Me.lblTOCC23 = New System.Windows.Forms.Label()
        Me.lblTOCC22 = New System.Windows.Forms.Label()
        Me.lblTOCC21 = New System.Windows.Forms.Label()
        Me.lblTOCC20 = New System.Windows.Forms.Label()
        Me.lblTOCC14 = New System.Windows.Forms.Label()
        Me.lblTOCC13 = New System.Windows.Forms.Label()
        Me.lblTOCC12 = New System.Windows.Forms.Label()
        Me.lblTOCC11 = New System.Windows.Forms.Label()
        Me.lblTOCC10 = New System.Windows.Forms.Label()
        Me.lblTOCC04 = New System.Windows.Forms.Label()
        Me.lblTOCC03 = New System.Windows.Forms.Label()
        Me.lblTOCC02 = New System.Windows.Forms.Label()
        Me.lblTOCC01 = New System.Windows.Forms.Label()
        Me.lblTOCC00 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cmbTrig3 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC34 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC33 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC32 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC31 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC30 = New System.Windows.Forms.ComboBox()
        Me.txtSubject3 = New System.Windows.Forms.TextBox()
        Me.txtBody3 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.cmbTrig2 = New System.Windows.Forms.ComboBox()
        Me.cmbTrig1 = New System.Windows.Forms.ComboBox()
        Me.cmbTrig0 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC24 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC23 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC22 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC21 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC20 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC14 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC13 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC12 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC11 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC10 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC04 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC03 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC02 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC01 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC00 = New System.Windows.Forms.ComboBox()
        Me.txtSubject2 = New System.Windows.Forms.TextBox()
        Me.txtSubject1 = New System.Windows.Forms.TextBox()
        Me.txtSubject0 = New System.Windows.Forms.TextBox()
        Me.txtBody2 = New System.Windows.Forms.TextBox()
        Me.txtBody1 = New System.Windows.Forms.TextBox()
        Me.txtBody0 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.lblTOCC74 = New System.Windows.Forms.Label()
        Me.lblTOCC73 = New System.Windows.Forms.Label()
        Me.lblTOCC72 = New System.Windows.Forms.Label()
        Me.lblTOCC71 = New System.Windows.Forms.Label()
        Me.lblTOCC70 = New System.Windows.Forms.Label()
        Me.lblTOCC64 = New System.Windows.Forms.Label()
        Me.lblTOCC63 = New System.Windows.Forms.Label()
        Me.lblTOCC62 = New System.Windows.Forms.Label()
        Me.lblTOCC61 = New System.Windows.Forms.Label()
        Me.lblTOCC60 = New System.Windows.Forms.Label()
        Me.lblTOCC54 = New System.Windows.Forms.Label()
        Me.lblTOCC53 = New System.Windows.Forms.Label()
        Me.lblTOCC52 = New System.Windows.Forms.Label()
        Me.lblTOCC51 = New System.Windows.Forms.Label()
        Me.lblTOCC50 = New System.Windows.Forms.Label()
        Me.lblTOCC44 = New System.Windows.Forms.Label()
        Me.lblTOCC43 = New System.Windows.Forms.Label()
        Me.lblTOCC42 = New System.Windows.Forms.Label()
        Me.lblTOCC41 = New System.Windows.Forms.Label()
        Me.lblTOCC40 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.cmbTrig7 = New System.Windows.Forms.ComboBox()
        Me.cmbTrig6 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC74 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC73 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC72 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC71 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC70 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC64 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC63 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC62 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC61 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC60 = New System.Windows.Forms.ComboBox()
        Me.txtSubject7 = New System.Windows.Forms.TextBox()
        Me.txtSubject6 = New System.Windows.Forms.TextBox()
        Me.txtBody7 = New System.Windows.Forms.TextBox()
        Me.txtBody6 = New System.Windows.Forms.TextBox()
        Me.cmbTrig5 = New System.Windows.Forms.ComboBox()
        Me.cmbTrig4 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC54 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC53 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC52 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC51 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC50 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC44 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC43 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC42 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC41 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC40 = New System.Windows.Forms.ComboBox()
        Me.txtSubject5 = New System.Windows.Forms.TextBox()
        Me.txtSubject4 = New System.Windows.Forms.TextBox()
        Me.txtBody5 = New System.Windows.Forms.TextBox()
        Me.txtBody4 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.txtHyst2 = New System.Windows.Forms.TextBox()
        Me.txtHyst1 = New System.Windows.Forms.TextBox()
        Me.txtHyst0 = New System.Windows.Forms.TextBox()
        Me.txtLimit2 = New System.Windows.Forms.TextBox()
        Me.txtLimit0 = New System.Windows.Forms.TextBox()
        Me.cmbTrigA = New System.Windows.Forms.ComboBox()
        Me.cmbTrig9 = New System.Windows.Forms.ComboBox()
        Me.cmbTrig8 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCA4 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCA3 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCA2 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCA1 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCA0 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC94 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC93 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC92 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC91 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC90 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC84 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC83 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC82 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC81 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCC80 = New System.Windows.Forms.ComboBox()
        Me.txtSubjectA = New System.Windows.Forms.TextBox()
        Me.txtSubject9 = New System.Windows.Forms.TextBox()
        Me.txtSubject8 = New System.Windows.Forms.TextBox()
        Me.txtBodyA = New System.Windows.Forms.TextBox()
        Me.txtBody9 = New System.Windows.Forms.TextBox()
        Me.txtLimit1 = New System.Windows.Forms.TextBox()
        Me.txtBody8 = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.lblFixTim = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.txtTmInterval = New System.Windows.Forms.TextBox()
        Me.txtTmStart = New System.Windows.Forms.TextBox()
        Me.cmbTrigB = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCB4 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCB3 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCB2 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCB1 = New System.Windows.Forms.ComboBox()
        Me.cmbTOCCB0 = New System.Windows.Forms.ComboBox()
        Me.txtSubjectB = New System.Windows.Forms.TextBox()
        Me.txtBodyB = New System.Windows.Forms.TextBox()
        Me.lblConnect = New System.Windows.Forms.Label()
        Me.lblMACaddress = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblFirmware = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(1, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(610, 548)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage1.Controls.Add(Me.lblIPadrs)
        Me.TabPage1.Controls.Add(Me.lblIPname)
        Me.TabPage1.Controls.Add(Me.btnReset)
        Me.TabPage1.Controls.Add(Me.txtNetBIOSorg)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.btnTcpCut)
        Me.TabPage1.Controls.Add(Me.Label92)
        Me.TabPage1.Controls.Add(Me.cmdVerify)
        Me.TabPage1.Controls.Add(Me.txtErrMes)
        Me.TabPage1.Controls.Add(Me.txtPortNum)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.lblExplain1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtNBIOSname)
        Me.TabPage1.Controls.Add(Me.btnTcpConnect)
        Me.TabPage1.Controls.Add(Me.prgrsbRDWR)
        Me.TabPage1.Controls.Add(Me.btnTcpClose)
        Me.TabPage1.Controls.Add(Me.btnWR_AllData)
        Me.TabPage1.Controls.Add(Me.btnRD_AllData)
        Me.TabPage1.Controls.Add(Me.cmdLoadFile)
        Me.TabPage1.Controls.Add(Me.cmdSaveFile)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(602, 522)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "読出/書込"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblIPadrs
        '
        Me.lblIPadrs.BackColor = System.Drawing.SystemColors.Control
        Me.lblIPadrs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIPadrs.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblIPadrs.Location = New System.Drawing.Point(304, 112)
        Me.lblIPadrs.Name = "lblIPadrs"
        Me.lblIPadrs.Size = New System.Drawing.Size(138, 20)
        Me.lblIPadrs.TabIndex = 254
        Me.lblIPadrs.Text = "192.168.125.133"
        Me.lblIPadrs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblIPadrs, "端末(メーラーボード)で使用しているＩＰアドレスを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lblIPname
        '
        Me.lblIPname.AutoSize = True
        Me.lblIPname.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIPname.Location = New System.Drawing.Point(200, 115)
        Me.lblIPname.Name = "lblIPname"
        Me.lblIPname.Size = New System.Drawing.Size(98, 13)
        Me.lblIPname.TabIndex = 252
        Me.lblIPname.Text = "Using IP address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnReset
        '
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnReset.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReset.Location = New System.Drawing.Point(459, 103)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(101, 35)
        Me.btnReset.TabIndex = 251
        Me.btnReset.Text = "端末のリセット(&T)"
        Me.ToolTip1.SetToolTip(Me.btnReset, "端末をリセットします。")
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'txtNetBIOSorg
        '
        Me.txtNetBIOSorg.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNetBIOSorg.Location = New System.Drawing.Point(243, 151)
        Me.txtNetBIOSorg.MaxLength = 16
        Me.txtNetBIOSorg.Name = "txtNetBIOSorg"
        Me.txtNetBIOSorg.Size = New System.Drawing.Size(124, 22)
        Me.txtNetBIOSorg.TabIndex = 250
        Me.txtNetBIOSorg.TabStop = False
        Me.txtNetBIOSorg.Text = "RENTANIX-MAIL"
        Me.txtNetBIOSorg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtNetBIOSorg, "端末(メーラーボード)のIPアドレスを指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "たとえば、192.168.0.117 のようにします。現在の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アドレスは" &
                "、端末のLCDの2行目に表示されています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期上状態では、DHCPが選択されていますから" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Net BIOS Name(RENTANIX-MAIL)を指定することもでき" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ます。" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10))
        Me.txtNetBIOSorg.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Location = New System.Drawing.Point(220, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 16)
        Me.Label6.TabIndex = 249
        Me.Label6.Text = "書き込み・読み出し・保存"
        '
        'btnTcpCut
        '
        Me.btnTcpCut.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnTcpCut.Location = New System.Drawing.Point(46, 103)
        Me.btnTcpCut.Name = "btnTcpCut"
        Me.btnTcpCut.Size = New System.Drawing.Size(138, 43)
        Me.btnTcpCut.TabIndex = 2
        Me.btnTcpCut.Text = "端末を切断する(&E)"
        Me.ToolTip1.SetToolTip(Me.btnTcpCut, "端末(メーラーボード)との間のTCP通信を切断" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "します。")
        Me.btnTcpCut.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(241, 307)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(319, 44)
        Me.Label92.TabIndex = 247
        Me.Label92.Text = "端末から、もしくはファイルから読み込み、現在、表示されている内容(全ページのデータ)が、保存して" &
            "いるファイルの内容と一致するかどうかを検査します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmdVerify
        '
        Me.cmdVerify.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdVerify.Location = New System.Drawing.Point(46, 307)
        Me.cmdVerify.Name = "cmdVerify"
        Me.cmdVerify.Size = New System.Drawing.Size(154, 41)
        Me.cmdVerify.TabIndex = 5
        Me.cmdVerify.Text = "保存ファイルと照合(&V)"
        Me.ToolTip1.SetToolTip(Me.cmdVerify, "現在の各種データ(本体設定～定時通報)を保存されている" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ファイルの内容と照合します。" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一致していない箇所はバックカラーを黄色にして示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.cmdVerify.UseVisualStyleBackColor = True
        '
        'txtErrMes
        '
        Me.txtErrMes.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!)
        Me.txtErrMes.Location = New System.Drawing.Point(401, 151)
        Me.txtErrMes.MaxLength = 31
        Me.txtErrMes.Multiline = True
        Me.txtErrMes.Name = "txtErrMes"
        Me.txtErrMes.Size = New System.Drawing.Size(192, 23)
        Me.txtErrMes.TabIndex = 245
        Me.txtErrMes.Visible = False
        '
        'txtPortNum
        '
        Me.txtPortNum.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPortNum.Location = New System.Drawing.Point(497, 16)
        Me.txtPortNum.Name = "txtPortNum"
        Me.txtPortNum.Size = New System.Drawing.Size(65, 22)
        Me.txtPortNum.TabIndex = 244
        Me.txtPortNum.Text = "50139"
        Me.txtPortNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPortNum.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(241, 436)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(319, 52)
        Me.Label4.TabIndex = 243
        Me.Label4.Text = "すべてのページに必要なデータを記入後に、ここで端末に書き込みます。書き込み後、端末をリセットし、" &
            "このソフトの接続も一旦切断後、再接続してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(241, 371)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(319, 44)
        Me.Label3.TabIndex = 242
        Me.Label3.Text = "端末の現在の設定を読み出します。新しい端末の場合は参考となる記述がされていますが、それは無効ですの" &
            "で、有効なものに書き換えてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(241, 242)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(319, 44)
        Me.Label2.TabIndex = 241
        Me.Label2.Text = "どのような設定をしたかを端末別に、名前をつけて保存することができます。わかりやすい名前を付けて保" &
            "存してください。端末の目的別にフォルダ分けすることもできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(
                13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblExplain1
        '
        Me.lblExplain1.Location = New System.Drawing.Point(243, 177)
        Me.lblExplain1.Name = "lblExplain1"
        Me.lblExplain1.Size = New System.Drawing.Size(317, 39)
        Me.lblExplain1.TabIndex = 240
        Me.lblExplain1.Text = "以前の設定を読み込んで確認したり再利用する場合は、ここで開いてください。開いたものを編集して別の" &
            "端末に設定することもできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(200, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 239
        Me.Label1.Text = "Net BIOS Name"
        '
        'txtNBIOSname
        '
        Me.txtNBIOSname.BackColor = System.Drawing.SystemColors.Window
        Me.txtNBIOSname.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNBIOSname.Location = New System.Drawing.Point(304, 69)
        Me.txtNBIOSname.MaxLength = 16
        Me.txtNBIOSname.Name = "txtNBIOSname"
        Me.txtNBIOSname.Size = New System.Drawing.Size(138, 22)
        Me.txtNBIOSname.TabIndex = 238
        Me.txtNBIOSname.TabStop = False
        Me.txtNBIOSname.Text = "RENTANIX-MAIL"
        Me.txtNBIOSname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtNBIOSname, "端末(メーラーボード)のIPアドレスを指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "たとえば、192.168.0.117 のようにします。現在の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アドレスは" &
                "、端末のLCDの2行目に表示されています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期上状態では、DHCPが選択されていますから" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Net BIOS Name(RENTANIX-MAIL)を指定することもでき" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ます。" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10))
        '
        'btnTcpConnect
        '
        Me.btnTcpConnect.BackColor = System.Drawing.Color.GhostWhite
        Me.btnTcpConnect.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnTcpConnect.Location = New System.Drawing.Point(46, 48)
        Me.btnTcpConnect.Name = "btnTcpConnect"
        Me.btnTcpConnect.Size = New System.Drawing.Size(138, 43)
        Me.btnTcpConnect.TabIndex = 1
        Me.btnTcpConnect.Text = "端末と接続する(&C)"
        Me.ToolTip1.SetToolTip(Me.btnTcpConnect, "端末(メーラーボード)との間にTCP通信をするため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "接続します。")
        Me.btnTcpConnect.UseVisualStyleBackColor = False
        '
        'prgrsbRDWR
        '
        Me.prgrsbRDWR.Location = New System.Drawing.Point(48, 492)
        Me.prgrsbRDWR.Name = "prgrsbRDWR"
        Me.prgrsbRDWR.Size = New System.Drawing.Size(500, 22)
        Me.prgrsbRDWR.TabIndex = 236
        Me.ToolTip1.SetToolTip(Me.prgrsbRDWR, "端末(メーラーボード)との間の通信進行状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'btnTcpClose
        '
        Me.btnTcpClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnTcpClose.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTcpClose.Location = New System.Drawing.Point(459, 56)
        Me.btnTcpClose.Name = "btnTcpClose"
        Me.btnTcpClose.Size = New System.Drawing.Size(101, 35)
        Me.btnTcpClose.TabIndex = 235
        Me.btnTcpClose.Text = "終　了 (&X)"
        Me.ToolTip1.SetToolTip(Me.btnTcpClose, "このアプリケーションを終了します。")
        Me.btnTcpClose.UseVisualStyleBackColor = True
        '
        'btnWR_AllData
        '
        Me.btnWR_AllData.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnWR_AllData.Location = New System.Drawing.Point(46, 436)
        Me.btnWR_AllData.Name = "btnWR_AllData"
        Me.btnWR_AllData.Size = New System.Drawing.Size(154, 40)
        Me.btnWR_AllData.TabIndex = 7
        Me.btnWR_AllData.Text = " 　端末への書き込み(&W)"
        Me.ToolTip1.SetToolTip(Me.btnWR_AllData, "TCP通信を使用して、端末(メーラーボード)へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在このソフト上に編集されている全データを" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "書き込みます。")
        Me.btnWR_AllData.UseVisualStyleBackColor = True
        '
        'btnRD_AllData
        '
        Me.btnRD_AllData.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnRD_AllData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRD_AllData.Location = New System.Drawing.Point(46, 371)
        Me.btnRD_AllData.Name = "btnRD_AllData"
        Me.btnRD_AllData.Size = New System.Drawing.Size(154, 41)
        Me.btnRD_AllData.TabIndex = 6
        Me.btnRD_AllData.Text = "  端末から読み込み(&L)"
        Me.ToolTip1.SetToolTip(Me.btnRD_AllData, "TCP通信を使用して、端末(メーラーボード)から" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定されている全データを読み出して表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnRD_AllData.UseVisualStyleBackColor = True
        '
        'cmdLoadFile
        '
        Me.cmdLoadFile.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdLoadFile.Location = New System.Drawing.Point(46, 177)
        Me.cmdLoadFile.Name = "cmdLoadFile"
        Me.cmdLoadFile.Size = New System.Drawing.Size(154, 41)
        Me.cmdLoadFile.TabIndex = 3
        Me.cmdLoadFile.Text = "ファイルを読み出す(&R)"
        Me.ToolTip1.SetToolTip(Me.cmdLoadFile, "保存されているファイルから各種データを読み出します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡張子は .dtm です。")
        Me.cmdLoadFile.UseVisualStyleBackColor = True
        '
        'cmdSaveFile
        '
        Me.cmdSaveFile.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSaveFile.Location = New System.Drawing.Point(46, 242)
        Me.cmdSaveFile.Name = "cmdSaveFile"
        Me.cmdSaveFile.Size = New System.Drawing.Size(154, 41)
        Me.cmdSaveFile.TabIndex = 4
        Me.cmdSaveFile.Text = "名前を付けて保存(&S)"
        Me.ToolTip1.SetToolTip(Me.cmdSaveFile, "このソフトで編集した、もしくは端末から読み込んだ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各種データを名前を付けて保存します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡張子は .dtm になります。")
        Me.cmdSaveFile.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label155)
        Me.TabPage2.Controls.Add(Me.Label154)
        Me.TabPage2.Controls.Add(Me.btnTest)
        Me.TabPage2.Controls.Add(Me.txtTest)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.txtFrName)
        Me.TabPage2.Controls.Add(Me.txtSetPassWD)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.chkSSL)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.txtPOP3port)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.txtSMTPport)
        Me.TabPage2.Controls.Add(Me.txtPassWord)
        Me.TabPage2.Controls.Add(Me.txtUSERname)
        Me.TabPage2.Controls.Add(Me.txtPOP3adrs)
        Me.TabPage2.Controls.Add(Me.cmbCertificate)
        Me.TabPage2.Controls.Add(Me.txtSMTPadrs)
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(602, 522)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "本体設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(443, 401)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 102)
        Me.Label5.TabIndex = 235
        Me.Label5.Text = "設定パスワード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値はNULL(なし)です。もし、これに記入して端末に書き" &
            "込んだりファイルに保存すると、それらの読み出しにパスワードを要求されますから記録しておいてくだ" &
            "さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(378, 59)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(200, 133)
        Me.Label155.TabIndex = 234
        Me.Label155.Text = resources.GetString("Label155.Text")
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label154.Location = New System.Drawing.Point(45, 32)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(110, 16)
        Me.Label154.TabIndex = 233
        Me.Label154.Text = "本体基本設定"
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(415, 15)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(81, 25)
        Me.btnTest.TabIndex = 232
        Me.btnTest.Text = "TEST"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnTest.Visible = False
        '
        'txtTest
        '
        Me.txtTest.Location = New System.Drawing.Point(311, 18)
        Me.txtTest.Name = "txtTest"
        Me.txtTest.Size = New System.Drawing.Size(83, 19)
        Me.txtTest.TabIndex = 231
        Me.txtTest.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(85, 278)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 13)
        Me.Label30.TabIndex = 230
        Me.Label30.Text = "送信元名称"
        '
        'txtFrName
        '
        Me.txtFrName.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrName.Location = New System.Drawing.Point(194, 274)
        Me.txtFrName.MaxLength = 46
        Me.txtFrName.Name = "txtFrName"
        Me.txtFrName.Size = New System.Drawing.Size(168, 22)
        Me.txtFrName.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.txtFrName, "受信メールに送信元として表示されます。もちろん、返信には使えません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "あくまでも参考用です。　例: Report" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtSetPassWD
        '
        Me.txtSetPassWD.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSetPassWD.Location = New System.Drawing.Point(293, 462)
        Me.txtSetPassWD.MaxLength = 16
        Me.txtSetPassWD.Name = "txtSetPassWD"
        Me.txtSetPassWD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSetPassWD.Size = New System.Drawing.Size(133, 22)
        Me.txtSetPassWD.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.txtSetPassWD, "これは、端末(メーラーボード)にアクセスする場合や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定を保存しているファイルに" &
                "アクセスするときに要求" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "されます。初期はNULL(なし)で自由にアクセスできます" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "が、一旦設定すると覚えておかなければなりません" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(187, 467)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(95, 13)
        Me.Label29.TabIndex = 227
        Me.Label29.Text = "設定 Pass Word"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(85, 394)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 13)
        Me.Label28.TabIndex = 226
        Me.Label28.Text = "Pass Word"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(85, 362)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 13)
        Me.Label27.TabIndex = 225
        Me.Label27.Text = "User Name"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(85, 329)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 13)
        Me.Label25.TabIndex = 224
        Me.Label25.Text = "POP3 IP Adrs"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(85, 213)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 13)
        Me.Label24.TabIndex = 223
        Me.Label24.Text = "SMTP IP Adrs"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(85, 247)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 222
        Me.Label23.Text = "SMTP PORT"
        '
        'chkSSL
        '
        Me.chkSSL.AutoSize = True
        Me.chkSSL.Enabled = False
        Me.chkSSL.Location = New System.Drawing.Point(88, 462)
        Me.chkSSL.Name = "chkSSL"
        Me.chkSSL.Size = New System.Drawing.Size(44, 16)
        Me.chkSSL.TabIndex = 15
        Me.chkSSL.Text = "SSL"
        Me.chkSSL.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(85, 423)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 13)
        Me.Label22.TabIndex = 220
        Me.Label22.Text = "POP3 PORT"
        '
        'txtPOP3port
        '
        Me.txtPOP3port.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPOP3port.Location = New System.Drawing.Point(162, 422)
        Me.txtPOP3port.MaxLength = 10
        Me.txtPOP3port.Name = "txtPOP3port"
        Me.txtPOP3port.Size = New System.Drawing.Size(46, 24)
        Me.txtPOP3port.TabIndex = 14
        Me.txtPOP3port.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPOP3port, "pop3のポート番号を指定します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例: 110" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "これはサーバーから指定されています" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtIPadr2)
        Me.GroupBox1.Controls.Add(Me.txtIPadr1)
        Me.GroupBox1.Controls.Add(Me.txtIPadr3)
        Me.GroupBox1.Controls.Add(Me.txtIPadr0)
        Me.GroupBox1.Controls.Add(Me.rbtnDHCP1)
        Me.GroupBox1.Controls.Add(Me.rbtnDHCP0)
        Me.GroupBox1.Location = New System.Drawing.Point(88, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 79)
        Me.GroupBox1.TabIndex = 218
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "IP アドレス設定"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(193, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 204
        Me.Label21.Text = "-"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(146, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(11, 12)
        Me.Label20.TabIndex = 203
        Me.Label20.Text = "-"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(100, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 202
        Me.Label19.Text = "-"
        '
        'txtIPadr2
        '
        Me.txtIPadr2.Location = New System.Drawing.Point(157, 45)
        Me.txtIPadr2.MaxLength = 3
        Me.txtIPadr2.Name = "txtIPadr2"
        Me.txtIPadr2.Size = New System.Drawing.Size(34, 19)
        Me.txtIPadr2.TabIndex = 5
        '
        'txtIPadr1
        '
        Me.txtIPadr1.Location = New System.Drawing.Point(110, 45)
        Me.txtIPadr1.MaxLength = 3
        Me.txtIPadr1.Name = "txtIPadr1"
        Me.txtIPadr1.Size = New System.Drawing.Size(34, 19)
        Me.txtIPadr1.TabIndex = 4
        '
        'txtIPadr3
        '
        Me.txtIPadr3.Location = New System.Drawing.Point(205, 45)
        Me.txtIPadr3.MaxLength = 3
        Me.txtIPadr3.Name = "txtIPadr3"
        Me.txtIPadr3.Size = New System.Drawing.Size(34, 19)
        Me.txtIPadr3.TabIndex = 6
        '
        'txtIPadr0
        '
        Me.txtIPadr0.Location = New System.Drawing.Point(65, 44)
        Me.txtIPadr0.MaxLength = 3
        Me.txtIPadr0.Name = "txtIPadr0"
        Me.txtIPadr0.Size = New System.Drawing.Size(34, 19)
        Me.txtIPadr0.TabIndex = 3
        '
        'rbtnDHCP1
        '
        Me.rbtnDHCP1.AutoSize = True
        Me.rbtnDHCP1.Location = New System.Drawing.Point(102, 20)
        Me.rbtnDHCP1.Name = "rbtnDHCP1"
        Me.rbtnDHCP1.Size = New System.Drawing.Size(71, 16)
        Me.rbtnDHCP1.TabIndex = 2
        Me.rbtnDHCP1.Text = "手動設定"
        Me.rbtnDHCP1.UseVisualStyleBackColor = True
        '
        'rbtnDHCP0
        '
        Me.rbtnDHCP0.AutoSize = True
        Me.rbtnDHCP0.Location = New System.Drawing.Point(19, 20)
        Me.rbtnDHCP0.Name = "rbtnDHCP0"
        Me.rbtnDHCP0.Size = New System.Drawing.Size(82, 16)
        Me.rbtnDHCP0.TabIndex = 1
        Me.rbtnDHCP0.Text = "DHCPを使う"
        Me.rbtnDHCP0.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(85, 183)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 217
        Me.Label17.Text = "認   証"
        '
        'txtSMTPport
        '
        Me.txtSMTPport.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSMTPport.Location = New System.Drawing.Point(193, 241)
        Me.txtSMTPport.MaxLength = 10
        Me.txtSMTPport.Name = "txtSMTPport"
        Me.txtSMTPport.Size = New System.Drawing.Size(46, 24)
        Me.txtSMTPport.TabIndex = 9
        Me.txtSMTPport.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSMTPport, "smtpのポート番号を指定します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例: 25" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "これはサーバーから指定されています" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtPassWord
        '
        Me.txtPassWord.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPassWord.Location = New System.Drawing.Point(193, 390)
        Me.txtPassWord.MaxLength = 46
        Me.txtPassWord.Name = "txtPassWord"
        Me.txtPassWord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassWord.Size = New System.Drawing.Size(215, 22)
        Me.txtPassWord.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.txtPassWord, "pop3サーバーにアクセスする時のパスワードです" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "これはサーバーとの間で決めていると思います" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例: abcdef12345" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtUSERname
        '
        Me.txtUSERname.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUSERname.Location = New System.Drawing.Point(193, 358)
        Me.txtUSERname.MaxLength = 46
        Me.txtUSERname.Name = "txtUSERname"
        Me.txtUSERname.Size = New System.Drawing.Size(215, 22)
        Me.txtUSERname.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.txtUSERname, "pop3サーバーにアクセスする時のユーザー名です" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "これはサーバーから指定されています" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例: abcde1111@xxxx.co.jp  または ABC12345" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtPOP3adrs
        '
        Me.txtPOP3adrs.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPOP3adrs.Location = New System.Drawing.Point(194, 325)
        Me.txtPOP3adrs.MaxLength = 62
        Me.txtPOP3adrs.Name = "txtPOP3adrs"
        Me.txtPOP3adrs.Size = New System.Drawing.Size(215, 22)
        Me.txtPOP3adrs.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.txtPOP3adrs, "pop3サーバーアドレスを記入します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例: pop.xxxx.com" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "これはサーバーから指定されています" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmbCertificate
        '
        Me.cmbCertificate.FormattingEnabled = True
        Me.cmbCertificate.Location = New System.Drawing.Point(193, 181)
        Me.cmbCertificate.Name = "cmbCertificate"
        Me.cmbCertificate.Size = New System.Drawing.Size(118, 20)
        Me.cmbCertificate.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cmbCertificate, "認証の種類を選択します")
        '
        'txtSMTPadrs
        '
        Me.txtSMTPadrs.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSMTPadrs.Location = New System.Drawing.Point(193, 209)
        Me.txtSMTPadrs.MaxLength = 62
        Me.txtSMTPadrs.Name = "txtSMTPadrs"
        Me.txtSMTPadrs.Size = New System.Drawing.Size(210, 22)
        Me.txtSMTPadrs.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.txtSMTPadrs, "smtpサーバーアドレスを記入します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例: smtp.xxxx.com" & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "これはサーバーから指定されています" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(
                13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage3.Controls.Add(Me.Label153)
        Me.TabPage3.Controls.Add(Me.Label152)
        Me.TabPage3.Controls.Add(Me.Label151)
        Me.TabPage3.Controls.Add(Me.Label150)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.txtADRadrs9)
        Me.TabPage3.Controls.Add(Me.txtADRadrs8)
        Me.TabPage3.Controls.Add(Me.txtADRadrs7)
        Me.TabPage3.Controls.Add(Me.txtADRadrs6)
        Me.TabPage3.Controls.Add(Me.txtADRname9)
        Me.TabPage3.Controls.Add(Me.txtADRname8)
        Me.TabPage3.Controls.Add(Me.txtADRname7)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.txtADRadrs5)
        Me.TabPage3.Controls.Add(Me.txtADRadrs4)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()

    End Sub
#End Region

End Class
