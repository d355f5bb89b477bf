Partial Public Class frmSetMain
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetMain))
        '
        'TabPage5
        '
        TabPage5.Controls.Add(lblTOCC62)
        TabPage5.Controls.Add(lblTOCC61)
        TabPage5.Controls.Add(lblTOCC60)
        TabPage5.Controls.Add(lblTOCC54)
        TabPage5.Controls.Add(lblTOCC53)
        TabPage5.Controls.Add(lblTOCC52)
        TabPage5.Controls.Add(lblTOCC51)
        TabPage5.Controls.Add(lblTOCC50)
        TabPage5.Controls.Add(lblTOCC44)
        TabPage5.Controls.Add(lblTOCC43)
        TabPage5.Controls.Add(lblTOCC42)
        TabPage5.Controls.Add(lblTOCC41)
        TabPage5.Controls.Add(lblTOCC40)
        TabPage5.Controls.Add(Label60)
        TabPage5.Controls.Add(Label61)
        TabPage5.Controls.Add(Label62)
        TabPage5.Controls.Add(Label63)
        TabPage5.Controls.Add(cmbTrig7)
        TabPage5.Controls.Add(cmbTrig6)
        TabPage5.Controls.Add(cmbTOCC74)
        TabPage5.Controls.Add(cmbTOCC73)
        TabPage5.Controls.Add(cmbTOCC72)
        TabPage5.Controls.Add(cmbTOCC71)
        TabPage5.Controls.Add(cmbTOCC70)
        TabPage5.Controls.Add(cmbTOCC64)
        TabPage5.Controls.Add(cmbTOCC63)
        TabPage5.Controls.Add(cmbTOCC62)
        TabPage5.Controls.Add(cmbTOCC61)
        TabPage5.Controls.Add(cmbTOCC60)
        TabPage5.Controls.Add(txtSubject7)
        TabPage5.Controls.Add(txtSubject6)
        TabPage5.Controls.Add(txtBody7)
        TabPage5.Controls.Add(txtBody6)
        TabPage5.Controls.Add(cmbTrig5)
        TabPage5.Controls.Add(cmbTrig4)
        TabPage5.Controls.Add(cmbTOCC54)
        TabPage5.Controls.Add(cmbTOCC53)
        TabPage5.Controls.Add(cmbTOCC52)
        TabPage5.Controls.Add(cmbTOCC51)
        TabPage5.Controls.Add(cmbTOCC50)
        TabPage5.Controls.Add(cmbTOCC44)
        TabPage5.Controls.Add(cmbTOCC43)
        TabPage5.Controls.Add(cmbTOCC42)
        TabPage5.Controls.Add(cmbTOCC41)
        TabPage5.Controls.Add(cmbTOCC40)
        TabPage5.Controls.Add(txtSubject5)
        TabPage5.Controls.Add(txtSubject4)
        TabPage5.Controls.Add(txtBody5)
        TabPage5.Controls.Add(txtBody4)
        TabPage5.Location = New System.Drawing.Point(4, 22)
        TabPage5.Name = "TabPage5"
        TabPage5.Size = New System.Drawing.Size(602, 522)
        TabPage5.TabIndex = 4
        TabPage5.Text = "メール設定2"
        '
        'Label97
        '
        Label97.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label97.Location = New System.Drawing.Point(49, 409)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(22, 23)
        Label97.TabIndex = 275
        Label97.Text = "8"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label98.Location = New System.Drawing.Point(49, 300)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(22, 23)
        Label98.TabIndex = 274
        Label98.Text = "7"
        Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label99.Location = New System.Drawing.Point(49, 185)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(22, 23)
        Label99.TabIndex = 273
        Label99.Text = "6"
        Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Label100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label100.Location = New System.Drawing.Point(49, 74)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(22, 23)
        Label100.TabIndex = 272
        Label100.Text = "5"
        Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label88.Location = New System.Drawing.Point(260, 408)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(33, 13)
        Label88.TabIndex = 271
        Label88.Text = "題名"
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label89.Location = New System.Drawing.Point(260, 295)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(33, 13)
        Label89.TabIndex = 270
        Label89.Text = "題名"
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label90.Location = New System.Drawing.Point(260, 183)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(33, 13)
        Label90.TabIndex = 269
        Label90.Text = "題名"
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label91.Location = New System.Drawing.Point(260, 72)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(33, 13)
        Label91.TabIndex = 268
        Label91.Text = "題名"
        '
        'Label84
        '
        Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label84.Location = New System.Drawing.Point(230, 442)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(22, 35)
        Label84.TabIndex = 267
        Label84.Text = "本文"
        Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label85.Location = New System.Drawing.Point(230, 327)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(22, 35)
        Label85.TabIndex = 266
        Label85.Text = "本文"
        Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label86.Location = New System.Drawing.Point(230, 220)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(22, 35)
        Label86.TabIndex = 265
        Label86.Text = "本文"
        Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label87.Location = New System.Drawing.Point(230, 108)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(22, 35)
        Label87.TabIndex = 264
        Label87.Text = "本文"
        Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTOCC74
        '
        lblTOCC74.AutoSize = True
        lblTOCC74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC74.Location = New System.Drawing.Point(98, 486)
        lblTOCC74.Name = "lblTOCC74"
        lblTOCC74.Size = New System.Drawing.Size(25, 13)
        lblTOCC74.TabIndex = 263
        lblTOCC74.Text = "CC"
        '
        'lblTOCC73
        '
        lblTOCC73.AutoSize = True
        lblTOCC73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC73.Location = New System.Drawing.Point(98, 467)
        lblTOCC73.Name = "lblTOCC73"
        lblTOCC73.Size = New System.Drawing.Size(25, 13)
        lblTOCC73.TabIndex = 262
        lblTOCC73.Text = "CC"
        '
        'lblTOCC72
        '
        lblTOCC72.AutoSize = True
        lblTOCC72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC72.Location = New System.Drawing.Point(98, 447)
        lblTOCC72.Name = "lblTOCC72"
        lblTOCC72.Size = New System.Drawing.Size(25, 13)
        lblTOCC72.TabIndex = 261
        lblTOCC72.Text = "CC"
        '
        'lblTOCC71
        '
        lblTOCC71.AutoSize = True
        lblTOCC71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC71.Location = New System.Drawing.Point(98, 428)
        lblTOCC71.Name = "lblTOCC71"
        lblTOCC71.Size = New System.Drawing.Size(25, 13)
        lblTOCC71.TabIndex = 260
        lblTOCC71.Text = "CC"
        '
        'lblTOCC70
        '
        lblTOCC70.AutoSize = True
        lblTOCC70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC70.Location = New System.Drawing.Point(98, 407)
        lblTOCC70.Name = "lblTOCC70"
        lblTOCC70.Size = New System.Drawing.Size(24, 13)
        lblTOCC70.TabIndex = 259
        lblTOCC70.Text = "TO"
        '
        'lblTOCC64
        '
        lblTOCC64.AutoSize = True
        lblTOCC64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC64.Location = New System.Drawing.Point(98, 377)
        lblTOCC64.Name = "lblTOCC64"
        lblTOCC64.Size = New System.Drawing.Size(25, 13)
        lblTOCC64.TabIndex = 258
        lblTOCC64.Text = "CC"
        '
        'lblTOCC63
        '
        lblTOCC63.AutoSize = True
        lblTOCC63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC63.Location = New System.Drawing.Point(98, 358)
        lblTOCC63.Name = "lblTOCC63"
        lblTOCC63.Size = New System.Drawing.Size(25, 13)
        lblTOCC63.TabIndex = 257
        lblTOCC63.Text = "CC"
        '
        'lblTOCC62
        '
        lblTOCC62.AutoSize = True
        lblTOCC62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC62.Location = New System.Drawing.Point(98, 338)
        lblTOCC62.Name = "lblTOCC62"
        lblTOCC62.Size = New System.Drawing.Size(25, 13)
        lblTOCC62.TabIndex = 256
        lblTOCC62.Text = "CC"
        '
        'lblTOCC61
        '
        lblTOCC61.AutoSize = True
        lblTOCC61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC61.Location = New System.Drawing.Point(98, 319)
        lblTOCC61.Name = "lblTOCC61"
        lblTOCC61.Size = New System.Drawing.Size(25, 13)
        lblTOCC61.TabIndex = 255
        lblTOCC61.Text = "CC"
        '
        'lblTOCC60
        '
        lblTOCC60.AutoSize = True
        lblTOCC60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC60.Location = New System.Drawing.Point(98, 298)
        lblTOCC60.Name = "lblTOCC60"
        lblTOCC60.Size = New System.Drawing.Size(24, 13)
        lblTOCC60.TabIndex = 254
        lblTOCC60.Text = "TO"
        '
        'lblTOCC54
        '
        lblTOCC54.AutoSize = True
        lblTOCC54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC54.Location = New System.Drawing.Point(98, 261)
        lblTOCC54.Name = "lblTOCC54"
        lblTOCC54.Size = New System.Drawing.Size(25, 13)
        lblTOCC54.TabIndex = 253
        lblTOCC54.Text = "CC"
        '
        'lblTOCC53
        '
        lblTOCC53.AutoSize = True
        lblTOCC53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC53.Location = New System.Drawing.Point(98, 242)
        lblTOCC53.Name = "lblTOCC53"
        lblTOCC53.Size = New System.Drawing.Size(25, 13)
        lblTOCC53.TabIndex = 252
        lblTOCC53.Text = "CC"
        '
        'lblTOCC52
        '
        lblTOCC52.AutoSize = True
        lblTOCC52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC52.Location = New System.Drawing.Point(98, 222)
        lblTOCC52.Name = "lblTOCC52"
        lblTOCC52.Size = New System.Drawing.Size(25, 13)
        lblTOCC52.TabIndex = 251
        lblTOCC52.Text = "CC"
        '
        'lblTOCC51
        '
        lblTOCC51.AutoSize = True
        lblTOCC51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC51.Location = New System.Drawing.Point(98, 203)
        lblTOCC51.Name = "lblTOCC51"
        lblTOCC51.Size = New System.Drawing.Size(25, 13)
        lblTOCC51.TabIndex = 250
        lblTOCC51.Text = "CC"
        '
        'lblTOCC50
        '
        lblTOCC50.AutoSize = True
        lblTOCC50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC50.Location = New System.Drawing.Point(98, 182)
        lblTOCC50.Name = "lblTOCC50"
        lblTOCC50.Size = New System.Drawing.Size(24, 13)
        lblTOCC50.TabIndex = 249
        lblTOCC50.Text = "TO"
        '
        'lblTOCC44
        '
        lblTOCC44.AutoSize = True
        lblTOCC44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC44.Location = New System.Drawing.Point(98, 150)
        lblTOCC44.Name = "lblTOCC44"
        lblTOCC44.Size = New System.Drawing.Size(25, 13)
        lblTOCC44.TabIndex = 248
        lblTOCC44.Text = "CC"
        '
        'lblTOCC43
        '
        lblTOCC43.AutoSize = True
        lblTOCC43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC43.Location = New System.Drawing.Point(98, 131)
        lblTOCC43.Name = "lblTOCC43"
        lblTOCC43.Size = New System.Drawing.Size(25, 13)
        lblTOCC43.TabIndex = 247
        lblTOCC43.Text = "CC"
        '
        'lblTOCC42
        '
        lblTOCC42.AutoSize = True
        lblTOCC42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC42.Location = New System.Drawing.Point(98, 111)
        lblTOCC42.Name = "lblTOCC42"
        lblTOCC42.Size = New System.Drawing.Size(25, 13)
        lblTOCC42.TabIndex = 246
        lblTOCC42.Text = "CC"
        '
        'lblTOCC41
        '
        lblTOCC41.AutoSize = True
        lblTOCC41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC41.Location = New System.Drawing.Point(98, 92)
        lblTOCC41.Name = "lblTOCC41"
        lblTOCC41.Size = New System.Drawing.Size(25, 13)
        lblTOCC41.TabIndex = 245
        lblTOCC41.Text = "CC"
        '
        'lblTOCC40
        '
        lblTOCC40.AutoSize = True
        lblTOCC40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTOCC40.Location = New System.Drawing.Point(98, 74)
        lblTOCC40.Name = "lblTOCC40"
        lblTOCC40.Size = New System.Drawing.Size(24, 13)
        lblTOCC40.TabIndex = 244
        lblTOCC40.Text = "TO"
        '
        'Label60
        '
        Label60.Location = New System.Drawing.Point(242, 12)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(339, 43)
        Label60.TabIndex = 224
        Label60.Text = "題名は、英数字62文字/漢字31文字です。本文は、英数字200文字/漢字100文字まで設定できます。ONとはSWが入る意味で、電圧的にはLOWです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label61.ForeColor = System.Drawing.Color.DarkGreen
        Label61.Location = New System.Drawing.Point(29, 14)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(175, 16)
        Label61.TabIndex = 223
        Label61.Text = "デジタルポート設定  2/2"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label62.Location = New System.Drawing.Point(45, 51)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(34, 13)
        Label62.TabIndex = 222
        Label62.Text = "トリガ"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label63.Location = New System.Drawing.Point(143, 51)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(33, 13)
        Label63.TabIndex = 221
        Label63.Text = "宛先"
        '
        'cmbTrig7
        '
        cmbTrig7.FormattingEnabled = True
        cmbTrig7.Location = New System.Drawing.Point(17, 437)
        cmbTrig7.Name = "cmbTrig7"
        cmbTrig7.Size = New System.Drawing.Size(76, 20)
        cmbTrig7.TabIndex = 25
        '
        'cmbTrig6
        '
        cmbTrig6.FormattingEnabled = True
        cmbTrig6.Location = New System.Drawing.Point(17, 324)
        cmbTrig6.Name = "cmbTrig6"
        cmbTrig6.Size = New System.Drawing.Size(76, 20)
        cmbTrig6.TabIndex = 17
        '
        'cmbTOCC74
        '
        cmbTOCC74.FormattingEnabled = True
        cmbTOCC74.Location = New System.Drawing.Point(125, 485)
        cmbTOCC74.Name = "cmbTOCC74"
        cmbTOCC74.Size = New System.Drawing.Size(103, 20)
        cmbTOCC74.TabIndex = 30
        '
        'cmbTOCC73
        '
        cmbTOCC73.FormattingEnabled = True
        cmbTOCC73.Location = New System.Drawing.Point(125, 464)
        cmbTOCC73.Name = "cmbTOCC73"
        cmbTOCC73.Size = New System.Drawing.Size(103, 20)
        cmbTOCC73.TabIndex = 29
        '
        'cmbTOCC72
        '
        cmbTOCC72.FormattingEnabled = True
        cmbTOCC72.Location = New System.Drawing.Point(125, 444)
        cmbTOCC72.Name = "cmbTOCC72"
        cmbTOCC72.Size = New System.Drawing.Size(103, 20)
        cmbTOCC72.TabIndex = 28
        '
        'cmbTOCC71
        '
        cmbTOCC71.FormattingEnabled = True
        cmbTOCC71.Location = New System.Drawing.Point(125, 423)
        cmbTOCC71.Name = "cmbTOCC71"
        cmbTOCC71.Size = New System.Drawing.Size(103, 20)
        cmbTOCC71.TabIndex = 27
        '
        'cmbTOCC70
        '
        cmbTOCC70.FormattingEnabled = True
        cmbTOCC70.Location = New System.Drawing.Point(125, 403)
        cmbTOCC70.Name = "cmbTOCC70"
        cmbTOCC70.Size = New System.Drawing.Size(103, 20)
        cmbTOCC70.TabIndex = 26
        '
        'cmbTOCC64
        '
        cmbTOCC64.FormattingEnabled = True
        cmbTOCC64.Location = New System.Drawing.Point(125, 372)
        cmbTOCC64.Name = "cmbTOCC64"
        cmbTOCC64.Size = New System.Drawing.Size(103, 20)
        cmbTOCC64.TabIndex = 22
        '
        'cmbTOCC63
        '
        cmbTOCC63.FormattingEnabled = True
        cmbTOCC63.Location = New System.Drawing.Point(125, 351)
        cmbTOCC63.Name = "cmbTOCC63"
        cmbTOCC63.Size = New System.Drawing.Size(103, 20)
        cmbTOCC63.TabIndex = 21
        '
        'cmbTOCC62
        '
        cmbTOCC62.FormattingEnabled = True
        cmbTOCC62.Location = New System.Drawing.Point(125, 331)
        cmbTOCC62.Name = "cmbTOCC62"
        cmbTOCC62.Size = New System.Drawing.Size(103, 20)
        cmbTOCC62.TabIndex = 20
        '
        'cmbTOCC61
        '
        cmbTOCC61.FormattingEnabled = True
        cmbTOCC61.Location = New System.Drawing.Point(125, 310)
        cmbTOCC61.Name = "cmbTOCC61"
        cmbTOCC61.Size = New System.Drawing.Size(103, 20)
        cmbTOCC61.TabIndex = 19
        '
        'cmbTOCC60
        '
        cmbTOCC60.FormattingEnabled = True
        cmbTOCC60.Location = New System.Drawing.Point(125, 290)
        cmbTOCC60.Name = "cmbTOCC60"
        cmbTOCC60.Size = New System.Drawing.Size(103, 20)
        cmbTOCC60.TabIndex = 18
        '
        'txtSubject7
        '
        txtSubject7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtSubject7.Location = New System.Drawing.Point(309, 402)
        txtSubject7.MaxLength = 62
        txtSubject7.Name = "txtSubject7"
        txtSubject7.Size = New System.Drawing.Size(283, 20)
        txtSubject7.TabIndex = 31
        '
        'txtSubject6
        '
        txtSubject6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtSubject6.Location = New System.Drawing.Point(309, 289)
        txtSubject6.MaxLength = 62
        txtSubject6.Name = "txtSubject6"
        txtSubject6.Size = New System.Drawing.Size(283, 20)
        txtSubject6.TabIndex = 23
        '
        'txtBody7
        '
        txtBody7.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!)
        txtBody7.Location = New System.Drawing.Point(258, 424)
        txtBody7.MaxLength = MAXLENMES
        txtBody7.Multiline = True
        txtBody7.Name = "txtBody7"
        txtBody7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        txtBody7.Size = New System.Drawing.Size(334, 84)
        txtBody7.TabIndex = 32
        txtBody7.Text = "８つ目のＳＷによる送信です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MAX半角200文字です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtBody6
        '
        txtBody6.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!)
        txtBody6.Location = New System.Drawing.Point(258, 310)
        txtBody6.MaxLength = MAXLENMES
        txtBody6.Multiline = True
        txtBody6.Name = "txtBody6"
        txtBody6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        txtBody6.Size = New System.Drawing.Size(334, 84)
        txtBody6.TabIndex = 24
        txtBody6.Text = "７つ目のＳＷによる送信です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MAX半角200文字です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmbTrig5
        '
        cmbTrig5.FormattingEnabled = True
        cmbTrig5.Location = New System.Drawing.Point(17, 213)
        cmbTrig5.Name = "cmbTrig5"
        cmbTrig5.Size = New System.Drawing.Size(76, 20)
        cmbTrig5.TabIndex = 9
        '
        'cmbTrig4
        '
        cmbTrig4.FormattingEnabled = True
        cmbTrig4.Location = New System.Drawing.Point(16, 101)
        cmbTrig4.Name = "cmbTrig4"
        cmbTrig4.Size = New System.Drawing.Size(76, 20)
        cmbTrig4.TabIndex = 1
        '
        'cmbTOCC54
        '
        cmbTOCC54.FormattingEnabled = True
        cmbTOCC54.Location = New System.Drawing.Point(125, 262)
        cmbTOCC54.Name = "cmbTOCC54"
        cmbTOCC54.Size = New System.Drawing.Size(103, 20)
        cmbTOCC54.TabIndex = 14
        '
        'cmbTOCC53
        '
        cmbTOCC53.FormattingEnabled = True
        cmbTOCC53.Location = New System.Drawing.Point(125, 241)
        cmbTOCC53.Name = "cmbTOCC53"
        cmbTOCC53.Size = New System.Drawing.Size(103, 20)
        cmbTOCC53.TabIndex = 13
        '
        'cmbTOCC52
        '
        cmbTOCC52.FormattingEnabled = True
        cmbTOCC52.Location = New System.Drawing.Point(125, 221)
        cmbTOCC52.Name = "cmbTOCC52"
        cmbTOCC52.Size = New System.Drawing.Size(103, 20)
        cmbTOCC52.TabIndex = 12
        '
        'cmbTOCC51
        '
        cmbTOCC51.FormattingEnabled = True
        cmbTOCC51.Location = New System.Drawing.Point(125, 200)
        cmbTOCC51.Name = "cmbTOCC51"
        cmbTOCC51.Size = New System.Drawing.Size(103, 20)
        cmbTOCC51.TabIndex = 11
        '
        'cmbTOCC50
        '
        cmbTOCC50.FormattingEnabled = True
        cmbTOCC50.Location = New System.Drawing.Point(125, 180)
        cmbTOCC50.Name = "cmbTOCC50"
        cmbTOCC50.Size = New System.Drawing.Size(103, 20)
        cmbTOCC50.TabIndex = 10
        '
        'cmbTOCC44
        '
        cmbTOCC44.FormattingEnabled = True
        cmbTOCC44.Location = New System.Drawing.Point(125, 150)
        cmbTOCC44.Name = "cmbTOCC44"
        cmbTOCC44.Size = New System.Drawing.Size(103, 20)
        cmbTOCC44.TabIndex = 6
        '
        'cmbTOCC43
        '
        cmbTOCC43.FormattingEnabled = True
        cmbTOCC43.Location = New System.Drawing.Point(125, 129)
        cmbTOCC43.Name = "cmbTOCC43"
        cmbTOCC43.Size = New System.Drawing.Size(103, 20)
        cmbTOCC43.TabIndex = 5
        '
        'cmbTOCC42
        '
        cmbTOCC42.FormattingEnabled = True
        cmbTOCC42.Location = New System.Drawing.Point(125, 109)
        cmbTOCC42.Name = "cmbTOCC42"
        cmbTOCC42.Size = New System.Drawing.Size(103, 20)
        cmbTOCC42.TabIndex = 4
        '
        'cmbTOCC41
        '
        cmbTOCC41.FormattingEnabled = True
        cmbTOCC41.Location = New System.Drawing.Point(125, 88)
        cmbTOCC41.Name = "cmbTOCC41"
        cmbTOCC41.Size = New System.Drawing.Size(103, 20)
        cmbTOCC41.TabIndex = 3
        '
        'cmbTOCC40
        '
        cmbTOCC40.FormattingEnabled = True
        cmbTOCC40.Location = New System.Drawing.Point(125, 67)
        cmbTOCC40.Name = "cmbTOCC40"
        cmbTOCC40.Size = New System.Drawing.Size(103, 20)
        cmbTOCC40.TabIndex = 2
        '
        'txtSubject5
        '
        txtSubject5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtSubject5.Location = New System.Drawing.Point(309, 177)
        txtSubject5.MaxLength = 62
        txtSubject5.Name = "txtSubject5"
        txtSubject5.Size = New System.Drawing.Size(283, 20)
        txtSubject5.TabIndex = 15
        '
        'txtSubject4
        '
        txtSubject4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtSubject4.Location = New System.Drawing.Point(309, 66)
        txtSubject4.MaxLength = 62
        txtSubject4.Name = "txtSubject4"
        txtSubject4.Size = New System.Drawing.Size(283, 20)
        txtSubject4.TabIndex = 7
        '
        'txtBody5
        '
        txtBody5.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!)
        txtBody5.Location = New System.Drawing.Point(258, 199)
        txtBody5.MaxLength = MAXLENMES
        txtBody5.Multiline = True
        txtBody5.Name = "txtBody5"
        txtBody5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        txtBody5.Size = New System.Drawing.Size(334, 84)
        txtBody5.TabIndex = 16
        txtBody5.Text = "６つ目のＳＷによる送信です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MAX半角200文字です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtBody4
        '
        txtBody4.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!)
        txtBody4.Location = New System.Drawing.Point(258, 87)
        txtBody4.MaxLength = MAXLENMES
        txtBody4.Multiline = True
        txtBody4.Name = "txtBody4"
        txtBody4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        txtBody4.Size = New System.Drawing.Size(334, 84)
        txtBody4.TabIndex = 8
        txtBody4.Text = "５つ目のＳＷによる送信です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MAX半角200文字です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage6
        '
        TabPage6.Controls.Add(Label136)
        TabPage6.Controls.Add(Label135)
        TabPage6.Controls.Add(Label134)
        TabPage6.Controls.Add(Label133)
        TabPage6.Controls.Add(Label132)
        TabPage6.Controls.Add(Label131)
        TabPage6.Controls.Add(PictureBox1)
        TabPage6.Controls.Add(Label130)
        TabPage6.Controls.Add(Label129)
        TabPage6.Controls.Add(Label128)
        TabPage6.Controls.Add(Label127)
        TabPage6.Controls.Add(Label126)
        TabPage6.Controls.Add(Label125)
        TabPage6.Controls.Add(Label123)
        TabPage6.Controls.Add(Label124)
        TabPage6.Controls.Add(Label122)
        TabPage6.Controls.Add(Label119)
        TabPage6.Controls.Add(Label120)
        TabPage6.Controls.Add(Label121)
        TabPage6.Controls.Add(Label116)
        TabPage6.Controls.Add(Label117)
        TabPage6.Controls.Add(Label118)
        TabPage6.Controls.Add(Label101)
        TabPage6.Controls.Add(Label102)
        TabPage6.Controls.Add(Label103)
        TabPage6.Controls.Add(Label104)
        TabPage6.Controls.Add(Label105)
        TabPage6.Controls.Add(Label106)
        TabPage6.Controls.Add(Label107)
        TabPage6.Controls.Add(Label108)
        TabPage6.Controls.Add(Label109)
        TabPage6.Controls.Add(Label110)
        TabPage6.Controls.Add(Label111)
        TabPage6.Controls.Add(Label112)
        TabPage6.Controls.Add(Label113)
        TabPage6.Controls.Add(Label114)
        TabPage6.Controls.Add(Label115)
        TabPage6.Controls.Add(txtHyst2)
        TabPage6.Controls.Add(txtHyst1)
        TabPage6.Controls.Add(txtHyst0)
        TabPage6.Controls.Add(txtLimit2)
        TabPage6.Controls.Add(txtLimit0)
        TabPage6.Controls.Add(cmbTrigA)
        TabPage6.Controls.Add(cmbTrig9)
        TabPage6.Controls.Add(cmbTrig8)
        TabPage6.Controls.Add(cmbTOCCA4)
        TabPage6.Controls.Add(cmbTOCCA3)
        TabPage6.Controls.Add(cmbTOCCA2)
        TabPage6.Controls.Add(cmbTOCCA1)
        TabPage6.Controls.Add(cmbTOCCA0)
        TabPage6.Controls.Add(cmbTOCC94)
        TabPage6.Controls.Add(cmbTOCC93)
        TabPage6.Controls.Add(cmbTOCC92)
        TabPage6.Controls.Add(cmbTOCC91)
        TabPage6.Controls.Add(cmbTOCC90)
        TabPage6.Controls.Add(cmbTOCC84)
        TabPage6.Controls.Add(cmbTOCC83)
        TabPage6.Controls.Add(cmbTOCC82)
        TabPage6.Controls.Add(cmbTOCC81)
        TabPage6.Controls.Add(cmbTOCC80)
        TabPage6.Controls.Add(txtSubjectA)
        TabPage6.Controls.Add(txtSubject9)
        TabPage6.Controls.Add(txtSubject8)
        TabPage6.Controls.Add(txtBodyA)
        TabPage6.Controls.Add(txtBody9)
        TabPage6.Controls.Add(txtLimit1)
        TabPage6.Controls.Add(txtBody8)
        TabPage6.Location = New System.Drawing.Point(4, 22)
        TabPage6.Name = "TabPage6"
        TabPage6.Size = New System.Drawing.Size(602, 522)
        TabPage6.TabIndex = 5
        TabPage6.Text = "メール設定3"
        TabPage6.UseVisualStyleBackColor = True
        '
        'Label136
        '
        Label136.AutoSize = True
        Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label136.Location = New System.Drawing.Point(6, 335)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(31, 13)
        Label136.TabIndex = 295
        Label136.Text = "CH2"
        '
        'Label135
        '
        Label135.AutoSize = True
        Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label135.Location = New System.Drawing.Point(6, 445)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(31, 13)
        Label135.TabIndex = 294
        Label135.Text = "CH3"
        '
        'Label134
        '
        Label134.AutoSize = True
        Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label134.Location = New System.Drawing.Point(6, 220)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(31, 13)
        Label134.TabIndex = 293
        Label134.Text = "CH1"
        '
        'Label133
        '
        Label133.Location = New System.Drawing.Point(339, 23)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(250, 128)
        Label133.TabIndex = 292
        Label133.Text = "0Vを数値0、3.3Vを数値1023で表しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[スレッショルドの数値 + ヒステリシスの数値(H)]の値を超えた場合ONとなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[スレッショルドの数値 - ヒステリシスの数値(H)]より下がった場合OFFになります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "測定値はノイズにより変動しますので、ヒステリシスは20～30程度を設定されることをお勧め" & _
            "します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "題名・本文の文字数は、前のデジタルと同じです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label132
        '
        Label132.AutoSize = True
        Label132.Location = New System.Drawing.Point(171, 85)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(27, 12)
        Label132.TabIndex = 291
        Label132.Text = "OFF"
        '
        'Label131
        '
        Label131.AutoSize = True
        Label131.Location = New System.Drawing.Point(293, 34)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(21, 12)
        Label131.TabIndex = 290
        Label131.Text = "ON"
        '
        'PictureBox1
        '
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        PictureBox1.Location = New System.Drawing.Point(198, 23)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(126, 128)
        PictureBox1.TabIndex = 289
        PictureBox1.TabStop = False
        '
        'Label130
        '
        Label130.AutoSize = True
        Label130.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label130.Location = New System.Drawing.Point(38, 343)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(51, 11)
        Label130.TabIndex = 288
        Label130.Text = "ヒステリシス"
        '
        'Label129
        '
        Label129.AutoSize = True
        Label129.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label129.Location = New System.Drawing.Point(37, 457)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(51, 11)
        Label129.TabIndex = 287
        Label129.Text = "ヒステリシス"
        '
        'Label128
        '
        Label128.AutoSize = True
        Label128.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label128.Location = New System.Drawing.Point(34, 302)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(59, 11)
        Label128.TabIndex = 286
        Label128.Text = "スレッショルド"
        '
        'Label127
        '
        Label127.AutoSize = True
        Label127.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label127.Location = New System.Drawing.Point(34, 414)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(59, 11)
        Label127.TabIndex = 285
        Label127.Text = "スレッショルド"
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label126.Location = New System.Drawing.Point(38, 231)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(51, 11)
        Label126.TabIndex = 284
        Label126.Text = "ヒステリシス"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label125.Location = New System.Drawing.Point(34, 190)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(59, 11)
        Label125.TabIndex = 283
        Label125.Text = "スレッショルド"
        '
        'Label123
        '
        Label123.AutoSize = True
        Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label123.Location = New System.Drawing.Point(41, 138)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(34, 13)
        Label123.TabIndex = 282
        Label123.Text = "トリガ"
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label124.Location = New System.Drawing.Point(143, 138)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(33, 13)
        Label124.TabIndex = 281
        Label124.Text = "宛先"
        '
        'Label122
        '
        Label122.AutoSize = True
        Label122.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label122.ForeColor = System.Drawing.Color.DarkGreen
        Label122.Location = New System.Drawing.Point(33, 30)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(135, 16)
        Label122.TabIndex = 280
        Label122.Text = "アナログポート設定"
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label119.Location = New System.Drawing.Point(264, 390)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(33, 13)
        Label119.TabIndex = 279
        Label119.Text = "題名"
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label120.Location = New System.Drawing.Point(264, 278)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(33, 13)
        Label120.TabIndex = 278
        Label120.Text = "題名"
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label121.Location = New System.Drawing.Point(264, 167)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(33, 13)
        Label121.TabIndex = 277
        Label121.Text = "題名"
        '
        'Label116
        '
        Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label116.Location = New System.Drawing.Point(230, 429)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(22, 35)
        Label116.TabIndex = 276
        Label116.Text = "本文"
        Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label117.Location = New System.Drawing.Point(230, 322)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(22, 35)
        Label117.TabIndex = 275
        Label117.Text = "本文"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label118.Location = New System.Drawing.Point(230, 210)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(22, 35)
        Label118.TabIndex = 274
        Label118.Text = "本文"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label101.Location = New System.Drawing.Point(97, 476)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(25, 13)
        Label101.TabIndex = 273
        Label101.Text = "CC"
        '
        'Label102
        '
        Label102.AutoSize = True
        Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label102.Location = New System.Drawing.Point(97, 457)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(25, 13)
        Label102.TabIndex = 272
        Label102.Text = "CC"
        '
        'Label103
        '
        Label103.AutoSize = True
        Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label103.Location = New System.Drawing.Point(97, 437)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(25, 13)
        Label103.TabIndex = 271
        Label103.Text = "CC"
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label104.Location = New System.Drawing.Point(97, 418)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(25, 13)
        Label104.TabIndex = 270
        Label104.Text = "CC"
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label105.Location = New System.Drawing.Point(97, 397)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(24, 13)
        Label105.TabIndex = 269
        Label105.Text = "TO"
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label106.Location = New System.Drawing.Point(97, 360)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(25, 13)
        Label106.TabIndex = 268
        Label106.Text = "CC"
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label107.Location = New System.Drawing.Point(97, 341)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(25, 13)
        Label107.TabIndex = 267
        Label107.Text = "CC"
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label108.Location = New System.Drawing.Point(97, 321)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(25, 13)
        Label108.TabIndex = 266
        Label108.Text = "CC"
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label109.Location = New System.Drawing.Point(97, 302)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(25, 13)
        Label109.TabIndex = 265
        Label109.Text = "CC"
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label110.Location = New System.Drawing.Point(97, 281)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(24, 13)
        Label110.TabIndex = 264
    End Sub

#End Region
End Class
