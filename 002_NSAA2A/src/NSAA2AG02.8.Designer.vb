Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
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
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.lblSiteiKoshinKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiKoshinKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiKoshinKB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSiteiKoshinKB.Location = New System.Drawing.Point(16, 149)
        Me.lblSiteiKoshinKB.Name = "lblSiteiKoshinKB"
        Me.lblSiteiKoshinKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiKoshinKB.Size = New System.Drawing.Size(133, 13)
        Me.lblSiteiKoshinKB.TabIndex = 330
        Me.lblSiteiKoshinKB.Text = "指定更新申請中区分"
        '
        'gcdSiteiShuYMD
        '
        Me.gcdSiteiShuYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiShuYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSiteiShuYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line() {New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText)}, New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dash, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.All)
        Me.gcdSiteiShuYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSiteiShuYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle() {New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.SubTitle, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.SubTitle, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All)})
        Me.gcdSiteiShuYMD.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        DateLiteralField4.Text = "日"
        Me.gcdSiteiShuYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        Me.gcdSiteiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiShuYMD.Location = New System.Drawing.Point(703, 105)
        Me.gcdSiteiShuYMD.Name = "gcdSiteiShuYMD"
        Me.gcdSiteiShuYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton92})
        Me.gcdSiteiShuYMD.Size = New System.Drawing.Size(157, 20)
        Me.gcdSiteiShuYMD.TabIndex = 165
        Me.gcdSiteiShuYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Totally
        Me.gcdSiteiShuYMD.Value = Nothing
        '
        'DropDownButton92
        '
        Me.DropDownButton92.Name = "DropDownButton92"
        '
        'gcdSiteiKaiYMD
        '
        Me.gcdSiteiKaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiKaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSiteiKaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line() {New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText)}, New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dash, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.All)
        Me.gcdSiteiKaiYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSiteiKaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle() {New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.SubTitle, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.SubTitle, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All)})
        Me.gcdSiteiKaiYMD.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField6.Text = "年"
        DateLiteralField7.Text = "月"
        DateLiteralField8.Text = "日"
        Me.gcdSiteiKaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7, DateDayField2, DateLiteralField8})
        Me.gcdSiteiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiKaiYMD.Location = New System.Drawing.Point(181, 105)
        Me.gcdSiteiKaiYMD.Name = "gcdSiteiKaiYMD"
        Me.gcdSiteiKaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton93})
        Me.gcdSiteiKaiYMD.Size = New System.Drawing.Size(157, 20)
        Me.gcdSiteiKaiYMD.TabIndex = 164
        Me.gcdSiteiKaiYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Totally
        Me.gcdSiteiKaiYMD.Value = Nothing
        '
        'DropDownButton93
        '
        Me.DropDownButton93.Name = "DropDownButton93"
        '
        'lblSiteiKaiYMD
        '
        Me.lblSiteiKaiYMD.AutoSize = True
        Me.lblSiteiKaiYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiKaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiKaiYMD.ForeColor = System.Drawing.Color.Black
        Me.lblSiteiKaiYMD.Location = New System.Drawing.Point(16, 109)
        Me.lblSiteiKaiYMD.Name = "lblSiteiKaiYMD"
        Me.lblSiteiKaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiKaiYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblSiteiKaiYMD.TabIndex = 328
        Me.lblSiteiKaiYMD.Text = "指定有効開始年月日"
        '
        'lblSiteiShuYMD
        '
        Me.lblSiteiShuYMD.AutoSize = True
        Me.lblSiteiShuYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiShuYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiShuYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSiteiShuYMD.Location = New System.Drawing.Point(506, 108)
        Me.lblSiteiShuYMD.Name = "lblSiteiShuYMD"
        Me.lblSiteiShuYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiShuYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblSiteiShuYMD.TabIndex = 327
        Me.lblSiteiShuYMD.Text = "指定有効終了年月日"
        '
        '_tabView_TabPage6
        '
        Me._tabView_TabPage6.Controls.Add(Me.cmbSISTKKBN0612)
        Me._tabView_TabPage6.Controls.Add(Me.cmbSISTKKBN1224)
        Me._tabView_TabPage6.Controls.Add(Me.cmbSISTKKBN2436)
        Me._tabView_TabPage6.Controls.Add(Me.lblSISTKKBN1224)
        Me._tabView_TabPage6.Controls.Add(Me.lblSISTKKBN0612)
        Me._tabView_TabPage6.Controls.Add(Me.lblSISTKKBN2436)
        Me._tabView_TabPage6.Controls.Add(Me.txtJyoukinKSKHUM)
        Me._tabView_TabPage6.Controls.Add(Me.txtJyoukinKSKHUMHelp)
        Me._tabView_TabPage6.Controls.Add(Me.lblJyoukinKSKHUM)
        Me._tabView_TabPage6.Controls.Add(Me.cmbKaishoTGenKBN)
        Me._tabView_TabPage6.Controls.Add(Me.lblKaishoTGenKBN)
        Me._tabView_TabPage6.Controls.Add(Me.cmbJSTKKyodoUM)
        Me._tabView_TabPage6.Controls.Add(Me.cmbKaishoTGenUM)
        Me._tabView_TabPage6.Controls.Add(Me.lblJSTKKyodoUM)
        Me._tabView_TabPage6.Controls.Add(Me.lblKaishoTGenUM)
        Me._tabView_TabPage6.Controls.Add(Me.txtYakanSKRiSU)
        Me._tabView_TabPage6.Controls.Add(Me.cmdYakanSKRiSUHelp)
        Me._tabView_TabPage6.Controls.Add(Me.cmbIryoRKUM)
        Me._tabView_TabPage6.Controls.Add(Me.Label257)
        Me._tabView_TabPage6.Controls.Add(Me.cmbHaichiIUM)
        Me._tabView_TabPage6.Controls.Add(Me.Label256)
        Me._tabView_TabPage6.Controls.Add(Me.cmbSyutaruJGSKBN)
        Me._tabView_TabPage6.Controls.Add(Me.Label255)
        Me._tabView_TabPage6.Controls.Add(Me.Label254)
        Me._tabView_TabPage6.Controls.Add(Me.cmbYakanSKKBN)
        Me._tabView_TabPage6.Controls.Add(Me.Label253)
        Me._tabView_TabPage6.Controls.Add(Me.Label252)
        Me._tabView_TabPage6.Controls.Add(Me.cmbYakanIUM2)
        Me._tabView_TabPage6.Controls.Add(Me.Label251)
        Me._tabView_TabPage6.Controls.Add(Me.cmbYKSienUM2)
        Me._tabView_TabPage6.Controls.Add(Me.cmbKSEYSTKUM2)
        Me._tabView_TabPage6.Controls.Add(Me.Label250)
        Me._tabView_TabPage6.Controls.Add(Me.Label249)
        Me._tabView_TabPage6.Controls.Add(Me.cmbIkouIUM2)
        Me._tabView_TabPage6.Controls.Add(Me.Label248)
        Me._tabView_TabPage6.Controls.Add(Me.cmbIkouIUM)
        Me._tabView_TabPage6.Controls.Add(Me.Label247)
        Me._tabView_TabPage6.Controls.Add(Me.cmbEntyoIUM)
        Me._tabView_TabPage6.Controls.Add(Me.cmbSyutaruSVSCd2)
        Me._tabView_TabPage6.Controls.Add(Me.Label1)
        Me._tabView_TabPage6.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage6.Name = "_tabView_TabPage6"
        Me._tabView_TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage6.Size = New System.Drawing.Size(982, 420)
        Me._tabView_TabPage6.TabIndex = 7
        Me._tabView_TabPage6.Text = "提示事項(6)"
        Me._tabView_TabPage6.UseVisualStyleBackColor = True
        '
        'cmbSISTKKBN0612
        '
        Me.cmbSISTKKBN0612.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSISTKKBN0612.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSISTKKBN0612.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSISTKKBN0612.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSISTKKBN0612.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSISTKKBN0612.Location = New System.Drawing.Point(240, 311)
        Me.cmbSISTKKBN0612.Name = "cmbSISTKKBN0612"
        Me.cmbSISTKKBN0612.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSISTKKBN0612.Size = New System.Drawing.Size(300, 21)
        Me.cmbSISTKKBN0612.TabIndex = 189
        '
        'cmbSISTKKBN1224
        '
        Me.cmbSISTKKBN1224.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSISTKKBN1224.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSISTKKBN1224.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSISTKKBN1224.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSISTKKBN1224.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSISTKKBN1224.Location = New System.Drawing.Point(240, 351)
        Me.cmbSISTKKBN1224.Name = "cmbSISTKKBN1224"
        Me.cmbSISTKKBN1224.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSISTKKBN1224.Size = New System.Drawing.Size(300, 21)
        Me.cmbSISTKKBN1224.TabIndex = 190
        '
        'cmbSISTKKBN2436
        '
        Me.cmbSISTKKBN2436.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSISTKKBN2436.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSISTKKBN2436.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSISTKKBN2436.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSISTKKBN2436.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSISTKKBN2436.Location = New System.Drawing.Point(240, 391)
        Me.cmbSISTKKBN2436.Name = "cmbSISTKKBN2436"
        Me.cmbSISTKKBN2436.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSISTKKBN2436.Size = New System.Drawing.Size(300, 21)
        Me.cmbSISTKKBN2436.TabIndex = 191
        '
        'lblSISTKKBN1224
        '
        Me.lblSISTKKBN1224.AutoSize = True
        Me.lblSISTKKBN1224.BackColor = System.Drawing.SystemColors.Control
        Me.lblSISTKKBN1224.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSISTKKBN1224.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSISTKKBN1224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSISTKKBN1224.Location = New System.Drawing.Point(30, 351)
        Me.lblSISTKKBN1224.Name = "lblSISTKKBN1224"
        Me.lblSISTKKBN1224.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSISTKKBN1224.Size = New System.Drawing.Size(175, 26)
        Me.lblSISTKKBN1224.TabIndex = 523
        Me.lblSISTKKBN1224.Text = "就労定着支援体制加算区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（１２月以上２４月未満）"
        '
        'lblSISTKKBN0612
        '
        Me.lblSISTKKBN0612.AutoSize = True
        Me.lblSISTKKBN0612.BackColor = System.Drawing.SystemColors.Control
        Me.lblSISTKKBN0612.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSISTKKBN0612.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSISTKKBN0612.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSISTKKBN0612.Location = New System.Drawing.Point(30, 311)
        Me.lblSISTKKBN0612.Name = "lblSISTKKBN0612"
        Me.lblSISTKKBN0612.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSISTKKBN0612.Size = New System.Drawing.Size(175, 26)
        Me.lblSISTKKBN0612.TabIndex = 522
        Me.lblSISTKKBN0612.Text = "就労定着支援体制加算区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（６月以上１２月未満）"
        '
        'lblSISTKKBN2436
        '
        Me.lblSISTKKBN2436.AutoSize = True
        Me.lblSISTKKBN2436.BackColor = System.Drawing.SystemColors.Control
        Me.lblSISTKKBN2436.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSISTKKBN2436.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSISTKKBN2436.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSISTKKBN2436.Location = New System.Drawing.Point(30, 391)
        Me.lblSISTKKBN2436.Name = "lblSISTKKBN2436"
        Me.lblSISTKKBN2436.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSISTKKBN2436.Size = New System.Drawing.Size(175, 26)
        Me.lblSISTKKBN2436.TabIndex = 521
        Me.lblSISTKKBN2436.Text = "就労定着支援体制加算区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（２４月以上３６月未満）"
        '
        'txtJyoukinKSKHUM
        '
        Me.txtJyoukinKSKHUM.AcceptsReturn = True
        Me.txtJyoukinKSKHUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtJyoukinKSKHUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJyoukinKSKHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyoukinKSKHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJyoukinKSKHUM.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtJyoukinKSKHUM.Location = New System.Drawing.Point(749, 278)
        Me.txtJyoukinKSKHUM.MaxLength = 25
        Me.txtJyoukinKSKHUM.Name = "txtJyoukinKSKHUM"
        Me.txtJyoukinKSKHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyoukinKSKHUM.Size = New System.Drawing.Size(157, 20)
        Me.txtJyoukinKSKHUM.TabIndex = 188
        '
        'txtJyoukinKSKHUMHelp
        '
        Me.txtJyoukinKSKHUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.txtJyoukinKSKHUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtJyoukinKSKHUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtJyoukinKSKHUMHelp.Location = New System.Drawing.Point(711, 278)
        Me.txtJyoukinKSKHUMHelp.Name = "txtJyoukinKSKHUMHelp"
        Me.txtJyoukinKSKHUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyoukinKSKHUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.txtJyoukinKSKHUMHelp.TabIndex = 187
        Me.txtJyoukinKSKHUMHelp.Text = "？"
        Me.txtJyoukinKSKHUMHelp.UseVisualStyleBackColor = False
        '
        'lblJyoukinKSKHUM
        '
        Me.lblJyoukinKSKHUM.AutoSize = True
        Me.lblJyoukinKSKHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyoukinKSKHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyoukinKSKHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyoukinKSKHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJyoukinKSKHUM.Location = New System.Drawing.Point(529, 272)
        Me.lblJyoukinKSKHUM.Name = "lblJyoukinKSKHUM"
        Me.lblJyoukinKSKHUM.Size = New System.Drawing.Size(133, 26)
        Me.lblJyoukinKSKHUM.TabIndex = 476
        Me.lblJyoukinKSKHUM.Text = "常勤看護職員等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　配置加算の有無"
        '
        'cmbKaishoTGenKBN
        '
        Me.cmbKaishoTGenKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKaishoTGenKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKaishoTGenKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKaishoTGenKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKaishoTGenKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKaishoTGenKBN.Location = New System.Drawing.Point(749, 238)
        Me.cmbKaishoTGenKBN.Name = "cmbKaishoTGenKBN"
        Me.cmbKaishoTGenKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKaishoTGenKBN.Size = New System.Drawing.Size(190, 21)
        Me.cmbKaishoTGenKBN.TabIndex = 185
        '
        'lblKaishoTGenKBN
        '
        Me.lblKaishoTGenKBN.AutoSize = True
        Me.lblKaishoTGenKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaishoTGenKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKaishoTGenKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaishoTGenKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKaishoTGenKBN.Location = New System.Drawing.Point(529, 242)
        Me.lblKaishoTGenKBN.Name = "lblKaishoTGenKBN"
        Me.lblKaishoTGenKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblKaishoTGenKBN.TabIndex = 474
        Me.lblKaishoTGenKBN.Text = "開所時間減算区分"
        '
        'cmbJSTKKyodoUM
        '
        Me.cmbJSTKKyodoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSTKKyodoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSTKKyodoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSTKKyodoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSTKKyodoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSTKKyodoUM.Location = New System.Drawing.Point(240, 275)
        Me.cmbJSTKKyodoUM.Name = "cmbJSTKKyodoUM"
        Me.cmbJSTKKyodoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSTKKyodoUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJSTKKyodoUM.TabIndex = 186
        '
        'cmbKaishoTGenUM
        '
        Me.cmbKaishoTGenUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKaishoTGenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKaishoTGenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKaishoTGenUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKaishoTGenUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKaishoTGenUM.Location = New System.Drawing.Point(240, 239)
        Me.cmbKaishoTGenUM.Name = "cmbKaishoTGenUM"
        Me.cmbKaishoTGenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKaishoTGenUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKaishoTGenUM.TabIndex = 184
        '
        'lblJSTKKyodoUM
        '
        Me.lblJSTKKyodoUM.AutoSize = True
        Me.lblJSTKKyodoUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJSTKKyodoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJSTKKyodoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJSTKKyodoUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJSTKKyodoUM.Location = New System.Drawing.Point(30, 272)
        Me.lblJSTKKyodoUM.Name = "lblJSTKKyodoUM"
        Me.lblJSTKKyodoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJSTKKyodoUM.Size = New System.Drawing.Size(175, 26)
        Me.lblJSTKKyodoUM.TabIndex = 468
        Me.lblJSTKKyodoUM.Text = "重度障害者（児）支援加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（強度行動障害）の有無"
        '
        'lblKaishoTGenUM
        '
        Me.lblKaishoTGenUM.AutoSize = True
        Me.lblKaishoTGenUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaishoTGenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKaishoTGenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaishoTGenUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKaishoTGenUM.Location = New System.Drawing.Point(30, 242)
        Me.lblKaishoTGenUM.Name = "lblKaishoTGenUM"
        Me.lblKaishoTGenUM.Size = New System.Drawing.Size(133, 13)
        Me.lblKaishoTGenUM.TabIndex = 466
        Me.lblKaishoTGenUM.Text = "開所時間減算の有無"
        '
        'txtYakanSKRiSU
        '
        Me.txtYakanSKRiSU.AcceptsReturn = True
        Me.txtYakanSKRiSU.BackColor = System.Drawing.SystemColors.Window
        Me.txtYakanSKRiSU.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYakanSKRiSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYakanSKRiSU.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYakanSKRiSU.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtYakanSKRiSU.Location = New System.Drawing.Point(749, 170)
        Me.txtYakanSKRiSU.MaxLength = 25
        Me.txtYakanSKRiSU.Name = "txtYakanSKRiSU"
        Me.txtYakanSKRiSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYakanSKRiSU.Size = New System.Drawing.Size(157, 20)
        Me.txtYakanSKRiSU.TabIndex = 181
        '
        'cmdYakanSKRiSUHelp
        '
        Me.cmdYakanSKRiSUHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdYakanSKRiSUHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYakanSKRiSUHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYakanSKRiSUHelp.Location = New System.Drawing.Point(711, 170)
        Me.cmdYakanSKRiSUHelp.Name = "cmdYakanSKRiSUHelp"
        Me.cmdYakanSKRiSUHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYakanSKRiSUHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdYakanSKRiSUHelp.TabIndex = 180
        Me.cmdYakanSKRiSUHelp.Text = "？"
        Me.cmdYakanSKRiSUHelp.UseVisualStyleBackColor = False
        '
        'cmbIryoRKUM
        '
        Me.cmbIryoRKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIryoRKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIryoRKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIryoRKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIryoRKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIryoRKUM.Location = New System.Drawing.Point(749, 204)
        Me.cmbIryoRKUM.Name = "cmbIryoRKUM"
        Me.cmbIryoRKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIryoRKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbIryoRKUM.TabIndex = 183
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.SystemColors.Control
        Me.Label257.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label257.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label257.Location = New System.Drawing.Point(529, 207)
        Me.Label257.Name = "Label257"
        Me.Label257.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label257.Size = New System.Drawing.Size(161, 13)
        Me.Label257.TabIndex = 415
        Me.Label257.Text = "医療連携体制加算の有無"
        '
        'cmbHaichiIUM
        '
        Me.cmbHaichiIUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHaichiIUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHaichiIUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHaichiIUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHaichiIUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHaichiIUM.Location = New System.Drawing.Point(240, 204)
        Me.cmbHaichiIUM.Name = "cmbHaichiIUM"
        Me.cmbHaichiIUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHaichiIUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbHaichiIUM.TabIndex = 182
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.BackColor = System.Drawing.SystemColors.Control
        Me.Label256.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label256.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label256.Location = New System.Drawing.Point(30, 207)
        Me.Label256.Name = "Label256"
        Me.Label256.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label256.Size = New System.Drawing.Size(119, 13)
        Me.Label256.TabIndex = 413
        Me.Label256.Text = "配置医減算の有無"
        '
        'cmbSyutaruJGSKBN
        '
        Me.cmbSyutaruJGSKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyutaruJGSKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyutaruJGSKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyutaruJGSKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyutaruJGSKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyutaruJGSKBN.Location = New System.Drawing.Point(749, 129)
        Me.cmbSyutaruJGSKBN.Name = "cmbSyutaruJGSKBN"
        Me.cmbSyutaruJGSKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyutaruJGSKBN.Size = New System.Drawing.Size(230, 21)
        Me.cmbSyutaruJGSKBN.TabIndex = 178
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.BackColor = System.Drawing.SystemColors.Control
        Me.Label255.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label255.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label255.Location = New System.Drawing.Point(529, 132)
        Me.Label255.Name = "Label255"
        Me.Label255.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label255.Size = New System.Drawing.Size(147, 13)
        Me.Label255.TabIndex = 411
        Me.Label255.Text = "主たる事業所施設区分"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.BackColor = System.Drawing.SystemColors.Control
        Me.Label254.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label254.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label254.Location = New System.Drawing.Point(529, 164)
        Me.Label254.Name = "Label254"
        Me.Label254.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label254.Size = New System.Drawing.Size(147, 26)
        Me.Label254.TabIndex = 409
        Me.Label254.Text = "夜間支援等体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    加算対象利用者数"
        '
        'cmbYakanSKKBN
        '
        Me.cmbYakanSKKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakanSKKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakanSKKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakanSKKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakanSKKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakanSKKBN.Location = New System.Drawing.Point(240, 166)
        Me.cmbYakanSKKBN.Name = "cmbYakanSKKBN"
        Me.cmbYakanSKKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakanSKKBN.Size = New System.Drawing.Size(181, 21)
        Me.cmbYakanSKKBN.TabIndex = 179
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.SystemColors.Control
        Me.Label253.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label253.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label253.Location = New System.Drawing.Point(30, 169)
        Me.Label253.Name = "Label253"
        Me.Label253.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label253.Size = New System.Drawing.Size(161, 13)
        Me.Label253.TabIndex = 407
        Me.Label253.Text = "夜間支援等体制加算区分"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.BackColor = System.Drawing.SystemColors.Control
        Me.Label252.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label252.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label252.Location = New System.Drawing.Point(30, 86)
        Me.Label252.Name = "Label252"
        Me.Label252.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label252.Size = New System.Drawing.Size(161, 26)
        Me.Label252.TabIndex = 396
        Me.Label252.Text = "共同生活介護夜間支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    体制加算(Ⅱ)の有無"
        '
        'cmbYakanIUM2
        '
        Me.cmbYakanIUM2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakanIUM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakanIUM2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakanIUM2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakanIUM2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakanIUM2.Location = New System.Drawing.Point(240, 89)
        Me.cmbYakanIUM2.Name = "cmbYakanIUM2"
        Me.cmbYakanIUM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakanIUM2.Size = New System.Drawing.Size(157, 21)
        Me.cmbYakanIUM2.TabIndex = 175
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.SystemColors.Control
        Me.Label251.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label251.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label251.Location = New System.Drawing.Point(30, 126)
        Me.Label251.Name = "Label251"
        Me.Label251.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label251.Size = New System.Drawing.Size(203, 26)
        Me.Label251.TabIndex = 394
        Me.Label251.Text = "宿泊型自立訓練夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援体制加算(Ⅱ)の有無"
        '
        'cmbYKSienUM2
        '
        Me.cmbYKSienUM2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYKSienUM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYKSienUM2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYKSienUM2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYKSienUM2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYKSienUM2.Location = New System.Drawing.Point(240, 129)
        Me.cmbYKSienUM2.Name = "cmbYKSienUM2"
        Me.cmbYKSienUM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYKSienUM2.Size = New System.Drawing.Size(157, 21)
        Me.cmbYKSienUM2.TabIndex = 177
        '
        'cmbKSEYSTKUM2
        '
        Me.cmbKSEYSTKUM2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSEYSTKUM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSEYSTKUM2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSEYSTKUM2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSEYSTKUM2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSEYSTKUM2.Location = New System.Drawing.Point(749, 89)
        Me.cmbKSEYSTKUM2.Name = "cmbKSEYSTKUM2"
        Me.cmbKSEYSTKUM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSEYSTKUM2.Size = New System.Drawing.Size(157, 21)
        Me.cmbKSEYSTKUM2.TabIndex = 176
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.BackColor = System.Drawing.SystemColors.Control
        Me.Label250.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label250.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label250.Location = New System.Drawing.Point(529, 86)
        Me.Label250.Name = "Label250"
        Me.Label250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label250.Size = New System.Drawing.Size(203, 26)
        Me.Label250.TabIndex = 392
        Me.Label250.Text = "共同生活援助夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援体制加算(Ⅱ)の有無"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.SystemColors.Control
        Me.Label249.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label249.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label249.Location = New System.Drawing.Point(529, 46)
        Me.Label249.Name = "Label249"
        Me.Label249.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label249.Size = New System.Drawing.Size(175, 26)
        Me.Label249.TabIndex = 390
        Me.Label249.Text = "移行準備支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　体制加算（Ⅱ）の有無"
        '
        'cmbIkouIUM2
        '
        Me.cmbIkouIUM2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIkouIUM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIkouIUM2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIkouIUM2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIkouIUM2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIkouIUM2.Location = New System.Drawing.Point(749, 49)
        Me.cmbIkouIUM2.Name = "cmbIkouIUM2"
        Me.cmbIkouIUM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIkouIUM2.Size = New System.Drawing.Size(157, 21)
        Me.cmbIkouIUM2.TabIndex = 174
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.SystemColors.Control
        Me.Label248.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label248.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label248.Location = New System.Drawing.Point(30, 46)
        Me.Label248.Name = "Label248"
        Me.Label248.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label248.Size = New System.Drawing.Size(133, 26)
        Me.Label248.TabIndex = 388
        Me.Label248.Text = "移行準備支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　体制加算の有無" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmbIkouIUM
        '
        Me.cmbIkouIUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIkouIUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIkouIUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIkouIUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIkouIUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIkouIUM.Location = New System.Drawing.Point(240, 49)
        Me.cmbIkouIUM.Name = "cmbIkouIUM"
        Me.cmbIkouIUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIkouIUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbIkouIUM.TabIndex = 173
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.SystemColors.Control
        Me.Label247.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label247.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label247.Location = New System.Drawing.Point(529, 13)
        Me.Label247.Name = "Label247"
        Me.Label247.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label247.Size = New System.Drawing.Size(133, 13)
        Me.Label247.TabIndex = 386
        Me.Label247.Text = "延長支援加算の有無"
        '
        'cmbEntyoIUM
        '
        Me.cmbEntyoIUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbEntyoIUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbEntyoIUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntyoIUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbEntyoIUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbEntyoIUM.Location = New System.Drawing.Point(749, 9)
        Me.cmbEntyoIUM.Name = "cmbEntyoIUM"
        Me.cmbEntyoIUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbEntyoIUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbEntyoIUM.TabIndex = 172
        '
        'cmbSyutaruSVSCd2
        '
        Me.cmbSyutaruSVSCd2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyutaruSVSCd2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyutaruSVSCd2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyutaruSVSCd2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyutaruSVSCd2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyutaruSVSCd2.Location = New System.Drawing.Point(240, 9)
        Me.cmbSyutaruSVSCd2.Name = "cmbSyutaruSVSCd2"
        Me.cmbSyutaruSVSCd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyutaruSVSCd2.Size = New System.Drawing.Size(254, 21)
        Me.cmbSyutaruSVSCd2.TabIndex = 171
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(30, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(175, 26)
        Me.Label1.TabIndex = 384
        Me.Label1.Text = "主たる事業所サービス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            種類コード２"
        '
        '_tabView_TabPage7
        '
        Me._tabView_TabPage7.Controls.Add(Me.cmbCTKKSienUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblCTKKSienUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbIryoKTSUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblIryoKTSUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbSSSienUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblSSSienUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbSTAssUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblSTAssUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbJJidoinUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblJJidoinUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbSSUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblSSUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbYIryouJUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblYIryouJUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbISyougaiUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblISyougaiUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbHKochiGKBN)
        Me._tabView_TabPage7.Controls.Add(Me.lblHKochiGKBN)
        Me._tabView_TabPage7.Controls.Add(Me.cmbCKSidoinUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblCKSidoinUM)
        Me._tabView_TabPage7.Controls.Add(Me.txtSuroTRKBHelp)
        Me._tabView_TabPage7.Controls.Add(Me.lblShisyoCD)
        Me._tabView_TabPage7.Controls.Add(Me.txtSuroTRKB)
        Me._tabView_TabPage7.Controls.Add(Me.txtShisyoCD)
        Me._tabView_TabPage7.Controls.Add(Me.Label259)
        Me._tabView_TabPage7.Controls.Add(Me.cmbShiteikanrKBN)
        Me._tabView_TabPage7.Controls.Add(Me.cmbSSChiikiUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblSSChiikiUM)
        Me._tabView_TabPage7.Controls.Add(Me.GroupBox13)
        Me._tabView_TabPage7.Controls.Add(Me.cmbYakinSUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbHRodoJKBN)
        Me._tabView_TabPage7.Controls.Add(Me.cmbDaikiboKBN)
        Me._tabView_TabPage7.Controls.Add(Me.cmbTecyakuJiseki)
        Me._tabView_TabPage7.Controls.Add(Me.cmbKKKunrenUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblKKKunrenUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblHRodoJKBN)
        Me._tabView_TabPage7.Controls.Add(Me.lblYakinSUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbTanjikanRiyUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblDaikiboKBN)
        Me._tabView_TabPage7.Controls.Add(Me.lblTanjikanRiyoUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblTecyakuJiseki)
        Me._tabView_TabPage7.Controls.Add(Me.lblSuroTRKB)
        Me._tabView_TabPage7.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage7.Name = "_tabView_TabPage7"
        Me._tabView_TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage7.Size = New System.Drawing.Size(982, 420)
        Me._tabView_TabPage7.TabIndex = 8
        Me._tabView_TabPage7.Text = "提示事項(7)"
        Me._tabView_TabPage7.UseVisualStyleBackColor = True
        '
        'cmbCTKKSienUM
        '
        Me.cmbCTKKSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCTKKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCTKKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCTKKSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCTKKSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCTKKSienUM.Location = New System.Drawing.Point(220, 354)
        Me.cmbCTKKSienUM.MaxLength = 1
        Me.cmbCTKKSienUM.Name = "cmbCTKKSienUM"
        Me.cmbCTKKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCTKKSienUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCTKKSienUM.TabIndex = 221
        '
        'lblCTKKSienUM
        '
        Me.lblCTKKSienUM.AutoSize = True
        Me.lblCTKKSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCTKKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCTKKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCTKKSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTKKSienUM.Location = New System.Drawing.Point(27, 352)
        Me.lblCTKKSienUM.Name = "lblCTKKSienUM"
        Me.lblCTKKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCTKKSienUM.Size = New System.Drawing.Size(168, 26)
        Me.lblCTKKSienUM.TabIndex = 545
        Me.lblCTKKSienUM.Text = "地域体制強化共同支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             体制の有無"
        '
        'cmbIryoKTSUM
        '
        Me.cmbIryoKTSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIryoKTSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIryoKTSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIryoKTSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIryoKTSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIryoKTSUM.Location = New System.Drawing.Point(769, 218)
        Me.cmbIryoKTSUM.MaxLength = 1
        Me.cmbIryoKTSUM.Name = "cmbIryoKTSUM"
        Me.cmbIryoKTSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIryoKTSUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbIryoKTSUM.TabIndex = 216
        '
        'lblIryoKTSUM
        '
        Me.lblIryoKTSUM.AutoSize = True
        Me.lblIryoKTSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblIryoKTSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIryoKTSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIryoKTSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIryoKTSUM.Location = New System.Drawing.Point(564, 224)
        Me.lblIryoKTSUM.Name = "lblIryoKTSUM"
        Me.lblIryoKTSUM.Size = New System.Drawing.Size(203, 13)
        Me.lblIryoKTSUM.TabIndex = 543
        Me.lblIryoKTSUM.Text = "医療的ケア対応支援加算の有無"
        '
        'cmbSSSienUM
        '
        Me.cmbSSSienUM.BackColor = System.Drawing.SystemColors.Window
        End Sub
End Class
