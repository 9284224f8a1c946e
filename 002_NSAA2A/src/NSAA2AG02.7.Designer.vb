Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DateYearField8 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField15 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField9 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField16 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField9 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField17 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField9 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField18 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField10 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField19 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField11 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField20 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField10 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField21 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField12 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField22 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField13 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField23 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField11 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField24 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField14 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField25 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField15 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField26 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField12 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField27 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField16 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField28 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField17 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField29 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField13 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField30 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.gcdSroFtanStYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdSroFtanStYMD.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
        DateLiteralField16.Text = "年"
        DateLiteralField17.Text = "月"
        DateLiteralField18.Text = "日"
        Me.gcdSroFtanStYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField8, DateLiteralField15, DateYearField9, DateLiteralField16, DateMonthField9, DateLiteralField17, DateDayField9, DateLiteralField18})
        Me.gcdSroFtanStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSroFtanStYMD.Location = New System.Drawing.Point(238, 292)
        Me.gcdSroFtanStYMD.Name = "gcdSroFtanStYMD"
        Me.gcdSroFtanStYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton12})
        Me.gcdSroFtanStYMD.Size = New System.Drawing.Size(157, 21)
        Me.gcdSroFtanStYMD.TabIndex = 95
        Me.gcdSroFtanStYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Recursive
        Me.gcdSroFtanStYMD.Value = Nothing
        Me.DropDownButton12.Name = "DropDownButton12"
        '
        'lblSroFtanStYMD
        '
        Me.lblSroFtanStYMD.AutoSize = True
        Me.lblSroFtanStYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSroFtanStYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSroFtanStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSroFtanStYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSroFtanStYMD.Location = New System.Drawing.Point(46, 290)
        Me.lblSroFtanStYMD.Name = "lblSroFtanStYMD"
        Me.lblSroFtanStYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSroFtanStYMD.Size = New System.Drawing.Size(161, 26)
        Me.lblSroFtanStYMD.TabIndex = 221
        Me.lblSroFtanStYMD.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        減免開始年月日"
        '
        'cmbSroFtanGUM
        '
        Me.cmbSroFtanGUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSroFtanGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSroFtanGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSroFtanGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSroFtanGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSroFtanGUM.Location = New System.Drawing.Point(238, 261)
        Me.cmbSroFtanGUM.Name = "cmbSroFtanGUM"
        Me.cmbSroFtanGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSroFtanGUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSroFtanGUM.TabIndex = 94
        '
        'lblSroFtanGUM
        '
        Me.lblSroFtanGUM.AutoSize = True
        Me.lblSroFtanGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSroFtanGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSroFtanGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSroFtanGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSroFtanGUM.Location = New System.Drawing.Point(46, 257)
        Me.lblSroFtanGUM.Name = "lblSroFtanGUM"
        Me.lblSroFtanGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSroFtanGUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSroFtanGUM.TabIndex = 219
        Me.lblSroFtanGUM.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        減免申し出有無"
        '
        'gcdRNTTaiSt4YM
        '
        Me.gcdRNTTaiSt4YM.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Wareki
        Me.gcdRNTTaiSt4YM.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdRNTTaiSt4YM.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Dotted)
        Me.gcdRNTTaiSt4YM.DropDownCalendar.UseHeaderFormat = True
        Me.gcdRNTTaiSt4YM.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField20.Text = "年"
        DateLiteralField21.Text = "月"
        Me.gcdRNTTaiSt4YM.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField10, DateLiteralField19, DateYearField11, DateLiteralField20, DateMonthField10, DateLiteralField21})
        Me.gcdRNTTaiSt4YM.Location = New System.Drawing.Point(238, 225)
        Me.gcdRNTTaiSt4YM.Name = "gcdRNTTaiSt4YM"
        Me.gcdRNTTaiSt4YM.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton10})
        Me.gcdRNTTaiSt4YM.Size = New System.Drawing.Size(157, 21)
        Me.gcdRNTTaiSt4YM.TabIndex = 92
        Me.gcdRNTTaiSt4YM.Value = Nothing
        Me.DropDownButton10.Name = "DropDownButton10"
        '
        'lblRNTTaiSt4YM
        '
        Me.lblRNTTaiSt4YM.AutoSize = True
        Me.lblRNTTaiSt4YM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRNTTaiSt4YM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRNTTaiSt4YM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRNTTaiSt4YM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRNTTaiSt4YM.Location = New System.Drawing.Point(46, 221)
        Me.lblRNTTaiSt4YM.Name = "lblRNTTaiSt4YM"
        Me.lblRNTTaiSt4YM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRNTTaiSt4YM.Size = New System.Drawing.Size(168, 26)
        Me.lblRNTTaiSt4YM.TabIndex = 215
        Me.lblRNTTaiSt4YM.Text = "利用日数特例対象期間４" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               （開始）"
        '
        'gcdRNTTaiSt3YM
        '
        Me.gcdRNTTaiSt3YM.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Wareki
        Me.gcdRNTTaiSt3YM.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdRNTTaiSt3YM.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Dotted)
        Me.gcdRNTTaiSt3YM.DropDownCalendar.UseHeaderFormat = True
        Me.gcdRNTTaiSt3YM.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField23.Text = "年"
        DateLiteralField24.Text = "月"
        Me.gcdRNTTaiSt3YM.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField12, DateLiteralField22, DateYearField13, DateLiteralField23, DateMonthField11, DateLiteralField24})
        Me.gcdRNTTaiSt3YM.Location = New System.Drawing.Point(238, 189)
        Me.gcdRNTTaiSt3YM.Name = "gcdRNTTaiSt3YM"
        Me.gcdRNTTaiSt3YM.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton11})
        Me.gcdRNTTaiSt3YM.Size = New System.Drawing.Size(157, 21)
        Me.gcdRNTTaiSt3YM.TabIndex = 90
        Me.gcdRNTTaiSt3YM.Value = Nothing
        Me.DropDownButton11.Name = "DropDownButton11"
        '
        'lblRNTTaiSt3YM
        '
        Me.lblRNTTaiSt3YM.AutoSize = True
        Me.lblRNTTaiSt3YM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRNTTaiSt3YM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRNTTaiSt3YM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRNTTaiSt3YM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRNTTaiSt3YM.Location = New System.Drawing.Point(46, 185)
        Me.lblRNTTaiSt3YM.Name = "lblRNTTaiSt3YM"
        Me.lblRNTTaiSt3YM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRNTTaiSt3YM.Size = New System.Drawing.Size(168, 26)
        Me.lblRNTTaiSt3YM.TabIndex = 212
        Me.lblRNTTaiSt3YM.Text = "利用日数特例対象期間３" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               （開始）"
        '
        'gcdRNTTaiSt2YM
        '
        Me.gcdRNTTaiSt2YM.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Wareki
        Me.gcdRNTTaiSt2YM.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdRNTTaiSt2YM.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Dotted)
        Me.gcdRNTTaiSt2YM.DropDownCalendar.UseHeaderFormat = True
        Me.gcdRNTTaiSt2YM.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField26.Text = "年"
        DateLiteralField27.Text = "月"
        Me.gcdRNTTaiSt2YM.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField14, DateLiteralField25, DateYearField15, DateLiteralField26, DateMonthField12, DateLiteralField27})
        Me.gcdRNTTaiSt2YM.Location = New System.Drawing.Point(238, 153)
        Me.gcdRNTTaiSt2YM.Name = "gcdRNTTaiSt2YM"
        Me.gcdRNTTaiSt2YM.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton9})
        Me.gcdRNTTaiSt2YM.Size = New System.Drawing.Size(157, 21)
        Me.gcdRNTTaiSt2YM.TabIndex = 88
        Me.gcdRNTTaiSt2YM.Value = Nothing
        Me.DropDownButton9.Name = "DropDownButton9"
        '
        'lblRNTTaiSt2YM
        '
        Me.lblRNTTaiSt2YM.AutoSize = True
        Me.lblRNTTaiSt2YM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRNTTaiSt2YM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRNTTaiSt2YM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRNTTaiSt2YM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRNTTaiSt2YM.Location = New System.Drawing.Point(46, 149)
        Me.lblRNTTaiSt2YM.Name = "lblRNTTaiSt2YM"
        Me.lblRNTTaiSt2YM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRNTTaiSt2YM.Size = New System.Drawing.Size(168, 26)
        Me.lblRNTTaiSt2YM.TabIndex = 209
        Me.lblRNTTaiSt2YM.Text = "利用日数特例対象期間２" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               （開始）"
        '
        'gcdRNTTaiSt1YM
        '
        Me.gcdRNTTaiSt1YM.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Wareki
        Me.gcdRNTTaiSt1YM.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdRNTTaiSt1YM.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Dotted)
        Me.gcdRNTTaiSt1YM.DropDownCalendar.UseHeaderFormat = True
        Me.gcdRNTTaiSt1YM.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField29.Text = "年"
        DateLiteralField30.Text = "月"
        Me.gcdRNTTaiSt1YM.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField16, DateLiteralField28, DateYearField17, DateLiteralField29, DateMonthField13, DateLiteralField30})
        Me.gcdRNTTaiSt1YM.Location = New System.Drawing.Point(238, 117)
        Me.gcdRNTTaiSt1YM.Name = "gcdRNTTaiSt1YM"
        Me.gcdRNTTaiSt1YM.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton7})
        Me.gcdRNTTaiSt1YM.Size = New System.Drawing.Size(157, 21)
        Me.gcdRNTTaiSt1YM.TabIndex = 86
        Me.gcdRNTTaiSt1YM.Value = Nothing
        Me.DropDownButton7.Name = "DropDownButton7"
        '
        'cmbTTGKanwaUM
        '
        Me.cmbTTGKanwaUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTTGKanwaUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTTGKanwaUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTTGKanwaUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTTGKanwaUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTTGKanwaUM.Location = New System.Drawing.Point(238, 355)
        Me.cmbTTGKanwaUM.Name = "cmbTTGKanwaUM"
        Me.cmbTTGKanwaUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTTGKanwaUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbTTGKanwaUM.TabIndex = 98
        '
        'cmbRNTTodokeUM
        '
        Me.cmbRNTTodokeUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRNTTodokeUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbRNTTodokeUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbRNTTodokeUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbRNTTodokeUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbRNTTodokeUM.Location = New System.Drawing.Point(238, 87)
        Me.cmbRNTTodokeUM.Name = "cmbRNTTodokeUM"
        Me.cmbRNTTodokeUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbRNTTodokeUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbRNTTodokeUM.TabIndex = 85
        '
        'lblTTGKanwaUM
        '
        Me.lblTTGKanwaUM.AutoSize = True
        Me.lblTTGKanwaUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTTGKanwaUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTTGKanwaUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTTGKanwaUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTTGKanwaUM.Location = New System.Drawing.Point(46, 350)
        Me.lblTTGKanwaUM.Name = "lblTTGKanwaUM"
        Me.lblTTGKanwaUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTTGKanwaUM.Size = New System.Drawing.Size(161, 26)
        Me.lblTTGKanwaUM.TabIndex = 192
        Me.lblTTGKanwaUM.Text = "事業運営安定化事業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      による助成の有無"
        '
        'lblRNTTaiSt1YM
        '
        Me.lblRNTTaiSt1YM.AutoSize = True
        Me.lblRNTTaiSt1YM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRNTTaiSt1YM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRNTTaiSt1YM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRNTTaiSt1YM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRNTTaiSt1YM.Location = New System.Drawing.Point(46, 112)
        Me.lblRNTTaiSt1YM.Name = "lblRNTTaiSt1YM"
        Me.lblRNTTaiSt1YM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRNTTaiSt1YM.Size = New System.Drawing.Size(168, 26)
        Me.lblRNTTaiSt1YM.TabIndex = 188
        Me.lblRNTTaiSt1YM.Text = "利用日数特例対象期間１" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               （開始）"
        '
        'lblRNTTodokeUM
        '
        Me.lblRNTTodokeUM.AutoSize = True
        Me.lblRNTTodokeUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRNTTodokeUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRNTTodokeUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRNTTodokeUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRNTTodokeUM.Location = New System.Drawing.Point(46, 90)
        Me.lblRNTTodokeUM.Name = "lblRNTTodokeUM"
        Me.lblRNTTodokeUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRNTTodokeUM.Size = New System.Drawing.Size(147, 13)
        Me.lblRNTTodokeUM.TabIndex = 185
        Me.lblRNTTodokeUM.Text = "利用日数特例届出有無"
        '
        '_tabView_TabPage3
        '
        Me._tabView_TabPage3.BackColor = System.Drawing.Color.Transparent
        Me._tabView_TabPage3.Controls.Add(Me.cmdJinHaiTKUMHelp)
        Me._tabView_TabPage3.Controls.Add(Me.cmdTJKKBNHelp)
        Me._tabView_TabPage3.Controls.Add(Me.cmdFSSHUMHelp)
        Me._tabView_TabPage3.Controls.Add(Me.cmbCIkoTKKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbJinHaiTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblCIkoTKKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblJinHaiTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSikaSSenHUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbYakHaiTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSikaSSenHUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblYakHaiTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbJSTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblJSTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbKSEYSTRSU)
        Me._tabView_TabPage3.Controls.Add(Me.lblKSEYSTRSU)
        Me._tabView_TabPage3.Controls.Add(Me.cmbKSEYSTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblKSEYSTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbMKTSHKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblMKTSHKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSSKKSKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSSKKSKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSISTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSISTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbTSSKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblTSSKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSSTJKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSSTJKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbRTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbHKRKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblFSSHUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblRTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblHKRKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSKKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSKKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbTJKKBN)
        Me._tabView_TabPage3.Controls.Add(Me.lblTJKKBN)
        Me._tabView_TabPage3.Controls.Add(Me.txtFSSHUM)
        Me._tabView_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage3.Name = "_tabView_TabPage3"
        Me._tabView_TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage3.Size = New System.Drawing.Size(982, 420)
        Me._tabView_TabPage3.TabIndex = 4
        Me._tabView_TabPage3.Text = "提示事項(3)"
        Me._tabView_TabPage3.UseVisualStyleBackColor = True
        '
        'cmdJinHaiTKUMHelp
        '
        Me.cmdJinHaiTKUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdJinHaiTKUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdJinHaiTKUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdJinHaiTKUMHelp.Location = New System.Drawing.Point(703, 280)
        Me.cmdJinHaiTKUMHelp.Name = "cmdJinHaiTKUMHelp"
        Me.cmdJinHaiTKUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdJinHaiTKUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdJinHaiTKUMHelp.TabIndex = 118
        Me.cmdJinHaiTKUMHelp.Text = "？"
        Me.cmdJinHaiTKUMHelp.UseVisualStyleBackColor = False
        '
        'cmdTJKKBNHelp
        '
        Me.cmdTJKKBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTJKKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTJKKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTJKKBNHelp.Location = New System.Drawing.Point(703, 58)
        Me.cmdTJKKBNHelp.Name = "cmdTJKKBNHelp"
        Me.cmdTJKKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTJKKBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdTJKKBNHelp.TabIndex = 105
        Me.cmdTJKKBNHelp.Text = "？"
        Me.cmdTJKKBNHelp.UseVisualStyleBackColor = False
        '
        'cmdFSSHUMHelp
        '
        Me.cmdFSSHUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFSSHUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFSSHUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFSSHUMHelp.Location = New System.Drawing.Point(703, 24)
        Me.cmdFSSHUMHelp.Name = "cmdFSSHUMHelp"
        Me.cmdFSSHUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFSSHUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdFSSHUMHelp.TabIndex = 102
        Me.cmdFSSHUMHelp.Text = "？"
        Me.cmdFSSHUMHelp.UseVisualStyleBackColor = False
        '
        'cmbCIkoTKKUM
        '
        Me.cmbCIkoTKKUM.FormattingEnabled = True
        Me.cmbCIkoTKKUM.Location = New System.Drawing.Point(738, 315)
        Me.cmbCIkoTKKUM.Name = "cmbCIkoTKKUM"
        Me.cmbCIkoTKKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCIkoTKKUM.TabIndex = 121
        '
        'cmbJinHaiTKUM
        '
        Me.cmbJinHaiTKUM.FormattingEnabled = True
        Me.cmbJinHaiTKUM.Location = New System.Drawing.Point(738, 280)
        Me.cmbJinHaiTKUM.Name = "cmbJinHaiTKUM"
        Me.cmbJinHaiTKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJinHaiTKUM.TabIndex = 119
        '
        'lblCIkoTKKUM
        '
        Me.lblCIkoTKKUM.AutoSize = True
        Me.lblCIkoTKKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCIkoTKKUM.Location = New System.Drawing.Point(540, 310)
        Me.lblCIkoTKKUM.Name = "lblCIkoTKKUM"
        Me.lblCIkoTKKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblCIkoTKKUM.TabIndex = 292
        Me.lblCIkoTKKUM.Text = "地域移行支援体制強化" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　    加算の有無"
        '
        'lblJinHaiTKUM
        '
        Me.lblJinHaiTKUM.AutoSize = True
        Me.lblJinHaiTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJinHaiTKUM.Location = New System.Drawing.Point(540, 282)
        Me.lblJinHaiTKUM.Name = "lblJinHaiTKUM"
        Me.lblJinHaiTKUM.Size = New System.Drawing.Size(161, 13)
        Me.lblJinHaiTKUM.TabIndex = 291
        Me.lblJinHaiTKUM.Text = "人員配置体制加算の有無"
        '
        'cmbSikaSSenHUM
        '
        Me.cmbSikaSSenHUM.FormattingEnabled = True
        Me.cmbSikaSSenHUM.Location = New System.Drawing.Point(255, 347)
        Me.cmbSikaSSenHUM.Name = "cmbSikaSSenHUM"
        Me.cmbSikaSSenHUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSikaSSenHUM.TabIndex = 122
        '
        'cmbYakHaiTKUM
        '
        Me.cmbYakHaiTKUM.FormattingEnabled = True
        Me.cmbYakHaiTKUM.Location = New System.Drawing.Point(255, 315)
        Me.cmbYakHaiTKUM.Name = "cmbYakHaiTKUM"
        Me.cmbYakHaiTKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbYakHaiTKUM.TabIndex = 120
        '
        'lblSikaSSenHUM
        '
        Me.lblSikaSSenHUM.AutoSize = True
        Me.lblSikaSSenHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSikaSSenHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSikaSSenHUM.Location = New System.Drawing.Point(47, 342)
        Me.lblSikaSSenHUM.Name = "lblSikaSSenHUM"
        Me.lblSikaSSenHUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSikaSSenHUM.TabIndex = 288
        Me.lblSikaSSenHUM.Text = "視覚障害者専門職員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　    配置の有無"
        '
        'lblYakHaiTKUM
        '
        Me.lblYakHaiTKUM.AutoSize = True
        Me.lblYakHaiTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakHaiTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakHaiTKUM.Location = New System.Drawing.Point(47, 310)
        Me.lblYakHaiTKUM.Name = "lblYakHaiTKUM"
        Me.lblYakHaiTKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblYakHaiTKUM.TabIndex = 287
        Me.lblYakHaiTKUM.Text = "夜勤職員配置体制加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　  有無"
        '
        'cmbJSTKUM
        '
        Me.cmbJSTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSTKUM.Location = New System.Drawing.Point(255, 280)
        Me.cmbJSTKUM.Name = "cmbJSTKUM"
        Me.cmbJSTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSTKUM.Size = New System.Drawing.Size(274, 21)
        Me.cmbJSTKUM.TabIndex = 117
        '
        'lblJSTKUM
        '
        Me.lblJSTKUM.AutoSize = True
        Me.lblJSTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJSTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJSTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJSTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJSTKUM.Location = New System.Drawing.Point(47, 279)
        Me.lblJSTKUM.Name = "lblJSTKUM"
        Me.lblJSTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJSTKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblJSTKUM.TabIndex = 278
        Me.lblJSTKUM.Text = "重度者支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'cmbKSEYSTRSU
        '
        Me.cmbKSEYSTRSU.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSEYSTRSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSEYSTRSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSEYSTRSU.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSEYSTRSU.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSEYSTRSU.Location = New System.Drawing.Point(738, 247)
        Me.cmbKSEYSTRSU.Name = "cmbKSEYSTRSU"
        Me.cmbKSEYSTRSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSEYSTRSU.Size = New System.Drawing.Size(240, 21)
        Me.cmbKSEYSTRSU.TabIndex = 116
        '
        'lblKSEYSTRSU
        '
        Me.lblKSEYSTRSU.AutoSize = True
        Me.lblKSEYSTRSU.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSEYSTRSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSEYSTRSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSEYSTRSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSEYSTRSU.Location = New System.Drawing.Point(540, 242)
        Me.lblKSEYSTRSU.Name = "lblKSEYSTRSU"
        Me.lblKSEYSTRSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSEYSTRSU.Size = New System.Drawing.Size(161, 26)
        Me.lblKSEYSTRSU.TabIndex = 276
        Me.lblKSEYSTRSU.Text = "共同生活援助夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援対象利用者数"
        '
        'cmbKSEYSTKUM
        '
        Me.cmbKSEYSTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSEYSTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSEYSTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSEYSTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSEYSTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSEYSTKUM.Location = New System.Drawing.Point(255, 247)
        Me.cmbKSEYSTKUM.Name = "cmbKSEYSTKUM"
        Me.cmbKSEYSTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSEYSTKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKSEYSTKUM.TabIndex = 115
        '
        'lblKSEYSTKUM
        '
        Me.lblKSEYSTKUM.AutoSize = True
        Me.lblKSEYSTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSEYSTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSEYSTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSEYSTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSEYSTKUM.Location = New System.Drawing.Point(47, 242)
        Me.lblKSEYSTKUM.Name = "lblKSEYSTKUM"
        Me.lblKSEYSTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSEYSTKUM.Size = New System.Drawing.Size(203, 26)
        Me.lblKSEYSTKUM.TabIndex = 274
        Me.lblKSEYSTKUM.Text = "共同生活援助夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援体制加算(Ⅰ)の有無"
        '
        'cmbSTKUM
        '
        Me.cmbSTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSTKUM.Location = New System.Drawing.Point(738, 214)
        Me.cmbSTKUM.Name = "cmbSTKUM"
        Me.cmbSTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSTKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSTKUM.TabIndex = 114
        '
        'lblSTKUM
        '
        Me.lblSTKUM.AutoSize = True
        Me.lblSTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSTKUM.Location = New System.Drawing.Point(540, 216)
        Me.lblSTKUM.Name = "lblSTKUM"
        Me.lblSTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTKUM.Size = New System.Drawing.Size(154, 13)
        Me.lblSTKUM.TabIndex = 272
        Me.lblSTKUM.Text = "小規模定員加算の有無 "
        '
        'cmbTKUM
        '
        Me.cmbTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTKUM.Location = New System.Drawing.Point(255, 213)
        Me.cmbTKUM.Name = "cmbTKUM"
        Me.cmbTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbTKUM.TabIndex = 113
        '
        'lblTKUM
        '
        Me.lblTKUM.AutoSize = True
        Me.lblTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTKUM.Location = New System.Drawing.Point(47, 217)
        Me.lblTKUM.Name = "lblTKUM"
        Me.lblTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTKUM.Size = New System.Drawing.Size(119, 13)
        Me.lblTKUM.TabIndex = 270
        Me.lblTKUM.Text = "単独型加算の有無"
        '
        'cmbMKTSHKUM
        '
        Me.cmbMKTSHKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbMKTSHKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbMKTSHKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbMKTSHKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbMKTSHKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbMKTSHKUM.Location = New System.Drawing.Point(738, 183)
        Me.cmbMKTSHKUM.Name = "cmbMKTSHKUM"
        Me.cmbMKTSHKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbMKTSHKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbMKTSHKUM.TabIndex = 112
        '
        'lblMKTSHKUM
        '
        Me.lblMKTSHKUM.AutoSize = True
        Me.lblMKTSHKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblMKTSHKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMKTSHKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKTSHKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMKTSHKUM.Location = New System.Drawing.Point(540, 180)
        Me.lblMKTSHKUM.Name = "lblMKTSHKUM"
        Me.lblMKTSHKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMKTSHKUM.Size = New System.Drawing.Size(168, 26)
        Me.lblMKTSHKUM.TabIndex = 268
        Me.lblMKTSHKUM.Text = "目標工賃達成指導員配置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無 "
        '
        'cmbSSKKSKUM
        '
        Me.cmbSSKKSKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSKKSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSKKSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSKKSKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSKKSKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSKKSKUM.Location = New System.Drawing.Point(255, 183)
        Me.cmbSSKKSKUM.Name = "cmbSSKKSKUM"
        Me.cmbSSKKSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSKKSKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSSKKSKUM.TabIndex = 111
        '
        'lblSSKKSKUM
        '
        Me.lblSSKKSKUM.AutoSize = True
        Me.lblSSKKSKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSKKSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSKKSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSKKSKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSKKSKUM.Location = New System.Drawing.Point(47, 180)
        Me.lblSSKKSKUM.Name = "lblSSKKSKUM"
        Me.lblSSKKSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSKKSKUM.Size = New System.Drawing.Size(168, 26)
        Me.lblSSKKSKUM.TabIndex = 266
        Me.lblSSKKSKUM.Text = "就労支援関係研修修了" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無 "
        '
        'cmbSISTKUM
        '
        Me.cmbSISTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSISTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSISTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSISTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSISTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSISTKUM.Location = New System.Drawing.Point(255, 150)
        Me.cmbSISTKUM.Name = "cmbSISTKUM"
        Me.cmbSISTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSISTKUM.Size = New System.Drawing.Size(326, 21)
        Me.cmbSISTKUM.TabIndex = 110
        '
        'lblSISTKUM
        '
        Me.lblSISTKUM.AutoSize = True
        Me.lblSISTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSISTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSISTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSISTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSISTKUM.Location = New System.Drawing.Point(47, 148)
        Me.lblSISTKUM.Name = "lblSISTKUM"
        Me.lblSISTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSISTKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSISTKUM.TabIndex = 264
        Me.lblSISTKUM.Text = "就労移行支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              加算区分"
        '
        'cmbTSSKUM
        '
        Me.cmbTSSKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTSSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTSSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTSSKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTSSKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTSSKUM.Location = New System.Drawing.Point(738, 119)
        Me.cmbTSSKUM.Name = "cmbTSSKUM"
        Me.cmbTSSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTSSKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbTSSKUM.TabIndex = 109
        '
        'lblTSSKUM
        '
        Me.lblTSSKUM.AutoSize = True
        Me.lblTSSKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTSSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTSSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTSSKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTSSKUM.Location = New System.Drawing.Point(540, 117)
        Me.lblTSSKUM.Name = "lblTSSKUM"
        Me.lblTSSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTSSKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblTSSKUM.TabIndex = 262
        Me.lblTSSKUM.Text = "通勤者生活支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'cmbSSTJKUM
        '
        Me.cmbSSTJKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSTJKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSTJKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSTJKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSTJKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSTJKUM.Location = New System.Drawing.Point(256, 87)
        Me.cmbSSTJKUM.Name = "cmbSSTJKUM"
        Me.cmbSSTJKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSTJKUM.Size = New System.Drawing.Size(430, 21)
        Me.cmbSSTJKUM.TabIndex = 107
        '
        'lblSSTJKUM
        '
        Me.lblSSTJKUM.AutoSize = True
        Me.lblSSTJKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSTJKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSTJKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSTJKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSTJKUM.Location = New System.Drawing.Point(47, 84)
        Me.lblSSTJKUM.Name = "lblSSTJKUM"
        Me.lblSSTJKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSTJKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSSTJKUM.TabIndex = 260
        Me.lblSSTJKUM.Text = "相談支援機能強化型" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            体制の有無"
        '
        'cmbRTKUM
        '
        Me.cmbRTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbRTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbRTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbRTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbRTKUM.Location = New System.Drawing.Point(256, 24)
        Me.cmbRTKUM.Name = "cmbRTKUM"
        Me.cmbRTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbRTKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbRTKUM.TabIndex = 101
        '
        'cmbHKRKUM
        '
        Me.cmbHKRKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHKRKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHKRKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHKRKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHKRKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHKRKUM.Location = New System.Drawing.Point(256, 57)
        Me.cmbHKRKUM.Name = "cmbHKRKUM"
        Me.cmbHKRKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHKRKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbHKRKUM.TabIndex = 104
        '
        'lblFSSHUM
        '
        Me.lblFSSHUM.AutoSize = True
        Me.lblFSSHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblFSSHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFSSHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFSSHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFSSHUM.Location = New System.Drawing.Point(540, 20)
        Me.lblFSSHUM.Name = "lblFSSHUM"
        Me.lblFSSHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFSSHUM.Size = New System.Drawing.Size(161, 26)
        Me.lblFSSHUM.TabIndex = 258
        Me.lblFSSHUM.Text = "福祉専門職員配置等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'lblRTKUM
        '
        Me.lblRTKUM.AutoSize = True
        Me.lblRTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblRTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRTKUM.Location = New System.Drawing.Point(47, 19)
        Me.lblRTKUM.Name = "lblRTKUM"
        Me.lblRTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRTKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblRTKUM.TabIndex = 256
        Me.lblRTKUM.Text = "リハビリテーション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'lblHKRKUM
        '
        Me.lblHKRKUM.AutoSize = True
        Me.lblHKRKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblHKRKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHKRKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHKRKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHKRKUM.Location = New System.Drawing.Point(47, 52)
        Me.lblHKRKUM.Name = "lblHKRKUM"
        Me.lblHKRKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHKRKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblHKRKUM.TabIndex = 255
        Me.lblHKRKUM.Text = "地域生活移行個別支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　特別加算の有無"
        '
        'cmbSKKUM
        '
        Me.cmbSKKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSKKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSKKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSKKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSKKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSKKUM.Location = New System.Drawing.Point(256, 117)
        Me.cmbSKKUM.Name = "cmbSKKUM"
        Me.cmbSKKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSKKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSKKUM.TabIndex = 108
        '
        'lblSKKUM
        '
        Me.lblSKKUM.AutoSize = True
        Me.lblSKKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKKUM.Location = New System.Drawing.Point(47, 117)
        Me.lblSKKUM.Name = "lblSKKUM"
        Me.lblSKKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKKUM.Size = New System.Drawing.Size(147, 13)
        Me.lblSKKUM.TabIndex = 219
        Me.lblSKKUM.Text = "指導員加配加算の有無"
        '
        'cmbTJKKBN
        '
        Me.cmbTJKKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTJKKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTJKKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTJKKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTJKKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTJKKBN.Location = New System.Drawing.Point(738, 57)
        Me.cmbTJKKBN.Name = "cmbTJKKBN"
        Me.cmbTJKKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTJKKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbTJKKBN.TabIndex = 106
        '
        'lblTJKKBN
        '
        Me.lblTJKKBN.AutoSize = True
        Me.lblTJKKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblTJKKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTJKKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTJKKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTJKKBN.Location = New System.Drawing.Point(540, 59)
        Me.lblTJKKBN.Name = "lblTJKKBN"
        Me.lblTJKKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTJKKBN.Size = New System.Drawing.Size(133, 13)
        Me.lblTJKKBN.TabIndex = 185
    End Sub

End Class
