Partial Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.gcdSKetujyoStYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdSKetujyoStYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSKetujyoStYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(CType(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), GrapeCity.Win.Editors.DayOfWeekStyle), CType(New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), GrapeCity.Win.Editors.DayOfWeekStyle), CType(New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), GrapeCity.Win.Editors.DayOfWeekStyle), CType(New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), GrapeCity.Win.Editors.DayOfWeekStyle), CType(New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), GrapeCity.Win.Editors.DayOfWeekStyle), CType(New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), GrapeCity.Win.Editors.DayOfWeekStyle), CType(New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), GrapeCity.Win.Editors.DayOfWeekStyle))
        Me.gcdSKetujyoStYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        DateLiteralField4.Text = "日"
        Me.gcdSKetujyoStYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        Me.gcdSKetujyoStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSKetujyoStYMD.Location = New System.Drawing.Point(759, 131)
        Me.gcdSKetujyoStYMD.Name = "gcdSKetujyoStYMD"
        Me.gcdSKetujyoStYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton15})
        Me.gcdSKetujyoStYMD.Size = New System.Drawing.Size(154, 20)
        Me.gcdSKetujyoStYMD.TabIndex = 127
        Me.gcdSKetujyoStYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdSKetujyoStYMD.Value = Nothing
        Me.DropDownButton15.Name = "DropDownButton15"
        '
        'lblSeisinSGUM
        '
        Me.lblSeisinSGUM.AutoSize = True
        Me.lblSeisinSGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSeisinSGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSeisinSGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeisinSGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSeisinSGUM.Location = New System.Drawing.Point(510, 51)
        Me.lblSeisinSGUM.Name = "lblSeisinSGUM"
        Me.lblSeisinSGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSeisinSGUM.Size = New System.Drawing.Size(147, 26)
        Me.lblSeisinSGUM.TabIndex = 564
        Me.lblSeisinSGUM.Text = "精神障害者支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          加算の有無"
        '
        'lblYouiryoujiUM
        '
        Me.lblYouiryoujiUM.AutoSize = True
        Me.lblYouiryoujiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYouiryoujiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYouiryoujiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYouiryoujiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYouiryoujiUM.Location = New System.Drawing.Point(44, 50)
        Me.lblYouiryoujiUM.Name = "lblYouiryoujiUM"
        Me.lblYouiryoujiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYouiryoujiUM.Size = New System.Drawing.Size(161, 26)
        Me.lblYouiryoujiUM.TabIndex = 563
        Me.lblYouiryoujiUM.Text = "要医療児者支援体制加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                の有無"
        '
        'lblKoudouSGUM
        '
        Me.lblKoudouSGUM.AutoSize = True
        Me.lblKoudouSGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoudouSGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKoudouSGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoudouSGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKoudouSGUM.Location = New System.Drawing.Point(510, 16)
        Me.lblKoudouSGUM.Name = "lblKoudouSGUM"
        Me.lblKoudouSGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKoudouSGUM.Size = New System.Drawing.Size(147, 26)
        Me.lblKoudouSGUM.TabIndex = 562
        Me.lblKoudouSGUM.Text = "行動障害支援体制加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              の有無"
        '
        'lblJihyoukaMUM
        '
        Me.lblJihyoukaMUM.AutoSize = True
        Me.lblJihyoukaMUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJihyoukaMUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJihyoukaMUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJihyoukaMUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJihyoukaMUM.Location = New System.Drawing.Point(44, 20)
        Me.lblJihyoukaMUM.Name = "lblJihyoukaMUM"
        Me.lblJihyoukaMUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJihyoukaMUM.Size = New System.Drawing.Size(217, 13)
        Me.lblJihyoukaMUM.TabIndex = 561
        Me.lblJihyoukaMUM.Text = "自己評価結果等未公表減算の有無"
        '
        'cmbSeisinSGUM
        '
        Me.cmbSeisinSGUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSeisinSGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSeisinSGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSeisinSGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSeisinSGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSeisinSGUM.Location = New System.Drawing.Point(664, 52)
        Me.cmbSeisinSGUM.MaxLength = 1
        Me.cmbSeisinSGUM.Name = "cmbSeisinSGUM"
        Me.cmbSeisinSGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSeisinSGUM.Size = New System.Drawing.Size(249, 21)
        Me.cmbSeisinSGUM.TabIndex = 124
        '
        'cmbYouiryoujiUM
        '
        Me.cmbYouiryoujiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYouiryoujiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYouiryoujiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYouiryoujiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYouiryoujiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYouiryoujiUM.Location = New System.Drawing.Point(218, 54)
        Me.cmbYouiryoujiUM.MaxLength = 1
        Me.cmbYouiryoujiUM.Name = "cmbYouiryoujiUM"
        Me.cmbYouiryoujiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYouiryoujiUM.Size = New System.Drawing.Size(249, 21)
        Me.cmbYouiryoujiUM.TabIndex = 123
        '
        'cmbKoudouSGUM
        '
        Me.cmbKoudouSGUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKoudouSGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKoudouSGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKoudouSGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKoudouSGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKoudouSGUM.Location = New System.Drawing.Point(664, 17)
        Me.cmbKoudouSGUM.MaxLength = 1
        Me.cmbKoudouSGUM.Name = "cmbKoudouSGUM"
        Me.cmbKoudouSGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKoudouSGUM.Size = New System.Drawing.Size(249, 21)
        Me.cmbKoudouSGUM.TabIndex = 122
        '
        'EvaluationCombo
        '
        Me.EvaluationCombo.BackColor = System.Drawing.SystemColors.Window
        Me.EvaluationCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EvaluationCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EvaluationCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EvaluationCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EvaluationCombo.Location = New System.Drawing.Point(313, 16)
        Me.EvaluationCombo.MaxLength = 1
        Me.EvaluationCombo.Name = "cmbJihyoukaMUM"
        Me.EvaluationCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EvaluationCombo.Size = New System.Drawing.Size(154, 21)
        Me.EvaluationCombo.TabIndex = 121
        '
        '_tabView_TabPage5
        '
        Me._tabView_TabPage5.Controls.Add(Me.cmdFKSyKaiKs5KBNHelp)
        Me._tabView_TabPage5.Controls.Add(Me.cmdFKSyKaiKsUMHelp)
        Me._tabView_TabPage5.Controls.Add(Me.Label271)
        Me._tabView_TabPage5.Controls.Add(Me.cmbFKSyKaiKs5KBN)
        Me._tabView_TabPage5.Controls.Add(Me.Label258)
        Me._tabView_TabPage5.Controls.Add(Me.cmbFKSyKaiKsUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblSyokuKBN)
        Me._tabView_TabPage5.Controls.Add(Me.cmbSyokuKBN)
        Me._tabView_TabPage5.Controls.Add(Me.cmdJinkoNaijiUMHelp)
        Me._tabView_TabPage5.Controls.Add(Me.KstKyokaLabel)
        Me._tabView_TabPage5.Controls.Add(Me.KstKyokaCombo)
        Me._tabView_TabPage5.Controls.Add(Me.lblJinkoNaijiUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbJinkoNaijiUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblCKKJUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbCKKJUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblSSSKansenTUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbSSSKansenTUM)
        Me._tabView_TabPage5.Controls.Add(Me.ContinuationLabel)
        Me._tabView_TabPage5.Controls.Add(Me.ContinuationCombo)
        Me._tabView_TabPage5.Controls.Add(Me.InformationLabel)
        Me._tabView_TabPage5.Controls.Add(Me.InformationCombo)
        Me._tabView_TabPage5.Controls.Add(Me.IndividualLabel)
        Me._tabView_TabPage5.Controls.Add(Me.IndividualCombo)
        Me._tabView_TabPage5.Controls.Add(Me.ExpressLabel)
        Me._tabView_TabPage5.Controls.Add(Me.ExpressCombo)
        Me._tabView_TabPage5.Controls.Add(Me.AbuseLabel)
        Me._tabView_TabPage5.Controls.Add(Me.AbuseCombo)
        Me._tabView_TabPage5.Controls.Add(Me.lblCSKyotenTUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbCSKyotenTUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblYSJ2UM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbYSJ2UM)
        Me._tabView_TabPage5.Controls.Add(Me.lblGCSateUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbGCSateUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblTaSyokuUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbTaSyokuUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblSCSUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbSCSUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblKSupport1UM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbKSupport1UM)
        Me._tabView_TabPage5.Controls.Add(Me.lblSougeiICUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbSougeiICUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblNyuyokuSienUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbNyuyokuSienUM)
        Me._tabView_TabPage5.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage5.Name = "_tabView_TabPage5"
        Me._tabView_TabPage5.Size = New System.Drawing.Size(982, 432)
        Me._tabView_TabPage5.TabIndex = 5
        Me._tabView_TabPage5.Text = "提示事項(5)"
        Me._tabView_TabPage5.UseVisualStyleBackColor = True
        '
        'lblSyokuKBN
        '
        Me.lblSyokuKBN.AutoSize = True
        Me.lblSyokuKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyokuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSyokuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokuKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSyokuKBN.Location = New System.Drawing.Point(491, 362)
        Me.lblSyokuKBN.Name = "lblSyokuKBN"
        Me.lblSyokuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyokuKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblSyokuKBN.TabIndex = 663
        Me.lblSyokuKBN.Text = "食事提供加算区分"
        '
        'cmbSyokuKBN
        '
        Me.cmbSyokuKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyokuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyokuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyokuKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyokuKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyokuKBN.Location = New System.Drawing.Point(767, 358)
        Me.cmbSyokuKBN.MaxLength = 1
        Me.cmbSyokuKBN.Name = "cmbSyokuKBN"
        Me.cmbSyokuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyokuKBN.Size = New System.Drawing.Size(154, 21)
        Me.cmbSyokuKBN.TabIndex = 169
        '
        'cmdJinkoNaijiUMHelp
        '
        Me.cmdJinkoNaijiUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdJinkoNaijiUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdJinkoNaijiUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdJinkoNaijiUMHelp.Location = New System.Drawing.Point(722, 318)
        Me.cmdJinkoNaijiUMHelp.Name = "cmdJinkoNaijiUMHelp"
        Me.cmdJinkoNaijiUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdJinkoNaijiUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdJinkoNaijiUMHelp.TabIndex = 166
        Me.cmdJinkoNaijiUMHelp.Text = "？"
        Me.cmdJinkoNaijiUMHelp.UseVisualStyleBackColor = False
        '
        'KstKyokaLabel
        '
        Me.KstKyokaLabel.AutoSize = True
        Me.KstKyokaLabel.BackColor = System.Drawing.SystemColors.Control
        Me.KstKyokaLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.KstKyokaLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KstKyokaLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KstKyokaLabel.Location = New System.Drawing.Point(31, 356)
        Me.KstKyokaLabel.Name = "lblKSTKyokaUM"
        Me.KstKyokaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KstKyokaLabel.Size = New System.Drawing.Size(238, 26)
        Me.KstKyokaLabel.TabIndex = 660
        Me.KstKyokaLabel.Text = "共生型サービス体制強化加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             （医療的ケア）の有無"
        '
        'KstKyokaCombo
        '
        Me.KstKyokaCombo.BackColor = System.Drawing.SystemColors.Window
        Me.KstKyokaCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.KstKyokaCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KstKyokaCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KstKyokaCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KstKyokaCombo.Location = New System.Drawing.Point(292, 358)
        Me.KstKyokaCombo.MaxLength = 1
        Me.KstKyokaCombo.Name = "cmbKSTKyokaUM"
        Me.KstKyokaCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KstKyokaCombo.Size = New System.Drawing.Size(154, 21)
        Me.KstKyokaCombo.TabIndex = 168
        '
        'lblJinkoNaijiUM
        '
        Me.lblJinkoNaijiUM.AutoSize = True
        Me.lblJinkoNaijiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJinkoNaijiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJinkoNaijiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJinkoNaijiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJinkoNaijiUM.Location = New System.Drawing.Point(491, 321)
        Me.lblJinkoNaijiUM.Name = "lblJinkoNaijiUM"
        Me.lblJinkoNaijiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJinkoNaijiUM.Size = New System.Drawing.Size(203, 13)
        Me.lblJinkoNaijiUM.TabIndex = 658
        Me.lblJinkoNaijiUM.Text = "人工内耳装用児支援加算の有無"
        '
        'cmbJinkoNaijiUM
        '
        Me.cmbJinkoNaijiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJinkoNaijiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJinkoNaijiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJinkoNaijiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJinkoNaijiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJinkoNaijiUM.Location = New System.Drawing.Point(767, 317)
        Me.cmbJinkoNaijiUM.MaxLength = 1
        Me.cmbJinkoNaijiUM.Name = "cmbJinkoNaijiUM"
        Me.cmbJinkoNaijiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJinkoNaijiUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbJinkoNaijiUM.TabIndex = 167
        '
        'lblCKKJUM
        '
        Me.lblCKKJUM.AutoSize = True
        Me.lblCKKJUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCKKJUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCKKJUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCKKJUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCKKJUM.Location = New System.Drawing.Point(31, 321)
        Me.lblCKKJUM.Name = "lblCKKJUM"
        Me.lblCKKJUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCKKJUM.Size = New System.Drawing.Size(203, 13)
        Me.lblCKKJUM.TabIndex = 656
        Me.lblCKKJUM.Text = "中核機能強化事業所加算の有無"
        '
        'cmbCKKJUM
        '
        Me.cmbCKKJUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCKKJUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCKKJUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCKKJUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCKKJUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCKKJUM.Location = New System.Drawing.Point(292, 317)
        Me.cmbCKKJUM.MaxLength = 1
        Me.cmbCKKJUM.Name = "cmbCKKJUM"
        Me.cmbCKKJUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCKKJUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbCKKJUM.TabIndex = 165
        '
        'lblSSSKansenTUM
        '
        Me.lblSSSKansenTUM.AutoSize = True
        Me.lblSSSKansenTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSSKansenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSSKansenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSSKansenTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSSKansenTUM.Location = New System.Drawing.Point(491, 279)
        Me.lblSSSKansenTUM.Name = "lblSSSKansenTUM"
        Me.lblSSSKansenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSSKansenTUM.Size = New System.Drawing.Size(273, 13)
        Me.lblSSSKansenTUM.TabIndex = 654
        Me.lblSSSKansenTUM.Text = "障害者支援施設等感染対策向上加算の有無"
        '
        'cmbSSSKansenTUM
        '
        Me.cmbSSSKansenTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSSKansenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSSKansenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSSKansenTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSSKansenTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSSKansenTUM.Location = New System.Drawing.Point(767, 276)
        Me.cmbSSSKansenTUM.MaxLength = 1
        Me.cmbSSSKansenTUM.Name = "cmbSSSKansenTUM"
        Me.cmbSSSKansenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSSKansenTUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbSSSKansenTUM.TabIndex = 164
        '
        'ContinuationLabel
        '
        Me.ContinuationLabel.AutoSize = True
        Me.ContinuationLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ContinuationLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ContinuationLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ContinuationLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ContinuationLabel.Location = New System.Drawing.Point(31, 280)
        Me.ContinuationLabel.Name = "lblGKeizokuGUM"
        Me.ContinuationLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContinuationLabel.Size = New System.Drawing.Size(203, 13)
        Me.ContinuationLabel.TabIndex = 652
        Me.ContinuationLabel.Text = "業務継続計画未策定減算の有無"
        '
        'ContinuationCombo
        '
        Me.ContinuationCombo.BackColor = System.Drawing.SystemColors.Window
        Me.ContinuationCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ContinuationCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ContinuationCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ContinuationCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ContinuationCombo.Location = New System.Drawing.Point(292, 276)
        Me.ContinuationCombo.MaxLength = 1
        Me.ContinuationCombo.Name = "cmbGKeizokuGUM"
        Me.ContinuationCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContinuationCombo.Size = New System.Drawing.Size(154, 21)
        Me.ContinuationCombo.TabIndex = 163
        '
        'InformationLabel
        '
        Me.InformationLabel.AutoSize = True
        Me.InformationLabel.BackColor = System.Drawing.SystemColors.Control
        Me.InformationLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.InformationLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InformationLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InformationLabel.Location = New System.Drawing.Point(491, 237)
        Me.InformationLabel.Name = "lblJohoMGUM"
        Me.InformationLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InformationLabel.Size = New System.Drawing.Size(175, 13)
        Me.InformationLabel.TabIndex = 650
        Me.InformationLabel.Text = "情報公表未報告減算の有無"
        '
        'InformationCombo
        '
        Me.InformationCombo.BackColor = System.Drawing.SystemColors.Window
        Me.InformationCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.InformationCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InformationCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InformationCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.InformationCombo.Location = New System.Drawing.Point(767, 233)
        Me.InformationCombo.MaxLength = 1
        Me.InformationCombo.Name = "cmbJohoMGUM"
        Me.InformationCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InformationCombo.Size = New System.Drawing.Size(154, 21)
        Me.InformationCombo.TabIndex = 162
        '
        'IndividualLabel
        '
        Me.IndividualLabel.AutoSize = True
        Me.IndividualLabel.BackColor = System.Drawing.SystemColors.Control
        Me.IndividualLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.IndividualLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IndividualLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IndividualLabel.Location = New System.Drawing.Point(31, 237)
        Me.IndividualLabel.Name = "lblKojinoTUM"
        Me.IndividualLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IndividualLabel.Size = New System.Drawing.Size(245, 13)
        Me.IndividualLabel.TabIndex = 648
        Me.IndividualLabel.Text = "高次脳機能障害児支援体制加算の有無"
        '
        'IndividualCombo
        '
        Me.IndividualCombo.BackColor = System.Drawing.SystemColors.Window
        Me.IndividualCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.IndividualCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IndividualCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IndividualCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IndividualCombo.Location = New System.Drawing.Point(292, 233)
        Me.IndividualCombo.MaxLength = 1
        Me.IndividualCombo.Name = "cmbKojinoTUM"
        Me.IndividualCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IndividualCombo.Size = New System.Drawing.Size(154, 21)
        Me.IndividualCombo.TabIndex = 161
        '
        'ExpressLabel
        '
        Me.ExpressLabel.AutoSize = True
        Me.ExpressLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ExpressLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExpressLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExpressLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExpressLabel.Location = New System.Drawing.Point(491, 196)
        Me.ExpressLabel.Name = "lblSKosokuGUM"
        Me.ExpressLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExpressLabel.Size = New System.Drawing.Size(203, 13)
        Me.ExpressLabel.TabIndex = 646
        Me.ExpressLabel.Text = "身体拘束廃止未実施減算の有無"
        '
        'ExpressCombo
        '
        Me.ExpressCombo.BackColor = System.Drawing.SystemColors.Window
        Me.ExpressCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExpressCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExpressCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ExpressCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ExpressCombo.Location = New System.Drawing.Point(767, 192)
        Me.ExpressCombo.MaxLength = 1
        Me.ExpressCombo.Name = "cmbSKosokuGUM"
        Me.ExpressCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExpressCombo.Size = New System.Drawing.Size(154, 21)
        Me.ExpressCombo.TabIndex = 160
        '
        'AbuseLabel
        '
        Me.AbuseLabel.AutoSize = True
        Me.AbuseLabel.BackColor = System.Drawing.SystemColors.Control
        Me.AbuseLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AbuseLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AbuseLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AbuseLabel.Location = New System.Drawing.Point(31, 196)
        Me.AbuseLabel.Name = "lblGyakutaiGUM"
        Me.AbuseLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AbuseLabel.Size = New System.Drawing.Size(203, 13)
        Me.AbuseLabel.TabIndex = 644
        Me.AbuseLabel.Text = "虐待防止措置未実施減算の有無"
        '
        'AbuseCombo
        '
        Me.AbuseCombo.BackColor = System.Drawing.SystemColors.Window
        Me.AbuseCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.AbuseCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AbuseCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AbuseCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.AbuseCombo.Location = New System.Drawing.Point(292, 192)
        Me.AbuseCombo.MaxLength = 1
        Me.AbuseCombo.Name = "cmbGyakutaiGUM"
        Me.AbuseCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AbuseCombo.Size = New System.Drawing.Size(154, 21)
        Me.AbuseCombo.TabIndex = 159
        '
        'lblCSKyotenTUM
        '
        Me.lblCSKyotenTUM.AutoSize = True
        Me.lblCSKyotenTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCSKyotenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCSKyotenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCSKyotenTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCSKyotenTUM.Location = New System.Drawing.Point(491, 153)
        Me.lblCSKyotenTUM.Name = "lblCSKyotenTUM"
        Me.lblCSKyotenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCSKyotenTUM.Size = New System.Drawing.Size(259, 13)
        Me.lblCSKyotenTUM.TabIndex = 642
        Me.lblCSKyotenTUM.Text = "地域生活支援拠点等機能強化体制の有無"
        '
        'cmbCSKyotenTUM
        '
        Me.cmbCSKyotenTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCSKyotenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCSKyotenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCSKyotenTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCSKyotenTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCSKyotenTUM.Location = New System.Drawing.Point(767, 149)
        Me.cmbCSKyotenTUM.MaxLength = 1
        Me.cmbCSKyotenTUM.Name = "cmbCSKyotenTUM"
        Me.cmbCSKyotenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCSKyotenTUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbCSKyotenTUM.TabIndex = 158
        '
        'lblYSJ2UM
        '
        Me.lblYSJ2UM.AutoSize = True
        Me.lblYSJ2UM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYSJ2UM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYSJ2UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYSJ2UM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYSJ2UM.Location = New System.Drawing.Point(31, 153)
        Me.lblYSJ2UM.Name = "lblYSJ2UM"
        Me.lblYSJ2UM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYSJ2UM.Size = New System.Drawing.Size(189, 13)
        Me.lblYSJ2UM.TabIndex = 640
        Me.lblYSJ2UM.Text = "要支援児童加算（Ⅱ）の有無"
        '
        'cmbYSJ2UM
        '
        Me.cmbYSJ2UM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYSJ2UM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYSJ2UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYSJ2UM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYSJ2UM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYSJ2UM.Location = New System.Drawing.Point(292, 149)
        Me.cmbYSJ2UM.MaxLength = 1
        Me.cmbYSJ2UM.Name = "cmbYSJ2UM"
        Me.cmbYSJ2UM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYSJ2UM.Size = New System.Drawing.Size(154, 21)
        Me.cmbYSJ2UM.TabIndex = 157
        '
        'lblGCSateUM
        '
        Me.lblGCSateUM.AutoSize = True
        Me.lblGCSateUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblGCSateUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGCSateUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGCSateUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGCSateUM.Location = New System.Drawing.Point(491, 106)
        Me.lblGCSateUM.Name = "lblGCSateUM"
        Me.lblGCSateUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGCSateUM.Size = New System.Drawing.Size(245, 26)
        Me.lblGCSateUM.TabIndex = 638
        Me.lblGCSateUM.Text = "小規模グループケア体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            （サテライト型）の有無"
        '
        'cmbGCSateUM
        '
        Me.cmbGCSateUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbGCSateUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbGCSateUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbGCSateUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbGCSateUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbGCSateUM.Location = New System.Drawing.Point(767, 107)
        Me.cmbGCSateUM.MaxLength = 1
        Me.cmbGCSateUM.Name = "cmbGCSateUM"
        Me.cmbGCSateUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbGCSateUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbGCSateUM.TabIndex = 156
        '
        'lblTaSyokuUM
        '
        Me.lblTaSyokuUM.AutoSize = True
        Me.lblTaSyokuUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTaSyokuUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTaSyokuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaSyokuUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTaSyokuUM.Location = New System.Drawing.Point(31, 111)
        Me.lblTaSyokuUM.Name = "lblTaSyokuUM"
        Me.lblTaSyokuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTaSyokuUM.Size = New System.Drawing.Size(175, 13)
        Me.lblTaSyokuUM.TabIndex = 636
        Me.lblTaSyokuUM.Text = "多職種連携支援加算の有無"
        '
        'cmbTaSyokuUM
        '
        Me.cmbTaSyokuUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTaSyokuUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTaSyokuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTaSyokuUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTaSyokuUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTaSyokuUM.Location = New System.Drawing.Point(292, 107)
        Me.cmbTaSyokuUM.MaxLength = 1
        Me.cmbTaSyokuUM.Name = "cmbTaSyokuUM"
        Me.cmbTaSyokuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTaSyokuUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbTaSyokuUM.TabIndex = 155
        '
        'lblSCSUM
        '
        Me.lblSCSUM.AutoSize = True
        Me.lblSCSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSCSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSCSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSCSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSCSUM.Location = New System.Drawing.Point(491, 67)
        Me.lblSCSUM.Name = "lblSCSUM"
        Me.lblSCSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSCSUM.Size = New System.Drawing.Size(245, 13)
        Me.lblSCSUM.TabIndex = 634
        Me.lblSCSUM.Text = "視覚・聴覚言語障害児支援加算の有無"
        '
        'cmbSCSUM
        '
        Me.cmbSCSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSCSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSCSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSCSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSCSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSCSUM.Location = New System.Drawing.Point(767, 63)
        Me.cmbSCSUM.MaxLength = 1
        Me.cmbSCSUM.Name = "cmbSCSUM"
        Me.cmbSCSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSCSUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbSCSUM.TabIndex = 154
        '
        'lblKSupport1UM
        '
        Me.lblKSupport1UM.AutoSize = True
        Me.lblKSupport1UM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSupport1UM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSupport1UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSupport1UM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSupport1UM.Location = New System.Drawing.Point(31, 67)
        Me.lblKSupport1UM.Name = "lblKSupport1UM"
        Me.lblKSupport1UM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSupport1UM.Size = New System.Drawing.Size(203, 13)
        Me.lblKSupport1UM.TabIndex = 632
        Me.lblKSupport1UM.Text = "個別サポート加算（Ⅰ）の有無"
        '
        'cmbKSupport1UM
        '
        Me.cmbKSupport1UM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSupport1UM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSupport1UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSupport1UM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSupport1UM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSupport1UM.Location = New System.Drawing.Point(292, 63)
        Me.cmbKSupport1UM.MaxLength = 1
        Me.cmbKSupport1UM.Name = "cmbKSupport1UM"
        Me.cmbKSupport1UM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSupport1UM.Size = New System.Drawing.Size(154, 21)
        Me.cmbKSupport1UM.TabIndex = 153
        '
        'lblSougeiICUM
        '
        Me.lblSougeiICUM.AutoSize = True
        Me.lblSougeiICUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSougeiICUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSougeiICUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSougeiICUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSougeiICUM.Location = New System.Drawing.Point(491, 24)
        Me.lblSougeiICUM.Name = "lblSougeiICUM"
        Me.lblSougeiICUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSougeiICUM.Size = New System.Drawing.Size(175, 13)
        Me.lblSougeiICUM.TabIndex = 630
        Me.lblSougeiICUM.Text = "送迎加算（医ケア）の有無"
        '
        'cmbSougeiICUM
        '
        Me.cmbSougeiICUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSougeiICUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSougeiICUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSougeiICUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSougeiICUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSougeiICUM.Location = New System.Drawing.Point(767, 20)
        Me.cmbSougeiICUM.MaxLength = 1
        Me.cmbSougeiICUM.Name = "cmbSougeiICUM"
        Me.cmbSougeiICUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSougeiICUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbSougeiICUM.TabIndex = 152
        '
        'lblNyuyokuSienUM
        '
        Me.lblNyuyokuSienUM.AutoSize = True
        Me.lblNyuyokuSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblNyuyokuSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNyuyokuSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNyuyokuSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNyuyokuSienUM.Location = New System.Drawing.Point(31, 24)
        Me.lblNyuyokuSienUM.Name = "lblNyuyokuSienUM"
        Me.lblNyuyokuSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNyuyokuSienUM.Size = New System.Drawing.Size(133, 13)
        Me.lblNyuyokuSienUM.TabIndex = 628
        Me.lblNyuyokuSienUM.Text = "入浴支援加算の有無"
        '
        'cmbNyuyokuSienUM
        '
        Me.cmbNyuyokuSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbNyuyokuSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbNyuyokuSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbNyuyokuSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbNyuyokuSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbNyuyokuSienUM.Location = New System.Drawing.Point(292, 20)
        Me.cmbNyuyokuSienUM.MaxLength = 1
        Me.cmbNyuyokuSienUM.Name = "cmbNyuyokuSienUM"
        Me.cmbNyuyokuSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbNyuyokuSienUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbNyuyokuSienUM.TabIndex = 151
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(211, 106)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(0, 13)
        Me.Label10.TabIndex = 110
        '
        'lblTseiKBN
        '
        Me.lblTseiKBN.AutoSize = True
        Me.lblTseiKBN.BackColor = System.Drawing.Color.Transparent
        Me.lblTseiKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTseiKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTseiKBN.ForeColor = System.Drawing.Color.Blue
        Me.lblTseiKBN.Location = New System.Drawing.Point(494, 104)
        Me.lblTseiKBN.Name = "lblTseiKBN"
        Me.lblTseiKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTseiKBN.Size = New System.Drawing.Size(105, 13)
        Me.lblTseiKBN.TabIndex = 141
        Me.lblTseiKBN.Text = "訂正区分コード"
        '
        'TseiCategoryComboBox
        '
        Me.TseiCategoryComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.TseiCategoryComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.TseiCategoryComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TseiCategoryComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TseiCategoryComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TseiCategoryComboBox.Location = New System.Drawing.Point(624, 101)
        Me.TseiCategoryComboBox.Name = "cmbTseiKBN"
        Me.TseiCategoryComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TseiCategoryComboBox.Size = New System.Drawing.Size(100, 21)
        Me.TseiCategoryComboBox.TabIndex = 3
        '
        'cmbIdouKBN
        '
        Me.cmbIdouKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIdouKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIdouKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIdouKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIdouKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIdouKBN.Location = New System.Drawing.Point(624, 132)
        Me.cmbIdouKBN.Name = "cmbIdouKBN"
        Me.cmbIdouKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIdouKBN.Size = New System.Drawing.Size(100, 21)
        Me.cmbIdouKBN.TabIndex = 5
        '
        'gcdIdouYMD
        '
        Me.gcdIdouYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdIdouYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdIdouYMD.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(0, GrapeCity.Win.Editors.TextEffect), System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.gcdIdouYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.Line), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdIdouYMD.DropDownCalendar.UseHeaderFormat = True

    End Sub

End Class
