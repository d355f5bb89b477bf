Partial Class frmSetMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetMain))
        Me.Label110.Text = "TO"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(97, 249)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(25, 13)
        Me.Label111.TabIndex = 263
        Me.Label111.Text = "CC"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(97, 230)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(25, 13)
        Me.Label112.TabIndex = 262
        Me.Label112.Text = "CC"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(97, 210)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(25, 13)
        Me.Label113.TabIndex = 261
        Me.Label113.Text = "CC"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(97, 191)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(25, 13)
        Me.Label114.TabIndex = 260
        Me.Label114.Text = "CC"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(97, 170)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(24, 13)
        Me.Label115.TabIndex = 259
        Me.Label115.Text = "TO"
        '
        'txtHyst2
        '
        Me.txtHyst2.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyst2.Location = New System.Drawing.Point(38, 468)
        Me.txtHyst2.MaxLength = 4
        Me.txtHyst2.Name = "txtHyst2"
        Me.txtHyst2.Size = New System.Drawing.Size(46, 24)
        Me.txtHyst2.TabIndex = 23
        Me.txtHyst2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHyst1
        '
        Me.txtHyst1.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyst1.Location = New System.Drawing.Point(39, 356)
        Me.txtHyst1.MaxLength = 4
        Me.txtHyst1.Name = "txtHyst1"
        Me.txtHyst1.Size = New System.Drawing.Size(46, 24)
        Me.txtHyst1.TabIndex = 13
        Me.txtHyst1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHyst0
        '
        Me.txtHyst0.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyst0.Location = New System.Drawing.Point(39, 243)
        Me.txtHyst0.MaxLength = 4
        Me.txtHyst0.Name = "txtHyst0"
        Me.txtHyst0.Size = New System.Drawing.Size(46, 24)
        Me.txtHyst0.TabIndex = 3
        Me.txtHyst0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLimit2
        '
        Me.txtLimit2.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLimit2.Location = New System.Drawing.Point(38, 427)
        Me.txtLimit2.MaxLength = 4
        Me.txtLimit2.Name = "txtLimit2"
        Me.txtLimit2.Size = New System.Drawing.Size(46, 24)
        Me.txtLimit2.TabIndex = 22
        Me.txtLimit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLimit0
        '
        Me.txtLimit0.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLimit0.Location = New System.Drawing.Point(38, 202)
        Me.txtLimit0.MaxLength = 4
        Me.txtLimit0.Name = "txtLimit0"
        Me.txtLimit0.Size = New System.Drawing.Size(46, 24)
        Me.txtLimit0.TabIndex = 2
        Me.txtLimit0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbTrigA
        '
        Me.cmbTrigA.FormattingEnabled = True
        Me.cmbTrigA.Location = New System.Drawing.Point(15, 390)
        Me.cmbTrigA.Name = "cmbTrigA"
        Me.cmbTrigA.Size = New System.Drawing.Size(76, 20)
        Me.cmbTrigA.TabIndex = 21
        '
        'cmbTrig9
        '
        Me.cmbTrig9.FormattingEnabled = True
        Me.cmbTrig9.Location = New System.Drawing.Point(15, 278)
        Me.cmbTrig9.Name = "cmbTrig9"
        Me.cmbTrig9.Size = New System.Drawing.Size(76, 20)
        Me.cmbTrig9.TabIndex = 11
        '
        'cmbTrig8
        '
        Me.cmbTrig8.FormattingEnabled = True
        Me.cmbTrig8.Location = New System.Drawing.Point(17, 167)
        Me.cmbTrig8.Name = "cmbTrig8"
        Me.cmbTrig8.Size = New System.Drawing.Size(76, 20)
        Me.cmbTrig8.TabIndex = 1
        '
        'cmbTOCCA4
        '
        Me.cmbTOCCA4.FormattingEnabled = True
        Me.cmbTOCCA4.Location = New System.Drawing.Point(123, 471)
        Me.cmbTOCCA4.Name = "cmbTOCCA4"
        Me.cmbTOCCA4.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCA4.TabIndex = 28
        '
        'cmbTOCCA3
        '
        Me.cmbTOCCA3.FormattingEnabled = True
        Me.cmbTOCCA3.Location = New System.Drawing.Point(123, 450)
        Me.cmbTOCCA3.Name = "cmbTOCCA3"
        Me.cmbTOCCA3.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCA3.TabIndex = 27
        '
        'cmbTOCCA2
        '
        Me.cmbTOCCA2.FormattingEnabled = True
        Me.cmbTOCCA2.Location = New System.Drawing.Point(123, 430)
        Me.cmbTOCCA2.Name = "cmbTOCCA2"
        Me.cmbTOCCA2.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCA2.TabIndex = 26
        '
        'cmbTOCCA1
        '
        Me.cmbTOCCA1.FormattingEnabled = True
        Me.cmbTOCCA1.Location = New System.Drawing.Point(123, 409)
        Me.cmbTOCCA1.Name = "cmbTOCCA1"
        Me.cmbTOCCA1.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCA1.TabIndex = 25
        '
        'cmbTOCCA0
        '
        Me.cmbTOCCA0.FormattingEnabled = True
        Me.cmbTOCCA0.Location = New System.Drawing.Point(123, 389)
        Me.cmbTOCCA0.Name = "cmbTOCCA0"
        Me.cmbTOCCA0.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCA0.TabIndex = 24
        '
        'cmbTOCC94
        '
        Me.cmbTOCC94.FormattingEnabled = True
        Me.cmbTOCC94.Location = New System.Drawing.Point(123, 359)
        Me.cmbTOCC94.Name = "cmbTOCC94"
        Me.cmbTOCC94.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC94.TabIndex = 18
        '
        'cmbTOCC93
        '
        Me.cmbTOCC93.FormattingEnabled = True
        Me.cmbTOCC93.Location = New System.Drawing.Point(123, 338)
        Me.cmbTOCC93.Name = "cmbTOCC93"
        Me.cmbTOCC93.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC93.TabIndex = 17
        '
        'cmbTOCC92
        '
        Me.cmbTOCC92.FormattingEnabled = True
        Me.cmbTOCC92.Location = New System.Drawing.Point(123, 318)
        Me.cmbTOCC92.Name = "cmbTOCC92"
        Me.cmbTOCC92.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC92.TabIndex = 16
        '
        'cmbTOCC91
        '
        Me.cmbTOCC91.FormattingEnabled = True
        Me.cmbTOCC91.Location = New System.Drawing.Point(123, 297)
        Me.cmbTOCC91.Name = "cmbTOCC91"
        Me.cmbTOCC91.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC91.TabIndex = 15
        '
        'cmbTOCC90
        '
        Me.cmbTOCC90.FormattingEnabled = True
        Me.cmbTOCC90.Location = New System.Drawing.Point(123, 277)
        Me.cmbTOCC90.Name = "cmbTOCC90"
        Me.cmbTOCC90.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC90.TabIndex = 14
        '
        'cmbTOCC84
        '
        Me.cmbTOCC84.FormattingEnabled = True
        Me.cmbTOCC84.Location = New System.Drawing.Point(123, 247)
        Me.cmbTOCC84.Name = "cmbTOCC84"
        Me.cmbTOCC84.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC84.TabIndex = 8
        '
        'cmbTOCC83
        '
        Me.cmbTOCC83.FormattingEnabled = True
        Me.cmbTOCC83.Location = New System.Drawing.Point(123, 226)
        Me.cmbTOCC83.Name = "cmbTOCC83"
        Me.cmbTOCC83.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC83.TabIndex = 7
        '
        'cmbTOCC82
        '
        Me.cmbTOCC82.FormattingEnabled = True
        Me.cmbTOCC82.Location = New System.Drawing.Point(123, 206)
        Me.cmbTOCC82.Name = "cmbTOCC82"
        Me.cmbTOCC82.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC82.TabIndex = 6
        '
        'cmbTOCC81
        '
        Me.cmbTOCC81.FormattingEnabled = True
        Me.cmbTOCC81.Location = New System.Drawing.Point(123, 185)
        Me.cmbTOCC81.Name = "cmbTOCC81"
        Me.cmbTOCC81.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC81.TabIndex = 5
        '
        'cmbTOCC80
        '
        Me.cmbTOCC80.FormattingEnabled = True
        Me.cmbTOCC80.Location = New System.Drawing.Point(123, 165)
        Me.cmbTOCC80.Name = "cmbTOCC80"
        Me.cmbTOCC80.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCC80.TabIndex = 4
        '
        'txtSubjectA
        '
        Me.txtSubjectA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubjectA.Location = New System.Drawing.Point(306, 386)
        Me.txtSubjectA.MaxLength = 62
        Me.txtSubjectA.Name = "txtSubjectA"
        Me.txtSubjectA.Size = New System.Drawing.Size(283, 20)
        Me.txtSubjectA.TabIndex = 29
        '
        'txtSubject9
        '
        Me.txtSubject9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubject9.Location = New System.Drawing.Point(306, 275)
        Me.txtSubject9.MaxLength = 62
        Me.txtSubject9.Name = "txtSubject9"
        Me.txtSubject9.Size = New System.Drawing.Size(283, 20)
        Me.txtSubject9.TabIndex = 19
        '
        'txtSubject8
        '
        Me.txtSubject8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubject8.Location = New System.Drawing.Point(306, 164)
        Me.txtSubject8.MaxLength = 62
        Me.txtSubject8.Name = "txtSubject8"
        Me.txtSubject8.Size = New System.Drawing.Size(283, 20)
        Me.txtSubject8.TabIndex = 9
        '
        'txtBodyA
        '
        Me.txtBodyA.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBodyA.Location = New System.Drawing.Point(255, 408)
        Me.txtBodyA.MaxLength = MAXLENMES
        Me.txtBodyA.Multiline = True
        Me.txtBodyA.Name = "txtBodyA"
        Me.txtBodyA.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBodyA.Size = New System.Drawing.Size(334, 84)
        Me.txtBodyA.TabIndex = 30
        Me.txtBodyA.Text = "A/D:3 計測値　設定値超えオーバー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アナログによる送信" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtBody9
        '
        Me.txtBody9.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBody9.Location = New System.Drawing.Point(255, 296)
        Me.txtBody9.MaxLength = MAXLENMES
        Me.txtBody9.Multiline = True
        Me.txtBody9.Name = "txtBody9"
        Me.txtBody9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody9.Size = New System.Drawing.Size(334, 84)
        Me.txtBody9.TabIndex = 20
        Me.txtBody9.Text = "A/D:2 計測値　設定値超えオーバー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アナログによる送信" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtLimit1
        '
        Me.txtLimit1.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLimit1.Location = New System.Drawing.Point(39, 315)
        Me.txtLimit1.MaxLength = 4
        Me.txtLimit1.Name = "txtLimit1"
        Me.txtLimit1.Size = New System.Drawing.Size(46, 24)
        Me.txtLimit1.TabIndex = 12
        Me.txtLimit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBody8
        '
        Me.txtBody8.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBody8.Location = New System.Drawing.Point(255, 185)
        Me.txtBody8.MaxLength = MAXLENMES
        Me.txtBody8.Multiline = True
        Me.txtBody8.Name = "txtBody8"
        Me.txtBody8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody8.Size = New System.Drawing.Size(334, 84)
        Me.txtBody8.TabIndex = 10
        Me.txtBody8.Text = "A/D:1 計測値　設定値超えオーバー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アナログによる送信" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label149)
        Me.TabPage7.Controls.Add(Me.Label148)
        Me.TabPage7.Controls.Add(Me.Label146)
        Me.TabPage7.Controls.Add(Me.Label147)
        Me.TabPage7.Controls.Add(Me.lblFixTim)
        Me.TabPage7.Controls.Add(Me.Label144)
        Me.TabPage7.Controls.Add(Me.Label143)
        Me.TabPage7.Controls.Add(Me.Label142)
        Me.TabPage7.Controls.Add(Me.Label137)
        Me.TabPage7.Controls.Add(Me.Label138)
        Me.TabPage7.Controls.Add(Me.Label139)
        Me.TabPage7.Controls.Add(Me.Label140)
        Me.TabPage7.Controls.Add(Me.Label141)
        Me.TabPage7.Controls.Add(Me.txtTmInterval)
        Me.TabPage7.Controls.Add(Me.txtTmStart)
        Me.TabPage7.Controls.Add(Me.cmbTrigB)
        Me.TabPage7.Controls.Add(Me.cmbTOCCB4)
        Me.TabPage7.Controls.Add(Me.cmbTOCCB3)
        Me.TabPage7.Controls.Add(Me.cmbTOCCB2)
        Me.TabPage7.Controls.Add(Me.cmbTOCCB1)
        Me.TabPage7.Controls.Add(Me.cmbTOCCB0)
        Me.TabPage7.Controls.Add(Me.txtSubjectB)
        Me.TabPage7.Controls.Add(Me.txtBodyB)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(602, 522)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "定時通報"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.Location = New System.Drawing.Point(38, 438)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(59, 13)
        Me.Label149.TabIndex = 297
        Me.Label149.Text = "間隔時間"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(38, 410)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(59, 13)
        Me.Label148.TabIndex = 296
        Me.Label148.Text = "起点時間"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.Location = New System.Drawing.Point(124, 341)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(34, 13)
        Me.Label146.TabIndex = 295
        Me.Label146.Text = "トリガ"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(226, 341)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(33, 13)
        Me.Label147.TabIndex = 294
        Me.Label147.Text = "宛先"
        '
        'lblFixTim
        '
        Me.lblFixTim.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFixTim.Location = New System.Drawing.Point(67, 83)
        Me.lblFixTim.Name = "lblFixTim"
        Me.lblFixTim.Size = New System.Drawing.Size(477, 243)
        Me.lblFixTim.TabIndex = 293
        Me.lblFixTim.Text = resources.GetString("lblFixTim.Text")
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label144.Location = New System.Drawing.Point(35, 36)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(110, 16)
        Me.Label144.TabIndex = 281
        Me.Label144.Text = "定時通報設定"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(360, 362)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(33, 13)
        Me.Label143.TabIndex = 278
        Me.Label143.Text = "題名"
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(315, 399)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(42, 35)
        Me.Label142.TabIndex = 275
        Me.Label142.Text = "本文"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(175, 449)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(25, 13)
        Me.Label137.TabIndex = 269
        Me.Label137.Text = "CC"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(175, 430)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(25, 13)
        Me.Label138.TabIndex = 268
        Me.Label138.Text = "CC"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(175, 410)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(25, 13)
        Me.Label139.TabIndex = 267
        Me.Label139.Text = "CC"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(175, 391)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(25, 13)
        Me.Label140.TabIndex = 266
        Me.Label140.Text = "CC"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(175, 370)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(24, 13)
        Me.Label141.TabIndex = 265
        Me.Label141.Text = "TO"
        '
        'txtTmInterval
        '
        Me.txtTmInterval.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTmInterval.Location = New System.Drawing.Point(103, 432)
        Me.txtTmInterval.MaxLength = 4
        Me.txtTmInterval.Name = "txtTmInterval"
        Me.txtTmInterval.Size = New System.Drawing.Size(55, 24)
        Me.txtTmInterval.TabIndex = 3
        Me.txtTmInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtTmInterval, "定時通報の間隔時間を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "単位は分で、5未満は無視されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtTmStart
        '
        Me.txtTmStart.Font = New System.Drawing.Font("MS UI Gothic", 12.22642!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTmStart.Location = New System.Drawing.Point(103, 404)
        Me.txtTmStart.MaxLength = 4
        Me.txtTmStart.Name = "txtTmStart"
        Me.txtTmStart.Size = New System.Drawing.Size(55, 24)
        Me.txtTmStart.TabIndex = 2
        Me.txtTmStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtTmStart, "定時通報の起点時間を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "午前0時からの積算の分(minute)です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmbTrigB
        '
        Me.cmbTrigB.FormattingEnabled = True
        Me.cmbTrigB.Location = New System.Drawing.Point(82, 378)
        Me.cmbTrigB.Name = "cmbTrigB"
        Me.cmbTrigB.Size = New System.Drawing.Size(76, 20)
        Me.cmbTrigB.TabIndex = 1
        '
        'cmbTOCCB4
        '
        Me.cmbTOCCB4.FormattingEnabled = True
        Me.cmbTOCCB4.Location = New System.Drawing.Point(206, 449)
        Me.cmbTOCCB4.Name = "cmbTOCCB4"
        Me.cmbTOCCB4.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCB4.TabIndex = 8
        '
        'cmbTOCCB3
        '
        Me.cmbTOCCB3.FormattingEnabled = True
        Me.cmbTOCCB3.Location = New System.Drawing.Point(206, 428)
        Me.cmbTOCCB3.Name = "cmbTOCCB3"
        Me.cmbTOCCB3.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCB3.TabIndex = 7
        '
        'cmbTOCCB2
        '
        Me.cmbTOCCB2.FormattingEnabled = True
        Me.cmbTOCCB2.Location = New System.Drawing.Point(206, 408)
        Me.cmbTOCCB2.Name = "cmbTOCCB2"
        Me.cmbTOCCB2.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCB2.TabIndex = 6
        '
        'cmbTOCCB1
        '
        Me.cmbTOCCB1.FormattingEnabled = True
        Me.cmbTOCCB1.Location = New System.Drawing.Point(206, 387)
        Me.cmbTOCCB1.Name = "cmbTOCCB1"
        Me.cmbTOCCB1.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCB1.TabIndex = 5
        '
        'cmbTOCCB0
        '
        Me.cmbTOCCB0.FormattingEnabled = True
        Me.cmbTOCCB0.Location = New System.Drawing.Point(206, 367)
        Me.cmbTOCCB0.Name = "cmbTOCCB0"
        Me.cmbTOCCB0.Size = New System.Drawing.Size(103, 20)
        Me.cmbTOCCB0.TabIndex = 4
        '
        'txtSubjectB
        '
        Me.txtSubjectB.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubjectB.Location = New System.Drawing.Point(399, 359)
        Me.txtSubjectB.MaxLength = 62
        Me.txtSubjectB.Name = "txtSubjectB"
        Me.txtSubjectB.Size = New System.Drawing.Size(168, 20)
        Me.txtSubjectB.TabIndex = 9
        Me.txtSubjectB.TabStop = False
        '
        'txtBodyB
        '
        Me.txtBodyB.Font = New System.Drawing.Font("MS UI Gothic", 10.86792!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBodyB.Location = New System.Drawing.Point(361, 385)
        Me.txtBodyB.MaxLength = MAXLENMES
        Me.txtBodyB.Multiline = True
        Me.txtBodyB.Name = "txtBodyB"
        Me.txtBodyB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBodyB.Size = New System.Drawing.Size(206, 84)
        Me.txtBodyB.TabIndex = 10
        Me.txtBodyB.TabStop = False
        Me.txtBodyB.Text = "定時通報"
        '
        'lblConnect
        '
        Me.lblConnect.BackColor = System.Drawing.Color.DarkGray
        Me.lblConnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConnect.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConnect.Location = New System.Drawing.Point(472, 6)
        Me.lblConnect.Name = "lblConnect"
        Me.lblConnect.Size = New System.Drawing.Size(128, 36)
        Me.lblConnect.TabIndex = 1
        Me.lblConnect.Text = "COMM OFF"
        Me.lblConnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblConnect, "端末(メーラーボード)との間のTCP通信の状況を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "します。接続している時は、緑色となり COMM ON と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示されます。")
        '
        'lblMACaddress
        '
        Me.lblMACaddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMACaddress.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMACaddress.Location = New System.Drawing.Point(104, 9)
        Me.lblMACaddress.Name = "lblMACaddress"
        Me.lblMACaddress.Size = New System.Drawing.Size(122, 16)
        Me.lblMACaddress.TabIndex = 188
        Me.lblMACaddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblMACaddress, "端末(メーラーボード)のMACアドレスを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(23, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 13)
        Me.Label18.TabIndex = 187
        Me.Label18.Text = "MACアドレス"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'lblFirmware
        '
        Me.lblFirmware.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFirmware.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFirmware.Location = New System.Drawing.Point(307, 9)
        Me.lblFirmware.Name = "lblFirmware"
        Me.lblFirmware.Size = New System.Drawing.Size(147, 16)
        Me.lblFirmware.TabIndex = 189
        Me.lblFirmware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblFirmware, "端末(メーラーボード)のMACアドレスを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(243, 9)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 13)
        Me.Label31.TabIndex = 190
        Me.Label31.Text = "Firmware" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'frmSetMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 574)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.lblFirmware)
        Me.Controls.Add(Me.lblMACaddress)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lblConnect)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSetMain"
        Me.Text = "Setter for Remote Mail Terminal "
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
