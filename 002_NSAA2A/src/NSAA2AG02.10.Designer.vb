Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim DateEraField260 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField262 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField261 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField263 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField264 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField265 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField266 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField267 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField254 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField255 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField253 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField256 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField257 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField258 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField259 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField260 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField248 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField249 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField247 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField250 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField251 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField252 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField253 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField254 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.cmbHyokatenKBN.Location = New System.Drawing.Point(221, 218)
        Me.cmbHyokatenKBN.MaxLength = 2
        Me.cmbHyokatenKBN.Name = "cmbHyokatenKBN"
        Me.cmbHyokatenKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHyokatenKBN.Size = New System.Drawing.Size(315, 21)
        Me.cmbHyokatenKBN.TabIndex = 242
        '
        'lblHyokatenKBN
        '
        Me.lblHyokatenKBN.AutoSize = True
        Me.lblHyokatenKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblHyokatenKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHyokatenKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyokatenKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHyokatenKBN.Location = New System.Drawing.Point(27, 221)
        Me.lblHyokatenKBN.Name = "lblHyokatenKBN"
        Me.lblHyokatenKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHyokatenKBN.Size = New System.Drawing.Size(77, 13)
        Me.lblHyokatenKBN.TabIndex = 524
        Me.lblHyokatenKBN.Text = "評価点区分"
        '
        'cmbYSTK1KSTUM
        '
        Me.cmbYSTK1KSTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYSTK1KSTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYSTK1KSTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYSTK1KSTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYSTK1KSTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYSTK1KSTUM.Location = New System.Drawing.Point(221, 183)
        Me.cmbYSTK1KSTUM.MaxLength = 2
        Me.cmbYSTK1KSTUM.Name = "cmbYSTK1KSTUM"
        Me.cmbYSTK1KSTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYSTK1KSTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbYSTK1KSTUM.TabIndex = 241
        '
        'lblYakanSTK1KSTUM
        '
        Me.lblYakanSTK1KSTUM.AutoSize = True
        Me.lblYakanSTK1KSTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakanSTK1KSTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYakanSTK1KSTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakanSTK1KSTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakanSTK1KSTUM.Location = New System.Drawing.Point(27, 178)
        Me.lblYakanSTK1KSTUM.Name = "lblYakanSTK1KSTUM"
        Me.lblYakanSTK1KSTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYakanSTK1KSTUM.Size = New System.Drawing.Size(175, 26)
        Me.lblYakanSTK1KSTUM.TabIndex = 523
        Me.lblYakanSTK1KSTUM.Text = "夜間支援等体制加算Ⅰ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　  加配職員体制の有無"
        '
        'lblKSEYakanSTRiSU
        '
        Me.lblKSEYakanSTRiSU.AutoSize = True
        Me.lblKSEYakanSTRiSU.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSEYakanSTRiSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSEYakanSTRiSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSEYakanSTRiSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSEYakanSTRiSU.Location = New System.Drawing.Point(546, 149)
        Me.lblKSEYakanSTRiSU.Name = "lblKSEYakanSTRiSU"
        Me.lblKSEYakanSTRiSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSEYakanSTRiSU.Size = New System.Drawing.Size(175, 26)
        Me.lblKSEYakanSTRiSU.TabIndex = 522
        Me.lblKSEYakanSTRiSU.Text = "共同生活援助夜間支援等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　体制加算対象利用者数"
        '
        'gcdJigyoHenkoYMD
        '
        Me.gcdJigyoHenkoYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJigyoHenkoYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdJigyoHenkoYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdJigyoHenkoYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdJigyoHenkoYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdJigyoHenkoYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField263.Text = "年"
        DateLiteralField265.Text = "月"
        DateLiteralField267.Text = "日"
        Me.gcdJigyoHenkoYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField260, DateLiteralField262, DateEraYearField261, DateLiteralField263, DateMonthField264, DateLiteralField265, DateDayField266, DateLiteralField267})
        Me.gcdJigyoHenkoYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJigyoHenkoYMD.Location = New System.Drawing.Point(221, 149)
        Me.gcdJigyoHenkoYMD.Name = "gcdJigyoHenkoYMD"
        Me.gcdJigyoHenkoYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton64})
        Me.gcdJigyoHenkoYMD.Size = New System.Drawing.Size(157, 20)
        Me.gcdJigyoHenkoYMD.TabIndex = 239
        Me.gcdJigyoHenkoYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdJigyoHenkoYMD.Value = Nothing
        '
        'DropDownButton64
        '
        Me.DropDownButton64.Name = "DropDownButton64"
        '
        'lblJigyoHenkoYMD
        '
        Me.lblJigyoHenkoYMD.AutoSize = True
        Me.lblJigyoHenkoYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoHenkoYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJigyoHenkoYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoHenkoYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJigyoHenkoYMD.Location = New System.Drawing.Point(27, 152)
        Me.lblJigyoHenkoYMD.Name = "lblJigyoHenkoYMD"
        Me.lblJigyoHenkoYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJigyoHenkoYMD.Size = New System.Drawing.Size(105, 13)
        Me.lblJigyoHenkoYMD.TabIndex = 521
        Me.lblJigyoHenkoYMD.Text = "事業変更年月日"
        '
        'cmbFKKaizenKsKBN
        '
        Me.cmbFKKaizenKsKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKKaizenKsKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKKaizenKsKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKKaizenKsKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKKaizenKsKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKKaizenKsKBN.Location = New System.Drawing.Point(766, 115)
        Me.cmbFKKaizenKsKBN.MaxLength = 1
        Me.cmbFKKaizenKsKBN.Name = "cmbFKKaizenKsKBN"
        Me.cmbFKKaizenKsKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKKaizenKsKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKKaizenKsKBN.TabIndex = 238
        '
        'lblFKKaizenKsKBN
        '
        Me.lblFKKaizenKsKBN.AutoSize = True
        Me.lblFKKaizenKsKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblFKKaizenKsKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFKKaizenKsKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFKKaizenKsKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFKKaizenKsKBN.Location = New System.Drawing.Point(546, 110)
        Me.lblFKKaizenKsKBN.Name = "lblFKKaizenKsKBN"
        Me.lblFKKaizenKsKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFKKaizenKsKBN.Size = New System.Drawing.Size(175, 26)
        Me.lblFKKaizenKsKBN.TabIndex = 519
        Me.lblFKKaizenKsKBN.Text = "福祉・介護職員等特定処遇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　改善加算区分"
        '
        'lblFKKaizenKsUM
        '
        Me.lblFKKaizenKsUM.AutoSize = True
        Me.lblFKKaizenKsUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblFKKaizenKsUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFKKaizenKsUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFKKaizenKsUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFKKaizenKsUM.Location = New System.Drawing.Point(27, 110)
        Me.lblFKKaizenKsUM.Name = "lblFKKaizenKsUM"
        Me.lblFKKaizenKsUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFKKaizenKsUM.Size = New System.Drawing.Size(175, 26)
        Me.lblFKKaizenKsUM.TabIndex = 517
        Me.lblFKKaizenKsUM.Text = "福祉・介護職員等特定処遇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　改善加算の有無"
        '
        'cmbFKKaizenKsUM
        '
        Me.cmbFKKaizenKsUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKKaizenKsUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKKaizenKsUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKKaizenKsUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKKaizenKsUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKKaizenKsUM.Location = New System.Drawing.Point(221, 115)
        Me.cmbFKKaizenKsUM.MaxLength = 1
        Me.cmbFKKaizenKsUM.Name = "cmbFKKaizenKsUM"
        Me.cmbFKKaizenKsUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKKaizenKsUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKKaizenKsUM.TabIndex = 237
        '
        'cmbSTSRNUM
        '
        Me.cmbSTSRNUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSTSRNUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSTSRNUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSTSRNUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSTSRNUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSTSRNUM.Location = New System.Drawing.Point(221, 79)
        Me.cmbSTSRNUM.MaxLength = 2
        Me.cmbSTSRNUM.Name = "cmbSTSRNUM"
        Me.cmbSTSRNUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSTSRNUM.Size = New System.Drawing.Size(268, 21)
        Me.cmbSTSRNUM.TabIndex = 235
        '
        'lblSTSRNUM
        '
        Me.lblSTSRNUM.AutoSize = True
        Me.lblSTSRNUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSTSRNUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTSRNUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSTSRNUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSTSRNUM.Location = New System.Drawing.Point(27, 82)
        Me.lblSTSRNUM.Name = "lblSTSRNUM"
        Me.lblSTSRNUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTSRNUM.Size = New System.Drawing.Size(147, 13)
        Me.lblSTSRNUM.TabIndex = 514
        Me.lblSTSRNUM.Text = "就労定着支援利用者数"
        '
        'cmbCSSKyoutenUM
        '
        Me.cmbCSSKyoutenUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCSSKyoutenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCSSKyoutenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCSSKyoutenUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCSSKyoutenUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCSSKyoutenUM.Location = New System.Drawing.Point(766, 79)
        Me.cmbCSSKyoutenUM.MaxLength = 1
        Me.cmbCSSKyoutenUM.Name = "cmbCSSKyoutenUM"
        Me.cmbCSSKyoutenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCSSKyoutenUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCSSKyoutenUM.TabIndex = 236
        '
        'lblCSSKyoutenUM
        '
        Me.lblCSSKyoutenUM.AutoSize = True
        Me.lblCSSKyoutenUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCSSKyoutenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCSSKyoutenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCSSKyoutenUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCSSKyoutenUM.Location = New System.Drawing.Point(546, 82)
        Me.lblCSSKyoutenUM.Name = "lblCSSKyoutenUM"
        Me.lblCSSKyoutenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCSSKyoutenUM.Size = New System.Drawing.Size(161, 13)
        Me.lblCSSKyoutenUM.TabIndex = 515
        Me.lblCSSKyoutenUM.Text = "地域生活支援拠点等区分"
        '
        'lblSKSLackUM
        '
        Me.lblSKSLackUM.AutoSize = True
        Me.lblSKSLackUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKSLackUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKSLackUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKSLackUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKSLackUM.Location = New System.Drawing.Point(27, 41)
        Me.lblSKSLackUM.Name = "lblSKSLackUM"
        Me.lblSKSLackUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKSLackUM.Size = New System.Drawing.Size(133, 26)
        Me.lblSKSLackUM.TabIndex = 511
        Me.lblSKSLackUM.Text = "サービス管理責任者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   欠如減算の有無"
        '
        'cmbSKSLackUM
        '
        Me.cmbSKSLackUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSKSLackUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSKSLackUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSKSLackUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSKSLackUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSKSLackUM.Location = New System.Drawing.Point(221, 46)
        Me.cmbSKSLackUM.MaxLength = 1
        Me.cmbSKSLackUM.Name = "cmbSKSLackUM"
        Me.cmbSKSLackUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSKSLackUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSKSLackUM.TabIndex = 233
        '
        'gcdSKSLackStYMD
        '
        Me.gcdSKSLackStYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSKSLackStYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSKSLackStYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdSKSLackStYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSKSLackStYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdSKSLackStYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField256.Text = "年"
        DateLiteralField258.Text = "月"
        DateLiteralField260.Text = "日"
        Me.gcdSKSLackStYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField254, DateLiteralField255, DateEraYearField253, DateLiteralField256, DateMonthField257, DateLiteralField258, DateDayField259, DateLiteralField260})
        Me.gcdSKSLackStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSKSLackStYMD.Location = New System.Drawing.Point(766, 46)
        Me.gcdSKSLackStYMD.Name = "gcdSKSLackStYMD"
        Me.gcdSKSLackStYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton63})
        Me.gcdSKSLackStYMD.Size = New System.Drawing.Size(157, 20)
        Me.gcdSKSLackStYMD.TabIndex = 234
        Me.gcdSKSLackStYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdSKSLackStYMD.Value = Nothing
        '
        'DropDownButton63
        '
        Me.DropDownButton63.Name = "DropDownButton63"
        '
        'lblSKSLackStYMD
        '
        Me.lblSKSLackStYMD.AutoSize = True
        Me.lblSKSLackStYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKSLackStYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKSLackStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKSLackStYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKSLackStYMD.Location = New System.Drawing.Point(546, 41)
        Me.lblSKSLackStYMD.Name = "lblSKSLackStYMD"
        Me.lblSKSLackStYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKSLackStYMD.Size = New System.Drawing.Size(189, 26)
        Me.lblSKSLackStYMD.TabIndex = 509
        Me.lblSKSLackStYMD.Text = "サービス管理責任者欠如減算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            適用開始年月日"
        '
        'lblSyokuinUM
        '
        Me.lblSyokuinUM.AutoSize = True
        Me.lblSyokuinUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyokuinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSyokuinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokuinUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSyokuinUM.Location = New System.Drawing.Point(27, 14)
        Me.lblSyokuinUM.Name = "lblSyokuinUM"
        Me.lblSyokuinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyokuinUM.Size = New System.Drawing.Size(175, 13)
        Me.lblSyokuinUM.TabIndex = 507
        Me.lblSyokuinUM.Text = "職員欠如による減算の有無"
        '
        'cmbSyokuinUM
        '
        Me.cmbSyokuinUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyokuinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyokuinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyokuinUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyokuinUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyokuinUM.Location = New System.Drawing.Point(221, 11)
        Me.cmbSyokuinUM.MaxLength = 1
        Me.cmbSyokuinUM.Name = "cmbSyokuinUM"
        Me.cmbSyokuinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyokuinUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSyokuinUM.TabIndex = 231
        '
        'gcdSKetujyoStYMD
        '
        Me.gcdSKetujyoStYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSKetujyoStYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSKetujyoStYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdSKetujyoStYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSKetujyoStYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdSKetujyoStYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField250.Text = "年"
        DateLiteralField252.Text = "月"
        DateLiteralField254.Text = "日"
        Me.gcdSKetujyoStYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField248, DateLiteralField249, DateEraYearField247, DateLiteralField250, DateMonthField251, DateLiteralField252, DateDayField253, DateLiteralField254})
        Me.gcdSKetujyoStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSKetujyoStYMD.Location = New System.Drawing.Point(766, 11)
        Me.gcdSKetujyoStYMD.Name = "gcdSKetujyoStYMD"
        Me.gcdSKetujyoStYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton21})
        Me.gcdSKetujyoStYMD.Size = New System.Drawing.Size(157, 20)
        Me.gcdSKetujyoStYMD.TabIndex = 232
        Me.gcdSKetujyoStYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdSKetujyoStYMD.Value = Nothing
        '
        'DropDownButton21
        '
        Me.DropDownButton21.Name = "DropDownButton21"
        '
        'lblSKetujyoStYMD
        '
        Me.lblSKetujyoStYMD.AutoSize = True
        Me.lblSKetujyoStYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKetujyoStYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKetujyoStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKetujyoStYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKetujyoStYMD.Location = New System.Drawing.Point(546, 9)
        Me.lblSKetujyoStYMD.Name = "lblSKetujyoStYMD"
        Me.lblSKetujyoStYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKetujyoStYMD.Size = New System.Drawing.Size(189, 26)
        Me.lblSKetujyoStYMD.TabIndex = 505
        Me.lblSKetujyoStYMD.Text = "職員欠如による減算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            適用開始年月日"
        '
        '_tabView_TabPage9
        '
        Me._tabView_TabPage9.Controls.Add(Me.cmdFKSyKaiKs5KBNHelp)
        Me._tabView_TabPage9.Controls.Add(Me.cmdFKSyKaiKsUMHelp)
        Me._tabView_TabPage9.Controls.Add(Me.Label271)
        Me._tabView_TabPage9.Controls.Add(Me.cmbFKSyKaiKs5KBN)
        Me._tabView_TabPage9.Controls.Add(Me.Label258)
        Me._tabView_TabPage9.Controls.Add(Me.cmbFKSyKaiKsUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmdYakanKangoSUHelp)
        Me._tabView_TabPage9.Controls.Add(Me.cmdJyoukinKSHSUHelp)
        Me._tabView_TabPage9.Controls.Add(Me.cmdKojinoTUMHelp)
        Me._tabView_TabPage9.Controls.Add(Me.cmdSKosokuGUMHelp)
        Me._tabView_TabPage9.Controls.Add(Me.lblSSSKansenTUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbSSSKansenTUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblGKeizokuGUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbGKeizokuGUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblCIkoIkoGUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbCIkoIkoGUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblEiyoKaizenUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbEiyoKaizenUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblJohoMGUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbJohoMGUM)
        Me._tabView_TabPage9.Controls.Add(Me.txtKojinoTUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblKojinoTUM)
        Me._tabView_TabPage9.Controls.Add(Me.txtSKosokuGUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblSKosokuGUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblGyakutaiGUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbGyakutaiGUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblCSKyotenTUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbCSKyotenTUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblIkoSienJS3UM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbIkoSienJS3UM)
        Me._tabView_TabPage9.Controls.Add(Me.lblChukakuJZTUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbChukakuJZTUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblSienKoGUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbSienKoGUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblMokuKochiTUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbMokuKochiTUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblNyuyokuSienUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbNyuyokuSienUM)
        Me._tabView_TabPage9.Controls.Add(Me.gcnJyoukinKSHSU)
        Me._tabView_TabPage9.Controls.Add(Me.lblJyoukinKSHSU)
        Me._tabView_TabPage9.Controls.Add(Me.gcnYakanKangoSU)
        Me._tabView_TabPage9.Controls.Add(Me.lblYakanKangoSU)
        Me._tabView_TabPage9.Controls.Add(Me.gcnCIkoSienGSU)
        Me._tabView_TabPage9.Controls.Add(Me.lblCIkoSienGSU)
        Me._tabView_TabPage9.Controls.Add(Me.lblCIkoSienUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbCIkoSienUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblTokuJKSKBN)
        Me._tabView_TabPage9.Controls.Add(Me.cmbTokuJKSKBN)
        Me._tabView_TabPage9.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage9.Name = "_tabView_TabPage9"
        Me._tabView_TabPage9.Size = New System.Drawing.Size(982, 420)
        Me._tabView_TabPage9.TabIndex = 10
        Me._tabView_TabPage9.Text = "提示事項(9)"
        Me._tabView_TabPage9.UseVisualStyleBackColor = True
        '
        'cmdFKSyKaiKs5KBNHelp
        '
        Me.cmdFKSyKaiKs5KBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFKSyKaiKs5KBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFKSyKaiKs5KBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFKSyKaiKs5KBNHelp.Location = New System.Drawing.Point(728, 385)
        Me.cmdFKSyKaiKs5KBNHelp.Name = "cmdFKSyKaiKs5KBNHelp"
        Me.cmdFKSyKaiKs5KBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFKSyKaiKs5KBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdFKSyKaiKs5KBNHelp.TabIndex = 286
        Me.cmdFKSyKaiKs5KBNHelp.Text = "？"
        Me.cmdFKSyKaiKs5KBNHelp.UseVisualStyleBackColor = False
        '
        'cmdFKSyKaiKsUMHelp
        '
        Me.cmdFKSyKaiKsUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFKSyKaiKsUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFKSyKaiKsUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFKSyKaiKsUMHelp.Location = New System.Drawing.Point(206, 385)
        Me.cmdFKSyKaiKsUMHelp.Name = "cmdFKSyKaiKsUMHelp"
        Me.cmdFKSyKaiKsUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFKSyKaiKsUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdFKSyKaiKsUMHelp.TabIndex = 284
        Me.cmdFKSyKaiKsUMHelp.Text = "？"
        Me.cmdFKSyKaiKsUMHelp.UseVisualStyleBackColor = False
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.SystemColors.Control
        Me.Label271.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label271.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label271.Location = New System.Drawing.Point(534, 383)
        Me.Label271.Name = "Label271"
        Me.Label271.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label271.Size = New System.Drawing.Size(189, 26)
        Me.Label271.TabIndex = 571
        Me.Label271.Text = "福祉・介護職員等処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算（Ⅴ）区分"
        '
        'cmbFKSyKaiKs5KBN
        '
        Me.cmbFKSyKaiKs5KBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKSyKaiKs5KBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKSyKaiKs5KBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKSyKaiKs5KBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKSyKaiKs5KBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKSyKaiKs5KBN.Location = New System.Drawing.Point(769, 385)
        Me.cmbFKSyKaiKs5KBN.MaxLength = 1
        Me.cmbFKSyKaiKs5KBN.Name = "cmbFKSyKaiKs5KBN"
        Me.cmbFKSyKaiKs5KBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKSyKaiKs5KBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKSyKaiKs5KBN.TabIndex = 287
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.BackColor = System.Drawing.SystemColors.Control
        Me.Label258.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label258.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label258.Location = New System.Drawing.Point(27, 383)
        Me.Label258.Name = "Label258"
        Me.Label258.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label258.Size = New System.Drawing.Size(175, 26)
        Me.Label258.TabIndex = 570
        Me.Label258.Text = "福祉・介護職員等処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              加算の有無"
        '
        'cmbFKSyKaiKsUM
        '
        Me.cmbFKSyKaiKsUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKSyKaiKsUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKSyKaiKsUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKSyKaiKsUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKSyKaiKsUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKSyKaiKsUM.Location = New System.Drawing.Point(248, 386)
        Me.cmbFKSyKaiKsUM.MaxLength = 1
        Me.cmbFKSyKaiKsUM.Name = "cmbFKSyKaiKsUM"
        Me.cmbFKSyKaiKsUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKSyKaiKsUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKSyKaiKsUM.TabIndex = 285
        '
        'cmdYakanKangoSUHelp
        '
        Me.cmdYakanKangoSUHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdYakanKangoSUHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYakanKangoSUHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYakanKangoSUHelp.Location = New System.Drawing.Point(726, 54)
        Me.cmdYakanKangoSUHelp.Name = "cmdYakanKangoSUHelp"
        Me.cmdYakanKangoSUHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYakanKangoSUHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdYakanKangoSUHelp.TabIndex = 264
        Me.cmdYakanKangoSUHelp.Text = "？"
        Me.cmdYakanKangoSUHelp.UseVisualStyleBackColor = False
        '
        'cmdJyoukinKSHSUHelp
        '
        Me.cmdJyoukinKSHSUHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdJyoukinKSHSUHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdJyoukinKSHSUHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdJyoukinKSHSUHelp.Location = New System.Drawing.Point(204, 91)
        Me.cmdJyoukinKSHSUHelp.Name = "cmdJyoukinKSHSUHelp"
        Me.cmdJyoukinKSHSUHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdJyoukinKSHSUHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdJyoukinKSHSUHelp.TabIndex = 266
        Me.cmdJyoukinKSHSUHelp.Text = "？"
        Me.cmdJyoukinKSHSUHelp.UseVisualStyleBackColor = False
        '
        'cmdKojinoTUMHelp
        '
        Me.cmdKojinoTUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKojinoTUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKojinoTUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKojinoTUMHelp.Location = New System.Drawing.Point(726, 237)
        Me.cmdKojinoTUMHelp.Name = "cmdKojinoTUMHelp"
        Me.cmdKojinoTUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKojinoTUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdKojinoTUMHelp.TabIndex = 277
        Me.cmdKojinoTUMHelp.Text = "？"
        Me.cmdKojinoTUMHelp.UseVisualStyleBackColor = False
        '
        'cmdSKosokuGUMHelp
        '
        Me.cmdSKosokuGUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSKosokuGUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSKosokuGUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSKosokuGUMHelp.Location = New System.Drawing.Point(204, 239)
        Me.cmdSKosokuGUMHelp.Name = "cmdSKosokuGUMHelp"
        Me.cmdSKosokuGUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSKosokuGUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdSKosokuGUMHelp.TabIndex = 275
        Me.cmdSKosokuGUMHelp.Text = "？"
        Me.cmdSKosokuGUMHelp.UseVisualStyleBackColor = False
        '
        'lblSSSKansenTUM
        '
        Me.lblSSSKansenTUM.AutoSize = True
        Me.lblSSSKansenTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSSKansenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSSKansenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSSKansenTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSSKansenTUM.Location = New System.Drawing.Point(27, 345)
        Me.lblSSSKansenTUM.Name = "lblSSSKansenTUM"
        Me.lblSSSKansenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSSKansenTUM.Size = New System.Drawing.Size(203, 26)
        Me.lblSSSKansenTUM.TabIndex = 565
        Me.lblSSSKansenTUM.Text = "障害者支援施設等感染対策向上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  加算の有無"
        '
        'cmbSSSKansenTUM
        '
        Me.cmbSSSKansenTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSSKansenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSSKansenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSSKansenTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSSKansenTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSSKansenTUM.Location = New System.Drawing.Point(248, 348)
        Me.cmbSSSKansenTUM.MaxLength = 1
        Me.cmbSSSKansenTUM.Name = "cmbSSSKansenTUM"
        Me.cmbSSSKansenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSSKansenTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSSSKansenTUM.TabIndex = 283
        '
        'lblGKeizokuGUM
        '
        Me.lblGKeizokuGUM.AutoSize = True
        Me.lblGKeizokuGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblGKeizokuGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGKeizokuGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGKeizokuGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGKeizokuGUM.Location = New System.Drawing.Point(534, 314)
        Me.lblGKeizokuGUM.Name = "lblGKeizokuGUM"
        Me.lblGKeizokuGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGKeizokuGUM.Size = New System.Drawing.Size(203, 13)
        Me.lblGKeizokuGUM.TabIndex = 563
        Me.lblGKeizokuGUM.Text = "業務継続計画未策定減算の有無"
        '
        'cmbGKeizokuGUM
        '
        Me.cmbGKeizokuGUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbGKeizokuGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbGKeizokuGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbGKeizokuGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbGKeizokuGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbGKeizokuGUM.Location = New System.Drawing.Point(769, 310)
        Me.cmbGKeizokuGUM.MaxLength = 1
        Me.cmbGKeizokuGUM.Name = "cmbGKeizokuGUM"
        Me.cmbGKeizokuGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbGKeizokuGUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbGKeizokuGUM.TabIndex = 282
        '
        'lblCIkoIkoGUM
        '
        Me.lblCIkoIkoGUM.AutoSize = True
        Me.lblCIkoIkoGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCIkoIkoGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCIkoIkoGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCIkoIkoGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCIkoIkoGUM.Location = New System.Drawing.Point(27, 308)
        Me.lblCIkoIkoGUM.Name = "lblCIkoIkoGUM"
        Me.lblCIkoIkoGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCIkoIkoGUM.Size = New System.Drawing.Size(203, 26)
        Me.lblCIkoIkoGUM.TabIndex = 561
        Me.lblCIkoIkoGUM.Text = "地域移行等意向確認体制未整備" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  減算の有無"
        '
        'cmbCIkoIkoGUM
        '
        Me.cmbCIkoIkoGUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCIkoIkoGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCIkoIkoGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCIkoIkoGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCIkoIkoGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCIkoIkoGUM.Location = New System.Drawing.Point(248, 311)
        Me.cmbCIkoIkoGUM.MaxLength = 1
        Me.cmbCIkoIkoGUM.Name = "cmbCIkoIkoGUM"
        Me.cmbCIkoIkoGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCIkoIkoGUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCIkoIkoGUM.TabIndex = 281
        '
        'lblEiyoKaizenUM
        '
        Me.lblEiyoKaizenUM.AutoSize = True
        Me.lblEiyoKaizenUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblEiyoKaizenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEiyoKaizenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEiyoKaizenUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEiyoKaizenUM.Location = New System.Drawing.Point(534, 278)
        Me.lblEiyoKaizenUM.Name = "lblEiyoKaizenUM"
        Me.lblEiyoKaizenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEiyoKaizenUM.Size = New System.Drawing.Size(133, 13)
        Me.lblEiyoKaizenUM.TabIndex = 559
        Me.lblEiyoKaizenUM.Text = "栄養改善加算の有無"
        '
        'cmbEiyoKaizenUM
        '
        Me.cmbEiyoKaizenUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbEiyoKaizenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbEiyoKaizenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEiyoKaizenUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbEiyoKaizenUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbEiyoKaizenUM.Location = New System.Drawing.Point(769, 273)
        Me.cmbEiyoKaizenUM.MaxLength = 1
        Me.cmbEiyoKaizenUM.Name = "cmbEiyoKaizenUM"
        Me.cmbEiyoKaizenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbEiyoKaizenUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbEiyoKaizenUM.TabIndex = 280
        '
        'lblJohoMGUM
        '
        Me.lblJohoMGUM.AutoSize = True
        Me.lblJohoMGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJohoMGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJohoMGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJohoMGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJohoMGUM.Location = New System.Drawing.Point(27, 277)
        Me.lblJohoMGUM.Name = "lblJohoMGUM"
        Me.lblJohoMGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJohoMGUM.Size = New System.Drawing.Size(175, 13)
        Me.lblJohoMGUM.TabIndex = 557
        Me.lblJohoMGUM.Text = "情報公表未報告減算の有無"
        '
        'cmbJohoMGUM
        '
        Me.cmbJohoMGUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJohoMGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJohoMGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJohoMGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJohoMGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJohoMGUM.Location = New System.Drawing.Point(248, 274)
        Me.cmbJohoMGUM.MaxLength = 1
        Me.cmbJohoMGUM.Name = "cmbJohoMGUM"
        Me.cmbJohoMGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJohoMGUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJohoMGUM.TabIndex = 279
        '
        'txtKojinoTUM
        '
        Me.txtKojinoTUM.AcceptsReturn = True
        Me.txtKojinoTUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtKojinoTUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojinoTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojinoTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKojinoTUM.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKojinoTUM.Location = New System.Drawing.Point(769, 237)
        Me.txtKojinoTUM.MaxLength = 25
        Me.txtKojinoTUM.Name = "txtKojinoTUM"
        Me.txtKojinoTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKojinoTUM.Size = New System.Drawing.Size(157, 20)
        Me.txtKojinoTUM.TabIndex = 278
        '
        'lblKojinoTUM
        '
        Me.lblKojinoTUM.AutoSize = True
        Me.lblKojinoTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKojinoTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKojinoTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinoTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKojinoTUM.Location = New System.Drawing.Point(534, 235)
        Me.lblKojinoTUM.Name = "lblKojinoTUM"
        Me.lblKojinoTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKojinoTUM.Size = New System.Drawing.Size(189, 26)
        Me.lblKojinoTUM.TabIndex = 555
        Me.lblKojinoTUM.Text = "高次脳機能障害者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     　 支援体制加算の有無"
        '
        'txtSKosokuGUM
        '
        Me.txtSKosokuGUM.AcceptsReturn = True
        Me.txtSKosokuGUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtSKosokuGUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSKosokuGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSKosokuGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSKosokuGUM.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSKosokuGUM.Location = New System.Drawing.Point(248, 238)
        Me.txtSKosokuGUM.MaxLength = 25
        Me.txtSKosokuGUM.Name = "txtSKosokuGUM"
        Me.txtSKosokuGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSKosokuGUM.Size = New System.Drawing.Size(157, 20)
        Me.txtSKosokuGUM.TabIndex = 276
        '
        'lblSKosokuGUM
        '
        Me.lblSKosokuGUM.AutoSize = True
        Me.lblSKosokuGUM.BackColor = System.Drawing.SystemColors.Control
    End Sub
#End Region
End Class
