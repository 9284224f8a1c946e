Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.cmbSSSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSSienUM.Location = New System.Drawing.Point(769, 351)
        Me.cmbSSSienUM.MaxLength = 1
        Me.cmbSSSienUM.Name = "cmbSSSienUM"
        Me.cmbSSSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSSienUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSSSienUM.TabIndex = 222
        '
        'lblSSSienUM
        '
        Me.lblSSSienUM.AutoSize = True
        Me.lblSSSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSSienUM.Location = New System.Drawing.Point(546, 354)
        Me.lblSSSienUM.Name = "lblSSSienUM"
        Me.lblSSSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSSienUM.Size = New System.Drawing.Size(189, 13)
        Me.lblSSSienUM.TabIndex = 542
        Me.lblSSSienUM.Text = "社会生活支援特別加算の有無"
        '
        'cmbSTAssUM
        '
        Me.cmbSTAssUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSTAssUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSTAssUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSTAssUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSTAssUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSTAssUM.Location = New System.Drawing.Point(220, 389)
        Me.cmbSTAssUM.MaxLength = 1
        Me.cmbSTAssUM.Name = "cmbSTAssUM"
        Me.cmbSTAssUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSTAssUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSTAssUM.TabIndex = 223
        '
        'lblSTAssUM
        '
        Me.lblSTAssUM.AutoSize = True
        Me.lblSTAssUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSTAssUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTAssUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSTAssUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSTAssUM.Location = New System.Drawing.Point(27, 386)
        Me.lblSTAssUM.Name = "lblSTAssUM"
        Me.lblSTAssUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTAssUM.Size = New System.Drawing.Size(168, 26)
        Me.lblSTAssUM.TabIndex = 540
        Me.lblSTAssUM.Text = "職場適応援助者養成研修" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   修了者配置加算の有無"
        '
        'cmbJJidoinUM
        '
        Me.cmbJJidoinUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJJidoinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJJidoinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJJidoinUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJJidoinUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJJidoinUM.Location = New System.Drawing.Point(769, 389)
        Me.cmbJJidoinUM.MaxLength = 1
        Me.cmbJJidoinUM.Name = "cmbJJidoinUM"
        Me.cmbJJidoinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJJidoinUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJJidoinUM.TabIndex = 224
        '
        'lblJJidoinUM
        '
        Me.lblJJidoinUM.AutoSize = True
        Me.lblJJidoinUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJJidoinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJJidoinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJJidoinUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJJidoinUM.Location = New System.Drawing.Point(546, 392)
        Me.lblJJidoinUM.Name = "lblJJidoinUM"
        Me.lblJJidoinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJJidoinUM.Size = New System.Drawing.Size(189, 13)
        Me.lblJJidoinUM.TabIndex = 541
        Me.lblJJidoinUM.Text = "児童指導員等加配加算の有無"
        '
        'cmbSSUM
        '
        Me.cmbSSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSUM.Location = New System.Drawing.Point(220, 320)
        Me.cmbSSUM.MaxLength = 1
        Me.cmbSSUM.Name = "cmbSSUM"
        Me.cmbSSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSUM.Size = New System.Drawing.Size(320, 21)
        Me.cmbSSUM.TabIndex = 220
        '
        'lblSSUM
        '
        Me.lblSSUM.AutoSize = True
        Me.lblSSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSUM.Location = New System.Drawing.Point(27, 317)
        Me.lblSSUM.Name = "lblSSUM"
        Me.lblSSUM.Size = New System.Drawing.Size(168, 26)
        Me.lblSSUM.TabIndex = 536
        Me.lblSSUM.Text = "精神障害者支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         体制加算の有無"
        '
        'cmbYIryouJUM
        '
        Me.cmbYIryouJUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYIryouJUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYIryouJUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYIryouJUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYIryouJUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYIryouJUM.Location = New System.Drawing.Point(661, 287)
        Me.cmbYIryouJUM.MaxLength = 1
        Me.cmbYIryouJUM.Name = "cmbYIryouJUM"
        Me.cmbYIryouJUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYIryouJUM.Size = New System.Drawing.Size(314, 21)
        Me.cmbYIryouJUM.TabIndex = 219
        '
        'lblYIryouJUM
        '
        Me.lblYIryouJUM.AutoSize = True
        Me.lblYIryouJUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYIryouJUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYIryouJUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYIryouJUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYIryouJUM.Location = New System.Drawing.Point(546, 284)
        Me.lblYIryouJUM.Name = "lblYIryouJUM"
        Me.lblYIryouJUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYIryouJUM.Size = New System.Drawing.Size(105, 26)
        Me.lblYIryouJUM.TabIndex = 534
        Me.lblYIryouJUM.Text = "要医療児者支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "体制加算の有無"
        '
        'cmbISyougaiUM
        '
        Me.cmbISyougaiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbISyougaiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbISyougaiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbISyougaiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbISyougaiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbISyougaiUM.Location = New System.Drawing.Point(220, 287)
        Me.cmbISyougaiUM.MaxLength = 1
        Me.cmbISyougaiUM.Name = "cmbISyougaiUM"
        Me.cmbISyougaiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbISyougaiUM.Size = New System.Drawing.Size(320, 21)
        Me.cmbISyougaiUM.TabIndex = 218
        '
        'lblISyougaiUM
        '
        Me.lblISyougaiUM.AutoSize = True
        Me.lblISyougaiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblISyougaiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblISyougaiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblISyougaiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblISyougaiUM.Location = New System.Drawing.Point(27, 290)
        Me.lblISyougaiUM.Name = "lblISyougaiUM"
        Me.lblISyougaiUM.Size = New System.Drawing.Size(189, 13)
        Me.lblISyougaiUM.TabIndex = 532
        Me.lblISyougaiUM.Text = "行動障害支援体制加算の有無"
        '
        'cmbHKochiGKBN
        '
        Me.cmbHKochiGKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHKochiGKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHKochiGKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHKochiGKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHKochiGKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHKochiGKBN.Location = New System.Drawing.Point(220, 253)
        Me.cmbHKochiGKBN.MaxLength = 2
        Me.cmbHKochiGKBN.Name = "cmbHKochiGKBN"
        Me.cmbHKochiGKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHKochiGKBN.Size = New System.Drawing.Size(755, 21)
        Me.cmbHKochiGKBN.TabIndex = 217
        '
        'lblHKochiGKBN
        '
        Me.lblHKochiGKBN.AutoSize = True
        Me.lblHKochiGKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblHKochiGKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHKochiGKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHKochiGKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHKochiGKBN.Location = New System.Drawing.Point(27, 257)
        Me.lblHKochiGKBN.Name = "lblHKochiGKBN"
        Me.lblHKochiGKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHKochiGKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblHKochiGKBN.TabIndex = 529
        Me.lblHKochiGKBN.Text = "平均工賃月額区分"
        '
        'cmbCKSidoinUM
        '
        Me.cmbCKSidoinUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCKSidoinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCKSidoinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCKSidoinUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCKSidoinUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCKSidoinUM.Location = New System.Drawing.Point(769, 184)
        Me.cmbCKSidoinUM.MaxLength = 1
        Me.cmbCKSidoinUM.Name = "cmbCKSidoinUM"
        Me.cmbCKSidoinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCKSidoinUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCKSidoinUM.TabIndex = 214
        '
        'lblCKSidoinUM
        '
        Me.lblCKSidoinUM.AutoSize = True
        Me.lblCKSidoinUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCKSidoinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCKSidoinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCKSidoinUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCKSidoinUM.Location = New System.Drawing.Point(546, 181)
        Me.lblCKSidoinUM.Name = "lblCKSidoinUM"
        Me.lblCKSidoinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCKSidoinUM.Size = New System.Drawing.Size(175, 26)
        Me.lblCKSidoinUM.TabIndex = 527
        Me.lblCKSidoinUM.Text = "賃金向上達成指導員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          配置加算の有無"
        '
        'txtSuroTRKBHelp
        '
        Me.txtSuroTRKBHelp.BackColor = System.Drawing.SystemColors.Control
        Me.txtSuroTRKBHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSuroTRKBHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSuroTRKBHelp.Location = New System.Drawing.Point(167, 38)
        Me.txtSuroTRKBHelp.Name = "txtSuroTRKBHelp"
        Me.txtSuroTRKBHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSuroTRKBHelp.Size = New System.Drawing.Size(32, 20)
        Me.txtSuroTRKBHelp.TabIndex = 203
        Me.txtSuroTRKBHelp.Text = "？"
        Me.txtSuroTRKBHelp.UseVisualStyleBackColor = False
        '
        'lblShisyoCD
        '
        Me.lblShisyoCD.AutoSize = True
        Me.lblShisyoCD.BackColor = System.Drawing.SystemColors.Control
        Me.lblShisyoCD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShisyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisyoCD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShisyoCD.Location = New System.Drawing.Point(546, 10)
        Me.lblShisyoCD.Name = "lblShisyoCD"
        Me.lblShisyoCD.Size = New System.Drawing.Size(77, 13)
        Me.lblShisyoCD.TabIndex = 510
        Me.lblShisyoCD.Text = "支所コード"
        '
        'txtSuroTRKB
        '
        Me.txtSuroTRKB.AcceptsReturn = True
        Me.txtSuroTRKB.BackColor = System.Drawing.SystemColors.Window
        Me.txtSuroTRKB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSuroTRKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuroTRKB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuroTRKB.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSuroTRKB.Location = New System.Drawing.Point(220, 37)
        Me.txtSuroTRKB.MaxLength = 2
        Me.txtSuroTRKB.Name = "txtSuroTRKB"
        Me.txtSuroTRKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSuroTRKB.Size = New System.Drawing.Size(157, 20)
        Me.txtSuroTRKB.TabIndex = 204
        '
        'txtShisyoCD
        '
        Me.txtShisyoCD.AcceptsReturn = True
        Me.txtShisyoCD.BackColor = System.Drawing.SystemColors.Window
        Me.txtShisyoCD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShisyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisyoCD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShisyoCD.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtShisyoCD.Location = New System.Drawing.Point(769, 6)
        Me.txtShisyoCD.MaxLength = 6
        Me.txtShisyoCD.Name = "txtShisyoCD"
        Me.txtShisyoCD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShisyoCD.Size = New System.Drawing.Size(157, 20)
        Me.txtShisyoCD.TabIndex = 202
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.BackColor = System.Drawing.SystemColors.Control
        Me.Label259.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label259.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label259.Location = New System.Drawing.Point(27, 10)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(161, 13)
        Me.Label259.TabIndex = 508
        Me.Label259.Text = "指定管理者制度適用区分"
        '
        'cmbShiteikanrKBN
        '
        Me.cmbShiteikanrKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShiteikanrKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShiteikanrKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShiteikanrKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShiteikanrKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShiteikanrKBN.Location = New System.Drawing.Point(220, 5)
        Me.cmbShiteikanrKBN.MaxLength = 1
        Me.cmbShiteikanrKBN.Name = "cmbShiteikanrKBN"
        Me.cmbShiteikanrKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShiteikanrKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbShiteikanrKBN.TabIndex = 201
        '
        'cmbSSChiikiUM
        '
        Me.cmbSSChiikiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSChiikiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSChiikiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSChiikiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSChiikiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSChiikiUM.Location = New System.Drawing.Point(220, 153)
        Me.cmbSSChiikiUM.MaxLength = 1
        Me.cmbSSChiikiUM.Name = "cmbSSChiikiUM"
        Me.cmbSSChiikiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSChiikiUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSSChiikiUM.TabIndex = 211
        '
        'lblSSChiikiUM
        '
        Me.lblSSChiikiUM.AutoSize = True
        Me.lblSSChiikiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSChiikiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSChiikiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSChiikiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSChiikiUM.Location = New System.Drawing.Point(27, 151)
        Me.lblSSChiikiUM.Name = "lblSSChiikiUM"
        Me.lblSSChiikiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSChiikiUM.Size = New System.Drawing.Size(168, 26)
        Me.lblSSChiikiUM.TabIndex = 484
        Me.lblSSChiikiUM.Text = "精神障害者地域移行" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         特別加算の有無"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.txtSabisuHaichUM)
        Me.GroupBox13.Controls.Add(Me.txtSabisuHaichiUMHelp)
        Me.GroupBox13.Controls.Add(Me.lblSabisuHaichiUM)
        Me.GroupBox13.Controls.Add(Me.cmbKSSabisuKBN)
        Me.GroupBox13.Controls.Add(Me.lblKSSabisuKBN)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(11, 61)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(932, 55)
        Me.GroupBox13.TabIndex = 206
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "共生型サービス"
        '
        'txtSabisuHaichUM
        '
        Me.txtSabisuHaichUM.AcceptsReturn = True
        Me.txtSabisuHaichUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtSabisuHaichUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSabisuHaichUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSabisuHaichUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSabisuHaichUM.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSabisuHaichUM.Location = New System.Drawing.Point(758, 23)
        Me.txtSabisuHaichUM.MaxLength = 1
        Me.txtSabisuHaichUM.Name = "txtSabisuHaichUM"
        Me.txtSabisuHaichUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSabisuHaichUM.Size = New System.Drawing.Size(157, 20)
        Me.txtSabisuHaichUM.TabIndex = 208
        '
        'txtSabisuHaichiUMHelp
        '
        Me.txtSabisuHaichiUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.txtSabisuHaichiUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSabisuHaichiUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSabisuHaichiUMHelp.Location = New System.Drawing.Point(720, 23)
        Me.txtSabisuHaichiUMHelp.Name = "txtSabisuHaichiUMHelp"
        Me.txtSabisuHaichiUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSabisuHaichiUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.txtSabisuHaichiUMHelp.TabIndex = 207
        Me.txtSabisuHaichiUMHelp.Text = "？"
        Me.txtSabisuHaichiUMHelp.UseVisualStyleBackColor = False
        '
        'lblSabisuHaichiUM
        '
        Me.lblSabisuHaichiUM.AutoSize = True
        Me.lblSabisuHaichiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSabisuHaichiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSabisuHaichiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSabisuHaichiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSabisuHaichiUM.Location = New System.Drawing.Point(535, 17)
        Me.lblSabisuHaichiUM.Name = "lblSabisuHaichiUM"
        Me.lblSabisuHaichiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSabisuHaichiUM.Size = New System.Drawing.Size(147, 26)
        Me.lblSabisuHaichiUM.TabIndex = 372
        Me.lblSabisuHaichiUM.Text = "サービス管理責任者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          配置の有無"
        '
        'cmbKSSabisuKBN
        '
        Me.cmbKSSabisuKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSSabisuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSSabisuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSSabisuKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSSabisuKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSSabisuKBN.Location = New System.Drawing.Point(209, 19)
        Me.cmbKSSabisuKBN.MaxLength = 1
        Me.cmbKSSabisuKBN.Name = "cmbKSSabisuKBN"
        Me.cmbKSSabisuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSSabisuKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbKSSabisuKBN.TabIndex = 206
        '
        'lblKSSabisuKBN
        '
        Me.lblKSSabisuKBN.AutoSize = True
        Me.lblKSSabisuKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSSabisuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSSabisuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSSabisuKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSSabisuKBN.Location = New System.Drawing.Point(16, 23)
        Me.lblKSSabisuKBN.Name = "lblKSSabisuKBN"
        Me.lblKSSabisuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSSabisuKBN.Size = New System.Drawing.Size(161, 13)
        Me.lblKSSabisuKBN.TabIndex = 372
        Me.lblKSSabisuKBN.Text = "共生型サービス対象区分"
        '
        'cmbYakinSUM
        '
        Me.cmbYakinSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakinSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakinSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakinSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakinSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakinSUM.Location = New System.Drawing.Point(769, 153)
        Me.cmbYakinSUM.MaxLength = 1
        Me.cmbYakinSUM.Name = "cmbYakinSUM"
        Me.cmbYakinSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakinSUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbYakinSUM.TabIndex = 212
        '
        'cmbHRodoJKBN
        '
        Me.cmbHRodoJKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHRodoJKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHRodoJKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHRodoJKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHRodoJKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHRodoJKBN.Location = New System.Drawing.Point(220, 220)
        Me.cmbHRodoJKBN.MaxLength = 2
        Me.cmbHRodoJKBN.Name = "cmbHRodoJKBN"
        Me.cmbHRodoJKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHRodoJKBN.Size = New System.Drawing.Size(332, 21)
        Me.cmbHRodoJKBN.TabIndex = 215
        '
        'cmbDaikiboKBN
        '
        Me.cmbDaikiboKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDaikiboKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDaikiboKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbDaikiboKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDaikiboKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbDaikiboKBN.Location = New System.Drawing.Point(769, 121)
        Me.cmbDaikiboKBN.MaxLength = 1
        Me.cmbDaikiboKBN.Name = "cmbDaikiboKBN"
        Me.cmbDaikiboKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDaikiboKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbDaikiboKBN.TabIndex = 210
        '
        'cmbTecyakuJiseki
        '
        Me.cmbTecyakuJiseki.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTecyakuJiseki.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTecyakuJiseki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTecyakuJiseki.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTecyakuJiseki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTecyakuJiseki.Location = New System.Drawing.Point(769, 37)
        Me.cmbTecyakuJiseki.MaxLength = 1
        Me.cmbTecyakuJiseki.Name = "cmbTecyakuJiseki"
        Me.cmbTecyakuJiseki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTecyakuJiseki.Size = New System.Drawing.Size(157, 21)
        Me.cmbTecyakuJiseki.TabIndex = 205
        '
        'cmbKKKunrenUM
        '
        Me.cmbKKKunrenUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKKKunrenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKKKunrenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKKKunrenUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKKKunrenUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKKKunrenUM.Location = New System.Drawing.Point(220, 185)
        Me.cmbKKKunrenUM.MaxLength = 1
        Me.cmbKKKunrenUM.Name = "cmbKKKunrenUM"
        Me.cmbKKKunrenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKKKunrenUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKKKunrenUM.TabIndex = 213
        '
        'lblKKKunrenUM
        '
        Me.lblKKKunrenUM.AutoSize = True
        Me.lblKKKunrenUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKKKunrenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKKKunrenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKKKunrenUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKKKunrenUM.Location = New System.Drawing.Point(27, 187)
        Me.lblKKKunrenUM.Name = "lblKKKunrenUM"
        Me.lblKKKunrenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKKKunrenUM.Size = New System.Drawing.Size(189, 13)
        Me.lblKKKunrenUM.TabIndex = 478
        Me.lblKKKunrenUM.Text = "個別計画訓練支援加算の有無"
        '
        'lblHRodoJKBN
        '
        Me.lblHRodoJKBN.AutoSize = True
        Me.lblHRodoJKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblHRodoJKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHRodoJKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHRodoJKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHRodoJKBN.Location = New System.Drawing.Point(27, 224)
        Me.lblHRodoJKBN.Name = "lblHRodoJKBN"
        Me.lblHRodoJKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblHRodoJKBN.TabIndex = 504
        Me.lblHRodoJKBN.Text = "平均労働時間区分"
        '
        'lblYakinSUM
        '
        Me.lblYakinSUM.AutoSize = True
        Me.lblYakinSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakinSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYakinSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakinSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakinSUM.Location = New System.Drawing.Point(546, 156)
        Me.lblYakinSUM.Name = "lblYakinSUM"
        Me.lblYakinSUM.Size = New System.Drawing.Size(161, 13)
        Me.lblYakinSUM.TabIndex = 501
        Me.lblYakinSUM.Text = "夜勤職員加配加算の有無"
        '
        'cmbTanjikanRiyUM
        '
        Me.cmbTanjikanRiyUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTanjikanRiyUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTanjikanRiyUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTanjikanRiyUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTanjikanRiyUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTanjikanRiyUM.Location = New System.Drawing.Point(220, 121)
        Me.cmbTanjikanRiyUM.MaxLength = 1
        Me.cmbTanjikanRiyUM.Name = "cmbTanjikanRiyUM"
        Me.cmbTanjikanRiyUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTanjikanRiyUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbTanjikanRiyUM.TabIndex = 209
        '
        'lblDaikiboKBN
        '
        Me.lblDaikiboKBN.AutoSize = True
        Me.lblDaikiboKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblDaikiboKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDaikiboKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaikiboKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDaikiboKBN.Location = New System.Drawing.Point(546, 125)
        Me.lblDaikiboKBN.Name = "lblDaikiboKBN"
        Me.lblDaikiboKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblDaikiboKBN.TabIndex = 500
        Me.lblDaikiboKBN.Text = "大規模減算の有無"
        '
        'lblTanjikanRiyoUM
        '
        Me.lblTanjikanRiyoUM.AutoSize = True
        Me.lblTanjikanRiyoUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTanjikanRiyoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTanjikanRiyoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanjikanRiyoUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTanjikanRiyoUM.Location = New System.Drawing.Point(27, 125)
        Me.lblTanjikanRiyoUM.Name = "lblTanjikanRiyoUM"
        Me.lblTanjikanRiyoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTanjikanRiyoUM.Size = New System.Drawing.Size(147, 13)
        Me.lblTanjikanRiyoUM.TabIndex = 482
        Me.lblTanjikanRiyoUM.Text = "短時間利用減算の有無"
        '
        'lblTecyakuJiseki
        '
        Me.lblTecyakuJiseki.AutoSize = True
        Me.lblTecyakuJiseki.BackColor = System.Drawing.SystemColors.Control
        Me.lblTecyakuJiseki.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTecyakuJiseki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTecyakuJiseki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTecyakuJiseki.Location = New System.Drawing.Point(546, 42)
        Me.lblTecyakuJiseki.Name = "lblTecyakuJiseki"
        Me.lblTecyakuJiseki.Size = New System.Drawing.Size(91, 13)
        Me.lblTecyakuJiseki.TabIndex = 499
        Me.lblTecyakuJiseki.Text = "就労定着実績"
        '
        'lblSuroTRKB
        '
        Me.lblSuroTRKB.AutoSize = True
        Me.lblSuroTRKB.BackColor = System.Drawing.SystemColors.Control
        Me.lblSuroTRKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSuroTRKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuroTRKB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSuroTRKB.Location = New System.Drawing.Point(27, 42)
        Me.lblSuroTRKB.Name = "lblSuroTRKB"
        Me.lblSuroTRKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSuroTRKB.Size = New System.Drawing.Size(105, 13)
        Me.lblSuroTRKB.TabIndex = 479
        Me.lblSuroTRKB.Text = "就労定着率区分"
        '
        '_tabView_TabPage8
        '
        Me._tabView_TabPage8.Controls.Add(Me.cmbBUUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblBUUM)
        Me._tabView_TabPage8.Controls.Add(Me.gcnSroISTTeickSU)
        Me._tabView_TabPage8.Controls.Add(Me.gcnKSEYSTRiSU)
        Me._tabView_TabPage8.Controls.Add(Me.cmbKyodoKSTRUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbPTUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbKSRTKBN)
        Me._tabView_TabPage8.Controls.Add(Me.cmbShuSSienSHUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbNKSienUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbKEKTUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbSWHUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbJHKMUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblKyodoKSTRUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblPTUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblKSRTKBN)
        Me._tabView_TabPage8.Controls.Add(Me.lblShuSSienSHUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblNKSienUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblKEKTUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblSWHUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblSroISTTeickSU)
        Me._tabView_TabPage8.Controls.Add(Me.lblJHKMUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbHyokatenKBN)
        Me._tabView_TabPage8.Controls.Add(Me.lblHyokatenKBN)
        Me._tabView_TabPage8.Controls.Add(Me.cmbYSTK1KSTUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblYakanSTK1KSTUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblKSEYakanSTRiSU)
        Me._tabView_TabPage8.Controls.Add(Me.gcdJigyoHenkoYMD)
        Me._tabView_TabPage8.Controls.Add(Me.lblJigyoHenkoYMD)
        Me._tabView_TabPage8.Controls.Add(Me.cmbFKKaizenKsKBN)
        Me._tabView_TabPage8.Controls.Add(Me.lblFKKaizenKsKBN)
        Me._tabView_TabPage8.Controls.Add(Me.lblFKKaizenKsUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbFKKaizenKsUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbSTSRNUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblSTSRNUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbCSSKyoutenUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblCSSKyoutenUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblSKSLackUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbSKSLackUM)
        Me._tabView_TabPage8.Controls.Add(Me.gcdSKSLackStYMD)
        Me._tabView_TabPage8.Controls.Add(Me.lblSKSLackStYMD)
        Me._tabView_TabPage8.Controls.Add(Me.lblSyokuinUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbSyokuinUM)
        Me._tabView_TabPage8.Controls.Add(Me.gcdSKetujyoStYMD)
        Me._tabView_TabPage8.Controls.Add(Me.lblSKetujyoStYMD)
        Me._tabView_TabPage8.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage8.Name = "_tabView_TabPage8"
        Me._tabView_TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage8.Size = New System.Drawing.Size(982, 420)
        Me._tabView_TabPage8.TabIndex = 9
        Me._tabView_TabPage8.Text = "提示事項(8)"
        Me._tabView_TabPage8.UseVisualStyleBackColor = True
        '
        'cmbBUUM
        '
        Me.cmbBUUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBUUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBUUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBUUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBUUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbBUUM.Location = New System.Drawing.Point(221, 390)
        Me.cmbBUUM.MaxLength = 1
        Me.cmbBUUM.Name = "cmbBUUM"
        Me.cmbBUUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBUUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbBUUM.TabIndex = 252
        '
        'lblBUUM
        '
        Me.lblBUUM.AutoSize = True
        Me.lblBUUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblBUUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBUUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBUUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBUUM.Location = New System.Drawing.Point(27, 385)
        Me.lblBUUM.Name = "lblBUUM"
        Me.lblBUUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBUUM.Size = New System.Drawing.Size(161, 26)
        Me.lblBUUM.TabIndex = 534
        Me.lblBUUM.Text = "福祉・介護職員等ベース" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アップ等支援加算の有無"
        '
        'gcnSroISTTeickSU
        '
        Me.gcnSroISTTeickSU.Fields.IntegerPart.MinDigits = 1
        Me.gcnSroISTTeickSU.Location = New System.Drawing.Point(221, 253)
        Me.gcnSroISTTeickSU.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.gcnSroISTTeickSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gcnSroISTTeickSU.Name = "gcnSroISTTeickSU"
        Me.gcnSroISTTeickSU.NegativeColor = System.Drawing.Color.Black
        Me.gcnSroISTTeickSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton23})
        Me.gcnSroISTTeickSU.Size = New System.Drawing.Size(157, 21)
        Me.gcnSroISTTeickSU.TabIndex = 244
        '
        'DropDownButton23
        '
        Me.DropDownButton23.Name = "DropDownButton23"
        '
        'gcnKSEYSTRiSU
        '
        Me.gcnKSEYSTRiSU.Fields.IntegerPart.MinDigits = 1
        Me.gcnKSEYSTRiSU.Location = New System.Drawing.Point(766, 154)
        Me.gcnKSEYSTRiSU.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.gcnKSEYSTRiSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gcnKSEYSTRiSU.Name = "gcnKSEYSTRiSU"
        Me.gcnKSEYSTRiSU.NegativeColor = System.Drawing.Color.Black
        Me.gcnKSEYSTRiSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton22})
        Me.gcnKSEYSTRiSU.Size = New System.Drawing.Size(157, 21)
        Me.gcnKSEYSTRiSU.TabIndex = 240
        '
        'DropDownButton22
        '
        Me.DropDownButton22.Name = "DropDownButton22"
        '
        'cmbKyodoKSTRUM
        '
        Me.cmbKyodoKSTRUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKyodoKSTRUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKyodoKSTRUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKyodoKSTRUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKyodoKSTRUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKyodoKSTRUM.Location = New System.Drawing.Point(766, 358)
        Me.cmbKyodoKSTRUM.MaxLength = 1
        Me.cmbKyodoKSTRUM.Name = "cmbKyodoKSTRUM"
        Me.cmbKyodoKSTRUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKyodoKSTRUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKyodoKSTRUM.TabIndex = 251
        '
        'cmbPTUM
        '
        Me.cmbPTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbPTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbPTUM.Location = New System.Drawing.Point(222, 358)
        Me.cmbPTUM.MaxLength = 1
        Me.cmbPTUM.Name = "cmbPTUM"
        Me.cmbPTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbPTUM.TabIndex = 250
        '
        'cmbKSRTKBN
        '
        Me.cmbKSRTKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSRTKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSRTKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSRTKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSRTKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSRTKBN.Location = New System.Drawing.Point(766, 324)
        Me.cmbKSRTKBN.MaxLength = 1
        Me.cmbKSRTKBN.Name = "cmbKSRTKBN"
        Me.cmbKSRTKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSRTKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbKSRTKBN.TabIndex = 249
        '
        'cmbShuSSienSHUM
        '
        Me.cmbShuSSienSHUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShuSSienSHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShuSSienSHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShuSSienSHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShuSSienSHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShuSSienSHUM.Location = New System.Drawing.Point(221, 324)
        Me.cmbShuSSienSHUM.MaxLength = 1
        Me.cmbShuSSienSHUM.Name = "cmbShuSSienSHUM"
        Me.cmbShuSSienSHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShuSSienSHUM.Size = New System.Drawing.Size(315, 21)
        Me.cmbShuSSienSHUM.TabIndex = 248
        '
        'cmbNKSienUM
        '
        Me.cmbNKSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbNKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbNKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbNKSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbNKSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbNKSienUM.Location = New System.Drawing.Point(766, 289)
        Me.cmbNKSienUM.MaxLength = 1
        Me.cmbNKSienUM.Name = "cmbNKSienUM"
        Me.cmbNKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbNKSienUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbNKSienUM.TabIndex = 247
        '
        'cmbKEKTUM
        '
        Me.cmbKEKTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKEKTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKEKTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKEKTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKEKTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKEKTUM.Location = New System.Drawing.Point(221, 289)
        Me.cmbKEKTUM.MaxLength = 1
        Me.cmbKEKTUM.Name = "cmbKEKTUM"
        Me.cmbKEKTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKEKTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKEKTUM.TabIndex = 246
        '
        'cmbSWHUM
        '
        Me.cmbSWHUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSWHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSWHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSWHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSWHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSWHUM.Location = New System.Drawing.Point(766, 253)
        Me.cmbSWHUM.MaxLength = 1
        Me.cmbSWHUM.Name = "cmbSWHUM"
        Me.cmbSWHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSWHUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSWHUM.TabIndex = 245
        '
        'cmbJHKMUM
        '
        Me.cmbJHKMUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJHKMUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJHKMUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJHKMUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJHKMUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJHKMUM.Location = New System.Drawing.Point(766, 218)
        Me.cmbJHKMUM.MaxLength = 1
        Me.cmbJHKMUM.Name = "cmbJHKMUM"
        Me.cmbJHKMUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJHKMUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJHKMUM.TabIndex = 243
        '
        'lblKyodoKSTRUM
        '
        Me.lblKyodoKSTRUM.AutoSize = True
        Me.lblKyodoKSTRUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKyodoKSTRUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKyodoKSTRUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyodoKSTRUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKyodoKSTRUM.Location = New System.Drawing.Point(545, 353)
        Me.lblKyodoKSTRUM.Name = "lblKyodoKSTRUM"
        Me.lblKyodoKSTRUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKyodoKSTRUM.Size = New System.Drawing.Size(175, 26)
        Me.lblKyodoKSTRUM.TabIndex = 533
        Me.lblKyodoKSTRUM.Text = "強度行動障害者体験" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　      利用加算の有無"
        '
        'lblPTUM
        '
        Me.lblPTUM.AutoSize = True
        Me.lblPTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblPTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPTUM.Location = New System.Drawing.Point(27, 361)
        Me.lblPTUM.Name = "lblPTUM"
        Me.lblPTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPTUM.Size = New System.Drawing.Size(189, 13)
        Me.lblPTUM.TabIndex = 532
        Me.lblPTUM.Text = "ピアサポート体制加算の有無"
        '
        'lblKSRTKBN
        '
        Me.lblKSRTKBN.AutoSize = True
        Me.lblKSRTKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSRTKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSRTKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSRTKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSRTKBN.Location = New System.Drawing.Point(545, 327)
        Me.lblKSRTKBN.Name = "lblKSRTKBN"
        Me.lblKSRTKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSRTKBN.Size = New System.Drawing.Size(175, 13)
        Me.lblKSRTKBN.TabIndex = 531
        Me.lblKSRTKBN.Text = "居住支援連携体制加算区分"
        '
        'lblShuSSienSHUM
        '
        Me.lblShuSSienSHUM.AutoSize = True
        Me.lblShuSSienSHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblShuSSienSHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShuSSienSHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuSSienSHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShuSSienSHUM.Location = New System.Drawing.Point(27, 319)
        Me.lblShuSSienSHUM.Name = "lblShuSSienSHUM"
        Me.lblShuSSienSHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShuSSienSHUM.Size = New System.Drawing.Size(175, 26)
        Me.lblShuSSienSHUM.TabIndex = 530
        Me.lblShuSSienSHUM.Text = "主任相談支援専門員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　      配置加算の有無"
        '
        'lblNKSienUM
        '
        Me.lblNKSienUM.AutoSize = True
        Me.lblNKSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblNKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNKSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNKSienUM.Location = New System.Drawing.Point(545, 292)
        Me.lblNKSienUM.Name = "lblNKSienUM"
        Me.lblNKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNKSienUM.Size = New System.Drawing.Size(161, 13)
        Me.lblNKSienUM.TabIndex = 529
        Me.lblNKSienUM.Text = "日中活動支援加算の有無"
        '
        'lblKEKTUM
        '
        Me.lblKEKTUM.AutoSize = True
        Me.lblKEKTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKEKTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKEKTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKEKTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKEKTUM.Location = New System.Drawing.Point(27, 292)
        Me.lblKEKTUM.Name = "lblKEKTUM"
        Me.lblKEKTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKEKTUM.Size = New System.Drawing.Size(189, 13)
        Me.lblKEKTUM.TabIndex = 528
        Me.lblKEKTUM.Text = "口腔衛生管理体制加算の有無"
        '
        'lblSWHUM
        '
        Me.lblSWHUM.AutoSize = True
        Me.lblSWHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSWHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSWHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSWHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSWHUM.Location = New System.Drawing.Point(545, 248)
        Me.lblSWHUM.Name = "lblSWHUM"
        Me.lblSWHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSWHUM.Size = New System.Drawing.Size(189, 26)
        Me.lblSWHUM.TabIndex = 527
        Me.lblSWHUM.Text = "ソーシャルワーカー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　        配置加算の有無"
        '
        'lblSroISTTeickSU
        '
        Me.lblSroISTTeickSU.AutoSize = True
        Me.lblSroISTTeickSU.BackColor = System.Drawing.SystemColors.Control
        Me.lblSroISTTeickSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSroISTTeickSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSroISTTeickSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSroISTTeickSU.Location = New System.Drawing.Point(27, 248)
        Me.lblSroISTTeickSU.Name = "lblSroISTTeickSU"
        Me.lblSroISTTeickSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSroISTTeickSU.Size = New System.Drawing.Size(147, 26)
        Me.lblSroISTTeickSU.TabIndex = 526
        Me.lblSroISTTeickSU.Text = "就労移行支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　（就労定着者数）"
        '
        'lblJHKMUM
        '
        Me.lblJHKMUM.AutoSize = True
        Me.lblJHKMUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJHKMUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJHKMUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJHKMUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJHKMUM.Location = New System.Drawing.Point(546, 213)
        Me.lblJHKMUM.Name = "lblJHKMUM"
        Me.lblJHKMUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJHKMUM.Size = New System.Drawing.Size(175, 26)
        Me.lblJHKMUM.TabIndex = 525
        Me.lblJHKMUM.Text = "自己評価結果等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　    未公表減算の有無"
        '
        'cmbHyokatenKBN
        '
        Me.cmbHyokatenKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHyokatenKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHyokatenKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHyokatenKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHyokatenKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
    End Sub

End Class
