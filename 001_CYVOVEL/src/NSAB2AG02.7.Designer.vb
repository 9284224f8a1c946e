Partial Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim cl As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim cm As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim cn As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim co As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim cp As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim cq As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim cr As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim cs As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim ct As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim cu As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim cv As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim cw As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim cx As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim cy As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim cz As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim da As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(518, 201)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(161, 13)
        Me.Label26.TabIndex = 565
        Me.Label26.Text = "送迎加算（重度）の有無"
        '
        'lblShisyoCD
        '
        Me.lblShisyoCD.AutoSize = True
        Me.lblShisyoCD.BackColor = System.Drawing.SystemColors.Control
        Me.lblShisyoCD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShisyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisyoCD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShisyoCD.Location = New System.Drawing.Point(37, 197)
        Me.lblShisyoCD.Name = "lblShisyoCD"
        Me.lblShisyoCD.Size = New System.Drawing.Size(77, 13)
        Me.lblShisyoCD.TabIndex = 564
        Me.lblShisyoCD.Text = "支所コード"
        '
        'cmbShiteikanrKBN
        '
        Me.cmbShiteikanrKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShiteikanrKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShiteikanrKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShiteikanrKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShiteikanrKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShiteikanrKBN.Location = New System.Drawing.Point(751, 162)
        Me.cmbShiteikanrKBN.MaxLength = 1
        Me.cmbShiteikanrKBN.Name = "cmbShiteikanrKBN"
        Me.cmbShiteikanrKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShiteikanrKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbShiteikanrKBN.TabIndex = 100
        '
        'lblShiteikanrKBN
        '
        Me.lblShiteikanrKBN.AutoSize = True
        Me.lblShiteikanrKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteikanrKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShiteikanrKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiteikanrKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShiteikanrKBN.Location = New System.Drawing.Point(518, 166)
        Me.lblShiteikanrKBN.Name = "lblShiteikanrKBN"
        Me.lblShiteikanrKBN.Size = New System.Drawing.Size(161, 13)
        Me.lblShiteikanrKBN.TabIndex = 562
        Me.lblShiteikanrKBN.Text = "指定管理者制度適用区分"
        '
        'cmbSHSTUM
        '
        Me.cmbSHSTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSHSTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSHSTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSHSTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSHSTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSHSTUM.Location = New System.Drawing.Point(260, 162)
        Me.cmbSHSTUM.MaxLength = 1
        Me.cmbSHSTUM.Name = "cmbSHSTUM"
        Me.cmbSHSTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSHSTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSHSTUM.TabIndex = 99
        '
        'cmbJSTKKyodoUM
        '
        Me.cmbJSTKKyodoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSTKKyodoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSTKKyodoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSTKKyodoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSTKKyodoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSTKKyodoUM.Location = New System.Drawing.Point(751, 98)
        Me.cmbJSTKKyodoUM.Name = "cmbJSTKKyodoUM"
        Me.cmbJSTKKyodoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSTKKyodoUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJSTKKyodoUM.TabIndex = 97
        '
        'cmbKaishoTGenUM
        '
        Me.cmbKaishoTGenUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKaishoTGenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKaishoTGenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKaishoTGenUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKaishoTGenUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKaishoTGenUM.Location = New System.Drawing.Point(260, 57)
        Me.cmbKaishoTGenUM.Name = "cmbKaishoTGenUM"
        Me.cmbKaishoTGenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKaishoTGenUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKaishoTGenUM.TabIndex = 93
        '
        'cmbSSTGKUM
        '
        Me.cmbSSTGKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSTGKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSTGKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSTGKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSTGKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSTGKUM.Location = New System.Drawing.Point(260, 127)
        Me.cmbSSTGKUM.Name = "cmbSSTGKUM"
        Me.cmbSSTGKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSTGKUM.Size = New System.Drawing.Size(420, 21)
        Me.cmbSSTGKUM.TabIndex = 98
        '
        'lblHSKKUM
        '
        Me.lblHSKKUM.AutoSize = True
        Me.lblHSKKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblHSKKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHSKKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHSKKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHSKKUM.Location = New System.Drawing.Point(37, 96)
        Me.lblHSKKUM.Name = "lblHSKKUM"
        Me.lblHSKKUM.Size = New System.Drawing.Size(161, 13)
        Me.lblHSKKUM.TabIndex = 447
        Me.lblHSKKUM.Text = "保育職員加配加算の有無"
        '
        'txtJSTKKyodoUM
        '
        Me.txtJSTKKyodoUM.AutoSize = True
        Me.txtJSTKKyodoUM.BackColor = System.Drawing.SystemColors.Control
        Me.txtJSTKKyodoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtJSTKKyodoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJSTKKyodoUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtJSTKKyodoUM.Location = New System.Drawing.Point(518, 96)
        Me.txtJSTKKyodoUM.Name = "txtJSTKKyodoUM"
        Me.txtJSTKKyodoUM.Size = New System.Drawing.Size(161, 26)
        Me.txtJSTKKyodoUM.TabIndex = 446
        Me.txtJSTKKyodoUM.Text = "重度障害児支援加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（強度行動障害）の有無"
        '
        'lblSSTGKUM
        '
        Me.lblSSTGKUM.AutoSize = True
        Me.lblSSTGKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSTGKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSTGKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSTGKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSTGKUM.Location = New System.Drawing.Point(37, 131)
        Me.lblSSTGKUM.Name = "lblSSTGKUM"
        Me.lblSSTGKUM.Size = New System.Drawing.Size(203, 13)
        Me.lblSSTGKUM.TabIndex = 445
        Me.lblSSTGKUM.Text = "相談支援機能強化型体制の有無"
        '
        'txtSHSTUM
        '
        Me.txtSHSTUM.AutoSize = True
        Me.txtSHSTUM.BackColor = System.Drawing.SystemColors.Control
        Me.txtSHSTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSHSTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSHSTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSHSTUM.Location = New System.Drawing.Point(37, 166)
        Me.txtSHSTUM.Name = "txtSHSTUM"
        Me.txtSHSTUM.Size = New System.Drawing.Size(175, 13)
        Me.txtSHSTUM.TabIndex = 444
        Me.txtSHSTUM.Text = "訪問支援員特別加算の有無"
        '
        'lblYuSikakuHUM
        '
        Me.lblYuSikakuHUM.AutoSize = True
        Me.lblYuSikakuHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYuSikakuHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYuSikakuHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYuSikakuHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYuSikakuHUM.Location = New System.Drawing.Point(518, 26)
        Me.lblYuSikakuHUM.Name = "lblYuSikakuHUM"
        Me.lblYuSikakuHUM.Size = New System.Drawing.Size(189, 13)
        Me.lblYuSikakuHUM.TabIndex = 443
        Me.lblYuSikakuHUM.Text = "児童指導員等配置加算の有無"
        '
        'cmbKikanRenKUM
        '
        Me.cmbKikanRenKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKikanRenKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKikanRenKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKikanRenKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKikanRenKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKikanRenKUM.Location = New System.Drawing.Point(260, 22)
        Me.cmbKikanRenKUM.Name = "cmbKikanRenKUM"
        Me.cmbKikanRenKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKikanRenKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKikanRenKUM.TabIndex = 91
        '
        'lblKikanRenKUM
        '
        Me.lblKikanRenKUM.AutoSize = True
        Me.lblKikanRenKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKikanRenKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKikanRenKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikanRenKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKikanRenKUM.Location = New System.Drawing.Point(37, 26)
        Me.lblKikanRenKUM.Name = "lblKikanRenKUM"
        Me.lblKikanRenKUM.Size = New System.Drawing.Size(161, 13)
        Me.lblKikanRenKUM.TabIndex = 441
        Me.lblKikanRenKUM.Text = "関係機関連携加算の有無"
        '
        'cmbYuSikakuHUM
        '
        Me.cmbYuSikakuHUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYuSikakuHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYuSikakuHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYuSikakuHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYuSikakuHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYuSikakuHUM.Location = New System.Drawing.Point(751, 22)
        Me.cmbYuSikakuHUM.MaxLength = 1
        Me.cmbYuSikakuHUM.Name = "cmbYuSikakuHUM"
        Me.cmbYuSikakuHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYuSikakuHUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbYuSikakuHUM.TabIndex = 92
        '
        'cmbKaishoTGenKBN
        '
        Me.cmbKaishoTGenKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKaishoTGenKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKaishoTGenKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKaishoTGenKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKaishoTGenKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKaishoTGenKBN.Location = New System.Drawing.Point(751, 57)
        Me.cmbKaishoTGenKBN.Name = "cmbKaishoTGenKBN"
        Me.cmbKaishoTGenKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKaishoTGenKBN.Size = New System.Drawing.Size(190, 21)
        Me.cmbKaishoTGenKBN.TabIndex = 94
        '
        'lblKaishoTGenKBN
        '
        Me.lblKaishoTGenKBN.AutoSize = True
        Me.lblKaishoTGenKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaishoTGenKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKaishoTGenKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaishoTGenKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKaishoTGenKBN.Location = New System.Drawing.Point(518, 61)
        Me.lblKaishoTGenKBN.Name = "lblKaishoTGenKBN"
        Me.lblKaishoTGenKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblKaishoTGenKBN.TabIndex = 438
        Me.lblKaishoTGenKBN.Text = "開所時間減算区分"
        '
        'lblKaishoTGenUM
        '
        Me.lblKaishoTGenUM.AutoSize = True
        Me.lblKaishoTGenUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaishoTGenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKaishoTGenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaishoTGenUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKaishoTGenUM.Location = New System.Drawing.Point(37, 61)
        Me.lblKaishoTGenUM.Name = "lblKaishoTGenUM"
        Me.lblKaishoTGenUM.Size = New System.Drawing.Size(133, 13)
        Me.lblKaishoTGenUM.TabIndex = 437
        Me.lblKaishoTGenUM.Text = "開所時間減算の有無"
        '
        '_tabView_TabPage4
        '
        Me._tabView_TabPage4.Controls.Add(Me.cmbCTKKSienUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblCTKKSienUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbProgramMGUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblProgramMGUM)
        Me._tabView_TabPage4.Controls.Add(Me.CkkCombo)
        Me._tabView_TabPage4.Controls.Add(Me.CkkLabel)
        Me._tabView_TabPage4.Controls.Add(Me.ElapsedCombo)
        Me._tabView_TabPage4.Controls.Add(Me.ElapsedLabel)
        Me._tabView_TabPage4.Controls.Add(Me.BuCombo)
        Me._tabView_TabPage4.Controls.Add(Me.BuLabel)
        Me._tabView_TabPage4.Controls.Add(Me.cmbPTUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblPTUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbShuSSienSHUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblShuSSienSHUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbSWHUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblSWHUM)
        Me._tabView_TabPage4.Controls.Add(Me.txtSenSienUMHelp)
        Me._tabView_TabPage4.Controls.Add(Me.txtSenSienUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblSenSienUM)
        Me._tabView_TabPage4.Controls.Add(Me.BusinessChangeDate)
        Me._tabView_TabPage4.Controls.Add(Me.BusinessChangeLabel)
        Me._tabView_TabPage4.Controls.Add(Me.cmbFKKaizenKsKBN)
        Me._tabView_TabPage4.Controls.Add(Me.lblFKKaizenKsKBN)
        Me._tabView_TabPage4.Controls.Add(Me.lblFKKaizenKsUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbFKKaizenKsUM)
        Me._tabView_TabPage4.Controls.Add(Me.LifeActivityCombo)
        Me._tabView_TabPage4.Controls.Add(Me.LifeActivityLabel)
        Me._tabView_TabPage4.Controls.Add(Me.lblJiSKSLackYMD)
        Me._tabView_TabPage4.Controls.Add(Me.gcdJiSKSLackYMD)
        Me._tabView_TabPage4.Controls.Add(Me.cmbJiSKSLackUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblJiSKSLackUM)
        Me._tabView_TabPage4.Controls.Add(Me.Label30)
        Me._tabView_TabPage4.Controls.Add(Me.cmbSyokuinUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblSKetujyoStYMD)
        Me._tabView_TabPage4.Controls.Add(Me.gcdSKetujyoStYMD)
        Me._tabView_TabPage4.Controls.Add(Me.lblSeisinSGUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblYouiryoujiUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblKoudouSGUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblJihyoukaMUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbSeisinSGUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbYouiryoujiUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbKoudouSGUM)
        Me._tabView_TabPage4.Controls.Add(Me.EvaluationCombo)
        Me._tabView_TabPage4.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage4.Name = "_tabView_TabPage4"
        Me._tabView_TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage4.Size = New System.Drawing.Size(982, 432)
        Me._tabView_TabPage4.TabIndex = 4
        Me._tabView_TabPage4.Text = "提示事項(4)"
        Me._tabView_TabPage4.UseVisualStyleBackColor = True
        '
        'cmbCTKKSienUM
        '
        Me.cmbCTKKSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCTKKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCTKKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCTKKSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCTKKSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCTKKSienUM.Location = New System.Drawing.Point(313, 92)
        Me.cmbCTKKSienUM.MaxLength = 1
        Me.cmbCTKKSienUM.Name = "cmbCTKKSienUM"
        Me.cmbCTKKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCTKKSienUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbCTKKSienUM.TabIndex = 125
        '
        'lblCTKKSienUM
        '
        Me.lblCTKKSienUM.AutoSize = True
        Me.lblCTKKSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCTKKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCTKKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCTKKSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTKKSienUM.Location = New System.Drawing.Point(44, 94)
        Me.lblCTKKSienUM.Name = "lblCTKKSienUM"
        Me.lblCTKKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCTKKSienUM.Size = New System.Drawing.Size(217, 13)
        Me.lblCTKKSienUM.TabIndex = 622
        Me.lblCTKKSienUM.Text = "地域体制強化共同支援体制の有無"
        '
        'cmbProgramMGUM
        '
        Me.cmbProgramMGUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbProgramMGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbProgramMGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbProgramMGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbProgramMGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbProgramMGUM.Location = New System.Drawing.Point(759, 401)
        Me.cmbProgramMGUM.MaxLength = 1
        Me.cmbProgramMGUM.Name = "cmbProgramMGUM"
        Me.cmbProgramMGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbProgramMGUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbProgramMGUM.TabIndex = 142
        '
        'lblProgramMGUM
        '
        Me.lblProgramMGUM.AutoSize = True
        Me.lblProgramMGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblProgramMGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProgramMGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProgramMGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProgramMGUM.Location = New System.Drawing.Point(509, 404)
        Me.lblProgramMGUM.Name = "lblProgramMGUM"
        Me.lblProgramMGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProgramMGUM.Size = New System.Drawing.Size(217, 13)
        Me.lblProgramMGUM.TabIndex = 620
        Me.lblProgramMGUM.Text = "支援プログラム未公表減算の有無"
        '
        'CkkCombo
        '
        Me.CkkCombo.BackColor = System.Drawing.SystemColors.Window
        Me.CkkCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.CkkCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CkkCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CkkCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CkkCombo.Location = New System.Drawing.Point(313, 395)
        Me.CkkCombo.MaxLength = 1
        Me.CkkCombo.Name = "cmbCKKKBN"
        Me.CkkCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CkkCombo.Size = New System.Drawing.Size(154, 21)
        Me.CkkCombo.TabIndex = 141
        '
        'CkkLabel
        '
        Me.CkkLabel.AutoSize = True
        Me.CkkLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CkkLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CkkLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CkkLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CkkLabel.Location = New System.Drawing.Point(44, 399)
        Me.CkkLabel.Name = "lblCKKKBN"
        Me.CkkLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CkkLabel.Size = New System.Drawing.Size(147, 13)
        Me.CkkLabel.TabIndex = 618
        Me.CkkLabel.Text = "中核機能強化加算区分"
        '
        'ElapsedCombo
        '
        Me.ElapsedCombo.BackColor = System.Drawing.SystemColors.Window
        Me.ElapsedCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ElapsedCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ElapsedCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElapsedCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ElapsedCombo.Location = New System.Drawing.Point(759, 362)
        Me.ElapsedCombo.MaxLength = 1
        Me.ElapsedCombo.Name = "cmbKeikaSKBN"
        Me.ElapsedCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElapsedCombo.Size = New System.Drawing.Size(154, 21)
        Me.ElapsedCombo.TabIndex = 140
        '
        'ElapsedLabel
        '
        Me.ElapsedLabel.AutoSize = True
        Me.ElapsedLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ElapsedLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ElapsedLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ElapsedLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ElapsedLabel.Location = New System.Drawing.Point(509, 364)
        Me.ElapsedLabel.Name = "lblKeikaSKBN"
        Me.ElapsedLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElapsedLabel.Size = New System.Drawing.Size(119, 13)
        Me.ElapsedLabel.TabIndex = 616
        Me.ElapsedLabel.Text = "経過措置対象区分"
        '
        'BuCombo
        '
        Me.BuCombo.BackColor = System.Drawing.SystemColors.Window
        Me.BuCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BuCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BuCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BuCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.BuCombo.Location = New System.Drawing.Point(313, 357)
        Me.BuCombo.MaxLength = 1
        Me.BuCombo.Name = "cmbBUUM"
        Me.BuCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BuCombo.Size = New System.Drawing.Size(154, 21)
        Me.BuCombo.TabIndex = 139
        '
        'BuLabel
        '
        Me.BuLabel.AutoSize = True
        Me.BuLabel.BackColor = System.Drawing.SystemColors.Control
        Me.BuLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BuLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BuLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BuLabel.Location = New System.Drawing.Point(44, 359)
        Me.BuLabel.Name = "lblBUUM"
        Me.BuLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BuLabel.Size = New System.Drawing.Size(161, 26)
        Me.BuLabel.TabIndex = 590
        Me.BuLabel.Text = "福祉・介護職員等ベース" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アップ等支援加算の有無"
        '
        'cmbPTUM
        '
        Me.cmbPTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbPTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbPTUM.Location = New System.Drawing.Point(759, 323)
        Me.cmbPTUM.MaxLength = 1
        Me.cmbPTUM.Name = "cmbPTUM"
        Me.cmbPTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPTUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbPTUM.TabIndex = 138
        '
        'lblPTUM
        '
        Me.lblPTUM.AutoSize = True
        Me.lblPTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblPTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPTUM.Location = New System.Drawing.Point(510, 325)
        Me.lblPTUM.Name = "lblPTUM"
        Me.lblPTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPTUM.Size = New System.Drawing.Size(189, 13)
        Me.lblPTUM.TabIndex = 589
        Me.lblPTUM.Text = "ピアサポート体制加算の有無"
        '
        'cmbShuSSienSHUM
        '
        Me.cmbShuSSienSHUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShuSSienSHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShuSSienSHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShuSSienSHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShuSSienSHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShuSSienSHUM.Location = New System.Drawing.Point(218, 319)
        Me.cmbShuSSienSHUM.MaxLength = 1
        Me.cmbShuSSienSHUM.Name = "cmbShuSSienSHUM"
        Me.cmbShuSSienSHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShuSSienSHUM.Size = New System.Drawing.Size(249, 21)
        Me.cmbShuSSienSHUM.TabIndex = 137
        '
        'lblShuSSienSHUM
        '
        Me.lblShuSSienSHUM.AutoSize = True
        Me.lblShuSSienSHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblShuSSienSHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShuSSienSHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuSSienSHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShuSSienSHUM.Location = New System.Drawing.Point(44, 319)
        Me.lblShuSSienSHUM.Name = "lblShuSSienSHUM"
        Me.lblShuSSienSHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShuSSienSHUM.Size = New System.Drawing.Size(161, 26)
        Me.lblShuSSienSHUM.TabIndex = 587
        Me.lblShuSSienSHUM.Text = "主任相談支援専門員配置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'cmbSWHUM
        '
        Me.cmbSWHUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSWHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSWHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSWHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSWHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSWHUM.Location = New System.Drawing.Point(759, 284)
        Me.cmbSWHUM.MaxLength = 1
        Me.cmbSWHUM.Name = "cmbSWHUM"
        Me.cmbSWHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSWHUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbSWHUM.TabIndex = 136
        '
        'lblSWHUM
        '
        Me.lblSWHUM.AutoSize = True
        Me.lblSWHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSWHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSWHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSWHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSWHUM.Location = New System.Drawing.Point(510, 288)
        Me.lblSWHUM.Name = "lblSWHUM"
        Me.lblSWHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSWHUM.Size = New System.Drawing.Size(231, 13)
        Me.lblSWHUM.TabIndex = 585
        Me.lblSWHUM.Text = "ソーシャルワーカー配置加算の有無"
        '
        'txtSenSienUMHelp
        '
        Me.txtSenSienUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.txtSenSienUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSenSienUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSenSienUMHelp.Location = New System.Drawing.Point(270, 285)
        Me.txtSenSienUMHelp.Name = "txtSenSienUMHelp"
        Me.txtSenSienUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSenSienUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.txtSenSienUMHelp.TabIndex = 134
        Me.txtSenSienUMHelp.Text = "？"
        Me.txtSenSienUMHelp.UseVisualStyleBackColor = False
        '
        'txtSenSienUM
        '
        Me.txtSenSienUM.AcceptsReturn = True
        Me.txtSenSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtSenSienUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSenSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSenSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSenSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSenSienUM.Location = New System.Drawing.Point(310, 282)
        Me.txtSenSienUM.MaxLength = 2
        Me.txtSenSienUM.Name = "txtSenSienUM"
        Me.txtSenSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSenSienUM.Size = New System.Drawing.Size(157, 20)
        Me.txtSenSienUM.TabIndex = 135
        '
        'lblSenSienUM
        '
        Me.lblSenSienUM.AutoSize = True
        Me.lblSenSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSenSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSenSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSenSienUM.Location = New System.Drawing.Point(44, 288)
        Me.lblSenSienUM.Name = "lblSenSienUM"
        Me.lblSenSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSenSienUM.Size = New System.Drawing.Size(147, 13)
        Me.lblSenSienUM.TabIndex = 582
        Me.lblSenSienUM.Text = "専門的支援加算の有無"
        '
        'BusinessChangeDate
        '
        Me.BusinessChangeDate.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessChangeDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.BusinessChangeDate.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.BusinessChangeDate.DropDownCalendar.UseHeaderFormat = True
        Me.BusinessChangeDate.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.BusinessChangeDate.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        co.Text = "年"
        cq.Text = "月"
        cs.Text = "日"
        Me.BusinessChangeDate.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {cl, cm, cn, co, cp, cq, cr, cs})
        Me.BusinessChangeDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessChangeDate.Location = New System.Drawing.Point(759, 246)
        Me.BusinessChangeDate.Name = "gcdJigyoHenkoYMD"
        Me.BusinessChangeDate.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton64})
        Me.BusinessChangeDate.Size = New System.Drawing.Size(157, 20)
        Me.BusinessChangeDate.TabIndex = 133
        Me.BusinessChangeDate.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.BusinessChangeDate.Value = Nothing
        '
        'DropDownButton64
        '
        Me.DropDownButton64.Name = "DropDownButton64"
        '
        'BusinessChangeLabel
        '
        Me.BusinessChangeLabel.AutoSize = True
        Me.BusinessChangeLabel.BackColor = System.Drawing.SystemColors.Control
        Me.BusinessChangeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BusinessChangeLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessChangeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BusinessChangeLabel.Location = New System.Drawing.Point(510, 248)
        Me.BusinessChangeLabel.Name = "lblJigyoHenkoYMD"
        Me.BusinessChangeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BusinessChangeLabel.Size = New System.Drawing.Size(105, 13)
        Me.BusinessChangeLabel.TabIndex = 581
        Me.BusinessChangeLabel.Text = "事業変更年月日"
        '
        'cmbFKKaizenKsKBN
        '
        Me.cmbFKKaizenKsKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKKaizenKsKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKKaizenKsKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKKaizenKsKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKKaizenKsKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKKaizenKsKBN.Location = New System.Drawing.Point(310, 244)
        Me.cmbFKKaizenKsKBN.MaxLength = 1
        Me.cmbFKKaizenKsKBN.Name = "cmbFKKaizenKsKBN"
        Me.cmbFKKaizenKsKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKKaizenKsKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKKaizenKsKBN.TabIndex = 132
        '
        'lblFKKaizenKsKBN
        '
        Me.lblFKKaizenKsKBN.AutoSize = True
        Me.lblFKKaizenKsKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblFKKaizenKsKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFKKaizenKsKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFKKaizenKsKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFKKaizenKsKBN.Location = New System.Drawing.Point(44, 245)
        Me.lblFKKaizenKsKBN.Name = "lblFKKaizenKsKBN"
        Me.lblFKKaizenKsKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFKKaizenKsKBN.Size = New System.Drawing.Size(175, 26)
        Me.lblFKKaizenKsKBN.TabIndex = 579
        Me.lblFKKaizenKsKBN.Text = "福祉・介護職員等特定処遇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　改善加算区分"
        '
        'lblFKKaizenKsUM
        '
        Me.lblFKKaizenKsUM.AutoSize = True
        Me.lblFKKaizenKsUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblFKKaizenKsUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFKKaizenKsUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFKKaizenKsUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFKKaizenKsUM.Location = New System.Drawing.Point(510, 204)
        Me.lblFKKaizenKsUM.Name = "lblFKKaizenKsUM"
        Me.lblFKKaizenKsUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFKKaizenKsUM.Size = New System.Drawing.Size(175, 26)
        Me.lblFKKaizenKsUM.TabIndex = 577
        Me.lblFKKaizenKsUM.Text = "福祉・介護職員等特定処遇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　改善加算の有無"
        '
        'cmbFKKaizenKsUM
        '
        Me.cmbFKKaizenKsUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKKaizenKsUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKKaizenKsUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKKaizenKsUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKKaizenKsUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKKaizenKsUM.Location = New System.Drawing.Point(759, 207)
        Me.cmbFKKaizenKsUM.MaxLength = 1
        Me.cmbFKKaizenKsUM.Name = "cmbFKKaizenKsUM"
        Me.cmbFKKaizenKsUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKKaizenKsUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKKaizenKsUM.TabIndex = 131
        '
        'LifeActivityCombo
        '
        Me.LifeActivityCombo.BackColor = System.Drawing.SystemColors.Window
        Me.LifeActivityCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.LifeActivityCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LifeActivityCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LifeActivityCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.LifeActivityCombo.Location = New System.Drawing.Point(313, 206)
        Me.LifeActivityCombo.MaxLength = 1
        Me.LifeActivityCombo.Name = "cmbTSeiikatuiKBN"
        Me.LifeActivityCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LifeActivityCombo.Size = New System.Drawing.Size(154, 21)
        Me.LifeActivityCombo.TabIndex = 130
        '
        'LifeActivityLabel
        '
        Me.LifeActivityLabel.AutoSize = True
        Me.LifeActivityLabel.BackColor = System.Drawing.SystemColors.Control
        Me.LifeActivityLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LifeActivityLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LifeActivityLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LifeActivityLabel.Location = New System.Drawing.Point(44, 210)
        Me.LifeActivityLabel.Name = "lblTSeiikatuiKBN"
        Me.LifeActivityLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LifeActivityLabel.Size = New System.Drawing.Size(161, 13)
        Me.LifeActivityLabel.TabIndex = 575
        Me.LifeActivityLabel.Text = "地域生活支援拠点等区分"
        '
        'lblJiSKSLackYMD
        '
        Me.lblJiSKSLackYMD.AutoSize = True
        Me.lblJiSKSLackYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblJiSKSLackYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJiSKSLackYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJiSKSLackYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJiSKSLackYMD.Location = New System.Drawing.Point(510, 165)
        Me.lblJiSKSLackYMD.Name = "lblJiSKSLackYMD"
        Me.lblJiSKSLackYMD.Size = New System.Drawing.Size(217, 26)
        Me.lblJiSKSLackYMD.TabIndex = 574
        Me.lblJiSKSLackYMD.Text = "児童発達支援管理責任者欠如減算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "適用開始年月日"
        '
        'gcdJiSKSLackYMD
        '
        Me.gcdJiSKSLackYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJiSKSLackYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdJiSKSLackYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdJiSKSLackYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdJiSKSLackYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdJiSKSLackYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        cw.Text = "年"
        cy.Text = "月"
        da.Text = "日"
        Me.gcdJiSKSLackYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {ct, cu, cv, cw, cx, cy, cz, da})
        Me.gcdJiSKSLackYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJiSKSLackYMD.Location = New System.Drawing.Point(759, 169)
        Me.gcdJiSKSLackYMD.Name = "gcdJiSKSLackYMD"
        Me.gcdJiSKSLackYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton16})
        Me.gcdJiSKSLackYMD.Size = New System.Drawing.Size(154, 20)
        Me.gcdJiSKSLackYMD.TabIndex = 129
        Me.gcdJiSKSLackYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdJiSKSLackYMD.Value = Nothing
        '
        'DropDownButton16
        '
        Me.DropDownButton16.Name = "DropDownButton16"
        '
        'cmbJiSKSLackUM
        '
        Me.cmbJiSKSLackUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJiSKSLackUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJiSKSLackUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJiSKSLackUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJiSKSLackUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJiSKSLackUM.Location = New System.Drawing.Point(313, 168)
        Me.cmbJiSKSLackUM.MaxLength = 1
        Me.cmbJiSKSLackUM.Name = "cmbJiSKSLackUM"
        Me.cmbJiSKSLackUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJiSKSLackUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbJiSKSLackUM.TabIndex = 128
        '
        'lblJiSKSLackUM
        '
        Me.lblJiSKSLackUM.AutoSize = True
        Me.lblJiSKSLackUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJiSKSLackUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJiSKSLackUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJiSKSLackUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJiSKSLackUM.Location = New System.Drawing.Point(44, 171)
        Me.lblJiSKSLackUM.Name = "lblJiSKSLackUM"
        Me.lblJiSKSLackUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJiSKSLackUM.Size = New System.Drawing.Size(259, 13)
        Me.lblJiSKSLackUM.TabIndex = 571
        Me.lblJiSKSLackUM.Text = "児童発達支援管理責任者欠如減算の有無"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(44, 133)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(175, 13)
        Me.Label30.TabIndex = 570
        Me.Label30.Text = "職員欠如による減算の有無"
        '
        'cmbSyokuinUM
        '
        Me.cmbSyokuinUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyokuinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyokuinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyokuinUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyokuinUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyokuinUM.Location = New System.Drawing.Point(313, 130)
        Me.cmbSyokuinUM.MaxLength = 1
        Me.cmbSyokuinUM.Name = "cmbSyokuinUM"
        Me.cmbSyokuinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyokuinUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbSyokuinUM.TabIndex = 126
        '
        'lblSKetujyoStYMD
        '
        Me.lblSKetujyoStYMD.AutoSize = True
        Me.lblSKetujyoStYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKetujyoStYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKetujyoStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKetujyoStYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKetujyoStYMD.Location = New System.Drawing.Point(510, 131)
        Me.lblSKetujyoStYMD.Name = "lblSKetujyoStYMD"
        Me.lblSKetujyoStYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKetujyoStYMD.Size = New System.Drawing.Size(231, 13)
        Me.lblSKetujyoStYMD.TabIndex = 568
        Me.lblSKetujyoStYMD.Text = "職員欠如による減算適用開始年月日"
        '
        'gcdSKetujyoStYMD
        '
        Me.gcdSKetujyoStYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSKetujyoStYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
    End Sub

End Class
