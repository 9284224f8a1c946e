Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Dim DateEraField3 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField3 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField3 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField4 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField13 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField4 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField15 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField4 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField16 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.txtKangosiUMHelp.Location = New System.Drawing.Point(787, 131)
        Me.txtKangosiUMHelp.Name = "txtKangosiUMHelp"
        Me.txtKangosiUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKangosiUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.txtKangosiUMHelp.TabIndex = 47
        Me.txtKangosiUMHelp.Text = "？"
        Me.txtKangosiUMHelp.UseVisualStyleBackColor = False
        '
        'txtMokuUM
        '
        Me.txtMokuUM.AcceptsReturn = True
        Me.txtMokuUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtMokuUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMokuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMokuUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMokuUM.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtMokuUM.Location = New System.Drawing.Point(506, 354)
        Me.txtMokuUM.MaxLength = 25
        Me.txtMokuUM.Name = "txtMokuUM"
        Me.txtMokuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMokuUM.Size = New System.Drawing.Size(147, 20)
        Me.txtMokuUM.TabIndex = 70
        '
        'cmdMokuUMHelp
        '
        Me.cmdMokuUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMokuUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMokuUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMokuUMHelp.Location = New System.Drawing.Point(468, 355)
        Me.cmdMokuUMHelp.Name = "cmdMokuUMHelp"
        Me.cmdMokuUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMokuUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdMokuUMHelp.TabIndex = 69
        Me.cmdMokuUMHelp.Text = "？"
        Me.cmdMokuUMHelp.UseVisualStyleBackColor = False
        '
        'cmdSougeiUMHelp
        '
        Me.cmdSougeiUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSougeiUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSougeiUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSougeiUMHelp.Location = New System.Drawing.Point(122, 99)
        Me.cmdSougeiUMHelp.Name = "cmdSougeiUMHelp"
        Me.cmdSougeiUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSougeiUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdSougeiUMHelp.TabIndex = 41
        Me.cmdSougeiUMHelp.Text = "？"
        Me.cmdSougeiUMHelp.UseVisualStyleBackColor = False
        '
        'cmdTeiinKBNHelp
        '
        Me.cmdTeiinKBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTeiinKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTeiinKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTeiinKBNHelp.Location = New System.Drawing.Point(785, 69)
        Me.cmdTeiinKBNHelp.Name = "cmdTeiinKBNHelp"
        Me.cmdTeiinKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTeiinKBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdTeiinKBNHelp.TabIndex = 39
        Me.cmdTeiinKBNHelp.Text = "？"
        Me.cmdTeiinKBNHelp.UseVisualStyleBackColor = False
        '
        'cmdHaitiKBNHelp
        '
        Me.cmdHaitiKBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHaitiKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHaitiKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHaitiKBNHelp.Location = New System.Drawing.Point(468, 69)
        Me.cmdHaitiKBNHelp.Name = "cmdHaitiKBNHelp"
        Me.cmdHaitiKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHaitiKBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdHaitiKBNHelp.TabIndex = 37
        Me.cmdHaitiKBNHelp.Text = "？"
        Me.cmdHaitiKBNHelp.UseVisualStyleBackColor = False
        '
        'cmdShisetuKBNHelp
        '
        Me.cmdShisetuKBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdShisetuKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdShisetuKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdShisetuKBNHelp.Location = New System.Drawing.Point(122, 69)
        Me.cmdShisetuKBNHelp.Name = "cmdShisetuKBNHelp"
        Me.cmdShisetuKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdShisetuKBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdShisetuKBNHelp.TabIndex = 35
        Me.cmdShisetuKBNHelp.Text = "？"
        Me.cmdShisetuKBNHelp.UseVisualStyleBackColor = False
        '
        'gcdJSaiYMD
        '
        Me.gcdJSaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJSaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdJSaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Left)
        Me.gcdJSaiYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdJSaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Top, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Top, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdJSaiYMD.EditMode = GrapeCity.Win.Editors.EditMode.DropDownCalendar
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        DateLiteralField4.Text = "日"
        Me.gcdJSaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        Me.gcdJSaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJSaiYMD.Location = New System.Drawing.Point(507, 39)
        Me.gcdJSaiYMD.Name = "gcdJSaiYMD"
        Me.gcdJSaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.gcdJSaiYMD.Size = New System.Drawing.Size(147, 20)
        Me.gcdJSaiYMD.TabIndex = 34
        Me.gcdJSaiYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Formatted
        Me.gcdJSaiYMD.Value = Nothing
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Name = "DropDownButton3"
        '
        'gcdJkyuYMD
        '
        Me.gcdJkyuYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJkyuYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdJkyuYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Left)
        Me.gcdJkyuYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdJkyuYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Top, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Top, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdJkyuYMD.EditMode = GrapeCity.Win.Editors.EditMode.DropDownCalendar
        DateLiteralField6.Text = "年"
        DateLiteralField7.Text = "月"
        DateLiteralField8.Text = "日"
        Me.gcdJkyuYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7, DateDayField2, DateLiteralField8})
        Me.gcdJkyuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJkyuYMD.Location = New System.Drawing.Point(507, 13)
        Me.gcdJkyuYMD.Name = "gcdJkyuYMD"
        Me.gcdJkyuYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.gcdJkyuYMD.Size = New System.Drawing.Size(147, 20)
        Me.gcdJkyuYMD.TabIndex = 32
        Me.gcdJkyuYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Formatted
        Me.gcdJkyuYMD.Value = Nothing
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'gcdJHaiYMD
        '
        Me.gcdJHaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJHaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdJHaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Left)
        Me.gcdJHaiYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdJHaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Top, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Top, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdJHaiYMD.EditMode = GrapeCity.Win.Editors.EditMode.DropDownCalendar
        DateLiteralField10.Text = "年"
        DateLiteralField11.Text = "月"
        DateLiteralField12.Text = "日"
        Me.gcdJHaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField3, DateLiteralField9, DateEraYearField3, DateLiteralField10, DateMonthField3, DateLiteralField11, DateDayField3, DateLiteralField12})
        Me.gcdJHaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJHaiYMD.Location = New System.Drawing.Point(160, 42)
        Me.gcdJHaiYMD.Name = "gcdJHaiYMD"
        Me.gcdJHaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.gcdJHaiYMD.Size = New System.Drawing.Size(183, 20)
        Me.gcdJHaiYMD.TabIndex = 33
        Me.gcdJHaiYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Formatted
        Me.gcdJHaiYMD.Value = Nothing
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'gcdJKaiYMD
        '
        Me.gcdJKaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJKaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdJKaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.[Single], System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Left)
        Me.gcdJKaiYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdJKaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Top, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Top, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdJKaiYMD.EditMode = GrapeCity.Win.Editors.EditMode.DropDownCalendar
        DateLiteralField14.Text = "年"
        DateLiteralField15.Text = "月"
        DateLiteralField16.Text = "日"
        Me.gcdJKaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField4, DateLiteralField13, DateEraYearField4, DateLiteralField14, DateMonthField4, DateLiteralField15, DateDayField4, DateLiteralField16})
        Me.gcdJKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJKaiYMD.Location = New System.Drawing.Point(160, 13)
        Me.gcdJKaiYMD.Name = "gcdJKaiYMD"
        Me.gcdJKaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton8})
        Me.gcdJKaiYMD.Size = New System.Drawing.Size(183, 20)
        Me.gcdJKaiYMD.TabIndex = 31
        Me.gcdJKaiYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Formatted
        Me.gcdJKaiYMD.Value = Nothing
        '
        'DropDownButton8
        '
        Me.DropDownButton8.Name = "DropDownButton8"
        '
        'lblJSaiYMD
        '
        Me.lblJSaiYMD.AutoSize = True
        Me.lblJSaiYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblJSaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJSaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJSaiYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJSaiYMD.Location = New System.Drawing.Point(355, 42)
        Me.lblJSaiYMD.Name = "lblJSaiYMD"
        Me.lblJSaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJSaiYMD.Size = New System.Drawing.Size(105, 13)
        Me.lblJSaiYMD.TabIndex = 238
        Me.lblJSaiYMD.Text = "事業再開年月日"
        '
        'lblJKaiYMD
        '
        Me.lblJKaiYMD.AutoSize = True
        Me.lblJKaiYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblJKaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJKaiYMD.ForeColor = System.Drawing.Color.Blue
        Me.lblJKaiYMD.Location = New System.Drawing.Point(10, 16)
        Me.lblJKaiYMD.Name = "lblJKaiYMD"
        Me.lblJKaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJKaiYMD.Size = New System.Drawing.Size(105, 13)
        Me.lblJKaiYMD.TabIndex = 237
        Me.lblJKaiYMD.Text = "事業開始年月日"
        '
        'lblJHaiYMD
        '
        Me.lblJHaiYMD.AutoSize = True
        Me.lblJHaiYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblJHaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJHaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJHaiYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJHaiYMD.Location = New System.Drawing.Point(10, 45)
        Me.lblJHaiYMD.Name = "lblJHaiYMD"
        Me.lblJHaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJHaiYMD.Size = New System.Drawing.Size(105, 13)
        Me.lblJHaiYMD.TabIndex = 236
        Me.lblJHaiYMD.Text = "事業廃止年月日"
        '
        'lblJKyuYMD
        '
        Me.lblJKyuYMD.AutoSize = True
        Me.lblJKyuYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblJKyuYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJKyuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJKyuYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJKyuYMD.Location = New System.Drawing.Point(355, 16)
        Me.lblJKyuYMD.Name = "lblJKyuYMD"
        Me.lblJKyuYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJKyuYMD.Size = New System.Drawing.Size(105, 13)
        Me.lblJKyuYMD.TabIndex = 235
        Me.lblJKyuYMD.Text = "事業休止年月日"
        '
        'cmbJSSK2UM
        '
        Me.cmbJSSK2UM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSSK2UM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSSK2UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSSK2UM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSSK2UM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSSK2UM.Location = New System.Drawing.Point(823, 226)
        Me.cmbJSSK2UM.Name = "cmbJSSK2UM"
        Me.cmbJSSK2UM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSSK2UM.Size = New System.Drawing.Size(147, 21)
        Me.cmbJSSK2UM.TabIndex = 58
        '
        'cmbSJSisetuKBN
        '
        Me.cmbSJSisetuKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSJSisetuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSJSisetuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSJSisetuKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSJSisetuKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSJSisetuKBN.Location = New System.Drawing.Point(160, 130)
        Me.cmbSJSisetuKBN.Name = "cmbSJSisetuKBN"
        Me.cmbSJSisetuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSJSisetuKBN.Size = New System.Drawing.Size(183, 21)
        Me.cmbSJSisetuKBN.TabIndex = 45
        '
        'txtKangosiUM
        '
        Me.txtKangosiUM.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKangosiUM.Location = New System.Drawing.Point(823, 131)
        Me.txtKangosiUM.MaxLength = 1
        Me.txtKangosiUM.Name = "txtKangosiUM"
        Me.txtKangosiUM.Size = New System.Drawing.Size(147, 20)
        Me.txtKangosiUM.TabIndex = 48
        '
        'txtTeiinKBN
        '
        Me.txtTeiinKBN.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTeiinKBN.Location = New System.Drawing.Point(823, 69)
        Me.txtTeiinKBN.MaxLength = 2
        Me.txtTeiinKBN.Name = "txtTeiinKBN"
        Me.txtTeiinKBN.Size = New System.Drawing.Size(147, 20)
        Me.txtTeiinKBN.TabIndex = 40
        '
        'txtHaitiKBN
        '
        Me.txtHaitiKBN.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHaitiKBN.Location = New System.Drawing.Point(506, 69)
        Me.txtHaitiKBN.MaxLength = 2
        Me.txtHaitiKBN.Name = "txtHaitiKBN"
        Me.txtHaitiKBN.Size = New System.Drawing.Size(147, 20)
        Me.txtHaitiKBN.TabIndex = 38
        '
        'lblHaitiKBN
        '
        Me.lblHaitiKBN.AutoSize = True
        Me.lblHaitiKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblHaitiKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHaitiKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHaitiKBN.Location = New System.Drawing.Point(355, 72)
        Me.lblHaitiKBN.Name = "lblHaitiKBN"
        Me.lblHaitiKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHaitiKBN.Size = New System.Drawing.Size(91, 13)
        Me.lblHaitiKBN.TabIndex = 230
        Me.lblHaitiKBN.Text = "人員配置区分"
        '
        'txtShisetuKBN
        '
        Me.txtShisetuKBN.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShisetuKBN.Location = New System.Drawing.Point(160, 69)
        Me.txtShisetuKBN.MaxLength = 1
        Me.txtShisetuKBN.Name = "txtShisetuKBN"
        Me.txtShisetuKBN.Size = New System.Drawing.Size(183, 20)
        Me.txtShisetuKBN.TabIndex = 36
        '
        'lblShisetuKBN
        '
        Me.lblShisetuKBN.AutoSize = True
        Me.lblShisetuKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblShisetuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShisetuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisetuKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShisetuKBN.Location = New System.Drawing.Point(10, 72)
        Me.lblShisetuKBN.Name = "lblShisetuKBN"
        Me.lblShisetuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShisetuKBN.Size = New System.Drawing.Size(91, 13)
        Me.lblShisetuKBN.TabIndex = 228
        Me.lblShisetuKBN.Text = "施設等の区分"
        '
        'cmbYakanSRiSU
        '
        Me.cmbYakanSRiSU.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakanSRiSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakanSRiSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakanSRiSU.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakanSRiSU.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakanSRiSU.Location = New System.Drawing.Point(823, 386)
        Me.cmbYakanSRiSU.Name = "cmbYakanSRiSU"
        Me.cmbYakanSRiSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakanSRiSU.Size = New System.Drawing.Size(147, 21)
        Me.cmbYakanSRiSU.TabIndex = 74
        '
        'lblYakanSRiSU
        '
        Me.lblYakanSRiSU.AutoSize = True
        Me.lblYakanSRiSU.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakanSRiSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYakanSRiSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakanSRiSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakanSRiSU.Location = New System.Drawing.Point(662, 380)
        Me.lblYakanSRiSU.Name = "lblYakanSRiSU"
        Me.lblYakanSRiSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYakanSRiSU.Size = New System.Drawing.Size(161, 26)
        Me.lblYakanSRiSU.TabIndex = 220
        Me.lblYakanSRiSU.Text = "夜間支援対象利用者数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        (小規模事業所)"
        '
        'cmbYakanRiSU
        '
        Me.cmbYakanRiSU.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakanRiSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakanRiSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakanRiSU.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakanRiSU.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakanRiSU.Location = New System.Drawing.Point(159, 386)
        Me.cmbYakanRiSU.Name = "cmbYakanRiSU"
        Me.cmbYakanRiSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakanRiSU.Size = New System.Drawing.Size(199, 19)
        Me.cmbYakanRiSU.TabIndex = 72
        '
        'lblYakanRiSU
        '
        Me.lblYakanRiSU.AutoSize = True
        Me.lblYakanRiSU.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakanRiSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYakanRiSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakanRiSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakanRiSU.Location = New System.Drawing.Point(10, 379)
        Me.lblYakanRiSU.Name = "lblYakanRiSU"
        Me.lblYakanRiSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYakanRiSU.Size = New System.Drawing.Size(147, 26)
        Me.lblYakanRiSU.TabIndex = 217
        Me.lblYakanRiSU.Text = "共同生活介護夜間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　支援対象利用者数"
        '
        'lblJSSK2UM
        '
        Me.lblJSSK2UM.AutoSize = True
        Me.lblJSSK2UM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJSSK2UM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJSSK2UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJSSK2UM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJSSK2UM.Location = New System.Drawing.Point(662, 221)
        Me.lblJSSK2UM.Name = "lblJSSK2UM"
        Me.lblJSSK2UM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJSSK2UM.Size = New System.Drawing.Size(161, 26)
        Me.lblJSSK2UM.TabIndex = 213
        Me.lblJSSK2UM.Text = "重度障害者支援加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          Ⅱ・Ⅲの有無" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmbJJSUM
        '
        Me.cmbJJSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJJSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJJSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJJSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJJSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJJSUM.Location = New System.Drawing.Point(160, 258)
        Me.cmbJJSUM.Name = "cmbJJSUM"
        Me.cmbJJSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJJSUM.Size = New System.Drawing.Size(183, 21)
        Me.cmbJJSUM.TabIndex = 59
        '
        'lblJJSUM
        '
        Me.lblJJSUM.AutoSize = True
        Me.lblJJSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJJSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJJSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJJSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJJSUM.Location = New System.Drawing.Point(10, 258)
        Me.lblJJSUM.Name = "lblJJSUM"
        Me.lblJJSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJJSUM.Size = New System.Drawing.Size(147, 26)
        Me.lblJJSUM.TabIndex = 211
        Me.lblJJSUM.Text = "重度重複障害者加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'lblJikatuUM1
        '
        Me.lblJikatuUM1.AutoSize = True
        Me.lblJikatuUM1.BackColor = System.Drawing.SystemColors.Control
        Me.lblJikatuUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJikatuUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJikatuUM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJikatuUM1.Location = New System.Drawing.Point(10, 189)
        Me.lblJikatuUM1.Name = "lblJikatuUM1"
        Me.lblJikatuUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJikatuUM1.Size = New System.Drawing.Size(147, 26)
        Me.lblJikatuUM1.TabIndex = 135
        Me.lblJikatuUM1.Text = "自活訓練加算（Ⅰ)の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'gcnKyuhou
        '
        Me.gcnKyuhou.Fields.IntegerPart.MinDigits = 1
        Me.gcnKyuhou.Location = New System.Drawing.Point(823, 98)
        Me.gcnKyuhou.Name = "gcnKyuhou"
        Me.gcnKyuhou.NegativeColor = System.Drawing.Color.Black
        Me.gcnKyuhou.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton6})
        Me.gcnKyuhou.Size = New System.Drawing.Size(147, 20)
        Me.gcnKyuhou.TabIndex = 44
        '
        'DropDownButton6
        '
        Me.DropDownButton6.Name = "DropDownButton6"
        '
        'gcnTeiin
        '
        Me.gcnTeiin.Fields.IntegerPart.MinDigits = 1
        Me.gcnTeiin.Location = New System.Drawing.Point(506, 98)
        Me.gcnTeiin.Name = "gcnTeiin"
        Me.gcnTeiin.NegativeColor = System.Drawing.Color.Black
        Me.gcnTeiin.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.gcnTeiin.Size = New System.Drawing.Size(147, 20)
        Me.gcnTeiin.TabIndex = 43
        '
        'DropDownButton4
        '
        Me.DropDownButton4.Name = "DropDownButton4"
        '
        'cmbJSSK1KUM
        '
        Me.cmbJSSK1KUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSSK1KUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSSK1KUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSSK1KUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSSK1KUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSSK1KUM.Location = New System.Drawing.Point(160, 226)
        Me.cmbJSSK1KUM.Name = "cmbJSSK1KUM"
        Me.cmbJSSK1KUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSSK1KUM.Size = New System.Drawing.Size(183, 21)
        Me.cmbJSSK1KUM.TabIndex = 56
        '
        'cmbSISUM
        '
        Me.cmbSISUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSISUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSISUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSISUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSISUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSISUM.Location = New System.Drawing.Point(507, 255)
        Me.cmbSISUM.Name = "cmbSISUM"
        Me.cmbSISUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSISUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbSISUM.TabIndex = 60
        '
        'cmbJirituUM
        '
        Me.cmbJirituUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJirituUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJirituUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJirituUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJirituUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJirituUM.Location = New System.Drawing.Point(160, 322)
        Me.cmbJirituUM.Name = "cmbJirituUM"
        Me.cmbJirituUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJirituUM.Size = New System.Drawing.Size(183, 21)
        Me.cmbJirituUM.TabIndex = 65
        '
        'cmbTankiUM
        '
        Me.cmbTankiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTankiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTankiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTankiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTankiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTankiUM.Location = New System.Drawing.Point(160, 354)
        Me.cmbTankiUM.Name = "cmbTankiUM"
        Me.cmbTankiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTankiUM.Size = New System.Drawing.Size(183, 21)
        Me.cmbTankiUM.TabIndex = 68
        '
        'cmbYakanSUM
        '
        Me.cmbYakanSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakanSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakanSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakanSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakanSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakanSUM.Location = New System.Drawing.Point(507, 386)
        Me.cmbYakanSUM.Name = "cmbYakanSUM"
        Me.cmbYakanSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakanSUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbYakanSUM.TabIndex = 73
        '
        'cmbSKiboUM
        '
        Me.cmbSKiboUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSKiboUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSKiboUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSKiboUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSKiboUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSKiboUM.Location = New System.Drawing.Point(823, 258)
        Me.cmbSKiboUM.Name = "cmbSKiboUM"
        Me.cmbSKiboUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSKiboUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbSKiboUM.TabIndex = 61
        '
        'cmbJyoukinUM
        '
        Me.cmbJyoukinUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJyoukinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJyoukinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJyoukinUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJyoukinUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJyoukinUM.Location = New System.Drawing.Point(160, 290)
        Me.cmbJyoukinUM.Name = "cmbJyoukinUM"
        Me.cmbJyoukinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJyoukinUM.Size = New System.Drawing.Size(183, 21)
        Me.cmbJyoukinUM.TabIndex = 62
        '
        'cmbTSyokuUM
        '
        Me.cmbTSyokuUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTSyokuUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTSyokuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTSyokuUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTSyokuUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTSyokuUM.Location = New System.Drawing.Point(506, 290)
        Me.cmbTSyokuUM.Name = "cmbTSyokuUM"
        Me.cmbTSyokuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTSyokuUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbTSyokuUM.TabIndex = 63
        '
        'cmbHoumonUM
        '
        Me.cmbHoumonUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHoumonUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHoumonUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHoumonUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHoumonUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHoumonUM.Location = New System.Drawing.Point(823, 290)
        Me.cmbHoumonUM.Name = "cmbHoumonUM"
        Me.cmbHoumonUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHoumonUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbHoumonUM.TabIndex = 64
        '
        'cmbShinkeiUM
        '
        Me.cmbShinkeiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShinkeiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShinkeiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShinkeiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShinkeiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShinkeiUM.Location = New System.Drawing.Point(506, 321)
        Me.cmbShinkeiUM.Name = "cmbShinkeiUM"
        Me.cmbShinkeiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShinkeiUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbShinkeiUM.TabIndex = 66
        '
        'cmbSSTSUM
        '
        Me.cmbSSTSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSTSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSTSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSTSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSTSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSTSUM.Location = New System.Drawing.Point(823, 321)
        Me.cmbSSTSUM.Name = "cmbSSTSUM"
        Me.cmbSSTSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSTSUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbSSTSUM.TabIndex = 67
        '
        'cmbYakanUM
        '
        Me.cmbYakanUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakanUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakanUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakanUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakanUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakanUM.Location = New System.Drawing.Point(823, 355)
        Me.cmbYakanUM.Name = "cmbYakanUM"
        Me.cmbYakanUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakanUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbYakanUM.TabIndex = 71
        '
        'cmbJikatuUM2
        '
        Me.cmbJikatuUM2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJikatuUM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJikatuUM2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJikatuUM2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJikatuUM2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJikatuUM2.Location = New System.Drawing.Point(506, 194)
        Me.cmbJikatuUM2.Name = "cmbJikatuUM2"
        Me.cmbJikatuUM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJikatuUM2.Size = New System.Drawing.Size(147, 21)
        Me.cmbJikatuUM2.TabIndex = 54
        '
        'cmbEiyoKJ
        '
        Me.cmbEiyoKJ.BackColor = System.Drawing.SystemColors.Window
        Me.cmbEiyoKJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbEiyoKJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEiyoKJ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbEiyoKJ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbEiyoKJ.Location = New System.Drawing.Point(507, 130)
        Me.cmbEiyoKJ.Name = "cmbEiyoKJ"
        Me.cmbEiyoKJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbEiyoKJ.Size = New System.Drawing.Size(147, 21)
        Me.cmbEiyoKJ.TabIndex = 46
        '
        'cmbKyodoUM
        '
        Me.cmbKyodoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKyodoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKyodoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKyodoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKyodoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKyodoUM.Location = New System.Drawing.Point(160, 162)
        Me.cmbKyodoUM.Name = "cmbKyodoUM"
        Me.cmbKyodoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKyodoUM.Size = New System.Drawing.Size(183, 21)
        Me.cmbKyodoUM.TabIndex = 49
        '
        'cmbJSSKUM
        '
        Me.cmbJSSKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSSKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSSKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSSKUM.Location = New System.Drawing.Point(823, 194)
        Me.cmbJSSKUM.Name = "cmbJSSKUM"
        Me.cmbJSSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSSKUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbJSSKUM.TabIndex = 55
        '
        'cmbJSSK1JUM
        '
        Me.cmbJSSK1JUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSSK1JUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSSK1JUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSSK1JUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSSK1JUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSSK1JUM.Location = New System.Drawing.Point(506, 224)
        Me.cmbJSSK1JUM.Name = "cmbJSSK1JUM"
        Me.cmbJSSK1JUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSSK1JUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbJSSK1JUM.TabIndex = 57
        '
        'cmbJikatuUM1
        '
        Me.cmbJikatuUM1.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJikatuUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJikatuUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJikatuUM1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJikatuUM1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJikatuUM1.Location = New System.Drawing.Point(160, 194)
        Me.cmbJikatuUM1.Name = "cmbJikatuUM1"
        Me.cmbJikatuUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJikatuUM1.Size = New System.Drawing.Size(183, 21)
        Me.cmbJikatuUM1.TabIndex = 53
        '
        'cmbKeikaKBN
        '
        Me.cmbKeikaKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKeikaKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKeikaKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKeikaKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKeikaKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKeikaKBN.Location = New System.Drawing.Point(507, 162)
        Me.cmbKeikaKBN.Name = "cmbKeikaKBN"
        Me.cmbKeikaKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKeikaKBN.Size = New System.Drawing.Size(147, 21)
        Me.cmbKeikaKBN.TabIndex = 50
        '
        'cmbSougeiUM
        '
        Me.cmbSougeiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSougeiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSougeiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSougeiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSougeiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSougeiUM.Location = New System.Drawing.Point(160, 98)
        Me.cmbSougeiUM.Name = "cmbSougeiUM"
        Me.cmbSougeiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSougeiUM.Size = New System.Drawing.Size(183, 21)
    End Sub
End Class
