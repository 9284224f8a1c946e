Partial Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim dateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim dateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim dateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim dateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim dateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim dateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim dateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim dateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim dateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateEraField3 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim dateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateEraYearField3 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim dateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim dateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateDayField3 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim dateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateEraField4 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim dateLiteralField13 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateEraYearField4 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim dateLiteralField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim dateLiteralField15 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dateDayField4 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim dateLiteralField16 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()

        Me.cmbSkiboktUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSkiboktUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSkiboktUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSkiboktUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSkiboktUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSkiboktUM.Location = New System.Drawing.Point(298, 117)
        Me.cmbSkiboktUM.Name = "cmbSkiboktUM"
        Me.cmbSkiboktUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSkiboktUM.Size = New System.Drawing.Size(156, 21)
        Me.cmbSkiboktUM.TabIndex = 39
        '
        'StsssComboBox
        '
        Me.StsssComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.StsssComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.StsssComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StsssComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.StsssComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.StsssComboBox.Location = New System.Drawing.Point(781, 185)
        Me.StsssComboBox.Name = "StsssComboBox"
        Me.StsssComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StsssComboBox.Size = New System.Drawing.Size(154, 21)
        Me.StsssComboBox.TabIndex = 45
        '
        'SelfCareComboBox1
        '
        Me.SelfCareComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.SelfCareComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelfCareComboBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SelfCareComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelfCareComboBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SelfCareComboBox1.Location = New System.Drawing.Point(781, 221)
        Me.SelfCareComboBox1.Name = "SelfCareComboBox1"
        Me.SelfCareComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelfCareComboBox1.Size = New System.Drawing.Size(154, 21)
        Me.SelfCareComboBox1.TabIndex = 47
        '
        'KksktsComboBox
        '
        Me.KksktsComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.KksktsComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.KksktsComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KksktsComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KksktsComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KksktsComboBox.Location = New System.Drawing.Point(781, 150)
        Me.KksktsComboBox.Name = "KksktsComboBox"
        Me.KksktsComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KksktsComboBox.Size = New System.Drawing.Size(154, 21)
        Me.KksktsComboBox.TabIndex = 43
        '
        'SfsjbsComboBox
        '
        Me.SfsjbsComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.SfsjbsComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.SfsjbsComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SfsjbsComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SfsjbsComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SfsjbsComboBox.Location = New System.Drawing.Point(298, 151)
        Me.SfsjbsComboBox.Name = "SfsjbsComboBox"
        Me.SfsjbsComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SfsjbsComboBox.Size = New System.Drawing.Size(156, 21)
        Me.SfsjbsComboBox.TabIndex = 41
        '
        'JcsssComboBox
        '
        Me.JcsssComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.JcsssComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.JcsssComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JcsssComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JcsssComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.JcsssComboBox.Location = New System.Drawing.Point(781, 116)
        Me.JcsssComboBox.Name = "JcsssComboBox"
        Me.JcsssComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JcsssComboBox.Size = New System.Drawing.Size(154, 21)
        Me.JcsssComboBox.TabIndex = 40
        '
        'StssssLabel
        '
        Me.StssssLabel.AutoSize = True
        Me.StssssLabel.BackColor = System.Drawing.SystemColors.Control
        Me.StssssLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.StssssLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StssssLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StssssLabel.Location = New System.Drawing.Point(527, 188)
        Me.StssssLabel.Name = "StssssLabel"
        Me.StssssLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StssssLabel.Size = New System.Drawing.Size(231, 26)
        Me.StssssLabel.TabIndex = 179
        Me.StssssLabel.Text = "障害児通園施設の相互利用制度体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          （肢体不自由児）の有無"
        '
        'StssscLabel
        '
        Me.StssscLabel.AutoSize = True
        Me.StssscLabel.BackColor = System.Drawing.SystemColors.Control
        Me.StssscLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.StssscLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StssscLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StssscLabel.Location = New System.Drawing.Point(44, 189)
        Me.StssscLabel.Name = "StssscLabel"
        Me.StssscLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StssscLabel.Size = New System.Drawing.Size(231, 26)
        Me.StssscLabel.TabIndex = 122
        Me.StssscLabel.Text = "障害児通園施設の相互利用制度体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            （知的障害児）の有無"
        '
        'NutritionLabel
        '
        Me.NutritionLabel.AutoSize = True
        Me.NutritionLabel.BackColor = System.Drawing.SystemColors.Control
        Me.NutritionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.NutritionLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NutritionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NutritionLabel.Location = New System.Drawing.Point(44, 86)
        Me.NutritionLabel.Name = "NutritionLabel"
        Me.NutritionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NutritionLabel.Size = New System.Drawing.Size(147, 13)
        Me.NutritionLabel.TabIndex = 121
        Me.NutritionLabel.Text = "栄養士配置加算の基準"
        '
        'SkgsdLabel
        '
        Me.SkgsdLabel.AutoSize = True
        Me.SkgsdLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SkgsdLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SkgsdLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SkgsdLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SkgsdLabel.Location = New System.Drawing.Point(527, 85)
        Me.SkgsdLabel.Name = "SkgsdLabel"
        Me.SkgsdLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SkgsdLabel.Size = New System.Drawing.Size(147, 13)
        Me.SkgsdLabel.TabIndex = 118
        Me.SkgsdLabel.Text = "職業指導員体制の有無"
        '
        'JcsssLabel
        '
        Me.JcsssLabel.AutoSize = True
        Me.JcsssLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JcsssLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JcsssLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JcsssLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JcsssLabel.Location = New System.Drawing.Point(527, 119)
        Me.JcsssLabel.Name = "JcsssLabel"
        Me.JcsssLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JcsssLabel.Size = New System.Drawing.Size(217, 13)
        Me.JcsssLabel.TabIndex = 117
        Me.JcsssLabel.Text = "重度知的障害児収容棟設置の有無"
        '
        'StsssnLabel
        '
        Me.StsssnLabel.AutoSize = True
        Me.StsssnLabel.BackColor = System.Drawing.SystemColors.Control
        Me.StsssnLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.StsssnLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StsssnLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StsssnLabel.Location = New System.Drawing.Point(44, 225)
        Me.StsssnLabel.Name = "StsssnLabel"
        Me.StsssnLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StsssnLabel.Size = New System.Drawing.Size(231, 26)
        Me.StsssnLabel.TabIndex = 116
        Me.StsssnLabel.Text = "障害児通園施設の相互利用制度体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              （難聴幼児）の有無"
        '
        'SfsjbsLabel
        '
        Me.SfsjbsLabel.AutoSize = True
        Me.SfsjbsLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SfsjbsLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SfsjbsLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SfsjbsLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SfsjbsLabel.Location = New System.Drawing.Point(44, 154)
        Me.SfsjbsLabel.Name = "SfsjbsLabel"
        Me.SfsjbsLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SfsjbsLabel.Size = New System.Drawing.Size(217, 26)
        Me.SfsjbsLabel.TabIndex = 115
        Me.SfsjbsLabel.Text = "肢体不自由児施設重度病棟設置の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          有無"
        '
        'SelfCareLabel1
        '
        Me.SelfCareLabel1.AutoSize = True
        Me.SelfCareLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.SelfCareLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelfCareLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SelfCareLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SelfCareLabel1.Location = New System.Drawing.Point(527, 224)
        Me.SelfCareLabel1.Name = "SelfCareLabel1"
        Me.SelfCareLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelfCareLabel1.Size = New System.Drawing.Size(175, 13)
        Me.SelfCareLabel1.TabIndex = 114
        Me.SelfCareLabel1.Text = "自活訓練加算（Ⅰ）の有無"
        '
        'lblTeiinKBN
        '
        Me.lblTeiinKBN.AutoSize = True
        Me.lblTeiinKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblTeiinKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTeiinKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeiinKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTeiinKBN.Location = New System.Drawing.Point(527, 25)
        Me.lblTeiinKBN.Name = "lblTeiinKBN"
        Me.lblTeiinKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTeiinKBN.Size = New System.Drawing.Size(63, 13)
        Me.lblTeiinKBN.TabIndex = 112
        Me.lblTeiinKBN.Text = "定員区分"
        '
        'lblNSin
        '
        Me.lblNSin.AutoSize = True
        Me.lblNSin.BackColor = System.Drawing.SystemColors.Control
        Me.lblNSin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNSin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNSin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNSin.Location = New System.Drawing.Point(44, 56)
        Me.lblNSin.Name = "lblNSin"
        Me.lblNSin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNSin.Size = New System.Drawing.Size(77, 13)
        Me.lblNSin.TabIndex = 111
        Me.lblNSin.Text = "入所定員数"
        '
        'lblSkiboktUM
        '
        Me.lblSkiboktUM.AutoSize = True
        Me.lblSkiboktUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSkiboktUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSkiboktUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSkiboktUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSkiboktUM.Location = New System.Drawing.Point(44, 120)
        Me.lblSkiboktUM.Name = "lblSkiboktUM"
        Me.lblSkiboktUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSkiboktUM.Size = New System.Drawing.Size(147, 13)
        Me.lblSkiboktUM.TabIndex = 110
        Me.lblSkiboktUM.Text = "小規模加算体制の有無"
        '
        'KyuhouLabel
        '
        Me.KyuhouLabel.AutoSize = True
        Me.KyuhouLabel.BackColor = System.Drawing.SystemColors.Control
        Me.KyuhouLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.KyuhouLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KyuhouLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KyuhouLabel.Location = New System.Drawing.Point(527, 55)
        Me.KyuhouLabel.Name = "KyuhouLabel"
        Me.KyuhouLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KyuhouLabel.Size = New System.Drawing.Size(105, 13)
        Me.KyuhouLabel.TabIndex = 109
        Me.KyuhouLabel.Text = "旧法施設定員数"
        '
        'lblShisetuKBN
        '
        Me.lblShisetuKBN.AutoSize = True
        Me.lblShisetuKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblShisetuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShisetuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisetuKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShisetuKBN.Location = New System.Drawing.Point(44, 26)
        Me.lblShisetuKBN.Name = "lblShisetuKBN"
        Me.lblShisetuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShisetuKBN.Size = New System.Drawing.Size(91, 13)
        Me.lblShisetuKBN.TabIndex = 107
        Me.lblShisetuKBN.Text = "施設等の区分"
        '
        '_tabView_TabPage2
        '
        Me._tabView_TabPage2.BackColor = System.Drawing.Color.Transparent
        Me._tabView_TabPage2.Controls.Add(Me.cmdShokiboGCUMHelp)
        Me._tabView_TabPage2.Controls.Add(Me.txtKaiJoKPaKBN)
        Me._tabView_TabPage2.Controls.Add(Me.cmdKaiJoKPaKBNHelp)
        Me._tabView_TabPage2.Controls.Add(Me.cmdFSSHKUMHelp)
        Me._tabView_TabPage2.Controls.Add(Me.txtSVTanniNo)
        Me._tabView_TabPage2.Controls.Add(Me.txtDyogaijisiset)
        Me._tabView_TabPage2.Controls.Add(Me.cmbShoguTKUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblShoguTKUM)
        Me._tabView_TabPage2.Controls.Add(Me.cmbEnchoSienUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblEnchoSienUM)
        Me._tabView_TabPage2.Controls.Add(Me.gcdKTesiKaiYMD)
        Me._tabView_TabPage2.Controls.Add(Me.lblKTesiShuYMD)
        Me._tabView_TabPage2.Controls.Add(Me.gcdKTesiShuYMD)
        Me._tabView_TabPage2.Controls.Add(Me.lblKTesiKaiYMD)
        Me._tabView_TabPage2.Controls.Add(Me.cmbSiteiKoshinKB)
        Me._tabView_TabPage2.Controls.Add(Me.lblSiteiKoshinKB)
        Me._tabView_TabPage2.Controls.Add(Me.gcdSiteiKaiYMD)
        Me._tabView_TabPage2.Controls.Add(Me.lblSiteiShuYMD)
        Me._tabView_TabPage2.Controls.Add(Me.cmbJidoHSKSUM)
        Me._tabView_TabPage2.Controls.Add(Me.gcdSiteiShuYMD)
        Me._tabView_TabPage2.Controls.Add(Me.lblJidoHSKSUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblSiteiKaiYMD)
        Me._tabView_TabPage2.Controls.Add(Me.cmbSKKUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblSKKUM)
        Me._tabView_TabPage2.Controls.Add(Me.cmbShokiboGCUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblShokiboGCUM)
        Me._tabView_TabPage2.Controls.Add(Me.cmbTokubetuSUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblTokubetuSUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblDyogaijisiset)
        Me._tabView_TabPage2.Controls.Add(Me.GroupBox3)
        Me._tabView_TabPage2.Controls.Add(Me.cmbMinasiUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblMinasiUM)
        Me._tabView_TabPage2.Controls.Add(Me.txtSiteiSNo)
        Me._tabView_TabPage2.Controls.Add(Me.lblSiteiSNo)
        Me._tabView_TabPage2.Controls.Add(Me.cmbJJKbn)
        Me._tabView_TabPage2.Controls.Add(Me.lblJJKbn)
        Me._tabView_TabPage2.Controls.Add(Me.lblSVTanniNo)
        Me._tabView_TabPage2.Controls.Add(Me.KaiJoseiLabel)
        Me._tabView_TabPage2.Controls.Add(Me.cmbKaiJoseiKUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblKaiJoseiKUM)
        Me._tabView_TabPage2.Controls.Add(Me.cmbSTSHKUM)
        Me._tabView_TabPage2.Controls.Add(Me.FsshkLabel)
        Me._tabView_TabPage2.Controls.Add(Me.lblSTSHKUM)
        Me._tabView_TabPage2.Controls.Add(Me.KhkComboBox)
        Me._tabView_TabPage2.Controls.Add(Me.KhkLabel)
        Me._tabView_TabPage2.Controls.Add(Me.txtFSSHKUM)
        Me._tabView_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage2.Name = "_tabView_TabPage2"
        Me._tabView_TabPage2.Size = New System.Drawing.Size(982, 432)
        Me._tabView_TabPage2.TabIndex = 2
        Me._tabView_TabPage2.Text = "提示事項(2)"
        Me._tabView_TabPage2.UseVisualStyleBackColor = True
        '
        'cmdShokiboGCUMHelp
        '
        Me.cmdShokiboGCUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdShokiboGCUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdShokiboGCUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdShokiboGCUMHelp.Location = New System.Drawing.Point(653, 265)
        Me.cmdShokiboGCUMHelp.Name = "cmdShokiboGCUMHelp"
        Me.cmdShokiboGCUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdShokiboGCUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdShokiboGCUMHelp.TabIndex = 78
        Me.cmdShokiboGCUMHelp.Text = "？"
        Me.cmdShokiboGCUMHelp.UseVisualStyleBackColor = False
        '
        'txtKaiJoKPaKBN
        '
        Me.txtKaiJoKPaKBN.AcceptsReturn = True
        Me.txtKaiJoKPaKBN.BackColor = System.Drawing.SystemColors.Window
        Me.txtKaiJoKPaKBN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKaiJoKPaKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiJoKPaKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKaiJoKPaKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKaiJoKPaKBN.Location = New System.Drawing.Point(710, 73)
        Me.txtKaiJoKPaKBN.MaxLength = 10
        Me.txtKaiJoKPaKBN.Name = "txtKaiJoKPaKBN"
        Me.txtKaiJoKPaKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKaiJoKPaKBN.Size = New System.Drawing.Size(152, 20)
        Me.txtKaiJoKPaKBN.TabIndex = 67
        '
        'cmdKaiJoKPaKBNHelp
        '
        Me.cmdKaiJoKPaKBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKaiJoKPaKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKaiJoKPaKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKaiJoKPaKBNHelp.Location = New System.Drawing.Point(676, 75)
        Me.cmdKaiJoKPaKBNHelp.Name = "cmdKaiJoKPaKBNHelp"
        Me.cmdKaiJoKPaKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKaiJoKPaKBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdKaiJoKPaKBNHelp.TabIndex = 66
        Me.cmdKaiJoKPaKBNHelp.Text = "？"
        Me.cmdKaiJoKPaKBNHelp.UseVisualStyleBackColor = False
        '
        'cmdFSSHKUMHelp
        '
        Me.cmdFSSHKUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFSSHKUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFSSHKUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFSSHKUMHelp.Location = New System.Drawing.Point(241, 17)
        Me.cmdFSSHKUMHelp.Name = "cmdFSSHKUMHelp"
        Me.cmdFSSHKUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFSSHKUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdFSSHKUMHelp.TabIndex = 61
        Me.cmdFSSHKUMHelp.Text = "？"
        Me.cmdFSSHKUMHelp.UseVisualStyleBackColor = False
        '
        'txtSVTanniNo
        '
        Me.txtSVTanniNo.AcceptsReturn = True
        Me.txtSVTanniNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtSVTanniNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSVTanniNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSVTanniNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSVTanniNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSVTanniNo.Location = New System.Drawing.Point(276, 102)
        Me.txtSVTanniNo.MaxLength = 2
        Me.txtSVTanniNo.Name = "txtSVTanniNo"
        Me.txtSVTanniNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSVTanniNo.Size = New System.Drawing.Size(153, 20)
        Me.txtSVTanniNo.TabIndex = 68
        '
        'txtDyogaijisiset
        '
        Me.txtDyogaijisiset.AcceptsReturn = True
        Me.txtDyogaijisiset.BackColor = System.Drawing.SystemColors.Window
        Me.txtDyogaijisiset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDyogaijisiset.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDyogaijisiset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDyogaijisiset.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDyogaijisiset.Location = New System.Drawing.Point(276, 236)
        Me.txtDyogaijisiset.MaxLength = 10
        Me.txtDyogaijisiset.Name = "txtDyogaijisiset"
        Me.txtDyogaijisiset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDyogaijisiset.Size = New System.Drawing.Size(152, 20)
        Me.txtDyogaijisiset.TabIndex = 76
        '
        'cmbShoguTKUM
        '
        Me.cmbShoguTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShoguTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShoguTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShoguTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShoguTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShoguTKUM.Location = New System.Drawing.Point(710, 320)
        Me.cmbShoguTKUM.Name = "cmbShoguTKUM"
        Me.cmbShoguTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShoguTKUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbShoguTKUM.TabIndex = 83
        '
        'lblShoguTKUM
        '
        Me.lblShoguTKUM.AutoSize = True
        Me.lblShoguTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblShoguTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShoguTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoguTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShoguTKUM.Location = New System.Drawing.Point(517, 316)
        Me.lblShoguTKUM.Name = "lblShoguTKUM"
        Me.lblShoguTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShoguTKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblShoguTKUM.TabIndex = 335
        Me.lblShoguTKUM.Text = "福祉・介護職員処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　特別加算の有無"
        '
        'cmbEnchoSienUM
        '
        Me.cmbEnchoSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbEnchoSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbEnchoSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEnchoSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbEnchoSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbEnchoSienUM.Location = New System.Drawing.Point(710, 293)
        Me.cmbEnchoSienUM.Name = "cmbEnchoSienUM"
        Me.cmbEnchoSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbEnchoSienUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbEnchoSienUM.TabIndex = 81
        '
        'lblEnchoSienUM
        '
        Me.lblEnchoSienUM.AutoSize = True
        Me.lblEnchoSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnchoSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnchoSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnchoSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnchoSienUM.Location = New System.Drawing.Point(517, 293)
        Me.lblEnchoSienUM.Name = "lblEnchoSienUM"
        Me.lblEnchoSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnchoSienUM.Size = New System.Drawing.Size(133, 13)
        Me.lblEnchoSienUM.TabIndex = 333
        Me.lblEnchoSienUM.Text = "延長支援加算の有無"
        '
        'gcdKTesiKaiYMD
        '
        Me.gcdKTesiKaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTesiKaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdKTesiKaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdKTesiKaiYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdKTesiKaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdKTesiKaiYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        dateLiteralField2.Text = "年"
        dateLiteralField3.Text = "月"
        dateLiteralField4.Text = "日"
        Me.gcdKTesiKaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {dateEraField1, dateLiteralField1, dateEraYearField1, dateLiteralField2, dateMonthField1, dateLiteralField3, dateDayField1, dateLiteralField4})
        Me.gcdKTesiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTesiKaiYMD.Location = New System.Drawing.Point(276, 404)
        Me.gcdKTesiKaiYMD.Name = "gcdKTesiKaiYMD"
        Me.gcdKTesiKaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton13})
        Me.gcdKTesiKaiYMD.Size = New System.Drawing.Size(153, 20)
        Me.gcdKTesiKaiYMD.TabIndex = 87
        Me.gcdKTesiKaiYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdKTesiKaiYMD.Value = Nothing
        '
        'DropDownButton13
        '
        Me.DropDownButton13.Name = "DropDownButton13"
        '
        'lblKTesiShuYMD
        '
        Me.lblKTesiShuYMD.AutoSize = True
        Me.lblKTesiShuYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblKTesiShuYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKTesiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKTesiShuYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKTesiShuYMD.Location = New System.Drawing.Point(517, 404)
        Me.lblKTesiShuYMD.Name = "lblKTesiShuYMD"
        Me.lblKTesiShuYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKTesiShuYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblKTesiShuYMD.TabIndex = 331
        Me.lblKTesiShuYMD.Text = "効力停止終了年月日"
        '
        'gcdKTesiShuYMD
        '
        Me.gcdKTesiShuYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTesiShuYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdKTesiShuYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdKTesiShuYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdKTesiShuYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdKTesiShuYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        dateLiteralField6.Text = "年"
        dateLiteralField7.Text = "月"
        dateLiteralField8.Text = "日"
        Me.gcdKTesiShuYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {dateEraField2, dateLiteralField5, dateEraYearField2, dateLiteralField6, dateMonthField2, dateLiteralField7, dateDayField2, dateLiteralField8})
        Me.gcdKTesiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTesiShuYMD.Location = New System.Drawing.Point(710, 404)
        Me.gcdKTesiShuYMD.Name = "gcdKTesiShuYMD"
        Me.gcdKTesiShuYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton14})
        Me.gcdKTesiShuYMD.Size = New System.Drawing.Size(154, 20)
        Me.gcdKTesiShuYMD.TabIndex = 88
        Me.gcdKTesiShuYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdKTesiShuYMD.Value = Nothing
        '
        'DropDownButton14
        '
        Me.DropDownButton14.Name = "DropDownButton14"
        '
        'lblKTesiKaiYMD
        '
        Me.lblKTesiKaiYMD.AutoSize = True
        Me.lblKTesiKaiYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblKTesiKaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKTesiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKTesiKaiYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKTesiKaiYMD.Location = New System.Drawing.Point(35, 407)
        Me.lblKTesiKaiYMD.Name = "lblKTesiKaiYMD"
        Me.lblKTesiKaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKTesiKaiYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblKTesiKaiYMD.TabIndex = 330
        Me.lblKTesiKaiYMD.Text = "効力停止開始年月日"
        '
        'cmbSiteiKoshinKB
        '
        Me.cmbSiteiKoshinKB.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSiteiKoshinKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSiteiKoshinKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSiteiKoshinKB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSiteiKoshinKB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSiteiKoshinKB.Location = New System.Drawing.Point(276, 376)
        Me.cmbSiteiKoshinKB.Name = "cmbSiteiKoshinKB"
        Me.cmbSiteiKoshinKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSiteiKoshinKB.Size = New System.Drawing.Size(153, 21)
        Me.cmbSiteiKoshinKB.TabIndex = 86
        '
        'lblSiteiKoshinKB
        '
        Me.lblSiteiKoshinKB.AutoSize = True
        Me.lblSiteiKoshinKB.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiKoshinKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiKoshinKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiKoshinKB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSiteiKoshinKB.Location = New System.Drawing.Point(35, 379)
        Me.lblSiteiKoshinKB.Name = "lblSiteiKoshinKB"
        Me.lblSiteiKoshinKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiKoshinKB.Size = New System.Drawing.Size(133, 13)
        Me.lblSiteiKoshinKB.TabIndex = 327
        Me.lblSiteiKoshinKB.Text = "指定更新申請中区分"
        '
        'gcdSiteiKaiYMD
        '
        Me.gcdSiteiKaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiKaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSiteiKaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdSiteiKaiYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSiteiKaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdSiteiKaiYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        dateLiteralField10.Text = "年"
        dateLiteralField11.Text = "月"
        dateLiteralField12.Text = "日"
        Me.gcdSiteiKaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {dateEraField3, dateLiteralField9, dateEraYearField3, dateLiteralField10, dateMonthField3, dateLiteralField11, dateDayField3, dateLiteralField12})
        Me.gcdSiteiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiKaiYMD.Location = New System.Drawing.Point(276, 348)
        Me.gcdSiteiKaiYMD.Name = "gcdSiteiKaiYMD"
        Me.gcdSiteiKaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton11})
        Me.gcdSiteiKaiYMD.Size = New System.Drawing.Size(153, 20)
        Me.gcdSiteiKaiYMD.TabIndex = 84
        Me.gcdSiteiKaiYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdSiteiKaiYMD.Value = Nothing
        '
        'DropDownButton11
        '
        Me.DropDownButton11.Name = "DropDownButton11"
        '
        'lblSiteiShuYMD
        '
        Me.lblSiteiShuYMD.AutoSize = True
        Me.lblSiteiShuYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiShuYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiShuYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSiteiShuYMD.Location = New System.Drawing.Point(517, 348)
        Me.lblSiteiShuYMD.Name = "lblSiteiShuYMD"
        Me.lblSiteiShuYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiShuYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblSiteiShuYMD.TabIndex = 322
        Me.lblSiteiShuYMD.Text = "指定有効終了年月日"
        '
        'cmbJidoHSKSUM
        '
        Me.cmbJidoHSKSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJidoHSKSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJidoHSKSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJidoHSKSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJidoHSKSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJidoHSKSUM.Location = New System.Drawing.Point(276, 320)
        Me.cmbJidoHSKSUM.Name = "cmbJidoHSKSUM"
        Me.cmbJidoHSKSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJidoHSKSUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbJidoHSKSUM.TabIndex = 82
        '
        'gcdSiteiShuYMD
        '
        Me.gcdSiteiShuYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiShuYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSiteiShuYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdSiteiShuYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSiteiShuYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdSiteiShuYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        dateLiteralField14.Text = "年"
        dateLiteralField15.Text = "月"
        dateLiteralField16.Text = "日"
        Me.gcdSiteiShuYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {dateEraField4, dateLiteralField13, dateEraYearField4, dateLiteralField14, dateMonthField4, dateLiteralField15, dateDayField4, dateLiteralField16})
        Me.gcdSiteiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiShuYMD.Location = New System.Drawing.Point(710, 348)
        Me.gcdSiteiShuYMD.Name = "gcdSiteiShuYMD"
        Me.gcdSiteiShuYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton12})
        Me.gcdSiteiShuYMD.Size = New System.Drawing.Size(154, 20)
        Me.gcdSiteiShuYMD.TabIndex = 85
        Me.gcdSiteiShuYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdSiteiShuYMD.Value = Nothing
        '
        'DropDownButton12
        '
        Me.DropDownButton12.Name = "DropDownButton12"
        '
        'lblJidoHSKSUM
        '
        Me.lblJidoHSKSUM.AutoSize = True
        Me.lblJidoHSKSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJidoHSKSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJidoHSKSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJidoHSKSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJidoHSKSUM.Location = New System.Drawing.Point(35, 319)
        Me.lblJidoHSKSUM.Name = "lblJidoHSKSUM"
        Me.lblJidoHSKSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJidoHSKSUM.Size = New System.Drawing.Size(203, 26)
        Me.lblJidoHSKSUM.TabIndex = 325
        Me.lblJidoHSKSUM.Text = "児童発達支援管理責任者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　専任加算の有無"
        '
        'lblSiteiKaiYMD
        '
        Me.lblSiteiKaiYMD.AutoSize = True
        Me.lblSiteiKaiYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiKaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiKaiYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSiteiKaiYMD.Location = New System.Drawing.Point(35, 351)
        Me.lblSiteiKaiYMD.Name = "lblSiteiKaiYMD"
        Me.lblSiteiKaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiKaiYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblSiteiKaiYMD.TabIndex = 319
        Me.lblSiteiKaiYMD.Text = "指定有効開始年月日"
        '
        'cmbSKKUM
        '
        Me.cmbSKKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSKKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSKKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSKKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSKKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSKKUM.Location = New System.Drawing.Point(276, 293)
        Me.cmbSKKUM.Name = "cmbSKKUM"
        Me.cmbSKKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
