Partial Friend Class NSAA2AG02
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
		'
		'lblSKosokuGUM
		'
		Me.lblSKosokuGUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSKosokuGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSKosokuGUM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSKosokuGUM.Location = New System.Drawing.Point(27, 234)
		Me.lblSKosokuGUM.Name = "lblSKosokuGUM"
		Me.lblSKosokuGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSKosokuGUM.Size = New System.Drawing.Size(175, 26)
		Me.lblSKosokuGUM.TabIndex = 553
		Me.lblSKosokuGUM.Text = "身体拘束廃止未実施減算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  の有無"
		'
		'lblGyakutaiGUM
		'
		Me.lblGyakutaiGUM.AutoSize = True
		Me.lblGyakutaiGUM.BackColor = System.Drawing.SystemColors.Control
		Me.lblGyakutaiGUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGyakutaiGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblGyakutaiGUM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGyakutaiGUM.Location = New System.Drawing.Point(534, 203)
		Me.lblGyakutaiGUM.Name = "lblGyakutaiGUM"
		Me.lblGyakutaiGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGyakutaiGUM.Size = New System.Drawing.Size(203, 13)
		Me.lblGyakutaiGUM.TabIndex = 551
		Me.lblGyakutaiGUM.Text = "虐待防止措置未実施減算の有無"
		'
		'cmbGyakutaiGUM
		'
		Me.cmbGyakutaiGUM.BackColor = System.Drawing.SystemColors.Window
		Me.cmbGyakutaiGUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbGyakutaiGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmbGyakutaiGUM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbGyakutaiGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbGyakutaiGUM.Location = New System.Drawing.Point(769, 200)
		Me.cmbGyakutaiGUM.MaxLength = 1
		Me.cmbGyakutaiGUM.Name = "cmbGyakutaiGUM"
		Me.cmbGyakutaiGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbGyakutaiGUM.Size = New System.Drawing.Size(157, 21)
		Me.cmbGyakutaiGUM.TabIndex = 274
		'
		'lblCSKyotenTUM
		'
		Me.lblCSKyotenTUM.AutoSize = True
		Me.lblCSKyotenTUM.BackColor = System.Drawing.SystemColors.Control
		Me.lblCSKyotenTUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCSKyotenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblCSKyotenTUM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCSKyotenTUM.Location = New System.Drawing.Point(27, 199)
		Me.lblCSKyotenTUM.Name = "lblCSKyotenTUM"
		Me.lblCSKyotenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCSKyotenTUM.Size = New System.Drawing.Size(189, 26)
		Me.lblCSKyotenTUM.TabIndex = 549
		Me.lblCSKyotenTUM.Text = "地域生活支援拠点等機能強化" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                体制の有無"
		'
		'cmbCSKyotenTUM
		'
		Me.cmbCSKyotenTUM.BackColor = System.Drawing.SystemColors.Window
		Me.cmbCSKyotenTUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbCSKyotenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmbCSKyotenTUM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbCSKyotenTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbCSKyotenTUM.Location = New System.Drawing.Point(248, 201)
		Me.cmbCSKyotenTUM.MaxLength = 1
		Me.cmbCSKyotenTUM.Name = "cmbCSKyotenTUM"
		Me.cmbCSKyotenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbCSKyotenTUM.Size = New System.Drawing.Size(157, 21)
		Me.cmbCSKyotenTUM.TabIndex = 273
		'
		'lblIkoSienJS3UM
		'
		Me.lblIkoSienJS3UM.AutoSize = True
		Me.lblIkoSienJS3UM.BackColor = System.Drawing.SystemColors.Control
		Me.lblIkoSienJS3UM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIkoSienJS3UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblIkoSienJS3UM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIkoSienJS3UM.Location = New System.Drawing.Point(534, 162)
		Me.lblIkoSienJS3UM.Name = "lblIkoSienJS3UM"
		Me.lblIkoSienJS3UM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIkoSienJS3UM.Size = New System.Drawing.Size(231, 26)
		Me.lblIkoSienJS3UM.TabIndex = 547
		Me.lblIkoSienJS3UM.Text = "移行支援住居体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（自立生活支援加算（Ⅲ））の有無"
		'
		'cmbIkoSienJS3UM
		'
		Me.cmbIkoSienJS3UM.BackColor = System.Drawing.SystemColors.Window
		Me.cmbIkoSienJS3UM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbIkoSienJS3UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmbIkoSienJS3UM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbIkoSienJS3UM.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbIkoSienJS3UM.Location = New System.Drawing.Point(769, 163)
		Me.cmbIkoSienJS3UM.MaxLength = 1
		Me.cmbIkoSienJS3UM.Name = "cmbIkoSienJS3UM"
		Me.cmbIkoSienJS3UM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbIkoSienJS3UM.Size = New System.Drawing.Size(157, 21)
		Me.cmbIkoSienJS3UM.TabIndex = 272
		'
		'lblChukakuJZTUM
		'
		Me.lblChukakuJZTUM.AutoSize = True
		Me.lblChukakuJZTUM.BackColor = System.Drawing.SystemColors.Control
		Me.lblChukakuJZTUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblChukakuJZTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblChukakuJZTUM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblChukakuJZTUM.Location = New System.Drawing.Point(27, 167)
		Me.lblChukakuJZTUM.Name = "lblChukakuJZTUM"
		Me.lblChukakuJZTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblChukakuJZTUM.Size = New System.Drawing.Size(175, 13)
		Me.lblChukakuJZTUM.TabIndex = 545
		Me.lblChukakuJZTUM.Text = "中核的人材配置体制の有無"
		'
		'cmbChukakuJZTUM
		'
		Me.cmbChukakuJZTUM.BackColor = System.Drawing.SystemColors.Window
		Me.cmbChukakuJZTUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbChukakuJZTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmbChukakuJZTUM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbChukakuJZTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbChukakuJZTUM.Location = New System.Drawing.Point(248, 164)
		Me.cmbChukakuJZTUM.MaxLength = 1
		Me.cmbChukakuJZTUM.Name = "cmbChukakuJZTUM"
		Me.cmbChukakuJZTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbChukakuJZTUM.Size = New System.Drawing.Size(157, 21)
		Me.cmbChukakuJZTUM.TabIndex = 271
		'
		'lblSienKoGUM
		'
		Me.lblSienKoGUM.AutoSize = True
		Me.lblSienKoGUM.BackColor = System.Drawing.SystemColors.Control
		Me.lblSienKoGUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSienKoGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSienKoGUM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSienKoGUM.Location = New System.Drawing.Point(534, 132)
		Me.lblSienKoGUM.Name = "lblSienKoGUM"
		Me.lblSienKoGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSienKoGUM.Size = New System.Drawing.Size(203, 13)
		Me.lblSienKoGUM.TabIndex = 543
		Me.lblSienKoGUM.Text = "支援体制構築未実施減算の有無"
		'
		'cmbSienKoGUM
		'
		Me.cmbSienKoGUM.BackColor = System.Drawing.SystemColors.Window
		Me.cmbSienKoGUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbSienKoGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmbSienKoGUM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSienKoGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbSienKoGUM.Location = New System.Drawing.Point(769, 126)
		Me.cmbSienKoGUM.MaxLength = 1
		Me.cmbSienKoGUM.Name = "cmbSienKoGUM"
		Me.cmbSienKoGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbSienKoGUM.Size = New System.Drawing.Size(157, 21)
		Me.cmbSienKoGUM.TabIndex = 270
		'
		'lblMokuKochiTUM
		'
		Me.lblMokuKochiTUM.AutoSize = True
		Me.lblMokuKochiTUM.BackColor = System.Drawing.SystemColors.Control
		Me.lblMokuKochiTUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMokuKochiTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblMokuKochiTUM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMokuKochiTUM.Location = New System.Drawing.Point(27, 131)
		Me.lblMokuKochiTUM.Name = "lblMokuKochiTUM"
		Me.lblMokuKochiTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMokuKochiTUM.Size = New System.Drawing.Size(133, 13)
		Me.lblMokuKochiTUM.TabIndex = 541
		Me.lblMokuKochiTUM.Text = "目標工賃達成の有無"
		'
		'cmbMokuKochiTUM
		'
		Me.cmbMokuKochiTUM.BackColor = System.Drawing.SystemColors.Window
		Me.cmbMokuKochiTUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbMokuKochiTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmbMokuKochiTUM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbMokuKochiTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbMokuKochiTUM.Location = New System.Drawing.Point(248, 127)
		Me.cmbMokuKochiTUM.MaxLength = 1
		Me.cmbMokuKochiTUM.Name = "cmbMokuKochiTUM"
		Me.cmbMokuKochiTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbMokuKochiTUM.Size = New System.Drawing.Size(157, 21)
		Me.cmbMokuKochiTUM.TabIndex = 269
		'
		'lblNyuyokuSienUM
		'
		Me.lblNyuyokuSienUM.AutoSize = True
		Me.lblNyuyokuSienUM.BackColor = System.Drawing.SystemColors.Control
		Me.lblNyuyokuSienUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNyuyokuSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNyuyokuSienUM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNyuyokuSienUM.Location = New System.Drawing.Point(534, 95)
		Me.lblNyuyokuSienUM.Name = "lblNyuyokuSienUM"
		Me.lblNyuyokuSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNyuyokuSienUM.Size = New System.Drawing.Size(133, 13)
		Me.lblNyuyokuSienUM.TabIndex = 539
		Me.lblNyuyokuSienUM.Text = "入浴支援加算の有無"
		'
		'cmbNyuyokuSienUM
		'
		Me.cmbNyuyokuSienUM.BackColor = System.Drawing.SystemColors.Window
		Me.cmbNyuyokuSienUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbNyuyokuSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmbNyuyokuSienUM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbNyuyokuSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbNyuyokuSienUM.Location = New System.Drawing.Point(769, 89)
		Me.cmbNyuyokuSienUM.MaxLength = 1
		Me.cmbNyuyokuSienUM.Name = "cmbNyuyokuSienUM"
		Me.cmbNyuyokuSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbNyuyokuSienUM.Size = New System.Drawing.Size(157, 21)
		Me.cmbNyuyokuSienUM.TabIndex = 268
		'
		'gcnJyoukinKSHSU
		'
		Me.gcnJyoukinKSHSU.Fields.IntegerPart.MinDigits = 1
		Me.gcnJyoukinKSHSU.Location = New System.Drawing.Point(248, 90)
		Me.gcnJyoukinKSHSU.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
		Me.gcnJyoukinKSHSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.gcnJyoukinKSHSU.Name = "gcnJyoukinKSHSU"
		Me.gcnJyoukinKSHSU.NegativeColor = System.Drawing.Color.Black
		Me.gcnJyoukinKSHSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton69})
		Me.gcnJyoukinKSHSU.Size = New System.Drawing.Size(157, 21)
		Me.gcnJyoukinKSHSU.TabIndex = 267
		'
		'DropDownButton69
		'
		Me.DropDownButton69.Name = "DropDownButton69"
		'
		'lblJyoukinKSHSU
		'
		Me.lblJyoukinKSHSU.AutoSize = True
		Me.lblJyoukinKSHSU.BackColor = System.Drawing.SystemColors.Control
		Me.lblJyoukinKSHSU.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblJyoukinKSHSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJyoukinKSHSU.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblJyoukinKSHSU.Location = New System.Drawing.Point(27, 90)
		Me.lblJyoukinKSHSU.Name = "lblJyoukinKSHSU"
		Me.lblJyoukinKSHSU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblJyoukinKSHSU.Size = New System.Drawing.Size(175, 26)
		Me.lblJyoukinKSHSU.TabIndex = 537
		Me.lblJyoukinKSHSU.Text = "常勤看護職員等配置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（看護職員常勤換算員数）"
		'
		'gcnYakanKangoSU
		'
		Me.gcnYakanKangoSU.Fields.IntegerPart.MinDigits = 1
		Me.gcnYakanKangoSU.Location = New System.Drawing.Point(769, 53)
		Me.gcnYakanKangoSU.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
		Me.gcnYakanKangoSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.gcnYakanKangoSU.Name = "gcnYakanKangoSU"
		Me.gcnYakanKangoSU.NegativeColor = System.Drawing.Color.Black
		Me.gcnYakanKangoSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton68})
		Me.gcnYakanKangoSU.Size = New System.Drawing.Size(157, 20)
		Me.gcnYakanKangoSU.TabIndex = 265
		'
		'DropDownButton68
		'
		Me.DropDownButton68.Name = "DropDownButton68"
		'
		'lblYakanKangoSU
		'
		Me.lblYakanKangoSU.AutoSize = True
		Me.lblYakanKangoSU.BackColor = System.Drawing.SystemColors.Control
		Me.lblYakanKangoSU.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblYakanKangoSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblYakanKangoSU.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblYakanKangoSU.Location = New System.Drawing.Point(534, 52)
		Me.lblYakanKangoSU.Name = "lblYakanKangoSU"
		Me.lblYakanKangoSU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblYakanKangoSU.Size = New System.Drawing.Size(182, 26)
		Me.lblYakanKangoSU.TabIndex = 535
		Me.lblYakanKangoSU.Text = "夜間看護体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       （看護職員配置数）"
		'
		'gcnCIkoSienGSU
		'
		Me.gcnCIkoSienGSU.Fields.IntegerPart.MinDigits = 1
		Me.gcnCIkoSienGSU.Location = New System.Drawing.Point(248, 53)
		Me.gcnCIkoSienGSU.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
		Me.gcnCIkoSienGSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.gcnCIkoSienGSU.Name = "gcnCIkoSienGSU"
		Me.gcnCIkoSienGSU.NegativeColor = System.Drawing.Color.Black
		Me.gcnCIkoSienGSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton67})
		Me.gcnCIkoSienGSU.Size = New System.Drawing.Size(157, 21)
		Me.gcnCIkoSienGSU.TabIndex = 263
		'
		'DropDownButton67
		'
		Me.DropDownButton67.Name = "DropDownButton67"
		'
		'lblCIkoSienGSU
		'
		Me.lblCIkoSienGSU.AutoSize = True
		Me.lblCIkoSienGSU.BackColor = System.Drawing.SystemColors.Control
		Me.lblCIkoSienGSU.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCIkoSienGSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblCIkoSienGSU.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCIkoSienGSU.Location = New System.Drawing.Point(27, 57)
		Me.lblCIkoSienGSU.Name = "lblCIkoSienGSU"
		Me.lblCIkoSienGSU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCIkoSienGSU.Size = New System.Drawing.Size(217, 13)
		Me.lblCIkoSienGSU.TabIndex = 533
		Me.lblCIkoSienGSU.Text = "地域移行支援体制（定員減少数）"
		'
		'lblCIkoSienUM
		'
		Me.lblCIkoSienUM.AutoSize = True
		Me.lblCIkoSienUM.BackColor = System.Drawing.SystemColors.Control
		Me.lblCIkoSienUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCIkoSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblCIkoSienUM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCIkoSienUM.Location = New System.Drawing.Point(534, 19)
		Me.lblCIkoSienUM.Name = "lblCIkoSienUM"
		Me.lblCIkoSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCIkoSienUM.Size = New System.Drawing.Size(189, 13)
		Me.lblCIkoSienUM.TabIndex = 531
		Me.lblCIkoSienUM.Text = "地域移行支援体制加算の有無"
		'
		'cmbCIkoSienUM
		'
		Me.cmbCIkoSienUM.BackColor = System.Drawing.SystemColors.Window
		Me.cmbCIkoSienUM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbCIkoSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmbCIkoSienUM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbCIkoSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbCIkoSienUM.Location = New System.Drawing.Point(769, 15)
		Me.cmbCIkoSienUM.MaxLength = 1
		Me.cmbCIkoSienUM.Name = "cmbCIkoSienUM"
		Me.cmbCIkoSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbCIkoSienUM.Size = New System.Drawing.Size(157, 21)
		Me.cmbCIkoSienUM.TabIndex = 262
		'
		'lblTokuJKSKBN
		'
		Me.lblTokuJKSKBN.AutoSize = True
		Me.lblTokuJKSKBN.BackColor = System.Drawing.SystemColors.Control
		Me.lblTokuJKSKBN.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTokuJKSKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTokuJKSKBN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTokuJKSKBN.Location = New System.Drawing.Point(27, 19)
		Me.lblTokuJKSKBN.Name = "lblTokuJKSKBN"
		Me.lblTokuJKSKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTokuJKSKBN.Size = New System.Drawing.Size(217, 13)
		Me.lblTokuJKSKBN.TabIndex = 529
		Me.lblTokuJKSKBN.Text = "特定事業所（経過措置対象）区分"
		'
		'cmbTokuJKSKBN
		'
		Me.cmbTokuJKSKBN.BackColor = System.Drawing.SystemColors.Window
		Me.cmbTokuJKSKBN.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbTokuJKSKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmbTokuJKSKBN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbTokuJKSKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbTokuJKSKBN.Location = New System.Drawing.Point(248, 15)
		Me.cmbTokuJKSKBN.MaxLength = 1
		Me.cmbTokuJKSKBN.Name = "cmbTokuJKSKBN"
		Me.cmbTokuJKSKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbTokuJKSKBN.Size = New System.Drawing.Size(157, 21)
		Me.cmbTokuJKSKBN.TabIndex = 261
		'
		'lblIdouKBN
		'
		Me.lblIdouKBN.AutoSize = True
		Me.lblIdouKBN.BackColor = System.Drawing.SystemColors.Control
		Me.lblIdouKBN.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIdouKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblIdouKBN.ForeColor = System.Drawing.Color.Blue
		Me.lblIdouKBN.Location = New System.Drawing.Point(506, 136)
		Me.lblIdouKBN.Name = "lblIdouKBN"
		Me.lblIdouKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIdouKBN.Size = New System.Drawing.Size(105, 13)
		Me.lblIdouKBN.TabIndex = 128
		Me.lblIdouKBN.Text = "異動区分コード"
		'
		'lblIdouYMD
		'
		Me.lblIdouYMD.AutoSize = True
		Me.lblIdouYMD.BackColor = System.Drawing.SystemColors.Control
		Me.lblIdouYMD.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIdouYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblIdouYMD.ForeColor = System.Drawing.Color.Blue
		Me.lblIdouYMD.Location = New System.Drawing.Point(55, 136)
		Me.lblIdouYMD.Name = "lblIdouYMD"
		Me.lblIdouYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIdouYMD.Size = New System.Drawing.Size(77, 13)
		Me.lblIdouYMD.TabIndex = 126
		Me.lblIdouYMD.Text = "異動年月日"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.cmdEnd)
		Me.GroupBox1.Controls.Add(Me.cmdClear)
		Me.GroupBox1.Controls.Add(Me.cmdExec)
		Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox1.Location = New System.Drawing.Point(4, 629)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(990, 45)
		Me.GroupBox1.TabIndex = 89
		Me.GroupBox1.TabStop = False
		'
		'cmdEnd
		'
		Me.cmdEnd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdEnd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdEnd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdEnd.Location = New System.Drawing.Point(861, 9)
		Me.cmdEnd.Name = "cmdEnd"
		Me.cmdEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdEnd.Size = New System.Drawing.Size(88, 30)
		Me.cmdEnd.TabIndex = 293
		Me.cmdEnd.Text = "終了(&X)"
		Me.cmdEnd.UseVisualStyleBackColor = False
		'
		'cmdClear
		'
		Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClear.Location = New System.Drawing.Point(763, 9)
		Me.cmdClear.Name = "cmdClear"
		Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClear.Size = New System.Drawing.Size(88, 30)
		Me.cmdClear.TabIndex = 292
		Me.cmdClear.Text = "クリア(&C)"
		Me.cmdClear.UseVisualStyleBackColor = False
		'
		'cmdExec
		'
		Me.cmdExec.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExec.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExec.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdExec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExec.Location = New System.Drawing.Point(665, 9)
		Me.cmdExec.Name = "cmdExec"
		Me.cmdExec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExec.Size = New System.Drawing.Size(88, 30)
		Me.cmdExec.TabIndex = 291
		Me.cmdExec.Text = "実行(&G)"
		Me.cmdExec.UseVisualStyleBackColor = False
		'
		'NSAA2AG02
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.AutoScroll = True
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(999, 676)
		Me.Controls.Add(Me.tabView)
		Me.Controls.Add(Me.cmbTseiKBN)
		Me.Controls.Add(Me.txtJGSNo)
		Me.Controls.Add(Me.lblTseiKBN)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.gcdTeiseiYMD)
		Me.Controls.Add(Me.lblJGSNo)
		Me.Controls.Add(Me.lblTeiseiYMD)
		Me.Controls.Add(Me.cmbIdouKBN)
		Me.Controls.Add(Me.fraTittle)
		Me.Controls.Add(Me.gcdIdouYMD)
		Me.Controls.Add(Me.lblIdouYMD)
		Me.Controls.Add(Me.lblIdouKBN)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Location = New System.Drawing.Point(3, 22)
		Me.Name = "NSAA2AG02"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "事業所訂正連絡票情報[サービス情報](NSAA2AG02）"
		Me.fraTittle.ResumeLayout(False)
		Me.fraTittle.PerformLayout()
		CType(Me.gcdTeiseiYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdIdouYMD, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tabView.ResumeLayout(False)
		Me._tabView_TabPage0.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		CType(Me.gcdKTorokuEdYMDK, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdKTorokuStYMDK, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraKanrisya.ResumeLayout(False)
		Me.fraKanrisya.PerformLayout()
		CType(Me.gcmYubinNoK, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraJigyosya.ResumeLayout(False)
		Me.fraJigyosya.PerformLayout()
		CType(Me.gcmYubinNoJ, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraService.ResumeLayout(False)
		Me.fraService.PerformLayout()
		Me._tabView_TabPage1.ResumeLayout(False)
		Me._tabView_TabPage1.PerformLayout()
		CType(Me.gcdJSaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdJkyuYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdJHaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdJKaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcnKyuhou, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcnTeiin, System.ComponentModel.ISupportInitialize).EndInit()
		Me._tabView_TabPage2.ResumeLayout(False)
		Me._tabView_TabPage2.PerformLayout()
		CType(Me.gcnHosyoTanniSu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdSroFtanEdYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdRNTTaiEd4YM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdRNTTaiEd3YM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdRNTTaiEd2YM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdRNTTaiEd1YM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcnSroFtanGGaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdSroFtanStYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdRNTTaiSt4YM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdRNTTaiSt3YM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdRNTTaiSt2YM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdRNTTaiSt1YM, System.ComponentModel.ISupportInitialize).EndInit()
		Me._tabView_TabPage3.ResumeLayout(False)
		Me._tabView_TabPage3.PerformLayout()
		Me._tabView_TabPage4.ResumeLayout(False)
		Me._tabView_TabPage4.PerformLayout()
		CType(Me.gcnIkoHoTaniSU, System.ComponentModel.ISupportInitialize).EndInit()
		Me._tabView_TabPage5.ResumeLayout(False)
		Me._tabView_TabPage5.PerformLayout()
		CType(Me.gcdKTesiShuYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdKTesiKaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdSiteiShuYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdSiteiKaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
		Me._tabView_TabPage6.ResumeLayout(False)
		Me._tabView_TabPage6.PerformLayout()
		Me._tabView_TabPage7.ResumeLayout(False)
		Me._tabView_TabPage7.PerformLayout()
		Me.GroupBox13.ResumeLayout(False)
		Me.GroupBox13.PerformLayout()
		Me._tabView_TabPage8.ResumeLayout(False)
		Me._tabView_TabPage8.PerformLayout()
		CType(Me.gcnSroISTTeickSU, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcnKSEYSTRiSU, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdJigyoHenkoYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdSKSLackStYMD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcdSKetujyoStYMD, System.ComponentModel.ISupportInitialize).EndInit()
		Me._tabView_TabPage9.ResumeLayout(False)
		Me._tabView_TabPage9.PerformLayout()
		CType(Me.gcnJyoukinKSHSU, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcnYakanKangoSU, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcnCIkoSienGSU, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 

End Class
