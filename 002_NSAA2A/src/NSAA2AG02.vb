Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields
Partial Friend Class NSAA2AG02
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart6()
    Dim DateEraField1 As New GrapeCity.Win.Editors.Fields.DateEraField
    Dim DateLiteralField1 As New GrapeCity.Win.Editors.Fields.DateLiteralField
    Dim DateEraYearField1 As New GrapeCity.Win.Editors.Fields.DateEraYearField
    Dim DateLiteralField2 As New GrapeCity.Win.Editors.Fields.DateLiteralField
    Dim DateMonthField1 As New GrapeCity.Win.Editors.Fields.DateMonthField
    Dim DateLiteralField3 As New GrapeCity.Win.Editors.Fields.DateLiteralField
    Dim DateDayField1 As New GrapeCity.Win.Editors.Fields.DateDayField
    Dim DateLiteralField4 As New GrapeCity.Win.Editors.Fields.DateLiteralField
    Dim DateEraField2 As New GrapeCity.Win.Editors.Fields.DateEraField
    Dim DateLiteralField5 As New GrapeCity.Win.Editors.Fields.DateLiteralField
    Dim DateEraYearField2 As New GrapeCity.Win.Editors.Fields.DateEraYearField
    Dim DateLiteralField6 As New GrapeCity.Win.Editors.Fields.DateLiteralField
    Dim DateMonthField2 As New GrapeCity.Win.Editors.Fields.DateMonthField
    Dim DateLiteralField7 As New GrapeCity.Win.Editors.Fields.DateLiteralField
    Dim DateDayField2 As New GrapeCity.Win.Editors.Fields.DateDayField
    Dim DateLiteralField8 As New GrapeCity.Win.Editors.Fields.DateLiteralField
    Me.lblTJKKBN.Text = "特定事業所加算区分"
    Me.txtFSSHUM.AcceptsReturn = True
    Me.txtFSSHUM.BackColor = System.Drawing.SystemColors.Window
    Me.txtFSSHUM.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtFSSHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFSSHUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtFSSHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txtFSSHUM.Location = New System.Drawing.Point(738, 24)
    Me.txtFSSHUM.MaxLength = 2
    Me.txtFSSHUM.Name = "txtFSSHUM"
    Me.txtFSSHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtFSSHUM.Size = New System.Drawing.Size(157, 20)
    Me.txtFSSHUM.TabIndex = 103
    '
    '_tabView_TabPage4
    '
    Me._tabView_TabPage4.Controls.Add(Me.txtKaiJoKPaKBN)
    Me._tabView_TabPage4.Controls.Add(Me.cmdKaiJoKPaKBNHelp)
    Me._tabView_TabPage4.Controls.Add(Me.lblSyokiboGCUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblSinriSKHUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbSyokiboGCUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbSinriSKHUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblSFShisetuSUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblJChitekiSUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbSFShisetuSUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbJChitekiSUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblShokuSidoTUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblYKSienUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbShokuSidoTUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbYKSienUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblSuroTJisekiKB)
    Me._tabView_TabPage4.Controls.Add(Me.lblEYhaiciUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbSuroTJisekiKB)
    Me._tabView_TabPage4.Controls.Add(Me.cmbEYhaiciUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblKinkyuTNTUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbKinkyuTNTUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbShoguTKUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblShoguTKUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblMinasiUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbMinasiUM)
    Me._tabView_TabPage4.Controls.Add(Me.txtSiteiSNo)
    Me._tabView_TabPage4.Controls.Add(Me.lblSiteiSNo)
    Me._tabView_TabPage4.Controls.Add(Me.gcnIkoHoTaniSU)
    Me._tabView_TabPage4.Controls.Add(Me.txtTakiTeiinKBN)
    Me._tabView_TabPage4.Controls.Add(Me.cmdTakiTeiinKBNHelp)
    Me._tabView_TabPage4.Controls.Add(Me.lblIkoUneiＪUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbIkoUneiJUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblIkoHosyoTaniSU)
    Me._tabView_TabPage4.Controls.Add(Me.cmbKaiJoseiKUM)
    Me._tabView_TabPage4.Controls.Add(Me.cmbSyutaruSVSCd)
    Me._tabView_TabPage4.Controls.Add(Me.lblSyutaruSVSCd)
    Me._tabView_TabPage4.Controls.Add(Me.lblKaiJoseiKUM)
    Me._tabView_TabPage4.Controls.Add(Me.lblKaiJoseiKPaKBN)
    Me._tabView_TabPage4.Controls.Add(Me.lblTakiTeiinKBN)
    Me._tabView_TabPage4.Location = New System.Drawing.Point(4, 22)
    Me._tabView_TabPage4.Name = "_tabView_TabPage4"
    Me._tabView_TabPage4.Padding = New System.Windows.Forms.Padding(3)
    Me._tabView_TabPage4.Size = New System.Drawing.Size(982, 420)
    Me._tabView_TabPage4.TabIndex = 5
    Me._tabView_TabPage4.Text = "提示事項(4)"
    Me._tabView_TabPage4.UseVisualStyleBackColor = True
    '
    'txtKaiJoKPaKBN
    '
    Me.txtKaiJoKPaKBN.AcceptsReturn = True
    Me.txtKaiJoKPaKBN.BackColor = System.Drawing.SystemColors.Window
    Me.txtKaiJoKPaKBN.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtKaiJoKPaKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtKaiJoKPaKBN.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtKaiJoKPaKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txtKaiJoKPaKBN.Location = New System.Drawing.Point(205, 63)
    Me.txtKaiJoKPaKBN.MaxLength = 10
    Me.txtKaiJoKPaKBN.Name = "txtKaiJoKPaKBN"
    Me.txtKaiJoKPaKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtKaiJoKPaKBN.Size = New System.Drawing.Size(157, 20)
    Me.txtKaiJoKPaKBN.TabIndex = 134
    '
    'cmdKaiJoKPaKBNHelp
    '
    Me.cmdKaiJoKPaKBNHelp.BackColor = System.Drawing.SystemColors.Control
    Me.cmdKaiJoKPaKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdKaiJoKPaKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdKaiJoKPaKBNHelp.Location = New System.Drawing.Point(169, 62)
    Me.cmdKaiJoKPaKBNHelp.Name = "cmdKaiJoKPaKBNHelp"
    Me.cmdKaiJoKPaKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdKaiJoKPaKBNHelp.Size = New System.Drawing.Size(32, 20)
    Me.cmdKaiJoKPaKBNHelp.TabIndex = 133
    Me.cmdKaiJoKPaKBNHelp.Text = "？"
    Me.cmdKaiJoKPaKBNHelp.UseVisualStyleBackColor = False
    '
    'lblSyokiboGCUM
    '
    Me.lblSyokiboGCUM.AutoSize = True
    Me.lblSyokiboGCUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblSyokiboGCUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSyokiboGCUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSyokiboGCUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSyokiboGCUM.Location = New System.Drawing.Point(5, 384)
    Me.lblSyokiboGCUM.Name = "lblSyokiboGCUM"
    Me.lblSyokiboGCUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSyokiboGCUM.Size = New System.Drawing.Size(161, 26)
    Me.lblSyokiboGCUM.TabIndex = 320
    Me.lblSyokiboGCUM.Text = "小規模グループケア" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　加算の有" &
    "無"
    '
    'lblSinriSKHUM
    '
    Me.lblSinriSKHUM.AutoSize = True
    Me.lblSinriSKHUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblSinriSKHUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSinriSKHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSinriSKHUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSinriSKHUM.Location = New System.Drawing.Point(5, 345)
    Me.lblSinriSKHUM.Name = "lblSinriSKHUM"
    Me.lblSinriSKHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSinriSKHUM.Size = New System.Drawing.Size(161, 26)
    Me.lblSinriSKHUM.TabIndex = 319
    Me.lblSinriSKHUM.Text = "心理担当職員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        配置加算の有無"
    '
    'cmbSyokiboGCUM
    '
    Me.cmbSyokiboGCUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbSyokiboGCUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbSyokiboGCUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbSyokiboGCUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbSyokiboGCUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbSyokiboGCUM.Location = New System.Drawing.Point(205, 387)
    Me.cmbSyokiboGCUM.Name = "cmbSyokiboGCUM"
    Me.cmbSyokiboGCUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbSyokiboGCUM.Size = New System.Drawing.Size(214, 21)
    Me.cmbSyokiboGCUM.TabIndex = 150
    '
    'cmbSinriSKHUM
    '
    Me.cmbSinriSKHUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbSinriSKHUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbSinriSKHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbSinriSKHUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbSinriSKHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbSinriSKHUM.Location = New System.Drawing.Point(205, 348)
    Me.cmbSinriSKHUM.Name = "cmbSinriSKHUM"
    Me.cmbSinriSKHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbSinriSKHUM.Size = New System.Drawing.Size(287, 21)
    Me.cmbSinriSKHUM.TabIndex = 149
    '
    'lblSFShisetuSUM
    '
    Me.lblSFShisetuSUM.AutoSize = True
    Me.lblSFShisetuSUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblSFShisetuSUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSFShisetuSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSFShisetuSUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSFShisetuSUM.Location = New System.Drawing.Point(5, 307)
    Me.lblSFShisetuSUM.Name = "lblSFShisetuSUM"
    Me.lblSFShisetuSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSFShisetuSUM.Size = New System.Drawing.Size(161, 26)
    Me.lblSFShisetuSUM.TabIndex = 317
    Me.lblSFShisetuSUM.Text = "肢体不自由児施設" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　重度病棟設置の有無"
    '
    'lblJChitekiSUM
    '
    Me.lblJChitekiSUM.AutoSize = True
    Me.lblJChitekiSUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblJChitekiSUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblJChitekiSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJChitekiSUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblJChitekiSUM.Location = New System.Drawing.Point(503, 278)
    Me.lblJChitekiSUM.Name = "lblJChitekiSUM"
    Me.lblJChitekiSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblJChitekiSUM.Size = New System.Drawing.Size(119, 26)
    Me.lblJChitekiSUM.TabIndex = 315
    Me.lblJChitekiSUM.Text = "重度知的障害児" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "収容棟設置の有無"
    '
    'cmbSFShisetuSUM
    '
    Me.cmbSFShisetuSUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbSFShisetuSUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbSFShisetuSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbSFShisetuSUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbSFShisetuSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbSFShisetuSUM.Location = New System.Drawing.Point(205, 313)
    Me.cmbSFShisetuSUM.Name = "cmbSFShisetuSUM"
    Me.cmbSFShisetuSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbSFShisetuSUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbSFShisetuSUM.TabIndex = 148
    '
    'cmbJChitekiSUM
    '
    Me.cmbJChitekiSUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbJChitekiSUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbJChitekiSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbJChitekiSUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbJChitekiSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbJChitekiSUM.Location = New System.Drawing.Point(725, 280)
    Me.cmbJChitekiSUM.Name = "cmbJChitekiSUM"
    Me.cmbJChitekiSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbJChitekiSUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbJChitekiSUM.TabIndex = 147
    '
    'lblShokuSidoTUM
    '
    Me.lblShokuSidoTUM.AutoSize = True
    Me.lblShokuSidoTUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblShokuSidoTUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblShokuSidoTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShokuSidoTUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblShokuSidoTUM.Location = New System.Drawing.Point(5, 278)
    Me.lblShokuSidoTUM.Name = "lblShokuSidoTUM"
    Me.lblShokuSidoTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblShokuSidoTUM.Size = New System.Drawing.Size(147, 13)
    Me.lblShokuSidoTUM.TabIndex = 313
    Me.lblShokuSidoTUM.Text = "職業指導員体制の有無"
    '
    'lblYKSienUM
    '
    Me.lblYKSienUM.AutoSize = True
    Me.lblYKSienUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblYKSienUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblYKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblYKSienUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblYKSienUM.Location = New System.Drawing.Point(504, 207)
    Me.lblYKSienUM.Name = "lblYKSienUM"
    Me.lblYKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblYKSienUM.Size = New System.Drawing.Size(203, 26)
    Me.lblYKSienUM.TabIndex = 311
    Me.lblYKSienUM.Text = "宿泊型自立訓練夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援体制加算(Ⅰ)の有無"
    '
    'cmbShokuSidoTUM
    '
    Me.cmbShokuSidoTUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbShokuSidoTUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbShokuSidoTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbShokuSidoTUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbShokuSidoTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbShokuSidoTUM.Location = New System.Drawing.Point(205, 275)
    Me.cmbShokuSidoTUM.Name = "cmbShokuSidoTUM"
    Me.cmbShokuSidoTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbShokuSidoTUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbShokuSidoTUM.TabIndex = 146
    '
    'cmbYKSienUM
    '
    Me.cmbYKSienUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbYKSienUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbYKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbYKSienUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbYKSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbYKSienUM.Location = New System.Drawing.Point(725, 209)
    Me.cmbYKSienUM.Name = "cmbYKSienUM"
    Me.cmbYKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbYKSienUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbYKSienUM.TabIndex = 144
    '
    'lblSuroTJisekiKB
    '
    Me.lblSuroTJisekiKB.AutoSize = True
    Me.lblSuroTJisekiKB.BackColor = System.Drawing.SystemColors.Control
    Me.lblSuroTJisekiKB.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSuroTJisekiKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSuroTJisekiKB.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSuroTJisekiKB.Location = New System.Drawing.Point(5, 241)
    Me.lblSuroTJisekiKB.Name = "lblSuroTJisekiKB"
    Me.lblSuroTJisekiKB.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSuroTJisekiKB.Size = New System.Drawing.Size(161, 13)
    Me.lblSuroTJisekiKB.TabIndex = 309
    Me.lblSuroTJisekiKB.Text = "就労移行・定着実績区分"
    '
    'lblEYhaiciUM
    '
    Me.lblEYhaiciUM.AutoSize = True
    Me.lblEYhaiciUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblEYhaiciUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblEYhaiciUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblEYhaiciUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblEYhaiciUM.Location = New System.Drawing.Point(5, 207)
    Me.lblEYhaiciUM.Name = "lblEYhaiciUM"
    Me.lblEYhaiciUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblEYhaiciUM.Size = New System.Drawing.Size(147, 13)
    Me.lblEYhaiciUM.TabIndex = 307
    Me.lblEYhaiciUM.Text = "栄養士配置減算の有無"
    '
    'cmbSuroTJisekiKB
    '
    Me.cmbSuroTJisekiKB.BackColor = System.Drawing.SystemColors.Window
    Me.cmbSuroTJisekiKB.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbSuroTJisekiKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbSuroTJisekiKB.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbSuroTJisekiKB.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbSuroTJisekiKB.Location = New System.Drawing.Point(205, 240)
    Me.cmbSuroTJisekiKB.Name = "cmbSuroTJisekiKB"
    Me.cmbSuroTJisekiKB.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbSuroTJisekiKB.Size = New System.Drawing.Size(365, 21)
    Me.cmbSuroTJisekiKB.TabIndex = 145
    '
    'cmbEYhaiciUM
    '
    Me.cmbEYhaiciUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbEYhaiciUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbEYhaiciUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbEYhaiciUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbEYhaiciUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbEYhaiciUM.Location = New System.Drawing.Point(205, 206)
    Me.cmbEYhaiciUM.Name = "cmbEYhaiciUM"
    Me.cmbEYhaiciUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbEYhaiciUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbEYhaiciUM.TabIndex = 143
    '
    'lblKinkyuTNTUM
    '
    Me.lblKinkyuTNTUM.AutoSize = True
    Me.lblKinkyuTNTUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblKinkyuTNTUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblKinkyuTNTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKinkyuTNTUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKinkyuTNTUM.Location = New System.Drawing.Point(504, 162)
    Me.lblKinkyuTNTUM.Name = "lblKinkyuTNTUM"
    Me.lblKinkyuTNTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblKinkyuTNTUM.Size = New System.Drawing.Size(203, 26)
    Me.lblKinkyuTNTUM.TabIndex = 304
    Me.lblKinkyuTNTUM.Text = "緊急短期入所体制確保" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　      　　加算の有無"
    '
    'cmbKinkyuTNTUM
    '
    Me.cmbKinkyuTNTUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbKinkyuTNTUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbKinkyuTNTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbKinkyuTNTUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbKinkyuTNTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbKinkyuTNTUM.Location = New System.Drawing.Point(725, 164)
    Me.cmbKinkyuTNTUM.Name = "cmbKinkyuTNTUM"
    Me.cmbKinkyuTNTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbKinkyuTNTUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbKinkyuTNTUM.TabIndex = 142
    '
    'cmbShoguTKUM
    '
    Me.cmbShoguTKUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbShoguTKUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbShoguTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbShoguTKUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbShoguTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbShoguTKUM.Location = New System.Drawing.Point(205, 168)
    Me.cmbShoguTKUM.Name = "cmbShoguTKUM"
    Me.cmbShoguTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbShoguTKUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbShoguTKUM.TabIndex = 141
    '
    'lblShoguTKUM
    '
    Me.lblShoguTKUM.AutoSize = True
    Me.lblShoguTKUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblShoguTKUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblShoguTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShoguTKUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblShoguTKUM.Location = New System.Drawing.Point(5, 162)
    Me.lblShoguTKUM.Name = "lblShoguTKUM"
    Me.lblShoguTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblShoguTKUM.Size = New System.Drawing.Size(161, 26)
    Me.lblShoguTKUM.TabIndex = 302
    Me.lblShoguTKUM.Text = "福祉・介護職員処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  　  　特別加算の有無"
    '
    'lblMinasiUM
    '
    Me.lblMinasiUM.AutoSize = True
    Me.lblMinasiUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblMinasiUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblMinasiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblMinasiUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblMinasiUM.Location = New System.Drawing.Point(504, 133)
    Me.lblMinasiUM.Name = "lblMinasiUM"
    Me.lblMinasiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblMinasiUM.Size = New System.Drawing.Size(119, 13)
    Me.lblMinasiUM.TabIndex = 300
    Me.lblMinasiUM.Text = "みなし指定の有無"
    '
    'cmbMinasiUM
    '
    Me.cmbMinasiUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbMinasiUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbMinasiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbMinasiUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbMinasiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbMinasiUM.Location = New System.Drawing.Point(724, 133)
    Me.cmbMinasiUM.Name = "cmbMinasiUM"
    Me.cmbMinasiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbMinasiUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbMinasiUM.TabIndex = 140
    '
    'txtSiteiSNo
    '
    Me.txtSiteiSNo.AcceptsReturn = True
    Me.txtSiteiSNo.BackColor = System.Drawing.SystemColors.Window
    Me.txtSiteiSNo.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSiteiSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtSiteiSNo.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSiteiSNo.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
    Me.txtSiteiSNo.Location = New System.Drawing.Point(205, 135)
    Me.txtSiteiSNo.MaxLength = 25
    Me.txtSiteiSNo.Name = "txtSiteiSNo"
    Me.txtSiteiSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSiteiSNo.Size = New System.Drawing.Size(157, 20)
    Me.txtSiteiSNo.TabIndex = 139
    '
    'lblSiteiSNo
    '
    Me.lblSiteiSNo.AutoSize = True
    Me.lblSiteiSNo.BackColor = System.Drawing.SystemColors.Control
    Me.lblSiteiSNo.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSiteiSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSiteiSNo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSiteiSNo.Location = New System.Drawing.Point(5, 136)
    Me.lblSiteiSNo.Name = "lblSiteiSNo"
    Me.lblSiteiSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSiteiSNo.Size = New System.Drawing.Size(105, 13)
    Me.lblSiteiSNo.TabIndex = 298
    Me.lblSiteiSNo.Text = "指定市町村番号"
    '
    'gcnIkoHoTaniSU
    '
    Me.gcnIkoHoTaniSU.Fields.IntegerPart.MinDigits = 1
    Me.gcnIkoHoTaniSU.Location = New System.Drawing.Point(724, 97)
    Me.gcnIkoHoTaniSU.Name = "gcnIkoHoTaniSU"
    Me.gcnIkoHoTaniSU.NegativeColor = System.Drawing.Color.Black
    Me.gcnIkoHoTaniSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton62})
    Me.gcnIkoHoTaniSU.Size = New System.Drawing.Size(157, 21)
    Me.gcnIkoHoTaniSU.TabIndex = 138
    '
    'DropDownButton62
    '
    Me.DropDownButton62.Name = "DropDownButton62"
    '
    'txtTakiTeiinKBN
    '
    Me.txtTakiTeiinKBN.AcceptsReturn = True
    Me.txtTakiTeiinKBN.BackColor = System.Drawing.SystemColors.Window
    Me.txtTakiTeiinKBN.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtTakiTeiinKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtTakiTeiinKBN.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtTakiTeiinKBN.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
    Me.txtTakiTeiinKBN.Location = New System.Drawing.Point(724, 63)
    Me.txtTakiTeiinKBN.MaxLength = 25
    Me.txtTakiTeiinKBN.Name = "txtTakiTeiinKBN"
    Me.txtTakiTeiinKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtTakiTeiinKBN.Size = New System.Drawing.Size(157, 20)
    Me.txtTakiTeiinKBN.TabIndex = 136
    '
    'cmdTakiTeiinKBNHelp
    '
    Me.cmdTakiTeiinKBNHelp.BackColor = System.Drawing.SystemColors.Control
    Me.cmdTakiTeiinKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdTakiTeiinKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdTakiTeiinKBNHelp.Location = New System.Drawing.Point(689, 63)
    Me.cmdTakiTeiinKBNHelp.Name = "cmdTakiTeiinKBNHelp"
    Me.cmdTakiTeiinKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdTakiTeiinKBNHelp.Size = New System.Drawing.Size(32, 20)
    Me.cmdTakiTeiinKBNHelp.TabIndex = 135
    Me.cmdTakiTeiinKBNHelp.Text = "？"
    Me.cmdTakiTeiinKBNHelp.UseVisualStyleBackColor = False
    '
    'lblIkoUneiＪUM
    '
    Me.lblIkoUneiＪUM.AutoSize = True
    Me.lblIkoUneiＪUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblIkoUneiＪUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblIkoUneiＪUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblIkoUneiＪUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblIkoUneiＪUM.Location = New System.Drawing.Point(5, 97)
    Me.lblIkoUneiＪUM.Name = "lblIkoUneiＪUM"
    Me.lblIkoUneiＪUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblIkoUneiＪUM.Size = New System.Drawing.Size(161, 26)
    Me.lblIkoUneiＪUM.TabIndex = 282
    Me.lblIkoUneiＪUM.Text = "移行時運営安定化事業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      による助成の有無"
    '
    'cmbIkoUneiJUM
    '
    Me.cmbIkoUneiJUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbIkoUneiJUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbIkoUneiJUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbIkoUneiJUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbIkoUneiJUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbIkoUneiJUM.Location = New System.Drawing.Point(205, 97)
    Me.cmbIkoUneiJUM.Name = "cmbIkoUneiJUM"
    Me.cmbIkoUneiJUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbIkoUneiJUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbIkoUneiJUM.TabIndex = 137
    '
    'lblIkoHosyoTaniSU
    '
    Me.lblIkoHosyoTaniSU.AutoSize = True
    Me.lblIkoHosyoTaniSU.BackColor = System.Drawing.SystemColors.Control
    Me.lblIkoHosyoTaniSU.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblIkoHosyoTaniSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblIkoHosyoTaniSU.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblIkoHosyoTaniSU.Location = New System.Drawing.Point(506, 94)
    Me.lblIkoHosyoTaniSU.Name = "lblIkoHosyoTaniSU"
    Me.lblIkoHosyoTaniSU.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblIkoHosyoTaniSU.Size = New System.Drawing.Size(203, 26)
    Me.lblIkoHosyoTaniSU.TabIndex = 281
    Me.lblIkoHosyoTaniSU.Text = "保障単位数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　（移行時運営安定化）"
    '
    'cmbKaiJoseiKUM
    '
    Me.cmbKaiJoseiKUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbKaiJoseiKUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbKaiJoseiKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbKaiJoseiKUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbKaiJoseiKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbKaiJoseiKUM.Location = New System.Drawing.Point(205, 29)
    Me.cmbKaiJoseiKUM.Name = "cmbKaiJoseiKUM"
    Me.cmbKaiJoseiKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbKaiJoseiKUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbKaiJoseiKUM.TabIndex = 131
    '
    'cmbSyutaruSVSCd
    '
    Me.cmbSyutaruSVSCd.BackColor = System.Drawing.SystemColors.Window
    Me.cmbSyutaruSVSCd.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbSyutaruSVSCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbSyutaruSVSCd.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbSyutaruSVSCd.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbSyutaruSVSCd.Location = New System.Drawing.Point(724, 29)
    Me.cmbSyutaruSVSCd.Name = "cmbSyutaruSVSCd"
    Me.cmbSyutaruSVSCd.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbSyutaruSVSCd.Size = New System.Drawing.Size(254, 21)
    Me.cmbSyutaruSVSCd.TabIndex = 132
    '
    'lblSyutaruSVSCd
    '
    Me.lblSyutaruSVSCd.AutoSize = True
    Me.lblSyutaruSVSCd.BackColor = System.Drawing.SystemColors.Control
    Me.lblSyutaruSVSCd.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSyutaruSVSCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSyutaruSVSCd.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSyutaruSVSCd.Location = New System.Drawing.Point(506, 24)
    Me.lblSyutaruSVSCd.Name = "lblSyutaruSVSCd"
    Me.lblSyutaruSVSCd.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSyutaruSVSCd.Size = New System.Drawing.Size(175, 26)
    Me.lblSyutaruSVSCd.TabIndex = 279
    Me.lblSyutaruSVSCd.Text = "主たる事業所サービス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            種類コード１"
    '
    'lblKaiJoseiKUM
    '
    Me.lblKaiJoseiKUM.AutoSize = True
    Me.lblKaiJoseiKUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblKaiJoseiKUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblKaiJoseiKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKaiJoseiKUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKaiJoseiKUM.Location = New System.Drawing.Point(5, 24)
    Me.lblKaiJoseiKUM.Name = "lblKaiJoseiKUM"
    Me.lblKaiJoseiKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblKaiJoseiKUM.Size = New System.Drawing.Size(161, 26)
    Me.lblKaiJoseiKUM.TabIndex = 278
    Me.lblKaiJoseiKUM.Text = "福祉・介護職員処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    　　　　加算の有無"
    '
    'lblKaiJoseiKPaKBN
    '
    Me.lblKaiJoseiKPaKBN.AutoSize = True
    Me.lblKaiJoseiKPaKBN.BackColor = System.Drawing.SystemColors.Control
    Me.lblKaiJoseiKPaKBN.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblKaiJoseiKPaKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKaiJoseiKPaKBN.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKaiJoseiKPaKBN.Location = New System.Drawing.Point(5, 60)
    Me.lblKaiJoseiKPaKBN.Name = "lblKaiJoseiKPaKBN"
    Me.lblKaiJoseiKPaKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblKaiJoseiKPaKBN.Size = New System.Drawing.Size(161, 26)
    Me.lblKaiJoseiKPaKBN.TabIndex = 277
    Me.lblKaiJoseiKPaKBN.Text = "福祉・介護職員処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  加算キャリアパス区分"
    '
    'lblTakiTeiinKBN
    '
    Me.lblTakiTeiinKBN.AutoSize = True
    Me.lblTakiTeiinKBN.BackColor = System.Drawing.SystemColors.Control
    Me.lblTakiTeiinKBN.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblTakiTeiinKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblTakiTeiinKBN.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblTakiTeiinKBN.Location = New System.Drawing.Point(506, 66)
    Me.lblTakiTeiinKBN.Name = "lblTakiTeiinKBN"
    Me.lblTakiTeiinKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblTakiTeiinKBN.Size = New System.Drawing.Size(189, 13)
    Me.lblTakiTeiinKBN.TabIndex = 276
    Me.lblTakiTeiinKBN.Text = "多機能型等定員区分（加算）"
    '
    '_tabView_TabPage5
    '
    Me._tabView_TabPage5.Controls.Add(Me.cmbShogaiSisetKB)
    Me._tabView_TabPage5.Controls.Add(Me.lblSougeiJudoUM)
    Me._tabView_TabPage5.Controls.Add(Me.cmbSougeiJudoUM)
    Me._tabView_TabPage5.Controls.Add(Me.lblJDHatSKSUM)
    Me._tabView_TabPage5.Controls.Add(Me.cmbJDHatSKSUM)
    Me._tabView_TabPage5.Controls.Add(Me.lblShogaiSisetKB)
    Me._tabView_TabPage5.Controls.Add(Me.gcdKTesiShuYMD)
    Me._tabView_TabPage5.Controls.Add(Me.gcdKTesiKaiYMD)
    Me._tabView_TabPage5.Controls.Add(Me.lblKTesiKaiYMD)
    Me._tabView_TabPage5.Controls.Add(Me.lblKTesiShuYMD)
    Me._tabView_TabPage5.Controls.Add(Me.cmbSiteiKoshinKB)
    Me._tabView_TabPage5.Controls.Add(Me.lblSiteiKoshinKB)
    Me._tabView_TabPage5.Controls.Add(Me.gcdSiteiShuYMD)
    Me._tabView_TabPage5.Controls.Add(Me.gcdSiteiKaiYMD)
    Me._tabView_TabPage5.Controls.Add(Me.lblSiteiKaiYMD)
    Me._tabView_TabPage5.Controls.Add(Me.lblSiteiShuYMD)
    Me._tabView_TabPage5.Location = New System.Drawing.Point(4, 22)
    Me._tabView_TabPage5.Name = "_tabView_TabPage5"
    Me._tabView_TabPage5.Padding = New System.Windows.Forms.Padding(3)
    Me._tabView_TabPage5.Size = New System.Drawing.Size(982, 420)
    Me._tabView_TabPage5.TabIndex = 6
    Me._tabView_TabPage5.Text = "提示事項(5)"
    Me._tabView_TabPage5.UseVisualStyleBackColor = True
    '
    'cmbShogaiSisetKB
    '
    Me.cmbShogaiSisetKB.BackColor = System.Drawing.SystemColors.Window
    Me.cmbShogaiSisetKB.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbShogaiSisetKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbShogaiSisetKB.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbShogaiSisetKB.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbShogaiSisetKB.Location = New System.Drawing.Point(703, 28)
    Me.cmbShogaiSisetKB.Name = "cmbShogaiSisetKB"
    Me.cmbShogaiSisetKB.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbShogaiSisetKB.Size = New System.Drawing.Size(157, 21)
    Me.cmbShogaiSisetKB.TabIndex = 162
    '
    'lblSougeiJudoUM
    '
    Me.lblSougeiJudoUM.AutoSize = True
    Me.lblSougeiJudoUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblSougeiJudoUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSougeiJudoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSougeiJudoUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSougeiJudoUM.Location = New System.Drawing.Point(16, 73)
    Me.lblSougeiJudoUM.Name = "lblSougeiJudoUM"
    Me.lblSougeiJudoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSougeiJudoUM.Size = New System.Drawing.Size(161, 13)
    Me.lblSougeiJudoUM.TabIndex = 340
    Me.lblSougeiJudoUM.Text = "送迎加算（重度）の有無"
    '
    'cmbSougeiJudoUM
    '
    Me.cmbSougeiJudoUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbSougeiJudoUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbSougeiJudoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbSougeiJudoUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbSougeiJudoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbSougeiJudoUM.Location = New System.Drawing.Point(181, 68)
    Me.cmbSougeiJudoUM.Name = "cmbSougeiJudoUM"
    Me.cmbSougeiJudoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbSougeiJudoUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbSougeiJudoUM.TabIndex = 163
    '
    'lblJDHatSKSUM
    '
    Me.lblJDHatSKSUM.AutoSize = True
    Me.lblJDHatSKSUM.BackColor = System.Drawing.SystemColors.Control
    Me.lblJDHatSKSUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblJDHatSKSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJDHatSKSUM.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblJDHatSKSUM.Location = New System.Drawing.Point(16, 31)
    Me.lblJDHatSKSUM.Name = "lblJDHatSKSUM"
    Me.lblJDHatSKSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblJDHatSKSUM.Size = New System.Drawing.Size(147, 26)
    Me.lblJDHatSKSUM.TabIndex = 338
    Me.lblJDHatSKSUM.Text = "児童発達支援管理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "責任者専任加算の有無"
    '
    'cmbJDHatSKSUM
    '
    Me.cmbJDHatSKSUM.BackColor = System.Drawing.SystemColors.Window
    Me.cmbJDHatSKSUM.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbJDHatSKSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbJDHatSKSUM.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbJDHatSKSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbJDHatSKSUM.Location = New System.Drawing.Point(181, 28)
    Me.cmbJDHatSKSUM.Name = "cmbJDHatSKSUM"
    Me.cmbJDHatSKSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbJDHatSKSUM.Size = New System.Drawing.Size(157, 21)
    Me.cmbJDHatSKSUM.TabIndex = 161
    '
    'lblShogaiSisetKB
    '
    Me.lblShogaiSisetKB.AutoSize = True
    Me.lblShogaiSisetKB.BackColor = System.Drawing.SystemColors.Control
    Me.lblShogaiSisetKB.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblShogaiSisetKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShogaiSisetKB.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblShogaiSisetKB.Location = New System.Drawing.Point(506, 33)
    Me.lblShogaiSisetKB.Name = "lblShogaiSisetKB"
    Me.lblShogaiSisetKB.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblShogaiSisetKB.Size = New System.Drawing.Size(105, 13)
    Me.lblShogaiSisetKB.TabIndex = 335
    Me.lblShogaiSisetKB.Text = "障害児施設区分"
    '
    'gcdKTesiShuYMD
    '
    Me.gcdKTesiShuYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcdKTesiShuYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
    Me.gcdKTesiShuYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
    Me.gcdKTesiShuYMD.DropDownCalendar.UseHeaderFormat = True
    Me.gcdKTesiShuYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
    Me.gcdKTesiShuYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
    DateLiteralField2.Text = "年"
    DateLiteralField3.Text = "月"
    DateLiteralField4.Text = "日"
    Me.gcdKTesiShuYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
    Me.gcdKTesiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcdKTesiShuYMD.Location = New System.Drawing.Point(703, 183)
    Me.gcdKTesiShuYMD.Name = "gcdKTesiShuYMD"
    Me.gcdKTesiShuYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton90})
    Me.gcdKTesiShuYMD.Size = New System.Drawing.Size(157, 20)
    Me.gcdKTesiShuYMD.TabIndex = 168
    Me.gcdKTesiShuYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Default
    Me.gcdKTesiShuYMD.Value = Nothing
    '
    'DropDownButton90
    '
    Me.DropDownButton90.Name = "DropDownButton90"
    '
    'gcdKTesiKaiYMD
    '
    Me.gcdKTesiKaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcdKTesiKaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
    Me.gcdKTesiKaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
    Me.gcdKTesiKaiYMD.DropDownCalendar.UseHeaderFormat = True
    Me.gcdKTesiKaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
    Me.gcdKTesiKaiYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
    DateLiteralField6.Text = "年"
    DateLiteralField7.Text = "月"
    DateLiteralField8.Text = "日"
    Me.gcdKTesiKaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7, DateDayField2, DateLiteralField8})
    Me.gcdKTesiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcdKTesiKaiYMD.Location = New System.Drawing.Point(181, 183)
    Me.gcdKTesiKaiYMD.Name = "gcdKTesiKaiYMD"
    Me.gcdKTesiKaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton91})
    Me.gcdKTesiKaiYMD.Size = New System.Drawing.Size(157, 20)
    Me.gcdKTesiKaiYMD.TabIndex = 167
    Me.gcdKTesiKaiYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Default
    Me.gcdKTesiKaiYMD.Value = Nothing
    '
    'DropDownButton91
    '
    Me.DropDownButton91.Name = "DropDownButton91"
    '
    'lblKTesiKaiYMD
    '
    Me.lblKTesiKaiYMD.AutoSize = True
    Me.lblKTesiKaiYMD.BackColor = System.Drawing.SystemColors.Control
    Me.lblKTesiKaiYMD.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblKTesiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKTesiKaiYMD.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKTesiKaiYMD.Location = New System.Drawing.Point(16, 186)
    Me.lblKTesiKaiYMD.Name = "lblKTesiKaiYMD"
    Me.lblKTesiKaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblKTesiKaiYMD.Size = New System.Drawing.Size(133, 13)
    Me.lblKTesiKaiYMD.TabIndex = 334
    Me.lblKTesiKaiYMD.Text = "効力停止開始年月日"
    '
    'lblKTesiShuYMD
    '
    Me.lblKTesiShuYMD.AutoSize = True
    Me.lblKTesiShuYMD.BackColor = System.Drawing.SystemColors.Control
    Me.lblKTesiShuYMD.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblKTesiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKTesiShuYMD.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKTesiShuYMD.Location = New System.Drawing.Point(506, 186)
    Me.lblKTesiShuYMD.Name = "lblKTesiShuYMD"
    Me.lblKTesiShuYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblKTesiShuYMD.Size = New System.Drawing.Size(133, 13)
    Me.lblKTesiShuYMD.TabIndex = 333
    Me.lblKTesiShuYMD.Text = "効力停止終了年月日"
    '
    'cmbSiteiKoshinKB
    '
    Me.cmbSiteiKoshinKB.BackColor = System.Drawing.SystemColors.Window
    Me.cmbSiteiKoshinKB.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbSiteiKoshinKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbSiteiKoshinKB.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbSiteiKoshinKB.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbSiteiKoshinKB.Location = New System.Drawing.Point(181, 144)
    Me.cmbSiteiKoshinKB.Name = "cmbSiteiKoshinKB"
    Me.cmbSiteiKoshinKB.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbSiteiKoshinKB.Size = New System.Drawing.Size(157, 21)
    Me.cmbSiteiKoshinKB.TabIndex = 166
    '
    'lblSiteiKoshinKB
    '
    Me.lblSiteiKoshinKB.AutoSize = True
    Me.lblSiteiKoshinKB.BackColor = System.Drawing.SystemColors.Control
  End Sub

#End Region
End Class
