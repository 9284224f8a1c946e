Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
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
    Me._tabView_TabPage0.Location = New System.Drawing.Point(4, 22)
    Me._tabView_TabPage0.Name = "_tabView_TabPage0"
    Me._tabView_TabPage0.Size = New System.Drawing.Size(982, 420)
    Me._tabView_TabPage0.TabIndex = 0
    Me._tabView_TabPage0.Text = "基本事項"
    Me._tabView_TabPage0.UseVisualStyleBackColor = True
    '
    'GroupBox2
    '
    Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
    Me.GroupBox2.Controls.Add(Me.cmbKJuryoUMK)
    Me.GroupBox2.Controls.Add(Me.lblKJuryoUMK)
    Me.GroupBox2.Controls.Add(Me.gcdKTorokuEdYMDK)
    Me.GroupBox2.Controls.Add(Me.gcdKTorokuStYMDK)
    Me.GroupBox2.Controls.Add(Me.txtTSNoK)
    Me.GroupBox2.Controls.Add(Me.lblKTorokuEdYMDK)
    Me.GroupBox2.Controls.Add(Me.lblKJSCNo)
    Me.GroupBox2.Controls.Add(Me.lblKTorokuStYMDK)
    Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.GroupBox2.Location = New System.Drawing.Point(14, 340)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.GroupBox2.Size = New System.Drawing.Size(933, 71)
    Me.GroupBox2.TabIndex = 23
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "基準該当"
    '
    'cmbKJuryoUMK
    '
    Me.cmbKJuryoUMK.BackColor = System.Drawing.SystemColors.Window
    Me.cmbKJuryoUMK.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbKJuryoUMK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbKJuryoUMK.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbKJuryoUMK.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbKJuryoUMK.Location = New System.Drawing.Point(602, 15)
    Me.cmbKJuryoUMK.Name = "cmbKJuryoUMK"
    Me.cmbKJuryoUMK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbKJuryoUMK.Size = New System.Drawing.Size(148, 21)
    Me.cmbKJuryoUMK.TabIndex = 24
    '
    'lblKJuryoUMK
    '
    Me.lblKJuryoUMK.AutoSize = True
    Me.lblKJuryoUMK.BackColor = System.Drawing.SystemColors.Control
    Me.lblKJuryoUMK.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblKJuryoUMK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKJuryoUMK.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKJuryoUMK.Location = New System.Drawing.Point(484, 18)
    Me.lblKJuryoUMK.Name = "lblKJuryoUMK"
    Me.lblKJuryoUMK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblKJuryoUMK.Size = New System.Drawing.Size(105, 13)
    Me.lblKJuryoUMK.TabIndex = 223
    Me.lblKJuryoUMK.Text = "受領委任の有無"
    '
    'gcdKTorokuEdYMDK
    '
    Me.gcdKTorokuEdYMDK.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcdKTorokuEdYMDK.DropDownCalendar.HeaderFormat = "ggg e年 M月"
    Me.gcdKTorokuEdYMDK.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.None), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), (Global.GrapeCity.Win.Editors.VerticalFlags.Value))
    Me.gcdKTorokuEdYMDK.DropDownCalendar.UseHeaderFormat = True
    Me.gcdKTorokuEdYMDK.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", (Global.GrapeCity.Win.Editors.ReflectTitle.Value), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.FirstWeek Or Global.GrapeCity.Win.Editors.WeekFlags.SecondWeek Or Global.GrapeCity.Win.Editors.WeekFlags.ThirdWeek Or Global.GrapeCity.Win.Editors.WeekFlags.FourthWeek Or Global.GrapeCity.Win.Editors.WeekFlags.FifthWeek Or Global.GrapeCity.Win.Editors.WeekFlags.LastWeek)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", (Global.GrapeCity.Win.Editors.ReflectTitle.Value), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.FirstWeek Or Global.GrapeCity.Win.Editors.WeekFlags.SecondWeek Or Global.GrapeCity.Win.Editors.WeekFlags.ThirdWeek Or Global.GrapeCity.Win.Editors.WeekFlags.FourthWeek Or Global.GrapeCity.Win.Editors.WeekFlags.FifthWeek Or Global.GrapeCity.Win.Editors.WeekFlags.LastWeek)))
    Me.gcdKTorokuEdYMDK.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
    DateLiteralField2.Text = "年"
    DateLiteralField3.Text = "月"
    DateLiteralField4.Text = "日"
    Me.gcdKTorokuEdYMDK.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
    Me.gcdKTorokuEdYMDK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcdKTorokuEdYMDK.Location = New System.Drawing.Point(603, 45)
    Me.gcdKTorokuEdYMDK.Name = "gcdKTorokuEdYMDK"
    Me.gcdKTorokuEdYMDK.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton20})
    Me.gcdKTorokuEdYMDK.Size = New System.Drawing.Size(147, 20)
    Me.gcdKTorokuEdYMDK.TabIndex = 26
    Me.gcdKTorokuEdYMDK.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.NoneRange
    Me.gcdKTorokuEdYMDK.Value = Nothing
    '
    'DropDownButton20
    '
    Me.DropDownButton20.Name = "DropDownButton20"
    '
    'gcdKTorokuStYMDK
    '
    Me.gcdKTorokuStYMDK.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcdKTorokuStYMDK.DropDownCalendar.HeaderFormat = "ggg e年 M月"
    Me.gcdKTorokuStYMDK.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.None), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line((Global.GrapeCity.Win.Editors.LineStyle.Dotted), System.Drawing.SystemColors.GrayText), (Global.GrapeCity.Win.Editors.VerticalFlags.Value))
    Me.gcdKTorokuStYMDK.DropDownCalendar.UseHeaderFormat = True
    Me.gcdKTorokuStYMDK.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", (Global.GrapeCity.Win.Editors.ReflectTitle.Value), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.FirstWeek Or Global.GrapeCity.Win.Editors.WeekFlags.SecondWeek Or Global.GrapeCity.Win.Editors.WeekFlags.ThirdWeek Or Global.GrapeCity.Win.Editors.WeekFlags.FourthWeek Or Global.GrapeCity.Win.Editors.WeekFlags.FifthWeek Or Global.GrapeCity.Win.Editors.WeekFlags.LastWeek)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", (Global.GrapeCity.Win.Editors.ReflectTitle.None), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.None)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", (Global.GrapeCity.Win.Editors.ReflectTitle.Value), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), (Global.GrapeCity.Win.Editors.WeekFlags.FirstWeek Or Global.GrapeCity.Win.Editors.WeekFlags.SecondWeek Or Global.GrapeCity.Win.Editors.WeekFlags.ThirdWeek Or Global.GrapeCity.Win.Editors.WeekFlags.FourthWeek Or Global.GrapeCity.Win.Editors.WeekFlags.FifthWeek Or Global.GrapeCity.Win.Editors.WeekFlags.LastWeek)))
    Me.gcdKTorokuStYMDK.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
    DateLiteralField6.Text = "年"
    DateLiteralField7.Text = "月"
    DateLiteralField8.Text = "日"
    Me.gcdKTorokuStYMDK.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7, DateDayField2, DateLiteralField8})
    Me.gcdKTorokuStYMDK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcdKTorokuStYMDK.Location = New System.Drawing.Point(147, 46)
    Me.gcdKTorokuStYMDK.Name = "gcdKTorokuStYMDK"
    Me.gcdKTorokuStYMDK.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
    Me.gcdKTorokuStYMDK.Size = New System.Drawing.Size(147, 20)
    Me.gcdKTorokuStYMDK.TabIndex = 25
    Me.gcdKTorokuStYMDK.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.NoneRange
    Me.gcdKTorokuStYMDK.Value = Nothing
    '
    'DropDownButton5
    '
    Me.DropDownButton5.Name = "DropDownButton5"
    '
    'txtTSNoK
    '
    Me.txtTSNoK.AcceptsReturn = True
    Me.txtTSNoK.BackColor = System.Drawing.SystemColors.Window
    Me.txtTSNoK.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtTSNoK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtTSNoK.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtTSNoK.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txtTSNoK.Location = New System.Drawing.Point(147, 16)
    Me.txtTSNoK.MaxLength = 6
    Me.txtTSNoK.Name = "txtTSNoK"
    Me.txtTSNoK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtTSNoK.Size = New System.Drawing.Size(147, 20)
    Me.txtTSNoK.TabIndex = 23
    '
    'lblKTorokuEdYMDK
    '
    Me.lblKTorokuEdYMDK.AutoSize = True
    Me.lblKTorokuEdYMDK.BackColor = System.Drawing.SystemColors.Control
    Me.lblKTorokuEdYMDK.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblKTorokuEdYMDK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKTorokuEdYMDK.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKTorokuEdYMDK.Location = New System.Drawing.Point(484, 48)
    Me.lblKTorokuEdYMDK.Name = "lblKTorokuEdYMDK"
    Me.lblKTorokuEdYMDK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblKTorokuEdYMDK.Size = New System.Drawing.Size(105, 13)
    Me.lblKTorokuEdYMDK.TabIndex = 134
    Me.lblKTorokuEdYMDK.Text = "登録終了年月日"
    '
    'lblKJSCNo
    '
    Me.lblKJSCNo.AutoSize = True
    Me.lblKJSCNo.BackColor = System.Drawing.SystemColors.Control
    Me.lblKJSCNo.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblKJSCNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKJSCNo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKJSCNo.Location = New System.Drawing.Point(34, 19)
    Me.lblKJSCNo.Name = "lblKJSCNo"
    Me.lblKJSCNo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblKJSCNo.Size = New System.Drawing.Size(105, 13)
    Me.lblKJSCNo.TabIndex = 133
    Me.lblKJSCNo.Text = "登録市町村番号"
    '
    'lblKTorokuStYMDK
    '
    Me.lblKTorokuStYMDK.AutoSize = True
    Me.lblKTorokuStYMDK.BackColor = System.Drawing.SystemColors.Control
    Me.lblKTorokuStYMDK.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblKTorokuStYMDK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKTorokuStYMDK.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKTorokuStYMDK.Location = New System.Drawing.Point(34, 49)
    Me.lblKTorokuStYMDK.Name = "lblKTorokuStYMDK"
    Me.lblKTorokuStYMDK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblKTorokuStYMDK.Size = New System.Drawing.Size(105, 13)
    Me.lblKTorokuStYMDK.TabIndex = 132
    Me.lblKTorokuStYMDK.Text = "登録開始年月日"
    '
    'fraKanrisya
    '
    Me.fraKanrisya.BackColor = System.Drawing.SystemColors.Control
    Me.fraKanrisya.Controls.Add(Me.gcmYubinNoK)
    Me.fraKanrisya.Controls.Add(Me.txtJyusyoKjK)
    Me.fraKanrisya.Controls.Add(Me.txtJyusyoKnK)
    Me.fraKanrisya.Controls.Add(Me.txtShimeiKjK)
    Me.fraKanrisya.Controls.Add(Me.txtShimeiKnK)
    Me.fraKanrisya.Controls.Add(Me.lblJyusyoKjK)
    Me.fraKanrisya.Controls.Add(Me.lblJyusyoKnK)
    Me.fraKanrisya.Controls.Add(Me.lblPostK)
    Me.fraKanrisya.Controls.Add(Me.lblShimeiKnK)
    Me.fraKanrisya.Controls.Add(Me.lblShimeiKjK)
    Me.fraKanrisya.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.fraKanrisya.ForeColor = System.Drawing.SystemColors.ControlText
    Me.fraKanrisya.Location = New System.Drawing.Point(14, 6)
    Me.fraKanrisya.Name = "fraKanrisya"
    Me.fraKanrisya.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.fraKanrisya.Size = New System.Drawing.Size(933, 131)
    Me.fraKanrisya.TabIndex = 7
    Me.fraKanrisya.TabStop = False
    Me.fraKanrisya.Text = "管理者"
    '
    'gcmYubinNoK
    '
    Me.gcmYubinNoK.AccessibleRole = System.Windows.Forms.AccessibleRole.None
    Me.gcmYubinNoK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcmYubinNoK.Location = New System.Drawing.Point(147, 61)
    Me.gcmYubinNoK.Name = "gcmYubinNoK"
    Me.gcmYubinNoK.Size = New System.Drawing.Size(147, 20)
    Me.gcmYubinNoK.TabIndex = 9
    '
    'txtJyusyoKjK
    '
    Me.txtJyusyoKjK.AcceptsReturn = True
    Me.txtJyusyoKjK.BackColor = System.Drawing.SystemColors.Window
    Me.txtJyusyoKjK.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtJyusyoKjK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJyusyoKjK.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtJyusyoKjK.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txtJyusyoKjK.Location = New System.Drawing.Point(147, 107)
    Me.txtJyusyoKjK.MaxLength = 64
    Me.txtJyusyoKjK.Name = "txtJyusyoKjK"
    GcIme.SetReadingStringOutput(Me.txtJyusyoKjK, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtJyusyoKnK, GrapeCity.Win.Editors.ReadingStringOutputMode.FullWidth, False))
    Me.txtJyusyoKjK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtJyusyoKjK.Size = New System.Drawing.Size(757, 20)
    Me.txtJyusyoKjK.TabIndex = 11
    '
    'txtJyusyoKnK
    '
    Me.txtJyusyoKnK.AcceptsReturn = True
    Me.txtJyusyoKnK.BackColor = System.Drawing.SystemColors.Window
    Me.txtJyusyoKnK.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtJyusyoKnK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJyusyoKnK.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtJyusyoKnK.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
    Me.txtJyusyoKnK.Location = New System.Drawing.Point(147, 84)
    Me.txtJyusyoKnK.MaxLength = 75
    Me.txtJyusyoKnK.Name = "txtJyusyoKnK"
    Me.txtJyusyoKnK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtJyusyoKnK.Size = New System.Drawing.Size(757, 20)
    Me.txtJyusyoKnK.TabIndex = 10
    Me.txtJyusyoKnK.TabStop = False
    '
    'txtShimeiKjK
    '
    Me.txtShimeiKjK.AcceptsReturn = True
    Me.txtShimeiKjK.BackColor = System.Drawing.SystemColors.Window
    Me.txtShimeiKjK.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtShimeiKjK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtShimeiKjK.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtShimeiKjK.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txtShimeiKjK.Location = New System.Drawing.Point(147, 36)
    Me.txtShimeiKjK.MaxLength = 20
    Me.txtShimeiKjK.Name = "txtShimeiKjK"
    GcIme.SetReadingStringOutput(Me.txtShimeiKjK, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtShimeiKnK, GrapeCity.Win.Editors.ReadingStringOutputMode.FullWidth, False))
    Me.txtShimeiKjK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtShimeiKjK.Size = New System.Drawing.Size(757, 20)
    Me.txtShimeiKjK.TabIndex = 8
    '
    'txtShimeiKnK
    '
    Me.txtShimeiKnK.AcceptsReturn = True
    Me.txtShimeiKnK.BackColor = System.Drawing.SystemColors.Window
    Me.txtShimeiKnK.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtShimeiKnK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtShimeiKnK.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtShimeiKnK.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
    Me.txtShimeiKnK.Location = New System.Drawing.Point(147, 12)
    Me.txtShimeiKnK.MaxLength = 25
    Me.txtShimeiKnK.Name = "txtShimeiKnK"
    Me.txtShimeiKnK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtShimeiKnK.Size = New System.Drawing.Size(757, 20)
    Me.txtShimeiKnK.TabIndex = 7
    Me.txtShimeiKnK.TabStop = False
    '
    'lblJyusyoKjK
    '
    Me.lblJyusyoKjK.AutoSize = True
    Me.lblJyusyoKjK.BackColor = System.Drawing.SystemColors.Control
    Me.lblJyusyoKjK.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblJyusyoKjK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJyusyoKjK.ForeColor = System.Drawing.Color.Blue
    Me.lblJyusyoKjK.Location = New System.Drawing.Point(34, 110)
    Me.lblJyusyoKjK.Name = "lblJyusyoKjK"
    Me.lblJyusyoKjK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblJyusyoKjK.Size = New System.Drawing.Size(91, 13)
    Me.lblJyusyoKjK.TabIndex = 150
    Me.lblJyusyoKjK.Text = "住所（漢字）"
    '
    'lblJyusyoKnK
    '
    Me.lblJyusyoKnK.AutoSize = True
    Me.lblJyusyoKnK.BackColor = System.Drawing.SystemColors.Control
    Me.lblJyusyoKnK.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblJyusyoKnK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJyusyoKnK.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblJyusyoKnK.Location = New System.Drawing.Point(34, 87)
    Me.lblJyusyoKnK.Name = "lblJyusyoKnK"
    Me.lblJyusyoKnK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblJyusyoKnK.Size = New System.Drawing.Size(91, 13)
    Me.lblJyusyoKnK.TabIndex = 135
    Me.lblJyusyoKnK.Text = "住所（カナ）"
    '
    'lblPostK
    '
    Me.lblPostK.AutoSize = True
    Me.lblPostK.BackColor = System.Drawing.SystemColors.Control
    Me.lblPostK.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblPostK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblPostK.ForeColor = System.Drawing.Color.Blue
    Me.lblPostK.Location = New System.Drawing.Point(34, 64)
    Me.lblPostK.Name = "lblPostK"
    Me.lblPostK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblPostK.Size = New System.Drawing.Size(63, 13)
    Me.lblPostK.TabIndex = 134
    Me.lblPostK.Text = "郵便番号"
    '
    'lblShimeiKnK
    '
    Me.lblShimeiKnK.AutoSize = True
    Me.lblShimeiKnK.BackColor = System.Drawing.SystemColors.Control
    Me.lblShimeiKnK.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblShimeiKnK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShimeiKnK.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblShimeiKnK.Location = New System.Drawing.Point(34, 16)
    Me.lblShimeiKnK.Name = "lblShimeiKnK"
    Me.lblShimeiKnK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblShimeiKnK.Size = New System.Drawing.Size(91, 13)
    Me.lblShimeiKnK.TabIndex = 133
    Me.lblShimeiKnK.Text = "氏名（カナ）"
    '
    'lblShimeiKjK
    '
    Me.lblShimeiKjK.AutoSize = True
    Me.lblShimeiKjK.BackColor = System.Drawing.SystemColors.Control
    Me.lblShimeiKjK.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblShimeiKjK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShimeiKjK.ForeColor = System.Drawing.Color.Blue
    Me.lblShimeiKjK.Location = New System.Drawing.Point(34, 39)
    Me.lblShimeiKjK.Name = "lblShimeiKjK"
    Me.lblShimeiKjK.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblShimeiKjK.Size = New System.Drawing.Size(91, 13)
    Me.lblShimeiKjK.TabIndex = 132
    Me.lblShimeiKjK.Text = "氏名（漢字）"
    '
    'fraJigyosya
    '
    Me.fraJigyosya.BackColor = System.Drawing.SystemColors.Control
    Me.fraJigyosya.Controls.Add(Me.txtFaxNoJ)
    Me.fraJigyosya.Controls.Add(Me.txtTelNoJ)
    Me.fraJigyosya.Controls.Add(Me.gcmYubinNoJ)
    Me.fraJigyosya.Controls.Add(Me.txtJyusyoKjJ)
    Me.fraJigyosya.Controls.Add(Me.txtMeisyouKnJ)
    Me.fraJigyosya.Controls.Add(Me.txtMeisyouKjJ)
    Me.fraJigyosya.Controls.Add(Me.txtJyusyoKnJ)
    Me.fraJigyosya.Controls.Add(Me.lblYubinNoJ)
    Me.fraJigyosya.Controls.Add(Me.lblTelNoJ)
    Me.fraJigyosya.Controls.Add(Me.lblJyusyoKjJ)
    Me.fraJigyosya.Controls.Add(Me.lblMeisyouKjJ)
    Me.fraJigyosya.Controls.Add(Me.lblMeisyouKnJ)
    Me.fraJigyosya.Controls.Add(Me.lblFaxNoJ)
    Me.fraJigyosya.Controls.Add(Me.lblJyusyoKnJ)
    Me.fraJigyosya.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.fraJigyosya.ForeColor = System.Drawing.SystemColors.ControlText
    Me.fraJigyosya.Location = New System.Drawing.Point(14, 140)
    Me.fraJigyosya.Name = "fraJigyosya"
    Me.fraJigyosya.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.fraJigyosya.Size = New System.Drawing.Size(933, 132)
    Me.fraJigyosya.TabIndex = 12
    Me.fraJigyosya.TabStop = False
    Me.fraJigyosya.Text = "事業所"
    '
    'txtFaxNoJ
    '
    Me.txtFaxNoJ.AcceptsReturn = True
    Me.txtFaxNoJ.BackColor = System.Drawing.SystemColors.Window
    Me.txtFaxNoJ.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtFaxNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFaxNoJ.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtFaxNoJ.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txtFaxNoJ.Location = New System.Drawing.Point(774, 61)
    Me.txtFaxNoJ.MaxLength = 15
    Me.txtFaxNoJ.Name = "txtFaxNoJ"
    Me.txtFaxNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtFaxNoJ.Size = New System.Drawing.Size(130, 20)
    Me.txtFaxNoJ.TabIndex = 16
    '
    'txtTelNoJ
    '
    Me.txtTelNoJ.AcceptsReturn = True
    Me.txtTelNoJ.BackColor = System.Drawing.SystemColors.Window
    Me.txtTelNoJ.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtTelNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtTelNoJ.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtTelNoJ.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txtTelNoJ.Location = New System.Drawing.Point(464, 61)
    Me.txtTelNoJ.MaxLength = 15
    Me.txtTelNoJ.Name = "txtTelNoJ"
    Me.txtTelNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtTelNoJ.Size = New System.Drawing.Size(130, 20)
    Me.txtTelNoJ.TabIndex = 15
    '
    'gcmYubinNoJ
    '
    Me.gcmYubinNoJ.AccessibleRole = System.Windows.Forms.AccessibleRole.None
    Me.gcmYubinNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gcmYubinNoJ.Location = New System.Drawing.Point(147, 60)
    Me.gcmYubinNoJ.Name = "gcmYubinNoJ"
    Me.gcmYubinNoJ.Size = New System.Drawing.Size(147, 20)
    Me.gcmYubinNoJ.TabIndex = 14
    '
    'txtJyusyoKjJ
    '
    Me.txtJyusyoKjJ.AcceptsReturn = True
    Me.txtJyusyoKjJ.BackColor = System.Drawing.SystemColors.Window
    Me.txtJyusyoKjJ.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtJyusyoKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJyusyoKjJ.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtJyusyoKjJ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txtJyusyoKjJ.Location = New System.Drawing.Point(147, 107)
    Me.txtJyusyoKjJ.MaxLength = 64
    Me.txtJyusyoKjJ.Name = "txtJyusyoKjJ"
    GcIme.SetReadingStringOutput(Me.txtJyusyoKjJ, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtJyusyoKnJ, GrapeCity.Win.Editors.ReadingStringOutputMode.FullWidth, False))
    Me.txtJyusyoKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtJyusyoKjJ.Size = New System.Drawing.Size(757, 20)
    Me.txtJyusyoKjJ.TabIndex = 18
    '
    'txtMeisyouKnJ
    '
    Me.txtMeisyouKnJ.AcceptsReturn = True
    Me.txtMeisyouKnJ.BackColor = System.Drawing.SystemColors.Window
    Me.txtMeisyouKnJ.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtMeisyouKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtMeisyouKnJ.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtMeisyouKnJ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
    Me.txtMeisyouKnJ.Location = New System.Drawing.Point(147, 14)
    Me.txtMeisyouKnJ.MaxLength = 80
    Me.txtMeisyouKnJ.Name = "txtMeisyouKnJ"
    Me.txtMeisyouKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtMeisyouKnJ.Size = New System.Drawing.Size(757, 20)
    Me.txtMeisyouKnJ.TabIndex = 12
    Me.txtMeisyouKnJ.TabStop = False
    '
    'txtMeisyouKjJ
    '
    Me.txtMeisyouKjJ.AcceptsReturn = True
    Me.txtMeisyouKjJ.BackColor = System.Drawing.SystemColors.Window
    Me.txtMeisyouKjJ.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtMeisyouKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtMeisyouKjJ.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtMeisyouKjJ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txtMeisyouKjJ.Location = New System.Drawing.Point(147, 37)
    Me.txtMeisyouKjJ.MaxLength = 40
    Me.txtMeisyouKjJ.Name = "txtMeisyouKjJ"
    GcIme.SetReadingStringOutput(Me.txtMeisyouKjJ, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtMeisyouKnJ, GrapeCity.Win.Editors.ReadingStringOutputMode.FullWidth, False))
    Me.txtMeisyouKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtMeisyouKjJ.Size = New System.Drawing.Size(757, 20)
    Me.txtMeisyouKjJ.TabIndex = 13
    '
    'txtJyusyoKnJ
    '
    Me.txtJyusyoKnJ.AcceptsReturn = True
    Me.txtJyusyoKnJ.BackColor = System.Drawing.SystemColors.Window
    Me.txtJyusyoKnJ.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtJyusyoKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJyusyoKnJ.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtJyusyoKnJ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
    Me.txtJyusyoKnJ.Location = New System.Drawing.Point(147, 84)
    Me.txtJyusyoKnJ.MaxLength = 75
    Me.txtJyusyoKnJ.Name = "txtJyusyoKnJ"
    Me.txtJyusyoKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtJyusyoKnJ.Size = New System.Drawing.Size(757, 20)
    Me.txtJyusyoKnJ.TabIndex = 17
    Me.txtJyusyoKnJ.TabStop = False
    '
    'lblYubinNoJ
    '
    Me.lblYubinNoJ.AutoSize = True
    Me.lblYubinNoJ.BackColor = System.Drawing.SystemColors.Control
    Me.lblYubinNoJ.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblYubinNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblYubinNoJ.ForeColor = System.Drawing.Color.Blue
    Me.lblYubinNoJ.Location = New System.Drawing.Point(34, 63)
    Me.lblYubinNoJ.Name = "lblYubinNoJ"
    Me.lblYubinNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblYubinNoJ.Size = New System.Drawing.Size(63, 13)
    Me.lblYubinNoJ.TabIndex = 153
    Me.lblYubinNoJ.Text = "郵便番号"
    '
    'lblTelNoJ
    '
    Me.lblTelNoJ.AutoSize = True
    Me.lblTelNoJ.BackColor = System.Drawing.SystemColors.Control
    Me.lblTelNoJ.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblTelNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblTelNoJ.ForeColor = System.Drawing.Color.Blue
    Me.lblTelNoJ.Location = New System.Drawing.Point(385, 64)
    Me.lblTelNoJ.Name = "lblTelNoJ"
    Me.lblTelNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblTelNoJ.Size = New System.Drawing.Size(63, 13)
    Me.lblTelNoJ.TabIndex = 152
    Me.lblTelNoJ.Text = "電話番号"
    '
    'lblJyusyoKjJ
    '
    Me.lblJyusyoKjJ.AutoSize = True
    Me.lblJyusyoKjJ.BackColor = System.Drawing.SystemColors.Control
    Me.lblJyusyoKjJ.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblJyusyoKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJyusyoKjJ.ForeColor = System.Drawing.Color.Blue
    Me.lblJyusyoKjJ.Location = New System.Drawing.Point(34, 110)
    Me.lblJyusyoKjJ.Name = "lblJyusyoKjJ"
    Me.lblJyusyoKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblJyusyoKjJ.Size = New System.Drawing.Size(91, 13)
    Me.lblJyusyoKjJ.TabIndex = 151
    Me.lblJyusyoKjJ.Text = "住所（漢字）"
    '
    'lblMeisyouKjJ
    '
    Me.lblMeisyouKjJ.AutoSize = True
    Me.lblMeisyouKjJ.BackColor = System.Drawing.SystemColors.Control
    Me.lblMeisyouKjJ.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblMeisyouKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblMeisyouKjJ.ForeColor = System.Drawing.Color.Blue
    Me.lblMeisyouKjJ.Location = New System.Drawing.Point(34, 40)
    Me.lblMeisyouKjJ.Name = "lblMeisyouKjJ"
    Me.lblMeisyouKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblMeisyouKjJ.Size = New System.Drawing.Size(91, 13)
    Me.lblMeisyouKjJ.TabIndex = 148
    Me.lblMeisyouKjJ.Text = "名称（漢字）"
    '
    'lblMeisyouKnJ
    '
    Me.lblMeisyouKnJ.AutoSize = True
    Me.lblMeisyouKnJ.BackColor = System.Drawing.SystemColors.Control
    Me.lblMeisyouKnJ.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblMeisyouKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblMeisyouKnJ.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblMeisyouKnJ.Location = New System.Drawing.Point(34, 17)
    Me.lblMeisyouKnJ.Name = "lblMeisyouKnJ"
    Me.lblMeisyouKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblMeisyouKnJ.Size = New System.Drawing.Size(91, 13)
    Me.lblMeisyouKnJ.TabIndex = 147
    Me.lblMeisyouKnJ.Text = "名称（カナ）"
    '
    'lblFaxNoJ
    '
    Me.lblFaxNoJ.AutoSize = True
    Me.lblFaxNoJ.BackColor = System.Drawing.SystemColors.Control
    Me.lblFaxNoJ.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblFaxNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFaxNoJ.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblFaxNoJ.Location = New System.Drawing.Point(677, 64)
    Me.lblFaxNoJ.Name = "lblFaxNoJ"
    Me.lblFaxNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblFaxNoJ.Size = New System.Drawing.Size(77, 13)
    Me.lblFaxNoJ.TabIndex = 146
    Me.lblFaxNoJ.Text = "ＦＡＸ番号"
    '
    'lblJyusyoKnJ
    '
    Me.lblJyusyoKnJ.AutoSize = True
    Me.lblJyusyoKnJ.BackColor = System.Drawing.SystemColors.Control
    Me.lblJyusyoKnJ.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblJyusyoKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJyusyoKnJ.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblJyusyoKnJ.Location = New System.Drawing.Point(34, 87)
    Me.lblJyusyoKnJ.Name = "lblJyusyoKnJ"
    Me.lblJyusyoKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblJyusyoKnJ.Size = New System.Drawing.Size(91, 13)
    Me.lblJyusyoKnJ.TabIndex = 145
    Me.lblJyusyoKnJ.Text = "住所（カナ）"
    '
    'fraService
    '
    Me.fraService.Controls.Add(Me.cmbSVSCd)
    Me.fraService.Controls.Add(Me.lblSVTanniNo)
    Me.fraService.Controls.Add(Me.cmbTKBCd)
    Me.fraService.Controls.Add(Me.lblSVSCd)
    Me.fraService.Controls.Add(Me.cmbJJKbn)
    Me.fraService.Controls.Add(Me.lblTKBCd)
    Me.fraService.Controls.Add(Me.lblJJKbn)
    Me.fraService.Controls.Add(Me.txtSVTanniNo)
    Me.fraService.Location = New System.Drawing.Point(14, 273)
    Me.fraService.Name = "fraService"
    Me.fraService.Size = New System.Drawing.Size(933, 65)
    Me.fraService.TabIndex = 19
    Me.fraService.TabStop = False
    '
    'cmbSVSCd
    '
    Me.cmbSVSCd.BackColor = System.Drawing.SystemColors.Window
    Me.cmbSVSCd.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbSVSCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbSVSCd.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbSVSCd.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbSVSCd.Location = New System.Drawing.Point(147, 14)
    Me.cmbSVSCd.Name = "cmbSVSCd"
    Me.cmbSVSCd.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbSVSCd.Size = New System.Drawing.Size(254, 21)
    Me.cmbSVSCd.TabIndex = 19
    '
    'lblSVTanniNo
    '
    Me.lblSVTanniNo.AutoSize = True
    Me.lblSVTanniNo.BackColor = System.Drawing.Color.Transparent
    Me.lblSVTanniNo.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSVTanniNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSVTanniNo.ForeColor = System.Drawing.Color.Blue
    Me.lblSVTanniNo.Location = New System.Drawing.Point(484, 11)
    Me.lblSVTanniNo.Name = "lblSVTanniNo"
    Me.lblSVTanniNo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSVTanniNo.Size = New System.Drawing.Size(105, 26)
    Me.lblSVTanniNo.TabIndex = 151
    Me.lblSVTanniNo.Text = "サービス提供" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      単位番号"
    '
    'cmbTKBCd
    '
    Me.cmbTKBCd.BackColor = System.Drawing.SystemColors.Window
    Me.cmbTKBCd.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbTKBCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbTKBCd.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbTKBCd.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbTKBCd.Location = New System.Drawing.Point(602, 39)
    Me.cmbTKBCd.Name = "cmbTKBCd"
    Me.cmbTKBCd.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbTKBCd.Size = New System.Drawing.Size(323, 21)
    Me.cmbTKBCd.TabIndex = 22
    '
    'cmbJJKbn
    '
    Me.cmbJJKbn.BackColor = System.Drawing.SystemColors.Window
    Me.cmbJJKbn.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbJJKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmbJJKbn.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbJJKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cmbJJKbn.Location = New System.Drawing.Point(147, 39)
    Me.cmbJJKbn.Name = "cmbJJKbn"
    Me.cmbJJKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbJJKbn.Size = New System.Drawing.Size(148, 21)
    Me.cmbJJKbn.TabIndex = 21
    '
    'lblTKBCd
    '
    Me.lblTKBCd.AutoSize = True
    Me.lblTKBCd.BackColor = System.Drawing.SystemColors.Control
    Me.lblTKBCd.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblTKBCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblTKBCd.ForeColor = System.Drawing.Color.Blue
    Me.lblTKBCd.Location = New System.Drawing.Point(484, 42)
    Me.lblTKBCd.Name = "lblTKBCd"
    Me.lblTKBCd.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblTKBCd.Size = New System.Drawing.Size(105, 13)
    Me.lblTKBCd.TabIndex = 137
    Me.lblTKBCd.Text = "地域区分コード"
    '
    'lblJJKbn
    '
    Me.lblJJKbn.AutoSize = True
    Me.lblJJKbn.BackColor = System.Drawing.SystemColors.Control
    Me.lblJJKbn.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblJJKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJJKbn.ForeColor = System.Drawing.Color.Blue
    Me.lblJJKbn.Location = New System.Drawing.Point(34, 42)
    Me.lblJJKbn.Name = "lblJJKbn"
    Me.lblJJKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblJJKbn.Size = New System.Drawing.Size(91, 13)
    Me.lblJJKbn.TabIndex = 140
    Me.lblJJKbn.Text = "事業実施区分"
    '
    'txtSVTanniNo
    '
    Me.txtSVTanniNo.Location = New System.Drawing.Point(602, 14)
    Me.txtSVTanniNo.MaxLength = 2
    Me.txtSVTanniNo.Name = "txtSVTanniNo"
    Me.txtSVTanniNo.Size = New System.Drawing.Size(147, 20)
    Me.txtSVTanniNo.TabIndex = 20
    '
    '_tabView_TabPage1
    '
    Me._tabView_TabPage1.BackColor = System.Drawing.Color.Transparent
    Me._tabView_TabPage1.Controls.Add(Me.cmdSCGUMHelp)
    Me._tabView_TabPage1.Controls.Add(Me.txtSCGUM)
    Me._tabView_TabPage1.Controls.Add(Me.txtKangosiUMHelp)
    Me._tabView_TabPage1.Controls.Add(Me.txtMokuUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmdMokuUMHelp)
    Me._tabView_TabPage1.Controls.Add(Me.cmdSougeiUMHelp)
    Me._tabView_TabPage1.Controls.Add(Me.cmdTeiinKBNHelp)
    Me._tabView_TabPage1.Controls.Add(Me.cmdHaitiKBNHelp)
    Me._tabView_TabPage1.Controls.Add(Me.cmdShisetuKBNHelp)
    Me._tabView_TabPage1.Controls.Add(Me.gcdJSaiYMD)
    Me._tabView_TabPage1.Controls.Add(Me.gcdJkyuYMD)
    Me._tabView_TabPage1.Controls.Add(Me.gcdJHaiYMD)
    Me._tabView_TabPage1.Controls.Add(Me.gcdJKaiYMD)
    Me._tabView_TabPage1.Controls.Add(Me.lblJSaiYMD)
    Me._tabView_TabPage1.Controls.Add(Me.lblJKaiYMD)
    Me._tabView_TabPage1.Controls.Add(Me.lblJHaiYMD)
    Me._tabView_TabPage1.Controls.Add(Me.lblJKyuYMD)
    Me._tabView_TabPage1.Controls.Add(Me.cmbJSSK2UM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbSJSisetuKBN)
    Me._tabView_TabPage1.Controls.Add(Me.txtKangosiUM)
    Me._tabView_TabPage1.Controls.Add(Me.txtTeiinKBN)
    Me._tabView_TabPage1.Controls.Add(Me.txtHaitiKBN)
    Me._tabView_TabPage1.Controls.Add(Me.lblHaitiKBN)
    Me._tabView_TabPage1.Controls.Add(Me.txtShisetuKBN)
    Me._tabView_TabPage1.Controls.Add(Me.lblShisetuKBN)
    Me._tabView_TabPage1.Controls.Add(Me.cmbYakanSRiSU)
    Me._tabView_TabPage1.Controls.Add(Me.lblYakanSRiSU)
    Me._tabView_TabPage1.Controls.Add(Me.cmbYakanRiSU)
    Me._tabView_TabPage1.Controls.Add(Me.lblYakanRiSU)
    Me._tabView_TabPage1.Controls.Add(Me.lblJSSK2UM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbJJSUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblJJSUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblJikatuUM1)
    Me._tabView_TabPage1.Controls.Add(Me.gcnKyuhou)
    Me._tabView_TabPage1.Controls.Add(Me.gcnTeiin)
    Me._tabView_TabPage1.Controls.Add(Me.cmbJSSK1KUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbSISUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbJirituUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbTankiUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbYakanSUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbSKiboUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbJyoukinUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbTSyokuUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbHoumonUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbShinkeiUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbSSTSUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbYakanUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbJikatuUM2)
    Me._tabView_TabPage1.Controls.Add(Me.cmbEiyoKJ)
    Me._tabView_TabPage1.Controls.Add(Me.cmbKyodoUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbJSSKUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbJSSK1JUM)
    Me._tabView_TabPage1.Controls.Add(Me.cmbJikatuUM1)
    Me._tabView_TabPage1.Controls.Add(Me.cmbKeikaKBN)
    Me._tabView_TabPage1.Controls.Add(Me.cmbSougeiUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblJSSKUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblJyoukinUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblHoumonUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblSSTSUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblYakanUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblKyodoUM2)
    Me._tabView_TabPage1.Controls.Add(Me.lblSKiboUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblTSyokuUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblJirituUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblTankiUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblYakanSUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblShinkeiUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblMokuUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblSinJigISisetuKBN)
    Me._tabView_TabPage1.Controls.Add(Me.lblJikatuUM2)
    Me._tabView_TabPage1.Controls.Add(Me.lblEiyoKJ)
    Me._tabView_TabPage1.Controls.Add(Me.lblSISUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblKangosiUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblKeikaKBN)
    Me._tabView_TabPage1.Controls.Add(Me.lblJSSKKUM1)
    Me._tabView_TabPage1.Controls.Add(Me.lblSCGUM)
    Me._tabView_TabPage1.Controls.Add(Me.lblJSSKJUM1)
    Me._tabView_TabPage1.Controls.Add(Me.lblTeiinKBN)
    Me._tabView_TabPage1.Controls.Add(Me.lblTeiin)
    Me._tabView_TabPage1.Controls.Add(Me.lblKyodoUM1)
    Me._tabView_TabPage1.Controls.Add(Me.lblKyuhou)
    Me._tabView_TabPage1.Controls.Add(Me.lblSougeiUM)
    Me._tabView_TabPage1.Location = New System.Drawing.Point(4, 22)
    Me._tabView_TabPage1.Name = "_tabView_TabPage1"
    Me._tabView_TabPage1.Size = New System.Drawing.Size(982, 420)
    Me._tabView_TabPage1.TabIndex = 1
    Me._tabView_TabPage1.Text = "提示事項(1)"
    Me._tabView_TabPage1.UseVisualStyleBackColor = True
    '
    'cmdSCGUMHelp
    '
    Me.cmdSCGUMHelp.BackColor = System.Drawing.SystemColors.Control
    Me.cmdSCGUMHelp.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdSCGUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdSCGUMHelp.Location = New System.Drawing.Point(828, 163)
    Me.cmdSCGUMHelp.Name = "cmdSCGUMHelp"
    Me.cmdSCGUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdSCGUMHelp.Size = New System.Drawing.Size(32, 20)
    Me.cmdSCGUMHelp.TabIndex = 51
    Me.cmdSCGUMHelp.Text = "？"
    Me.cmdSCGUMHelp.UseVisualStyleBackColor = False
    '
    'txtSCGUM
    '
    Me.txtSCGUM.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txtSCGUM.Location = New System.Drawing.Point(864, 163)
    Me.txtSCGUM.MaxLength = 1
    Me.txtSCGUM.Name = "txtSCGUM"
    Me.txtSCGUM.Size = New System.Drawing.Size(106, 20)
    Me.txtSCGUM.TabIndex = 52
    '
    'txtKangosiUMHelp
    '
    Me.txtKangosiUMHelp.BackColor = System.Drawing.SystemColors.Control
    Me.txtKangosiUMHelp.Cursor = System.Windows.Forms.Cursors.Default
    Me.txtKangosiUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
End Sub
#End Region
End Class
