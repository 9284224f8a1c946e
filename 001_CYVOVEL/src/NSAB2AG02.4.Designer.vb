Partial Friend Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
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
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        DateLiteralField4.Text = "日"
        gcdJSaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        gcdJSaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gcdJSaiYMD.Location = New System.Drawing.Point(606, 92)
        gcdJSaiYMD.Name = "gcdJSaiYMD"
        gcdJSaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton3})
        gcdJSaiYMD.Size = New System.Drawing.Size(147, 20)
        gcdJSaiYMD.TabIndex = 24
        gcdJSaiYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        gcdJSaiYMD.Value = Nothing
        DropDownButton3.Name = "DropDownButton3"
        gcdJkyuYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gcdJkyuYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        gcdJkyuYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        gcdJkyuYMD.DropDownCalendar.UseHeaderFormat = True
        gcdJkyuYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        gcdJkyuYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField6.Text = "年"
        DateLiteralField7.Text = "月"
        DateLiteralField8.Text = "日"
        gcdJkyuYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7, DateDayField2, DateLiteralField8})
        gcdJkyuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gcdJkyuYMD.Location = New System.Drawing.Point(606, 67)
        gcdJkyuYMD.Name = "gcdJkyuYMD"
        gcdJkyuYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton1})
        gcdJkyuYMD.Size = New System.Drawing.Size(147, 20)
        gcdJkyuYMD.TabIndex = 22
        gcdJkyuYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        gcdJkyuYMD.Value = Nothing
        DropDownButton1.Name = "DropDownButton1"
        gcdJHaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gcdJHaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        gcdJHaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        gcdJHaiYMD.DropDownCalendar.UseHeaderFormat = True
        gcdJHaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        gcdJHaiYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField10.Text = "年"
        DateLiteralField11.Text = "月"
        DateLiteralField12.Text = "日"
        gcdJHaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField3, DateLiteralField9, DateEraYearField3, DateLiteralField10, DateMonthField3, DateLiteralField11, DateDayField3, DateLiteralField12})
        gcdJHaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gcdJHaiYMD.Location = New System.Drawing.Point(147, 92)
        gcdJHaiYMD.Name = "gcdJHaiYMD"
        gcdJHaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton2})
        gcdJHaiYMD.Size = New System.Drawing.Size(147, 20)
        gcdJHaiYMD.TabIndex = 23
        gcdJHaiYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        gcdJHaiYMD.Value = Nothing
        DropDownButton2.Name = "DropDownButton2"
        lblSVSCd.AutoSize = True
        lblSVSCd.BackColor = System.Drawing.Color.Transparent
        lblSVSCd.Cursor = System.Windows.Forms.Cursors.Default
        lblSVSCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSVSCd.ForeColor = System.Drawing.Color.Blue
        lblSVSCd.Location = New System.Drawing.Point(34, 12)
        lblSVSCd.Name = "lblSVSCd"
        lblSVSCd.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblSVSCd.Size = New System.Drawing.Size(105, 26)
        lblSVSCd.TabIndex = 124
        lblSVSCd.Text = "サービス種類" & vbCrLf & "        コード"
        gcdJKaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gcdJKaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        gcdJKaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        gcdJKaiYMD.DropDownCalendar.UseHeaderFormat = True
        gcdJKaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        gcdJKaiYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField14.Text = "年"
        DateLiteralField15.Text = "月"
        DateLiteralField16.Text = "日"
        gcdJKaiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField4, DateLiteralField13, DateEraYearField4, DateLiteralField14, DateMonthField4, DateLiteralField15, DateDayField4, DateLiteralField16})
        gcdJKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gcdJKaiYMD.Location = New System.Drawing.Point(147, 67)
        gcdJKaiYMD.Name = "gcdJKaiYMD"
        gcdJKaiYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton8})
        gcdJKaiYMD.Size = New System.Drawing.Size(147, 20)
        gcdJKaiYMD.TabIndex = 21
        gcdJKaiYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        gcdJKaiYMD.Value = Nothing
        DropDownButton8.Name = "DropDownButton8"
        cmbTKBCd.BackColor = System.Drawing.SystemColors.Window
        cmbTKBCd.Cursor = System.Windows.Forms.Cursors.Default
        cmbTKBCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cmbTKBCd.ForeColor = System.Drawing.SystemColors.WindowText
        cmbTKBCd.ImeMode = System.Windows.Forms.ImeMode.Disable
        cmbTKBCd.Location = New System.Drawing.Point(147, 41)
        cmbTKBCd.Name = "cmbTKBCd"
        cmbTKBCd.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmbTKBCd.Size = New System.Drawing.Size(420, 21)
        cmbTKBCd.TabIndex = 20
        lblJSaiYMD.AutoSize = True
        lblJSaiYMD.BackColor = System.Drawing.SystemColors.Control
        lblJSaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        lblJSaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJSaiYMD.ForeColor = System.Drawing.SystemColors.ControlText
        lblJSaiYMD.Location = New System.Drawing.Point(488, 96)
        lblJSaiYMD.Name = "lblJSaiYMD"
        lblJSaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblJSaiYMD.Size = New System.Drawing.Size(105, 13)
        lblJSaiYMD.TabIndex = 143
        lblJSaiYMD.Text = "事業再開年月日"
        lblJKaiYMD.AutoSize = True
        lblJKaiYMD.BackColor = System.Drawing.SystemColors.Control
        lblJKaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        lblJKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJKaiYMD.ForeColor = System.Drawing.Color.Blue
        lblJKaiYMD.Location = New System.Drawing.Point(34, 71)
        lblJKaiYMD.Name = "lblJKaiYMD"
        lblJKaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblJKaiYMD.Size = New System.Drawing.Size(105, 13)
        lblJKaiYMD.TabIndex = 141
        lblJKaiYMD.Text = "事業開始年月日"
        lblJHaiYMD.AutoSize = True
        lblJHaiYMD.BackColor = System.Drawing.SystemColors.Control
        lblJHaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        lblJHaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJHaiYMD.ForeColor = System.Drawing.SystemColors.ControlText
        lblJHaiYMD.Location = New System.Drawing.Point(34, 96)
        lblJHaiYMD.Name = "lblJHaiYMD"
        lblJHaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblJHaiYMD.Size = New System.Drawing.Size(105, 13)
        lblJHaiYMD.TabIndex = 139
        lblJHaiYMD.Text = "事業廃止年月日"
        lblJKyuYMD.AutoSize = True
        lblJKyuYMD.BackColor = System.Drawing.SystemColors.Control
        lblJKyuYMD.Cursor = System.Windows.Forms.Cursors.Default
        lblJKyuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJKyuYMD.ForeColor = System.Drawing.SystemColors.ControlText
        lblJKyuYMD.Location = New System.Drawing.Point(488, 71)
        lblJKyuYMD.Name = "lblJKyuYMD"
        lblJKyuYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblJKyuYMD.Size = New System.Drawing.Size(105, 13)
        lblJKyuYMD.TabIndex = 138
        lblJKyuYMD.Text = "事業休止年月日"
        lblTKBCd.AutoSize = True
        lblTKBCd.BackColor = System.Drawing.SystemColors.Control
        lblTKBCd.Cursor = System.Windows.Forms.Cursors.Default
        lblTKBCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTKBCd.ForeColor = System.Drawing.Color.Blue
        lblTKBCd.Location = New System.Drawing.Point(34, 45)
        lblTKBCd.Name = "lblTKBCd"
        lblTKBCd.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTKBCd.Size = New System.Drawing.Size(105, 13)
        lblTKBCd.TabIndex = 137
        lblTKBCd.Text = "地域区分コード"
        fraJigyosya.BackColor = System.Drawing.SystemColors.Control
        fraJigyosya.Controls.Add(txtFaxNoJ)
        fraJigyosya.Controls.Add(txtTelNoJ)
        fraJigyosya.Controls.Add(gcmYubinNoJ)
        fraJigyosya.Controls.Add(txtJyusyoKjJ)
        fraJigyosya.Controls.Add(txtMeisyouKnJ)
        fraJigyosya.Controls.Add(txtMeisyouKjJ)
        fraJigyosya.Controls.Add(txtJyusyoKnJ)
        fraJigyosya.Controls.Add(lblYubinNoJ)
        fraJigyosya.Controls.Add(lblTelNoJ)
        fraJigyosya.Controls.Add(lblJyusyoKjJ)
        fraJigyosya.Controls.Add(lblMeisyouKjJ)
        fraJigyosya.Controls.Add(lblMeisyouKnJ)
        fraJigyosya.Controls.Add(lblFaxNoJ)
        fraJigyosya.Controls.Add(lblJyusyoKnJ)
        fraJigyosya.ForeColor = System.Drawing.SystemColors.ControlText
        fraJigyosya.Location = New System.Drawing.Point(10, 152)
        fraJigyosya.Name = "fraJigyosya"
        fraJigyosya.RightToLeft = System.Windows.Forms.RightToLeft.No
        fraJigyosya.Size = New System.Drawing.Size(939, 136)
        fraJigyosya.TabIndex = 12
        fraJigyosya.TabStop = False
        fraJigyosya.Text = "事業所"
        txtFaxNoJ.AcceptsReturn = True
        txtFaxNoJ.BackColor = System.Drawing.SystemColors.Window
        txtFaxNoJ.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFaxNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFaxNoJ.ForeColor = System.Drawing.SystemColors.WindowText
        txtFaxNoJ.ImeMode = System.Windows.Forms.ImeMode.Off
        txtFaxNoJ.Location = New System.Drawing.Point(774, 60)
        txtFaxNoJ.MaxLength = 15
        txtFaxNoJ.Name = "txtFaxNoJ"
        txtFaxNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFaxNoJ.Size = New System.Drawing.Size(130, 20)
        txtFaxNoJ.TabIndex = 16
        txtTelNoJ.AcceptsReturn = True
        txtTelNoJ.BackColor = System.Drawing.SystemColors.Window
        txtTelNoJ.Cursor = System.Windows.Forms.Cursors.IBeam
        txtTelNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtTelNoJ.ForeColor = System.Drawing.SystemColors.WindowText
        txtTelNoJ.ImeMode = System.Windows.Forms.ImeMode.Off
        txtTelNoJ.Location = New System.Drawing.Point(451, 60)
        txtTelNoJ.MaxLength = 15
        txtTelNoJ.Name = "txtTelNoJ"
        txtTelNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtTelNoJ.Size = New System.Drawing.Size(130, 20)
        txtTelNoJ.TabIndex = 15
        gcmYubinNoJ.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        gcmYubinNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gcmYubinNoJ.Location = New System.Drawing.Point(147, 60)
        gcmYubinNoJ.Name = "gcmYubinNoJ"
        gcmYubinNoJ.Size = New System.Drawing.Size(149, 19)
        gcmYubinNoJ.TabIndex = 14
        lblYubinNoJ.AutoSize = True
        lblYubinNoJ.BackColor = System.Drawing.SystemColors.Control
        lblYubinNoJ.Cursor = System.Windows.Forms.Cursors.Default
        lblYubinNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblYubinNoJ.ForeColor = System.Drawing.Color.Blue
        lblYubinNoJ.Location = New System.Drawing.Point(34, 64)
        lblYubinNoJ.Name = "lblYubinNoJ"
        lblYubinNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblYubinNoJ.Size = New System.Drawing.Size(63, 13)
        lblYubinNoJ.TabIndex = 153
        lblYubinNoJ.Text = "郵便番号"
        lblTelNoJ.AutoSize = True
        lblTelNoJ.BackColor = System.Drawing.SystemColors.Control
        lblTelNoJ.Cursor = System.Windows.Forms.Cursors.Default
        lblTelNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTelNoJ.ForeColor = System.Drawing.Color.Blue
        lblTelNoJ.Location = New System.Drawing.Point(387, 64)
        lblTelNoJ.Name = "lblTelNoJ"
        lblTelNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTelNoJ.Size = New System.Drawing.Size(63, 13)
        lblTelNoJ.TabIndex = 152
        lblTelNoJ.Text = "電話番号"
        lblJyusyoKjJ.AutoSize = True
        lblJyusyoKjJ.BackColor = System.Drawing.SystemColors.Control
        lblJyusyoKjJ.Cursor = System.Windows.Forms.Cursors.Default
        lblJyusyoKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJyusyoKjJ.ForeColor = System.Drawing.Color.Blue
        lblJyusyoKjJ.Location = New System.Drawing.Point(34, 111)
        lblJyusyoKjJ.Name = "lblJyusyoKjJ"
        lblJyusyoKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblJyusyoKjJ.Size = New System.Drawing.Size(91, 13)
        lblJyusyoKjJ.TabIndex = 151
        lblJyusyoKjJ.Text = "住所（漢字）"
        lblMeisyouKjJ.AutoSize = True
        lblMeisyouKjJ.BackColor = System.Drawing.SystemColors.Control
        lblMeisyouKjJ.Cursor = System.Windows.Forms.Cursors.Default
        lblMeisyouKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMeisyouKjJ.ForeColor = System.Drawing.Color.Blue
        lblMeisyouKjJ.Location = New System.Drawing.Point(34, 41)
        lblMeisyouKjJ.Name = "lblMeisyouKjJ"
        lblMeisyouKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblMeisyouKjJ.Size = New System.Drawing.Size(91, 13)
        lblMeisyouKjJ.TabIndex = 148
        lblMeisyouKjJ.Text = "名称（漢字）"
        lblMeisyouKnJ.AutoSize = True
        lblMeisyouKnJ.BackColor = System.Drawing.SystemColors.Control
        lblMeisyouKnJ.Cursor = System.Windows.Forms.Cursors.Default
        lblMeisyouKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMeisyouKnJ.ForeColor = System.Drawing.SystemColors.ControlText
        lblMeisyouKnJ.Location = New System.Drawing.Point(34, 17)
        lblMeisyouKnJ.Name = "lblMeisyouKnJ"
        lblMeisyouKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblMeisyouKnJ.Size = New System.Drawing.Size(91, 13)
        lblMeisyouKnJ.TabIndex = 147
        lblMeisyouKnJ.Text = "名称（カナ）"
        lblFaxNoJ.AutoSize = True
        lblFaxNoJ.BackColor = System.Drawing.SystemColors.Control
        lblFaxNoJ.Cursor = System.Windows.Forms.Cursors.Default
        lblFaxNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFaxNoJ.ForeColor = System.Drawing.SystemColors.ControlText
        lblFaxNoJ.Location = New System.Drawing.Point(678, 63)
        lblFaxNoJ.Name = "lblFaxNoJ"
        lblFaxNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblFaxNoJ.Size = New System.Drawing.Size(77, 13)
        lblFaxNoJ.TabIndex = 146
        lblFaxNoJ.Text = "ＦＡＸ番号"
        lblJyusyoKnJ.AutoSize = True
        lblJyusyoKnJ.BackColor = System.Drawing.SystemColors.Control
        lblJyusyoKnJ.Cursor = System.Windows.Forms.Cursors.Default
        lblJyusyoKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJyusyoKnJ.ForeColor = System.Drawing.SystemColors.ControlText
        lblJyusyoKnJ.Location = New System.Drawing.Point(34, 87)
        lblJyusyoKnJ.Name = "lblJyusyoKnJ"
        lblJyusyoKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblJyusyoKnJ.Size = New System.Drawing.Size(91, 13)
        lblJyusyoKnJ.TabIndex = 145
        lblJyusyoKnJ.Text = "住所（カナ）"
        _tabView_TabPage1.BackColor = System.Drawing.Color.Transparent
        _tabView_TabPage1.Controls.Add(KksktsHelpButton)
        _tabView_TabPage1.Controls.Add(cmdShisetuKBNHelp)
        _tabView_TabPage1.Controls.Add(cmdTeiinKBNHelp)
        _tabView_TabPage1.Controls.Add(txtTeiinKBN)
        _tabView_TabPage1.Controls.Add(txtShisetuKBN)
        _tabView_TabPage1.Controls.Add(SelfCareLabel2)
        _tabView_TabPage1.Controls.Add(JmkSumComboBox)
        _tabView_TabPage1.Controls.Add(TtgKanwaComboBox)
        _tabView_TabPage1.Controls.Add(MealComboBox2)
        _tabView_TabPage1.Controls.Add(JmkSumLabel)
        _tabView_TabPage1.Controls.Add(CyoukaComboBox)
        _tabView_TabPage1.Controls.Add(MealComboBox1)
        _tabView_TabPage1.Controls.Add(lblTTGKanwaUM)
        _tabView_TabPage1.Controls.Add(MealLabel2)
        _tabView_TabPage1.Controls.Add(CyoukaLabel)
        _tabView_TabPage1.Controls.Add(MealLabel1)
        _tabView_TabPage1.Controls.Add(KksktsLabel)
        _tabView_TabPage1.Controls.Add(Label5)
        _tabView_TabPage1.Controls.Add(KyuhouNumber)
        _tabView_TabPage1.Controls.Add(gcnNSin)
        _tabView_TabPage1.Controls.Add(StsssnComboBox)
        _tabView_TabPage1.Controls.Add(SelfCareComboBox2)
        _tabView_TabPage1.Controls.Add(SkgsdComboBox)
        _tabView_TabPage1.Controls.Add(StssscComboBox)
        _tabView_TabPage1.Controls.Add(NutritionComboBox)
        _tabView_TabPage1.Controls.Add(cmbSkiboktUM)
        _tabView_TabPage1.Controls.Add(StsssComboBox)
        _tabView_TabPage1.Controls.Add(SelfCareComboBox1)
        _tabView_TabPage1.Controls.Add(KksktsComboBox)
        _tabView_TabPage1.Controls.Add(SfsjbsComboBox)
        _tabView_TabPage1.Controls.Add(JcsssComboBox)
        _tabView_TabPage1.Controls.Add(StssssLabel)
        _tabView_TabPage1.Controls.Add(StssscLabel)
        _tabView_TabPage1.Controls.Add(NutritionLabel)
        _tabView_TabPage1.Controls.Add(SkgsdLabel)
        _tabView_TabPage1.Controls.Add(JcsssLabel)
        _tabView_TabPage1.Controls.Add(StsssnLabel)
        _tabView_TabPage1.Controls.Add(SfsjbsLabel)
        _tabView_TabPage1.Controls.Add(SelfCareLabel1)
        _tabView_TabPage1.Controls.Add(lblTeiinKBN)
        _tabView_TabPage1.Controls.Add(lblNSin)
        _tabView_TabPage1.Controls.Add(lblSkiboktUM)
        _tabView_TabPage1.Controls.Add(KyuhouLabel)
        _tabView_TabPage1.Controls.Add(lblShisetuKBN)
        _tabView_TabPage1.Location = New System.Drawing.Point(4, 22)
        _tabView_TabPage1.Name = "_tabView_TabPage1"
        _tabView_TabPage1.Size = New System.Drawing.Size(982, 432)
        _tabView_TabPage1.TabIndex = 1
        _tabView_TabPage1.Text = "提示事項(1)"
        _tabView_TabPage1.UseVisualStyleBackColor = True
        KksktsHelpButton.BackColor = System.Drawing.SystemColors.Control
        KksktsHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        KksktsHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        KksktsHelpButton.Location = New System.Drawing.Point(742, 150)
        KksktsHelpButton.Name = "cmdKksktsUMHelp"
        KksktsHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        KksktsHelpButton.Size = New System.Drawing.Size(32, 20)
        KksktsHelpButton.TabIndex = 42
        KksktsHelpButton.Text = "？"
        KksktsHelpButton.UseVisualStyleBackColor = False
        cmdShisetuKBNHelp.BackColor = System.Drawing.SystemColors.Control
        cmdShisetuKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        cmdShisetuKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        cmdShisetuKBNHelp.Location = New System.Drawing.Point(259, 21)
        cmdShisetuKBNHelp.Name = "cmdShisetuKBNHelp"
        cmdShisetuKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdShisetuKBNHelp.Size = New System.Drawing.Size(32, 20)
        cmdShisetuKBNHelp.TabIndex = 31
        cmdShisetuKBNHelp.Text = "？"
        cmdShisetuKBNHelp.UseVisualStyleBackColor = False
        cmdTeiinKBNHelp.BackColor = System.Drawing.SystemColors.Control
        cmdTeiinKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        cmdTeiinKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        cmdTeiinKBNHelp.Location = New System.Drawing.Point(742, 21)
        cmdTeiinKBNHelp.Name = "cmdTeiinKBNHelp"
        cmdTeiinKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdTeiinKBNHelp.Size = New System.Drawing.Size(32, 20)
        cmdTeiinKBNHelp.TabIndex = 33
        cmdTeiinKBNHelp.Text = "？"
        cmdTeiinKBNHelp.UseVisualStyleBackColor = False
        txtTeiinKBN.AcceptsReturn = True
        txtTeiinKBN.BackColor = System.Drawing.SystemColors.Window
        txtTeiinKBN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtTeiinKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtTeiinKBN.ForeColor = System.Drawing.SystemColors.WindowText
        txtTeiinKBN.ImeMode = System.Windows.Forms.ImeMode.Off
        txtTeiinKBN.Location = New System.Drawing.Point(781, 21)
        txtTeiinKBN.MaxLength = 2
        txtTeiinKBN.Name = "txtTeiinKBN"
        txtTeiinKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtTeiinKBN.Size = New System.Drawing.Size(154, 20)
        txtTeiinKBN.TabIndex = 34
        txtShisetuKBN.AcceptsReturn = True
        txtShisetuKBN.BackColor = System.Drawing.SystemColors.Window
        txtShisetuKBN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtShisetuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShisetuKBN.ForeColor = System.Drawing.SystemColors.WindowText
        txtShisetuKBN.ImeMode = System.Windows.Forms.ImeMode.Off
        txtShisetuKBN.Location = New System.Drawing.Point(298, 22)
        txtShisetuKBN.MaxLength = 2
        txtShisetuKBN.Name = "txtShisetuKBN"
        txtShisetuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtShisetuKBN.Size = New System.Drawing.Size(154, 20)
        txtShisetuKBN.TabIndex = 32
        SelfCareLabel2.AutoSize = True
        SelfCareLabel2.BackColor = System.Drawing.SystemColors.Control
        SelfCareLabel2.Cursor = System.Windows.Forms.Cursors.Default
        SelfCareLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SelfCareLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        SelfCareLabel2.Location = New System.Drawing.Point(44, 262)
        SelfCareLabel2.Name = "lblJikatuUM2"
        SelfCareLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        SelfCareLabel2.Size = New System.Drawing.Size(175, 13)
        SelfCareLabel2.TabIndex = 213
        SelfCareLabel2.Text = "自活訓練加算（Ⅱ）の有無"
        JmkSumComboBox.BackColor = System.Drawing.SystemColors.Window
        JmkSumComboBox.Cursor = System.Windows.Forms.Cursors.Default
        JmkSumComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JmkSumComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        JmkSumComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        JmkSumComboBox.Location = New System.Drawing.Point(781, 288)
        JmkSumComboBox.Name = "cmbJMKSUM"
        JmkSumComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        JmkSumComboBox.Size = New System.Drawing.Size(154, 21)
        JmkSumComboBox.TabIndex = 51
        TtgKanwaComboBox.BackColor = System.Drawing.SystemColors.Window
        TtgKanwaComboBox.Cursor = System.Windows.Forms.Cursors.Default
        TtgKanwaComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TtgKanwaComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        TtgKanwaComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        TtgKanwaComboBox.Location = New System.Drawing.Point(781, 318)
        TtgKanwaComboBox.Name = "cmbTTGKanwaUM"
        TtgKanwaComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        TtgKanwaComboBox.Size = New System.Drawing.Size(154, 21)
        TtgKanwaComboBox.TabIndex = 53
        MealComboBox2.BackColor = System.Drawing.SystemColors.Window
        MealComboBox2.Cursor = System.Windows.Forms.Cursors.Default
        MealComboBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MealComboBox2.ForeColor = System.Drawing.SystemColors.WindowText
        MealComboBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        MealComboBox2.Location = New System.Drawing.Point(298, 289)
        MealComboBox2.Name = "cmbTSyokuUM2"
        MealComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        MealComboBox2.Size = New System.Drawing.Size(156, 21)
        MealComboBox2.TabIndex = 50
        JmkSumLabel.AutoSize = True
        JmkSumLabel.BackColor = System.Drawing.SystemColors.Control
        JmkSumLabel.Cursor = System.Windows.Forms.Cursors.Default
        JmkSumLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JmkSumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        JmkSumLabel.Location = New System.Drawing.Point(527, 291)
        JmkSumLabel.Name = "lblJMKSUM"
        JmkSumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        JmkSumLabel.Size = New System.Drawing.Size(203, 13)
        JmkSumLabel.TabIndex = 211
        JmkSumLabel.Text = "重度盲ろうあ児支援加算の有無"
        CyoukaComboBox.BackColor = System.Drawing.SystemColors.Window
        CyoukaComboBox.Cursor = System.Windows.Forms.Cursors.Default
        CyoukaComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CyoukaComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        CyoukaComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        CyoukaComboBox.Location = New System.Drawing.Point(298, 319)
        CyoukaComboBox.Name = "cmbTCyoukaUM"
        CyoukaComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        CyoukaComboBox.Size = New System.Drawing.Size(156, 21)
        CyoukaComboBox.TabIndex = 52
        MealComboBox1.BackColor = System.Drawing.SystemColors.Window
        MealComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        MealComboBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MealComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        MealComboBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        MealComboBox1.Location = New System.Drawing.Point(781, 258)
        MealComboBox1.Name = "cmbTSyokuUM1"
        MealComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MealComboBox1.Size = New System.Drawing.Size(154, 21)
        MealComboBox1.TabIndex = 49
        lblTTGKanwaUM.AutoSize = True
        lblTTGKanwaUM.BackColor = System.Drawing.SystemColors.Control
        lblTTGKanwaUM.Cursor = System.Windows.Forms.Cursors.Default
        lblTTGKanwaUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTTGKanwaUM.ForeColor = System.Drawing.SystemColors.ControlText
        lblTTGKanwaUM.Location = New System.Drawing.Point(527, 318)
        lblTTGKanwaUM.Name = "lblTTGKanwaUM"
        lblTTGKanwaUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTTGKanwaUM.Size = New System.Drawing.Size(231, 26)
        lblTTGKanwaUM.TabIndex = 211
        lblTTGKanwaUM.Text = "事業運営安定化事業による助成の" & vbCrLf & "                            有無"
        MealLabel2.AutoSize = True
        MealLabel2.BackColor = System.Drawing.SystemColors.Control
        MealLabel2.Cursor = System.Windows.Forms.Cursors.Default
        MealLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MealLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        MealLabel2.Location = New System.Drawing.Point(44, 292)
        MealLabel2.Name = "lblTSyokuUM2"
        MealLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        MealLabel2.Size = New System.Drawing.Size(203, 13)
        MealLabel2.TabIndex = 211
        MealLabel2.Text = "食事提供体制加算（Ⅱ）の有無"
        CyoukaLabel.AutoSize = True
        CyoukaLabel.BackColor = System.Drawing.SystemColors.Control
        CyoukaLabel.Cursor = System.Windows.Forms.Cursors.Default
        CyoukaLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CyoukaLabel.ForeColor = System.Drawing.SystemColors.ControlText
        CyoukaLabel.Location = New System.Drawing.Point(44, 322)
        CyoukaLabel.Name = "lblTCyoukaUM"
        CyoukaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        CyoukaLabel.Size = New System.Drawing.Size(203, 13)
        CyoukaLabel.TabIndex = 211
        CyoukaLabel.Text = "利用定員超過による減算の有無"
        MealLabel1.AutoSize = True
        MealLabel1.BackColor = System.Drawing.SystemColors.Control
        MealLabel1.Cursor = System.Windows.Forms.Cursors.Default
        MealLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MealLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        MealLabel1.Location = New System.Drawing.Point(527, 261)
        MealLabel1.Name = "lblTSyokuUM1"
        MealLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MealLabel1.Size = New System.Drawing.Size(203, 13)
        MealLabel1.TabIndex = 211
        MealLabel1.Text = "食事提供体制加算（Ⅰ）の有無"
        KksktsLabel.AutoSize = True
        KksktsLabel.BackColor = System.Drawing.SystemColors.Control
        KksktsLabel.Cursor = System.Windows.Forms.Cursors.Default
        KksktsLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        KksktsLabel.ForeColor = System.Drawing.SystemColors.ControlText
        KksktsLabel.Location = New System.Drawing.Point(527, 153)
        KksktsLabel.Name = "lblKksktsUM"
        KksktsLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        KksktsLabel.Size = New System.Drawing.Size(217, 13)
        KksktsLabel.TabIndex = 135
        KksktsLabel.Text = "強度行動障害加算体制整備の有無"
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.SystemColors.Control
        Label5.Cursor = System.Windows.Forms.Cursors.Default
        Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.Location = New System.Drawing.Point(148, 68)
        Label5.Name = "Label5"
        Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label5.Size = New System.Drawing.Size(0, 13)
        Label5.TabIndex = 110
        KyuhouNumber.Fields.IntegerPart.MinDigits = 1
        KyuhouNumber.Location = New System.Drawing.Point(781, 52)
        KyuhouNumber.Name = "gcnKyuhou"
        KyuhouNumber.NegativeColor = System.Drawing.Color.Black
        KyuhouNumber.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton6})
        KyuhouNumber.Size = New System.Drawing.Size(154, 20)
        KyuhouNumber.TabIndex = 36
        DropDownButton6.Name = "DropDownButton6"
        gcnNSin.Fields.IntegerPart.MinDigits = 1
        gcnNSin.Location = New System.Drawing.Point(298, 53)
        gcnNSin.Name = "gcnNSin"
        gcnNSin.NegativeColor = System.Drawing.Color.Black
        gcnNSin.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton4})
        gcnNSin.Size = New System.Drawing.Size(154, 20)
        gcnNSin.TabIndex = 35
        DropDownButton4.Name = "DropDownButton4"
        StsssnComboBox.BackColor = System.Drawing.SystemColors.Window
        StsssnComboBox.Cursor = System.Windows.Forms.Cursors.Default
        StsssnComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        StsssnComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        StsssnComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        StsssnComboBox.Location = New System.Drawing.Point(298, 222)
        StsssnComboBox.Name = "cmbStsssnUM"
        StsssnComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        StsssnComboBox.Size = New System.Drawing.Size(156, 21)
        StsssnComboBox.TabIndex = 46
        SelfCareComboBox2.BackColor = System.Drawing.SystemColors.Window
        SelfCareComboBox2.Cursor = System.Windows.Forms.Cursors.Default
        SelfCareComboBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SelfCareComboBox2.ForeColor = System.Drawing.SystemColors.WindowText
        SelfCareComboBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        SelfCareComboBox2.Location = New System.Drawing.Point(298, 259)
        SelfCareComboBox2.Name = "cmbJikatuUM2"
        SelfCareComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        SelfCareComboBox2.Size = New System.Drawing.Size(156, 21)
        SelfCareComboBox2.TabIndex = 48
        SkgsdComboBox.BackColor = System.Drawing.SystemColors.Window
        SkgsdComboBox.Cursor = System.Windows.Forms.Cursors.Default
        SkgsdComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SkgsdComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        SkgsdComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        SkgsdComboBox.Location = New System.Drawing.Point(781, 82)
        SkgsdComboBox.Name = "cmbSkgsdUM"
        SkgsdComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        SkgsdComboBox.Size = New System.Drawing.Size(154, 21)
        SkgsdComboBox.TabIndex = 38
        StssscComboBox.BackColor = System.Drawing.SystemColors.Window
        StssscComboBox.Cursor = System.Windows.Forms.Cursors.Default
        StssscComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        StssscComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        StssscComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        StssscComboBox.Location = New System.Drawing.Point(298, 186)
        StssscComboBox.Name = "cmbStssscUM"
        StssscComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        StssscComboBox.Size = New System.Drawing.Size(156, 21)
        StssscComboBox.TabIndex = 44
        NutritionComboBox.BackColor = System.Drawing.SystemColors.Window
        NutritionComboBox.Cursor = System.Windows.Forms.Cursors.Default
        NutritionComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        NutritionComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        NutritionComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        NutritionComboBox.Location = New System.Drawing.Point(298, 83)
        NutritionComboBox.Name = "cmbEiyoKJ"
        NutritionComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        NutritionComboBox.Size = New System.Drawing.Size(156, 21)
        NutritionComboBox.TabIndex = 37
    End Sub

End Class
