Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField3 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField3 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField4 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField4 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField13 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField5 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField5 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField15 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField5 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField16 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.cmbSougeiUM.TabIndex = 42
        Me.lblJSSKUM.AutoSize = True
        Me.lblJSSKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJSSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJSSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJSSKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJSSKUM.Location = New System.Drawing.Point(662, 189)
        Me.lblJSSKUM.Name = "lblJSSKUM"
        Me.lblJSSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJSSKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblJSSKUM.TabIndex = 179
        Me.lblJSSKUM.Text = "重度障害者支援加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  有無"
        'lblJyoukinUM
        Me.lblJyoukinUM.AutoSize = True
        Me.lblJyoukinUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyoukinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyoukinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyoukinUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJyoukinUM.Location = New System.Drawing.Point(10, 293)
        Me.lblJyoukinUM.Name = "lblJyoukinUM"
        Me.lblJyoukinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyoukinUM.Size = New System.Drawing.Size(133, 13)
        Me.lblJyoukinUM.TabIndex = 177
        Me.lblJyoukinUM.Text = "常勤医師加算の有無"
        'lblHoumonUM
        Me.lblHoumonUM.AutoSize = True
        Me.lblHoumonUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblHoumonUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHoumonUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoumonUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHoumonUM.Location = New System.Drawing.Point(662, 291)
        Me.lblHoumonUM.Name = "lblHoumonUM"
        Me.lblHoumonUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHoumonUM.Size = New System.Drawing.Size(105, 13)
        Me.lblHoumonUM.TabIndex = 176
        Me.lblHoumonUM.Text = "訪問訓練の有無"
        'lblSSTSUM
        Me.lblSSTSUM.AutoSize = True
        Me.lblSSTSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSTSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSTSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSTSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSTSUM.Location = New System.Drawing.Point(662, 318)
        Me.lblSSTSUM.Name = "lblSSTSUM"
        Me.lblSSTSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSTSUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSSTSUM.TabIndex = 175
        Me.lblSSTSUM.Text = "精神障害者退院支援施設" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        'lblYakanUM
        Me.lblYakanUM.AutoSize = True
        Me.lblYakanUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakanUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYakanUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakanUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakanUM.Location = New System.Drawing.Point(662, 349)
        Me.lblYakanUM.Name = "lblYakanUM"
        Me.lblYakanUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYakanUM.Size = New System.Drawing.Size(161, 26)
        Me.lblYakanUM.TabIndex = 174
        Me.lblYakanUM.Text = "共同生活介護夜間支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    体制加算(Ⅰ)の有無"
        'lblKyodoUM2
        Me.lblKyodoUM2.AutoSize = True
        Me.lblKyodoUM2.BackColor = System.Drawing.SystemColors.Control
        Me.lblKyodoUM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKyodoUM2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyodoUM2.ForeColor = System.Drawing.Color.Blue
        Me.lblKyodoUM2.Location = New System.Drawing.Point(10, 138)
        Me.lblKyodoUM2.Name = "lblKyodoUM2"
        Me.lblKyodoUM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKyodoUM2.Size = New System.Drawing.Size(0, 13)
        Me.lblKyodoUM2.TabIndex = 167
        'lblSKiboUM
        Me.lblSKiboUM.AutoSize = True
        Me.lblSKiboUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKiboUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKiboUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKiboUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKiboUM.Location = New System.Drawing.Point(662, 261)
        Me.lblSKiboUM.Name = "lblSKiboUM"
        Me.lblSKiboUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKiboUM.Size = New System.Drawing.Size(147, 13)
        Me.lblSKiboUM.TabIndex = 163
        Me.lblSKiboUM.Text = "小規模事業加算の有無"
        'lblTSyokuUM
        Me.lblTSyokuUM.AutoSize = True
        Me.lblTSyokuUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTSyokuUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTSyokuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTSyokuUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTSyokuUM.Location = New System.Drawing.Point(355, 289)
        Me.lblTSyokuUM.Name = "lblTSyokuUM"
        Me.lblTSyokuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTSyokuUM.Size = New System.Drawing.Size(147, 26)
        Me.lblTSyokuUM.TabIndex = 162
        Me.lblTSyokuUM.Text = "食事提供体制加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        'lblJirituUM
        Me.lblJirituUM.AutoSize = True
        Me.lblJirituUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJirituUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJirituUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJirituUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJirituUM.Location = New System.Drawing.Point(10, 321)
        Me.lblJirituUM.Name = "lblJirituUM"
        Me.lblJirituUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJirituUM.Size = New System.Drawing.Size(147, 26)
        Me.lblJirituUM.TabIndex = 161
        Me.lblJirituUM.Text = "自立生活支援加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        'lblTankiUM
        Me.lblTankiUM.AutoSize = True
        Me.lblTankiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTankiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTankiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTankiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTankiUM.Location = New System.Drawing.Point(10, 358)
        Me.lblTankiUM.Name = "lblTankiUM"
        Me.lblTankiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTankiUM.Size = New System.Drawing.Size(133, 13)
        Me.lblTankiUM.TabIndex = 160
        Me.lblTankiUM.Text = "短期滞在加算の有無"
        'lblYakanSUM
        Me.lblYakanSUM.AutoSize = True
        Me.lblYakanSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakanSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYakanSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakanSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakanSUM.Location = New System.Drawing.Point(355, 379)
        Me.lblYakanSUM.Name = "lblYakanSUM"
        Me.lblYakanSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYakanSUM.Size = New System.Drawing.Size(147, 26)
        Me.lblYakanSUM.TabIndex = 159
        Me.lblYakanSUM.Text = "夜間支援体制加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(小規模事業所)の有無"
        'lblShinkeiUM
        Me.lblShinkeiUM.AutoSize = True
        Me.lblShinkeiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblShinkeiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShinkeiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkeiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShinkeiUM.Location = New System.Drawing.Point(355, 325)
        Me.lblShinkeiUM.Name = "lblShinkeiUM"
        Me.lblShinkeiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShinkeiUM.Size = New System.Drawing.Size(147, 13)
        Me.lblShinkeiUM.TabIndex = 157
        Me.lblShinkeiUM.Text = "神経内科医加算の有無"
        'lblMokuUM
        Me.lblMokuUM.AutoSize = True
        Me.lblMokuUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblMokuUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMokuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMokuUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMokuUM.Location = New System.Drawing.Point(355, 350)
        Me.lblMokuUM.Name = "lblMokuUM"
        Me.lblMokuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMokuUM.Size = New System.Drawing.Size(105, 26)
        Me.lblMokuUM.TabIndex = 156
        Me.lblMokuUM.Text = "目標工賃達成" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    加算の有無"
        'lblSinJigISisetuKBN
        Me.lblSinJigISisetuKBN.AutoSize = True
        Me.lblSinJigISisetuKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblSinJigISisetuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSinJigISisetuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSinJigISisetuKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSinJigISisetuKBN.Location = New System.Drawing.Point(10, 133)
        Me.lblSinJigISisetuKBN.Name = "lblSinJigISisetuKBN"
        Me.lblSinJigISisetuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSinJigISisetuKBN.Size = New System.Drawing.Size(133, 13)
        Me.lblSinJigISisetuKBN.TabIndex = 123
        Me.lblSinJigISisetuKBN.Text = "新事業移行施設区分"
        'lblJikatuUM2
        Me.lblJikatuUM2.AutoSize = True
        Me.lblJikatuUM2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJikatuUM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJikatuUM2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJikatuUM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJikatuUM2.Location = New System.Drawing.Point(355, 189)
        Me.lblJikatuUM2.Name = "lblJikatuUM2"
        Me.lblJikatuUM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJikatuUM2.Size = New System.Drawing.Size(147, 26)
        Me.lblJikatuUM2.TabIndex = 122
        Me.lblJikatuUM2.Text = "自活訓練加算（Ⅱ)の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        'lblEiyoKJ
        Me.lblEiyoKJ.AutoSize = True
        Me.lblEiyoKJ.BackColor = System.Drawing.SystemColors.Control
        Me.lblEiyoKJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEiyoKJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEiyoKJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEiyoKJ.Location = New System.Drawing.Point(355, 133)
        Me.lblEiyoKJ.Name = "lblEiyoKJ"
        Me.lblEiyoKJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEiyoKJ.Size = New System.Drawing.Size(147, 13)
        Me.lblEiyoKJ.TabIndex = 121
        Me.lblEiyoKJ.Text = "栄養士配置加算の基準"
        'lblSISUM
        Me.lblSISUM.AutoSize = True
        Me.lblSISUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSISUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSISUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSISUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSISUM.Location = New System.Drawing.Point(355, 253)
        Me.lblSISUM.Name = "lblSISUM"
        Me.lblSISUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSISUM.Size = New System.Drawing.Size(147, 26)
        Me.lblSISUM.TabIndex = 120
        Me.lblSISUM.Text = "就労移行支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          加算の有無"
        'lblKangosiUM
        Me.lblKangosiUM.AutoSize = True
        Me.lblKangosiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKangosiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKangosiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKangosiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKangosiUM.Location = New System.Drawing.Point(662, 125)
        Me.lblKangosiUM.Name = "lblKangosiUM"
        Me.lblKangosiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKangosiUM.Size = New System.Drawing.Size(119, 26)
        Me.lblKangosiUM.TabIndex = 118
        Me.lblKangosiUM.Text = "看護職員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  配置加算の有無"
        'lblKeikaKBN
        Me.lblKeikaKBN.AutoSize = True
        Me.lblKeikaKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeikaKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeikaKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeikaKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKeikaKBN.Location = New System.Drawing.Point(355, 160)
        Me.lblKeikaKBN.Name = "lblKeikaKBN"
        Me.lblKeikaKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeikaKBN.Size = New System.Drawing.Size(147, 26)
        Me.lblKeikaKBN.TabIndex = 117
        Me.lblKeikaKBN.Text = "経過的居宅介護" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          利用型区分"
        'lblJSSKKUM1
        Me.lblJSSKKUM1.AutoSize = True
        Me.lblJSSKKUM1.BackColor = System.Drawing.SystemColors.Control
        Me.lblJSSKKUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJSSKKUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJSSKKUM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJSSKKUM1.Location = New System.Drawing.Point(10, 221)
        Me.lblJSSKKUM1.Name = "lblJSSKKUM1"
        Me.lblJSSKKUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJSSKKUM1.Size = New System.Drawing.Size(161, 26)
        Me.lblJSSKKUM1.TabIndex = 116
        Me.lblJSSKKUM1.Text = "重度障害者支援（体制）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算Ⅰ（基本）の有無"
        'lblSCGUM
        Me.lblSCGUM.AutoSize = True
        Me.lblSCGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSCGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSCGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSCGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSCGUM.Location = New System.Drawing.Point(662, 157)
        Me.lblSCGUM.Name = "lblSCGUM"
        Me.lblSCGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSCGUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSCGUM.TabIndex = 115
        Me.lblSCGUM.Text = "視覚・聴覚言語障害者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    支援体制加算の有無"
        'lblJSSKJUM1
        Me.lblJSSKJUM1.AutoSize = True
        Me.lblJSSKJUM1.BackColor = System.Drawing.SystemColors.Control
        Me.lblJSSKJUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJSSKJUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJSSKJUM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJSSKJUM1.Location = New System.Drawing.Point(355, 221)
        Me.lblJSSKJUM1.Name = "lblJSSKJUM1"
        Me.lblJSSKJUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJSSKJUM1.Size = New System.Drawing.Size(161, 26)
        Me.lblJSSKJUM1.TabIndex = 114
        Me.lblJSSKJUM1.Text = "重度障害者支援（体制）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算Ⅰ（重度）の有無"
        'lblTeiinKBN
        Me.lblTeiinKBN.AutoSize = True
        Me.lblTeiinKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblTeiinKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTeiinKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeiinKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTeiinKBN.Location = New System.Drawing.Point(662, 72)
        Me.lblTeiinKBN.Name = "lblTeiinKBN"
        Me.lblTeiinKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTeiinKBN.Size = New System.Drawing.Size(63, 13)
        Me.lblTeiinKBN.TabIndex = 112
        Me.lblTeiinKBN.Text = "定員区分"
        'lblTeiin
        Me.lblTeiin.AutoSize = True
        Me.lblTeiin.BackColor = System.Drawing.SystemColors.Control
        Me.lblTeiin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTeiin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeiin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTeiin.Location = New System.Drawing.Point(355, 103)
        Me.lblTeiin.Name = "lblTeiin"
        Me.lblTeiin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTeiin.Size = New System.Drawing.Size(77, 13)
        Me.lblTeiin.TabIndex = 111
        Me.lblTeiin.Text = "利用定員数"
        'lblKyodoUM1
        Me.lblKyodoUM1.AutoSize = True
        Me.lblKyodoUM1.BackColor = System.Drawing.SystemColors.Control
        Me.lblKyodoUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKyodoUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyodoUM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKyodoUM1.Location = New System.Drawing.Point(10, 157)
        Me.lblKyodoUM1.Name = "lblKyodoUM1"
        Me.lblKyodoUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKyodoUM1.Size = New System.Drawing.Size(147, 26)
        Me.lblKyodoUM1.TabIndex = 110
        Me.lblKyodoUM1.Text = "強度行動障害者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  特別支援加算の有無"
        'lblKyuhou
        Me.lblKyuhou.AutoSize = True
        Me.lblKyuhou.BackColor = System.Drawing.SystemColors.Control
        Me.lblKyuhou.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKyuhou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuhou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKyuhou.Location = New System.Drawing.Point(662, 103)
        Me.lblKyuhou.Name = "lblKyuhou"
        Me.lblKyuhou.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKyuhou.Size = New System.Drawing.Size(105, 13)
        Me.lblKyuhou.TabIndex = 109
        Me.lblKyuhou.Text = "旧法施設定員数"
        'lblSougeiUM
        Me.lblSougeiUM.AutoSize = True
        Me.lblSougeiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSougeiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSougeiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSougeiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSougeiUM.Location = New System.Drawing.Point(10, 103)
        Me.lblSougeiUM.Name = "lblSougeiUM"
        Me.lblSougeiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSougeiUM.Size = New System.Drawing.Size(105, 13)
        Me.lblSougeiUM.TabIndex = 108
        Me.lblSougeiUM.Text = "送迎加算の有無"
        '_tabView_TabPage2
        Me._tabView_TabPage2.BackColor = System.Drawing.Color.Transparent
        Me._tabView_TabPage2.Controls.Add(Me.cmdDaikiboUMHelp)
        Me._tabView_TabPage2.Controls.Add(Me.cmbDaikiboUM)
        Me._tabView_TabPage2.Controls.Add(Me.cmbTCyoukaUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblTCyoukaUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblDaikiboUM)
        Me._tabView_TabPage2.Controls.Add(Me.cmbKCyoukaUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblKCyoukaUM1)
        Me._tabView_TabPage2.Controls.Add(Me.gcnHosyoTanniSu)
        Me._tabView_TabPage2.Controls.Add(Me.gcdSroFtanEdYMD)
        Me._tabView_TabPage2.Controls.Add(Me.lblSroFtanEdYMD)
        Me._tabView_TabPage2.Controls.Add(Me.gcdRNTTaiEd4YM)
        Me._tabView_TabPage2.Controls.Add(Me.lblRNTTaiEd4YM)
        Me._tabView_TabPage2.Controls.Add(Me.gcdRNTTaiEd3YM)
        Me._tabView_TabPage2.Controls.Add(Me.lblRNTTaiEd3YM)
        Me._tabView_TabPage2.Controls.Add(Me.gcdRNTTaiEd2YM)
        Me._tabView_TabPage2.Controls.Add(Me.lblRNTTaiEd2YM)
        Me._tabView_TabPage2.Controls.Add(Me.gcdRNTTaiEd1YM)
        Me._tabView_TabPage2.Controls.Add(Me.lblHosyoTanniSu)
        Me._tabView_TabPage2.Controls.Add(Me.lblRNTTaiEd1YM)
        Me._tabView_TabPage2.Controls.Add(Me.lblSroFtanGGaku)
        Me._tabView_TabPage2.Controls.Add(Me.gcnSroFtanGGaku)
        Me._tabView_TabPage2.Controls.Add(Me.gcdSroFtanStYMD)
        Me._tabView_TabPage2.Controls.Add(Me.lblSroFtanStYMD)
        Me._tabView_TabPage2.Controls.Add(Me.cmbSroFtanGUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblSroFtanGUM)
        Me._tabView_TabPage2.Controls.Add(Me.gcdRNTTaiSt4YM)
        Me._tabView_TabPage2.Controls.Add(Me.lblRNTTaiSt4YM)
        Me._tabView_TabPage2.Controls.Add(Me.gcdRNTTaiSt3YM)
        Me._tabView_TabPage2.Controls.Add(Me.lblRNTTaiSt3YM)
        Me._tabView_TabPage2.Controls.Add(Me.gcdRNTTaiSt2YM)
        Me._tabView_TabPage2.Controls.Add(Me.lblRNTTaiSt2YM)
        Me._tabView_TabPage2.Controls.Add(Me.gcdRNTTaiSt1YM)
        Me._tabView_TabPage2.Controls.Add(Me.cmbTTGKanwaUM)
        Me._tabView_TabPage2.Controls.Add(Me.cmbRNTTodokeUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblTTGKanwaUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblRNTTaiSt1YM)
        Me._tabView_TabPage2.Controls.Add(Me.lblRNTTodokeUM)
        Me._tabView_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage2.Name = "_tabView_TabPage2"
        Me._tabView_TabPage2.Size = New System.Drawing.Size(982, 420)
        Me._tabView_TabPage2.TabIndex = 2
        Me._tabView_TabPage2.Text = "提示事項(2)"
        Me._tabView_TabPage2.UseVisualStyleBackColor = True
        'cmdDaikiboUMHelp
        Me.cmdDaikiboUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDaikiboUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDaikiboUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDaikiboUMHelp.Location = New System.Drawing.Point(203, 15)
        Me.cmdDaikiboUMHelp.Name = "cmdDaikiboUMHelp"
        Me.cmdDaikiboUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDaikiboUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdDaikiboUMHelp.TabIndex = 81
        Me.cmdDaikiboUMHelp.Text = "？"
        Me.cmdDaikiboUMHelp.UseVisualStyleBackColor = False
        'cmbDaikiboUM
        Me.cmbDaikiboUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDaikiboUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDaikiboUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbDaikiboUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDaikiboUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbDaikiboUM.Location = New System.Drawing.Point(238, 15)
        Me.cmbDaikiboUM.Name = "cmbDaikiboUM"
        Me.cmbDaikiboUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDaikiboUM.Size = New System.Drawing.Size(344, 21)
        Me.cmbDaikiboUM.TabIndex = 82
        'cmbTCyoukaUM
        Me.cmbTCyoukaUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTCyoukaUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTCyoukaUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTCyoukaUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTCyoukaUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTCyoukaUM.Location = New System.Drawing.Point(763, 15)
        Me.cmbTCyoukaUM.Name = "cmbTCyoukaUM"
        Me.cmbTCyoukaUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTCyoukaUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbTCyoukaUM.TabIndex = 83
        'lblTCyoukaUM
        Me.lblTCyoukaUM.AutoSize = True
        Me.lblTCyoukaUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTCyoukaUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTCyoukaUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTCyoukaUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTCyoukaUM.Location = New System.Drawing.Point(585, 18)
        Me.lblTCyoukaUM.Name = "lblTCyoukaUM"
        Me.lblTCyoukaUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTCyoukaUM.Size = New System.Drawing.Size(161, 26)
        Me.lblTCyoukaUM.TabIndex = 258
        Me.lblTCyoukaUM.Text = "利用定員超過による" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            減算の有無"
        'lblDaikiboUM
        Me.lblDaikiboUM.AutoSize = True
        Me.lblDaikiboUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblDaikiboUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDaikiboUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaikiboUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDaikiboUM.Location = New System.Drawing.Point(46, 19)
        Me.lblDaikiboUM.Name = "lblDaikiboUM"
        Me.lblDaikiboUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDaikiboUM.Size = New System.Drawing.Size(161, 13)
        Me.lblDaikiboUM.TabIndex = 256
        Me.lblDaikiboUM.Text = "大規模住居等減算の有無"
        'cmbKCyoukaUM
        Me.cmbKCyoukaUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKCyoukaUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKCyoukaUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKCyoukaUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKCyoukaUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKCyoukaUM.Location = New System.Drawing.Point(763, 50)
        Me.cmbKCyoukaUM.Name = "cmbKCyoukaUM"
        Me.cmbKCyoukaUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKCyoukaUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKCyoukaUM.TabIndex = 84
        'lblKCyoukaUM1
        Me.lblKCyoukaUM1.AutoSize = True
        Me.lblKCyoukaUM1.BackColor = System.Drawing.SystemColors.Control
        Me.lblKCyoukaUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKCyoukaUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKCyoukaUM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKCyoukaUM1.Location = New System.Drawing.Point(585, 51)
        Me.lblKCyoukaUM1.Name = "lblKCyoukaUM1"
        Me.lblKCyoukaUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKCyoukaUM1.Size = New System.Drawing.Size(161, 26)
        Me.lblKCyoukaUM1.TabIndex = 252
        Me.lblKCyoukaUM1.Text = "標準利用期間超過減算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  有無"
        'gcnHosyoTanniSu
        Me.gcnHosyoTanniSu.Fields.IntegerPart.MinDigits = 1
        Me.gcnHosyoTanniSu.Location = New System.Drawing.Point(763, 353)
        Me.gcnHosyoTanniSu.Name = "gcnHosyoTanniSu"
        Me.gcnHosyoTanniSu.NegativeColor = System.Drawing.Color.Black
        Me.gcnHosyoTanniSu.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton14})
        Me.gcnHosyoTanniSu.Size = New System.Drawing.Size(157, 21)
        Me.gcnHosyoTanniSu.TabIndex = 99
        'DropDownButton14
        Me.DropDownButton14.Name = "DropDownButton14"
        'gcdSroFtanEdYMD
        Me.gcdSroFtanEdYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSroFtanEdYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSroFtanEdYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line() {New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText)}, GrapeCity.Win.Editors.VerticalFlags.DoubleLeft)
        Me.gcdSroFtanEdYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSroFtanEdYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle() {New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.OverrideWeekday, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.[False], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.[False], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.[False], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.[False], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.[False], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.OverrideWeekday, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All)})
        Me.gcdSroFtanEdYMD.EditMode = GrapeCity.Win.Editors.EditMode.InsertForcedly
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        DateLiteralField4.Text = "日"
        Me.gcdSroFtanEdYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        Me.gcdSroFtanEdYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSroFtanEdYMD.Location = New System.Drawing.Point(763, 292)
        Me.gcdSroFtanEdYMD.Name = "gcdSroFtanEdYMD"
        Me.gcdSroFtanEdYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton15})
        Me.gcdSroFtanEdYMD.Size = New System.Drawing.Size(157, 21)
        Me.gcdSroFtanEdYMD.TabIndex = 96
        Me.gcdSroFtanEdYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Validate
        Me.gcdSroFtanEdYMD.Value = Nothing
        'DropDownButton15
        Me.DropDownButton15.Name = "DropDownButton15"
        'lblSroFtanEdYMD
        Me.lblSroFtanEdYMD.AutoSize = True
        Me.lblSroFtanEdYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSroFtanEdYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSroFtanEdYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSroFtanEdYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSroFtanEdYMD.Location = New System.Drawing.Point(585, 288)
        Me.lblSroFtanEdYMD.Name = "lblSroFtanEdYMD"
        Me.lblSroFtanEdYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSroFtanEdYMD.Size = New System.Drawing.Size(161, 26)
        Me.lblSroFtanEdYMD.TabIndex = 247
        Me.lblSroFtanEdYMD.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        減免終了年月日"
        'gcdRNTTaiEd4YM
        Me.gcdRNTTaiEd4YM.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Japanese
        Me.gcdRNTTaiEd4YM.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdRNTTaiEd4YM.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line() {New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText)}, GrapeCity.Win.Editors.VerticalFlags.DoubleLeft)
        Me.gcdRNTTaiEd4YM.DropDownCalendar.UseHeaderFormat = True
        Me.gcdRNTTaiEd4YM.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField6.Text = "年"
        DateLiteralField7.Text = "月"
        Me.gcdRNTTaiEd4YM.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7})
        Me.gcdRNTTaiEd4YM.Location = New System.Drawing.Point(763, 225)
        Me.gcdRNTTaiEd4YM.Name = "gcdRNTTaiEd4YM"
        Me.gcdRNTTaiEd4YM.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton16})
        Me.gcdRNTTaiEd4YM.Size = New System.Drawing.Size(157, 21)
        Me.gcdRNTTaiEd4YM.TabIndex = 93
        Me.gcdRNTTaiEd4YM.Value = Nothing
        'DropDownButton16
        Me.DropDownButton16.Name = "DropDownButton16"
        'lblRNTTaiEd4YM
        Me.lblRNTTaiEd4YM.AutoSize = True
        Me.lblRNTTaiEd4YM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRNTTaiEd4YM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRNTTaiEd4YM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRNTTaiEd4YM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRNTTaiEd4YM.Location = New System.Drawing.Point(585, 221)
        Me.lblRNTTaiEd4YM.Name = "lblRNTTaiEd4YM"
        Me.lblRNTTaiEd4YM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRNTTaiEd4YM.Size = New System.Drawing.Size(168, 26)
        Me.lblRNTTaiEd4YM.TabIndex = 241
        Me.lblRNTTaiEd4YM.Text = "利用日数特例対象期間４" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               （終了）"
        'gcdRNTTaiEd3YM
        Me.gcdRNTTaiEd3YM.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Japanese
        Me.gcdRNTTaiEd3YM.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdRNTTaiEd3YM.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line() {New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText)}, GrapeCity.Win.Editors.VerticalFlags.DoubleLeft)
        Me.gcdRNTTaiEd3YM.DropDownCalendar.UseHeaderFormat = True
        Me.gcdRNTTaiEd3YM.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField9.Text = "年"
        DateLiteralField10.Text = "月"
        Me.gcdRNTTaiEd3YM.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField3, DateLiteralField8, DateEraYearField3, DateLiteralField9, DateMonthField3, DateLiteralField10})
        Me.gcdRNTTaiEd3YM.Location = New System.Drawing.Point(763, 189)
        Me.gcdRNTTaiEd3YM.Name = "gcdRNTTaiEd3YM"
        Me.gcdRNTTaiEd3YM.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton17})
        Me.gcdRNTTaiEd3YM.Size = New System.Drawing.Size(157, 21)
        Me.gcdRNTTaiEd3YM.TabIndex = 91
        Me.gcdRNTTaiEd3YM.Value = Nothing
        'DropDownButton17
        Me.DropDownButton17.Name = "DropDownButton17"
        'lblRNTTaiEd3YM
        Me.lblRNTTaiEd3YM.AutoSize = True
        Me.lblRNTTaiEd3YM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRNTTaiEd3YM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRNTTaiEd3YM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRNTTaiEd3YM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRNTTaiEd3YM.Location = New System.Drawing.Point(585, 185)
        Me.lblRNTTaiEd3YM.Name = "lblRNTTaiEd3YM"
        Me.lblRNTTaiEd3YM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRNTTaiEd3YM.Size = New System.Drawing.Size(168, 26)
        Me.lblRNTTaiEd3YM.TabIndex = 238
        Me.lblRNTTaiEd3YM.Text = "利用日数特例対象期間３" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               （終了）"
        'gcdRNTTaiEd2YM
        Me.gcdRNTTaiEd2YM.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Japanese
        Me.gcdRNTTaiEd2YM.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdRNTTaiEd2YM.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line() {New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText)}, GrapeCity.Win.Editors.VerticalFlags.DoubleLeft)
        Me.gcdRNTTaiEd2YM.DropDownCalendar.UseHeaderFormat = True
        Me.gcdRNTTaiEd2YM.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField12.Text = "年"
        DateLiteralField13.Text = "月"
        Me.gcdRNTTaiEd2YM.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField4, DateLiteralField11, DateEraYearField4, DateLiteralField12, DateMonthField4, DateLiteralField13})
        Me.gcdRNTTaiEd2YM.Location = New System.Drawing.Point(763, 153)
        Me.gcdRNTTaiEd2YM.Name = "gcdRNTTaiEd2YM"
        Me.gcdRNTTaiEd2YM.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton18})
        Me.gcdRNTTaiEd2YM.Size = New System.Drawing.Size(157, 21)
        Me.gcdRNTTaiEd2YM.TabIndex = 89
        Me.gcdRNTTaiEd2YM.Value = Nothing
        'DropDownButton18
        Me.DropDownButton18.Name = "DropDownButton18"
        'lblRNTTaiEd2YM
        Me.lblRNTTaiEd2YM.AutoSize = True
        Me.lblRNTTaiEd2YM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRNTTaiEd2YM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRNTTaiEd2YM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRNTTaiEd2YM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRNTTaiEd2YM.Location = New System.Drawing.Point(585, 149)
        Me.lblRNTTaiEd2YM.Name = "lblRNTTaiEd2YM"
        Me.lblRNTTaiEd2YM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRNTTaiEd2YM.Size = New System.Drawing.Size(168, 26)
        Me.lblRNTTaiEd2YM.TabIndex = 235
        Me.lblRNTTaiEd2YM.Text = "利用日数特例対象期間２" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               （終了）"
        'gcdRNTTaiEd1YM
        Me.gcdRNTTaiEd1YM.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Japanese
        Me.gcdRNTTaiEd1YM.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdRNTTaiEd1YM.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line() {New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText)}, GrapeCity.Win.Editors.VerticalFlags.DoubleLeft)
        Me.gcdRNTTaiEd1YM.DropDownCalendar.UseHeaderFormat = True
        Me.gcdRNTTaiEd1YM.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField15.Text = "年"
        DateLiteralField16.Text = "月"
        Me.gcdRNTTaiEd1YM.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField5, DateLiteralField14, DateEraYearField5, DateLiteralField15, DateMonthField5, DateLiteralField16})
        Me.gcdRNTTaiEd1YM.Location = New System.Drawing.Point(763, 117)
        Me.gcdRNTTaiEd1YM.Name = "gcdRNTTaiEd1YM"
        Me.gcdRNTTaiEd1YM.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton19})
        Me.gcdRNTTaiEd1YM.Size = New System.Drawing.Size(157, 21)
        Me.gcdRNTTaiEd1YM.TabIndex = 87
        Me.gcdRNTTaiEd1YM.Value = Nothing
        'DropDownButton19
        Me.DropDownButton19.Name = "DropDownButton19"
        'lblHosyoTanniSu
        Me.lblHosyoTanniSu.AutoSize = True
        Me.lblHosyoTanniSu.BackColor = System.Drawing.SystemColors.Control
        Me.lblHosyoTanniSu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHosyoTanniSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHosyoTanniSu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHosyoTanniSu.Location = New System.Drawing.Point(585, 350)
        Me.lblHosyoTanniSu.Name = "lblHosyoTanniSu"
        Me.lblHosyoTanniSu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHosyoTanniSu.Size = New System.Drawing.Size(168, 26)
        Me.lblHosyoTanniSu.TabIndex = 231
        Me.lblHosyoTanniSu.Text = "保障単位数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  　 （事業運営安定化）"
        'lblRNTTaiEd1YM
        Me.lblRNTTaiEd1YM.AutoSize = True
        Me.lblRNTTaiEd1YM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRNTTaiEd1YM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRNTTaiEd1YM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRNTTaiEd1YM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRNTTaiEd1YM.Location = New System.Drawing.Point(585, 115)
        Me.lblRNTTaiEd1YM.Name = "lblRNTTaiEd1YM"
        Me.lblRNTTaiEd1YM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRNTTaiEd1YM.Size = New System.Drawing.Size(168, 26)
        Me.lblRNTTaiEd1YM.TabIndex = 230
        Me.lblRNTTaiEd1YM.Text = "利用日数特例対象期間１" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               （終了）"
        'lblSroFtanGGaku
        Me.lblSroFtanGGaku.AutoSize = True
        Me.lblSroFtanGGaku.BackColor = System.Drawing.SystemColors.Control
        Me.lblSroFtanGGaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSroFtanGGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSroFtanGGaku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSroFtanGGaku.Location = New System.Drawing.Point(46, 318)
        Me.lblSroFtanGGaku.Name = "lblSroFtanGGaku"
        Me.lblSroFtanGGaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSroFtanGGaku.Size = New System.Drawing.Size(161, 26)
        Me.lblSroFtanGGaku.TabIndex = 224
        Me.lblSroFtanGGaku.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                減免額"
        'gcnSroFtanGGaku
        Me.gcnSroFtanGGaku.Fields.IntegerPart.MinDigits = 1
        Me.gcnSroFtanGGaku.Location = New System.Drawing.Point(238, 323)
        Me.gcnSroFtanGGaku.Name = "gcnSroFtanGGaku"
        Me.gcnSroFtanGGaku.NegativeColor = System.Drawing.Color.Black
        Me.gcnSroFtanGGaku.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton13})
        Me.gcnSroFtanGGaku.Size = New System.Drawing.Size(157, 21)
        Me.gcnSroFtanGGaku.TabIndex = 97
        'DropDownButton13
        Me.DropDownButton13.Name = "DropDownButton13"
        'gcdSroFtanStYMD
        Me.gcdSroFtanStYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSroFtanStYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSroFtanStYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line() {New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Double], System.Drawing.SystemColors.GrayText)}, GrapeCity.Win.Editors.VerticalFlags.DoubleLeft)
        Me.gcdSroFtanStYMD.DropDownCalendar.UseHeaderFormat = True
    End Sub

End Class
