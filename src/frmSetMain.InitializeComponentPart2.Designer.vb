Partial Public Class frmSetMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtADRadrs3)
        Me.TabPage3.Controls.Add(Me.txtADRadrs2)
        Me.TabPage3.Controls.Add(Me.txtADRadrs1)
        Me.TabPage3.Controls.Add(Me.txtADRadrs0)
        Me.TabPage3.Controls.Add(Me.txtADRname6)
        Me.TabPage3.Controls.Add(Me.txtADRname5)
        Me.TabPage3.Controls.Add(Me.txtADRname4)
        Me.TabPage3.Controls.Add(Me.txtADRname3)
        Me.TabPage3.Controls.Add(Me.txtADRname2)
        Me.TabPage3.Controls.Add(Me.txtADRname1)
        Me.TabPage3.Controls.Add(Me.txtADRname0)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(602, 522)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "アドレス帳"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(212, 36)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(326, 54)
        Me.Label153.TabIndex = 223
        Me.Label153.Text = "名前は、英数字46文字/漢字23文字です。メールアドレスは、英数字62文字まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "使用されな" & _
                    "い箇所の名前は空欄にするか、nonameとしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.Location = New System.Drawing.Point(374, 106)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(77, 13)
        Me.Label152.TabIndex = 222
        Me.Label152.Text = "メールアドレス"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.Location = New System.Drawing.Point(173, 106)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(41, 13)
        Me.Label151.TabIndex = 221
        Me.Label151.Text = "名  前"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label150.Location = New System.Drawing.Point(46, 32)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(120, 16)
        Me.Label150.TabIndex = 220
        Me.Label150.Text = "アドレス帳・設定"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(63, 457)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 13)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "10"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(69, 423)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 106
        Me.Label15.Text = "9"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(69, 390)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 105
        Me.Label14.Text = "8"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(69, 357)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 13)
        Me.Label12.TabIndex = 104
        Me.Label12.Text = "7"
        '
        'txtADRadrs9
        '
        Me.txtADRadrs9.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs9.Location = New System.Drawing.Point(315, 452)
        Me.txtADRadrs9.MaxLength = 62
        Me.txtADRadrs9.Name = "txtADRadrs9"
        Me.txtADRadrs9.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs9.TabIndex = 20
        '
        'txtADRadrs8
        '
        Me.txtADRadrs8.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs8.Location = New System.Drawing.Point(315, 419)
        Me.txtADRadrs8.MaxLength = 62
        Me.txtADRadrs8.Name = "txtADRadrs8"
        Me.txtADRadrs8.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs8.TabIndex = 18
        '
        'txtADRadrs7
        '
        Me.txtADRadrs7.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs7.Location = New System.Drawing.Point(315, 386)
        Me.txtADRadrs7.MaxLength = 62
        Me.txtADRadrs7.Name = "txtADRadrs7"
        Me.txtADRadrs7.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs7.TabIndex = 16
        '
        'txtADRadrs6
        '
        Me.txtADRadrs6.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs6.Location = New System.Drawing.Point(315, 353)
        Me.txtADRadrs6.MaxLength = 62
        Me.txtADRadrs6.Name = "txtADRadrs6"
        Me.txtADRadrs6.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs6.TabIndex = 14
        '
        'txtADRname9
        '
        Me.txtADRname9.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname9.Location = New System.Drawing.Point(112, 452)
        Me.txtADRname9.MaxLength = 46
        Me.txtADRname9.Name = "txtADRname9"
        Me.txtADRname9.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname9.TabIndex = 19
        '
        'txtADRname8
        '
        Me.txtADRname8.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname8.Location = New System.Drawing.Point(111, 419)
        Me.txtADRname8.MaxLength = 46
        Me.txtADRname8.Name = "txtADRname8"
        Me.txtADRname8.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname8.TabIndex = 17
        '
        'txtADRname7
        '
        Me.txtADRname7.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname7.Location = New System.Drawing.Point(111, 386)
        Me.txtADRname7.MaxLength = 46
        Me.txtADRname7.Name = "txtADRname7"
        Me.txtADRname7.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname7.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(69, 320)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 96
        Me.Label13.Text = "6"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(69, 284)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 13)
        Me.Label11.TabIndex = 95
        Me.Label11.Text = "5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(69, 246)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 13)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "4"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(69, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(69, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(69, 141)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "1"
        '
        'txtADRadrs5
        '
        Me.txtADRadrs5.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs5.Location = New System.Drawing.Point(315, 316)
        Me.txtADRadrs5.MaxLength = 62
        Me.txtADRadrs5.Name = "txtADRadrs5"
        Me.txtADRadrs5.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs5.TabIndex = 12
        '
        'txtADRadrs4
        '
        Me.txtADRadrs4.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs4.Location = New System.Drawing.Point(315, 280)
        Me.txtADRadrs4.MaxLength = 62
        Me.txtADRadrs4.Name = "txtADRadrs4"
        Me.txtADRadrs4.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs4.TabIndex = 10
        '
        'txtADRadrs3
        '
        Me.txtADRadrs3.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs3.Location = New System.Drawing.Point(315, 242)
        Me.txtADRadrs3.MaxLength = 62
        Me.txtADRadrs3.Name = "txtADRadrs3"
        Me.txtADRadrs3.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs3.TabIndex = 8
        '
        'txtADRadrs2
        '
        Me.txtADRadrs2.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs2.Location = New System.Drawing.Point(315, 206)
        Me.txtADRadrs2.MaxLength = 62
        Me.txtADRadrs2.Name = "txtADRadrs2"
        Me.txtADRadrs2.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs2.TabIndex = 6
        '
        'txtADRadrs1
        '
        Me.txtADRadrs1.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs1.Location = New System.Drawing.Point(315, 172)
        Me.txtADRadrs1.MaxLength = 62
        Me.txtADRadrs1.Name = "txtADRadrs1"
        Me.txtADRadrs1.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs1.TabIndex = 4
        '
        'txtADRadrs0
        '
        Me.txtADRadrs0.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRadrs0.Location = New System.Drawing.Point(315, 137)
        Me.txtADRadrs0.MaxLength = 62
        Me.txtADRadrs0.Name = "txtADRadrs0"
        Me.txtADRadrs0.Size = New System.Drawing.Size(215, 22)
        Me.txtADRadrs0.TabIndex = 2
        '
        'txtADRname6
        '
        Me.txtADRname6.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname6.Location = New System.Drawing.Point(111, 353)
        Me.txtADRname6.MaxLength = 46
        Me.txtADRname6.Name = "txtADRname6"
        Me.txtADRname6.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname6.TabIndex = 13
        '
        'txtADRname5
        '
        Me.txtADRname5.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname5.Location = New System.Drawing.Point(111, 316)
        Me.txtADRname5.MaxLength = 46
        Me.txtADRname5.Name = "txtADRname5"
        Me.txtADRname5.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname5.TabIndex = 11
        '
        'txtADRname4
        '
        Me.txtADRname4.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname4.Location = New System.Drawing.Point(111, 280)
        Me.txtADRname4.MaxLength = 46
        Me.txtADRname4.Name = "txtADRname4"
        Me.txtADRname4.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname4.TabIndex = 9
        '
        'txtADRname3
        '
        Me.txtADRname3.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname3.Location = New System.Drawing.Point(111, 242)
        Me.txtADRname3.MaxLength = 46
        Me.txtADRname3.Name = "txtADRname3"
        Me.txtADRname3.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname3.TabIndex = 7
        '
        'txtADRname2
        '
        Me.txtADRname2.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname2.Location = New System.Drawing.Point(111, 206)
        Me.txtADRname2.MaxLength = 46
        Me.txtADRname2.Name = "txtADRname2"
        Me.txtADRname2.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname2.TabIndex = 5
        '
        'txtADRname1
        '
        Me.txtADRname1.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname1.Location = New System.Drawing.Point(111, 168)
        Me.txtADRname1.MaxLength = 46
        Me.txtADRname1.Name = "txtADRname1"
        Me.txtADRname1.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname1.TabIndex = 3
        '
        'txtADRname0
        '
        Me.txtADRname0.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtADRname0.Location = New System.Drawing.Point(111, 137)
        Me.txtADRname0.MaxLength = 46
        Me.txtADRname0.Name = "txtADRname0"
        Me.txtADRname0.Size = New System.Drawing.Size(168, 22)
        Me.txtADRname0.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtADRname0, "相手の名前です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "送信には使用されません、単なるメモです")
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage4.Controls.Add(Me.lblTOCC34)
        Me.TabPage4.Controls.Add(Me.lblTOCC33)
        Me.TabPage4.Controls.Add(Me.lblTOCC32)
        Me.TabPage4.Controls.Add(Me.lblTOCC31)
        Me.TabPage4.Controls.Add(Me.lblTOCC30)
        Me.TabPage4.Controls.Add(Me.lblTOCC24)
        Me.TabPage4.Controls.Add(Me.lblTOCC23)
        Me.TabPage4.Controls.Add(Me.lblTOCC22)
        Me.TabPage4.Controls.Add(Me.lblTOCC21)
        Me.TabPage4.Controls.Add(Me.lblTOCC20)
        Me.TabPage4.Controls.Add(Me.lblTOCC14)
        Me.TabPage4.Controls.Add(Me.lblTOCC13)
        Me.TabPage4.Controls.Add(Me.lblTOCC12)
        Me.TabPage4.Controls.Add(Me.lblTOCC11)
        Me.TabPage4.Controls.Add(Me.lblTOCC10)
        Me.TabPage4.Controls.Add(Me.lblTOCC04)
        Me.TabPage4.Controls.Add(Me.lblTOCC03)
        Me.TabPage4.Controls.Add(Me.lblTOCC02)
        Me.TabPage4.Controls.Add(Me.lblTOCC01)
        Me.TabPage4.Controls.Add(Me.lblTOCC00)
        Me.TabPage4.Controls.Add(Me.Label96)
        Me.TabPage4.Controls.Add(Me.Label95)
        Me.TabPage4.Controls.Add(Me.Label94)
        Me.TabPage4.Controls.Add(Me.Label93)
        Me.TabPage4.Controls.Add(Me.Label59)
        Me.TabPage4.Controls.Add(Me.Label58)
        Me.TabPage4.Controls.Add(Me.Label57)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.cmbTrig3)
        Me.TabPage4.Controls.Add(Me.cmbTOCC34)
        Me.TabPage4.Controls.Add(Me.cmbTOCC33)
        Me.TabPage4.Controls.Add(Me.cmbTOCC32)
        Me.TabPage4.Controls.Add(Me.cmbTOCC31)
        Me.TabPage4.Controls.Add(Me.cmbTOCC30)
        Me.TabPage4.Controls.Add(Me.txtSubject3)
        Me.TabPage4.Controls.Add(Me.txtBody3)
        Me.TabPage4.Controls.Add(Me.Label55)
        Me.TabPage4.Controls.Add(Me.Label54)
        Me.TabPage4.Controls.Add(Me.Label53)
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.Controls.Add(Me.Label51)
        Me.TabPage4.Controls.Add(Me.Label50)
        Me.TabPage4.Controls.Add(Me.Label49)
        Me.TabPage4.Controls.Add(Me.Label48)
        Me.TabPage4.Controls.Add(Me.cmbTrig2)
        Me.TabPage4.Controls.Add(Me.cmbTrig1)
        Me.TabPage4.Controls.Add(Me.cmbTrig0)
        Me.TabPage4.Controls.Add(Me.cmbTOCC24)
        Me.TabPage4.Controls.Add(Me.cmbTOCC23)
        Me.TabPage4.Controls.Add(Me.cmbTOCC22)
        Me.TabPage4.Controls.Add(Me.cmbTOCC21)
        Me.TabPage4.Controls.Add(Me.cmbTOCC20)
        Me.TabPage4.Controls.Add(Me.cmbTOCC14)
        Me.TabPage4.Controls.Add(Me.cmbTOCC13)
        Me.TabPage4.Controls.Add(Me.cmbTOCC12)
        Me.TabPage4.Controls.Add(Me.cmbTOCC11)
        Me.TabPage4.Controls.Add(Me.cmbTOCC10)
        Me.TabPage4.Controls.Add(Me.cmbTOCC04)
        Me.TabPage4.Controls.Add(Me.cmbTOCC03)
        Me.TabPage4.Controls.Add(Me.cmbTOCC02)
        Me.TabPage4.Controls.Add(Me.cmbTOCC01)
        Me.TabPage4.Controls.Add(Me.cmbTOCC00)
        Me.TabPage4.Controls.Add(Me.txtSubject2)
        Me.TabPage4.Controls.Add(Me.txtSubject1)
        Me.TabPage4.Controls.Add(Me.txtSubject0)
        Me.TabPage4.Controls.Add(Me.txtBody2)
        Me.TabPage4.Controls.Add(Me.txtBody1)
        Me.TabPage4.Controls.Add(Me.txtBody0)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(602, 522)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "メール設定１"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'lblTOCC34
        '
        Me.lblTOCC34.AutoSize = True
        Me.lblTOCC34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC34.Location = New System.Drawing.Point(96, 487)
        Me.lblTOCC34.Name = "lblTOCC34"
        Me.lblTOCC34.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC34.TabIndex = 288
        Me.lblTOCC34.Text = "CC"
        '
        'lblTOCC33
        '
        Me.lblTOCC33.AutoSize = True
        Me.lblTOCC33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC33.Location = New System.Drawing.Point(96, 468)
        Me.lblTOCC33.Name = "lblTOCC33"
        Me.lblTOCC33.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC33.TabIndex = 287
        Me.lblTOCC33.Text = "CC"
        '
        'lblTOCC32
        '
        Me.lblTOCC32.AutoSize = True
        Me.lblTOCC32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC32.Location = New System.Drawing.Point(96, 448)
        Me.lblTOCC32.Name = "lblTOCC32"
        Me.lblTOCC32.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC32.TabIndex = 286
        Me.lblTOCC32.Text = "CC"
        '
        'lblTOCC31
        '
        Me.lblTOCC31.AutoSize = True
        Me.lblTOCC31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC31.Location = New System.Drawing.Point(96, 429)
        Me.lblTOCC31.Name = "lblTOCC31"
        Me.lblTOCC31.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC31.TabIndex = 285
        Me.lblTOCC31.Text = "CC"
        '
        'lblTOCC30
        '
        Me.lblTOCC30.AutoSize = True
        Me.lblTOCC30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC30.Location = New System.Drawing.Point(96, 408)
        Me.lblTOCC30.Name = "lblTOCC30"
        Me.lblTOCC30.Size = New System.Drawing.Size(24, 13)
        Me.lblTOCC30.TabIndex = 284
        Me.lblTOCC30.Text = "TO"
        '
        'lblTOCC24
        '
        Me.lblTOCC24.AutoSize = True
        Me.lblTOCC24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC24.Location = New System.Drawing.Point(96, 378)
        Me.lblTOCC24.Name = "lblTOCC24"
        Me.lblTOCC24.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC24.TabIndex = 283
        Me.lblTOCC24.Text = "CC"
        '
        'lblTOCC23
        '
        Me.lblTOCC23.AutoSize = True
        Me.lblTOCC23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC23.Location = New System.Drawing.Point(96, 359)
        Me.lblTOCC23.Name = "lblTOCC23"
        Me.lblTOCC23.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC23.TabIndex = 282
        Me.lblTOCC23.Text = "CC"
        '
        'lblTOCC22
        '
        Me.lblTOCC22.AutoSize = True
        Me.lblTOCC22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC22.Location = New System.Drawing.Point(96, 339)
        Me.lblTOCC22.Name = "lblTOCC22"
        Me.lblTOCC22.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC22.TabIndex = 281
        Me.lblTOCC22.Text = "CC"
        '
        'lblTOCC21
        '
        Me.lblTOCC21.AutoSize = True
        Me.lblTOCC21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC21.Location = New System.Drawing.Point(96, 320)
        Me.lblTOCC21.Name = "lblTOCC21"
        Me.lblTOCC21.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC21.TabIndex = 280
        Me.lblTOCC21.Text = "CC"
        '
        'lblTOCC20
        '
        Me.lblTOCC20.AutoSize = True
        Me.lblTOCC20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC20.Location = New System.Drawing.Point(96, 299)
        Me.lblTOCC20.Name = "lblTOCC20"
        Me.lblTOCC20.Size = New System.Drawing.Size(24, 13)
        Me.lblTOCC20.TabIndex = 279
        Me.lblTOCC20.Text = "TO"
        '
        'lblTOCC14
        '
        Me.lblTOCC14.AutoSize = True
        Me.lblTOCC14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC14.Location = New System.Drawing.Point(96, 262)
        Me.lblTOCC14.Name = "lblTOCC14"
        Me.lblTOCC14.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC14.TabIndex = 278
        Me.lblTOCC14.Text = "CC"
        '
        'lblTOCC13
        '
        Me.lblTOCC13.AutoSize = True
        Me.lblTOCC13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC13.Location = New System.Drawing.Point(96, 243)
        Me.lblTOCC13.Name = "lblTOCC13"
        Me.lblTOCC13.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC13.TabIndex = 277
        Me.lblTOCC13.Text = "CC"
        '
        'lblTOCC12
        '
        Me.lblTOCC12.AutoSize = True
        Me.lblTOCC12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC12.Location = New System.Drawing.Point(96, 223)
        Me.lblTOCC12.Name = "lblTOCC12"
        Me.lblTOCC12.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC12.TabIndex = 276
        Me.lblTOCC12.Text = "CC"
        '
        'lblTOCC11
        '
        Me.lblTOCC11.AutoSize = True
        Me.lblTOCC11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC11.Location = New System.Drawing.Point(96, 204)
        Me.lblTOCC11.Name = "lblTOCC11"
        Me.lblTOCC11.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC11.TabIndex = 275
        Me.lblTOCC11.Text = "CC"
        '
        'lblTOCC10
        '
        Me.lblTOCC10.AutoSize = True
        Me.lblTOCC10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC10.Location = New System.Drawing.Point(96, 183)
        Me.lblTOCC10.Name = "lblTOCC10"
        Me.lblTOCC10.Size = New System.Drawing.Size(24, 13)
        Me.lblTOCC10.TabIndex = 274
        Me.lblTOCC10.Text = "TO"
        '
        'lblTOCC04
        '
        Me.lblTOCC04.AutoSize = True
        Me.lblTOCC04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC04.Location = New System.Drawing.Point(96, 151)
        Me.lblTOCC04.Name = "lblTOCC04"
        Me.lblTOCC04.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC04.TabIndex = 273
        Me.lblTOCC04.Text = "CC"
        '
        'lblTOCC03
        '
        Me.lblTOCC03.AutoSize = True
        Me.lblTOCC03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC03.Location = New System.Drawing.Point(96, 132)
        Me.lblTOCC03.Name = "lblTOCC03"
        Me.lblTOCC03.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC03.TabIndex = 272
        Me.lblTOCC03.Text = "CC"
        '
        'lblTOCC02
        '
        Me.lblTOCC02.AutoSize = True
        Me.lblTOCC02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC02.Location = New System.Drawing.Point(96, 112)
        Me.lblTOCC02.Name = "lblTOCC02"
        Me.lblTOCC02.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC02.TabIndex = 271
        Me.lblTOCC02.Text = "CC"
        '
        'lblTOCC01
        '
        Me.lblTOCC01.AutoSize = True
        Me.lblTOCC01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC01.Location = New System.Drawing.Point(96, 93)
        Me.lblTOCC01.Name = "lblTOCC01"
        Me.lblTOCC01.Size = New System.Drawing.Size(25, 13)
        Me.lblTOCC01.TabIndex = 270
        Me.lblTOCC01.Text = "CC"
        '
        'lblTOCC00
        '
        Me.lblTOCC00.AutoSize = True
        Me.lblTOCC00.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTOCC00.Location = New System.Drawing.Point(96, 75)
        Me.lblTOCC00.Name = "lblTOCC00"
        Me.lblTOCC00.Size = New System.Drawing.Size(24, 13)
        Me.lblTOCC00.TabIndex = 269
        Me.lblTOCC00.Text = "TO"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(49, 409)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(22, 23)
        Me.Label96.TabIndex = 268
        Me.Label96.Text = "4"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(49, 300)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(22, 23)
        Me.Label95.TabIndex = 267
        Me.Label95.Text = "3"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(49, 185)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(22, 23)
        Me.Label94.TabIndex = 266
        Me.Label94.Text = "2"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(49, 74)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(22, 23)
        Me.Label93.TabIndex = 265
        Me.Label93.Text = "1"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(230, 442)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(22, 35)
        Me.Label59.TabIndex = 247
        Me.Label59.Text = "本文"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(260, 408)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(33, 13)
        Me.Label58.TabIndex = 246
        Me.Label58.Text = "題名"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(260, 295)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(33, 13)
        Me.Label57.TabIndex = 245
        Me.Label57.Text = "題名"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(260, 183)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(33, 13)
        Me.Label56.TabIndex = 244
        Me.Label56.Text = "題名"
        '
        'cmbTrig3
        '
        Me.cmbTrig3.FormattingEnabled = True
        Me.cmbTrig3.Location = New System.Drawing.Point(18, 439)
        Me.cmbTrig3.Name = "cmbTrig3"
        Me.cmbTrig3.Size = New System.Drawing.Size(76, 20)
        Me.cmbTrig3.TabIndex = 25
        '
        'cmbTOCC34
        '
        Me.cmbTOCC34.FormattingEnabled = True
        Me.cmbTOCC34.Location = New System.Drawing.Point(125, 487)
        Me.cmbTOCC34.Name = "cmbTOCC34"
        Me.cmbTOCC34.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC34.TabIndex = 30
        '
        'cmbTOCC33
        '
        Me.cmbTOCC33.FormattingEnabled = True
        Me.cmbTOCC33.Location = New System.Drawing.Point(125, 466)
        Me.cmbTOCC33.Name = "cmbTOCC33"
        Me.cmbTOCC33.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC33.TabIndex = 29
        '
        'cmbTOCC32
        '
        Me.cmbTOCC32.FormattingEnabled = True
        Me.cmbTOCC32.Location = New System.Drawing.Point(125, 446)
        Me.cmbTOCC32.Name = "cmbTOCC32"
        Me.cmbTOCC32.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC32.TabIndex = 28
        '
        'cmbTOCC31
        '
        Me.cmbTOCC31.FormattingEnabled = True
        Me.cmbTOCC31.Location = New System.Drawing.Point(125, 425)
        Me.cmbTOCC31.Name = "cmbTOCC31"
        Me.cmbTOCC31.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC31.TabIndex = 27
        '
        'cmbTOCC30
        '
        Me.cmbTOCC30.FormattingEnabled = True
        Me.cmbTOCC30.Location = New System.Drawing.Point(125, 405)
        Me.cmbTOCC30.Name = "cmbTOCC30"
        Me.cmbTOCC30.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC30.TabIndex = 26
        '
        'txtSubject3
        '
        Me.txtSubject3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubject3.Location = New System.Drawing.Point(304, 401)
        Me.txtSubject3.MaxLength = 62
        Me.txtSubject3.Name = "txtSubject3"
        Me.txtSubject3.Size = New System.Drawing.Size(281, 20)
        Me.txtSubject3.TabIndex = 31
        '
        'txtBody3
        '
        Me.txtBody3.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!)
        Me.txtBody3.Location = New System.Drawing.Point(253, 423)
        Me.txtBody3.MaxLength = MAXLENMES
        Me.txtBody3.Multiline = True
        Me.txtBody3.Name = "txtBody3"
        Me.txtBody3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody3.Size = New System.Drawing.Size(332, 84)
        Me.txtBody3.TabIndex = 32
        Me.txtBody3.Text = "４つ目のＳＷによる送信です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MAX半角200文字です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(242, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(343, 43)
        Me.Label55.TabIndex = 220
        Me.Label55.Text = "題名は、英数字62文字/漢字31文字です。本文は、英数字200文字/漢字100文字まで設定できます。ONとはSWが入る意味で、電圧的にはLOWです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label54.Location = New System.Drawing.Point(29, 14)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(175, 16)
        Me.Label54.TabIndex = 219
        Me.Label54.Text = "デジタルポート設定  1/2"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(45, 51)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(34, 13)
        Me.Label53.TabIndex = 218
        Me.Label53.Text = "トリガ"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(143, 51)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 13)
        Me.Label52.TabIndex = 217
        Me.Label52.Text = "宛先"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(230, 327)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(22, 35)
        Me.Label51.TabIndex = 216
        Me.Label51.Text = "本文"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(230, 220)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 35)
        Me.Label50.TabIndex = 215
        Me.Label50.Text = "本文"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(230, 108)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(22, 35)
        Me.Label49.TabIndex = 214
        Me.Label49.Text = "本文"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(260, 72)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 13)
        Me.Label48.TabIndex = 213
        Me.Label48.Text = "題名"
        '
        'cmbTrig2
        '
        Me.cmbTrig2.FormattingEnabled = True
        Me.cmbTrig2.Location = New System.Drawing.Point(18, 331)
        Me.cmbTrig2.Name = "cmbTrig2"
        Me.cmbTrig2.Size = New System.Drawing.Size(76, 20)
        Me.cmbTrig2.TabIndex = 17
        '
        'cmbTrig1
        '
        Me.cmbTrig1.FormattingEnabled = True
        Me.cmbTrig1.Location = New System.Drawing.Point(18, 218)
        Me.cmbTrig1.Name = "cmbTrig1"
        Me.cmbTrig1.Size = New System.Drawing.Size(76, 20)
        Me.cmbTrig1.TabIndex = 9
        '
        'cmbTrig0
        '
        Me.cmbTrig0.FormattingEnabled = True
        Me.cmbTrig0.Location = New System.Drawing.Point(19, 107)
        Me.cmbTrig0.Name = "cmbTrig0"
        Me.cmbTrig0.Size = New System.Drawing.Size(76, 20)
        Me.cmbTrig0.TabIndex = 1
        '
        'cmbTOCC24
        '
        Me.cmbTOCC24.FormattingEnabled = True
        Me.cmbTOCC24.Location = New System.Drawing.Point(125, 373)
        Me.cmbTOCC24.Name = "cmbTOCC24"
        Me.cmbTOCC24.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC24.TabIndex = 22
        '
        'cmbTOCC23
        '
        Me.cmbTOCC23.FormattingEnabled = True
        Me.cmbTOCC23.Location = New System.Drawing.Point(125, 352)
        Me.cmbTOCC23.Name = "cmbTOCC23"
        Me.cmbTOCC23.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC23.TabIndex = 21
        '
        'cmbTOCC22
        '
        Me.cmbTOCC22.FormattingEnabled = True
        Me.cmbTOCC22.Location = New System.Drawing.Point(125, 332)
        Me.cmbTOCC22.Name = "cmbTOCC22"
        Me.cmbTOCC22.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC22.TabIndex = 20
        '
        'cmbTOCC21
        '
        Me.cmbTOCC21.FormattingEnabled = True
        Me.cmbTOCC21.Location = New System.Drawing.Point(125, 311)
        Me.cmbTOCC21.Name = "cmbTOCC21"
        Me.cmbTOCC21.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC21.TabIndex = 19
        '
        'cmbTOCC20
        '
        Me.cmbTOCC20.FormattingEnabled = True
        Me.cmbTOCC20.Location = New System.Drawing.Point(125, 291)
        Me.cmbTOCC20.Name = "cmbTOCC20"
        Me.cmbTOCC20.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC20.TabIndex = 18
        '
        'cmbTOCC14
        '
        Me.cmbTOCC14.FormattingEnabled = True
        Me.cmbTOCC14.Location = New System.Drawing.Point(125, 260)
        Me.cmbTOCC14.Name = "cmbTOCC14"
        Me.cmbTOCC14.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC14.TabIndex = 14
        '
        'cmbTOCC13
        '
        Me.cmbTOCC13.FormattingEnabled = True
        Me.cmbTOCC13.Location = New System.Drawing.Point(125, 239)
        Me.cmbTOCC13.Name = "cmbTOCC13"
        Me.cmbTOCC13.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC13.TabIndex = 13
        '
        'cmbTOCC12
        '
        Me.cmbTOCC12.FormattingEnabled = True
        Me.cmbTOCC12.Location = New System.Drawing.Point(125, 219)
        Me.cmbTOCC12.Name = "cmbTOCC12"
        Me.cmbTOCC12.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC12.TabIndex = 12
        '
        'cmbTOCC11
        '
        Me.cmbTOCC11.FormattingEnabled = True
        Me.cmbTOCC11.Location = New System.Drawing.Point(125, 198)
        Me.cmbTOCC11.Name = "cmbTOCC11"
        Me.cmbTOCC11.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC11.TabIndex = 11
        '
        'cmbTOCC10
        '
        Me.cmbTOCC10.FormattingEnabled = True
        Me.cmbTOCC10.Location = New System.Drawing.Point(125, 178)
        Me.cmbTOCC10.Name = "cmbTOCC10"
        Me.cmbTOCC10.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC10.TabIndex = 10
        '
        'cmbTOCC04
        '
        Me.cmbTOCC04.FormattingEnabled = True
        Me.cmbTOCC04.Location = New System.Drawing.Point(125, 149)
        Me.cmbTOCC04.Name = "cmbTOCC04"
        Me.cmbTOCC04.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC04.TabIndex = 6
        '
        'cmbTOCC03
        '
        Me.cmbTOCC03.FormattingEnabled = True
        Me.cmbTOCC03.Location = New System.Drawing.Point(125, 128)
        Me.cmbTOCC03.Name = "cmbTOCC03"
        Me.cmbTOCC03.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC03.TabIndex = 5
        '
        'cmbTOCC02
        '
        Me.cmbTOCC02.FormattingEnabled = True
        Me.cmbTOCC02.Location = New System.Drawing.Point(125, 108)
        Me.cmbTOCC02.Name = "cmbTOCC02"
        Me.cmbTOCC02.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC02.TabIndex = 4
        '
        'cmbTOCC01
        '
        Me.cmbTOCC01.FormattingEnabled = True
        Me.cmbTOCC01.Location = New System.Drawing.Point(125, 87)
        Me.cmbTOCC01.Name = "cmbTOCC01"
        Me.cmbTOCC01.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC01.TabIndex = 3
        '
        'cmbTOCC00
        '
        Me.cmbTOCC00.FormattingEnabled = True
        Me.cmbTOCC00.Location = New System.Drawing.Point(125, 67)
        Me.cmbTOCC00.Name = "cmbTOCC00"
        Me.cmbTOCC00.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC00.TabIndex = 2
        '
        'txtSubject2
        '
        Me.txtSubject2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubject2.Location = New System.Drawing.Point(304, 288)
        Me.txtSubject2.MaxLength = 62
        Me.txtSubject2.Name = "txtSubject2"
        Me.txtSubject2.Size = New System.Drawing.Size(283, 20)
        Me.txtSubject2.TabIndex = 23
        '
        'txtSubject1
        '
        Me.txtSubject1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubject1.Location = New System.Drawing.Point(304, 176)
        Me.txtSubject1.MaxLength = 62
        Me.txtSubject1.Name = "txtSubject1"
        Me.txtSubject1.Size = New System.Drawing.Size(283, 20)
        Me.txtSubject1.TabIndex = 15
        '
        'txtSubject0
        '
        Me.txtSubject0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubject0.Location = New System.Drawing.Point(304, 65)
        Me.txtSubject0.MaxLength = 62
        Me.txtSubject0.Name = "txtSubject0"
        Me.txtSubject0.Size = New System.Drawing.Size(283, 20)
        Me.txtSubject0.TabIndex = 7
        '
        'txtBody2
        '
        Me.txtBody2.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!)
        Me.txtBody2.Location = New System.Drawing.Point(253, 309)
        Me.txtBody2.MaxLength = MAXLENMES
        Me.txtBody2.Multiline = True
        Me.txtBody2.Name = "txtBody2"
        Me.txtBody2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody2.Size = New System.Drawing.Size(334, 84)
        Me.txtBody2.TabIndex = 24
        Me.txtBody2.Text = "３つめのSWが押されたことに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よって送信しました。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtBody1
        '
        Me.txtBody1.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!)
        Me.txtBody1.Location = New System.Drawing.Point(253, 198)
        Me.txtBody1.MaxLength = MAXLENMES
        Me.txtBody1.Multiline = True
        Me.txtBody1.Name = "txtBody1"
        Me.txtBody1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody1.Size = New System.Drawing.Size(334, 84)
        Me.txtBody1.TabIndex = 16
        Me.txtBody1.Text = "これも、試験端末のSW2の押し下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "げで送信し" & _
                    "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtBody0
        '
        Me.txtBody0.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!)
        Me.txtBody0.Location = New System.Drawing.Point(253, 86)
        Me.txtBody0.MaxLength = MAXLENMES
        Me.txtBody0.Multiline = True
        Me.txtBody0.Name = "txtBody0"
        Me.txtBody0.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody0.Size = New System.Drawing.Size(334, 84)
        Me.txtBody0.TabIndex = 8
        Me.txtBody0.Text = "これは、ディバッグ中の端末からの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "送信です。SW1 です" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage5.Controls.Add(Me.Label97)
        Me.TabPage5.Controls.Add(Me.Label98)
        Me.TabPage5.Controls.Add(Me.Label99)
        Me.TabPage5.Controls.Add(Me.Label100)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Controls.Add(Me.Label89)
        Me.TabPage5.Controls.Add(Me.Label90)
        Me.TabPage5.Controls.Add(Me.Label91)
        Me.TabPage5.Controls.Add(Me.Label84)
        Me.TabPage5.Controls.Add(Me.Label85)
        Me.TabPage5.Controls.Add(Me.Label86)
        Me.TabPage5.Controls.Add(Me.Label87)
        Me.TabPage5.Controls.Add(Me.lblTOCC74)
        Me.TabPage5.Controls.Add(Me.lblTOCC73)
        Me.TabPage5.Controls.Add(Me.lblTOCC72)
        Me.TabPage5.Controls.Add(Me.lblTOCC71)
        Me.TabPage5.Controls.Add(Me.lblTOCC70)
        Me.TabPage5.Controls.Add(Me.lblTOCC64)
        Me.TabPage5.Controls.Add(Me.lblTOCC63)
    End Sub


End Class
