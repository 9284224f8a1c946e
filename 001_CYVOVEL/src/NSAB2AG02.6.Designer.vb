Partial Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim yearField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim literalField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim yearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim literalField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim monthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim literalField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim literalField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim yearField3 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim literalField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim yearField4 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim literalField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim monthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim literalField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim dayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim literalField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.cmbSKKUM.Size = New System.Drawing.Size(230, 21)
        Me.cmbSKKUM.TabIndex = 80
        '
        'lblSKKUM
        '
        Me.lblSKKUM.AutoSize = True
        Me.lblSKKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKKUM.Location = New System.Drawing.Point(35, 296)
        Me.lblSKKUM.Name = "lblSKKUM"
        Me.lblSKKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKKUM.Size = New System.Drawing.Size(147, 13)
        Me.lblSKKUM.TabIndex = 323
        Me.lblSKKUM.Text = "指導員加配加算の有無"
        '
        'cmbShokiboGCUM
        '
        Me.cmbShokiboGCUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShokiboGCUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShokiboGCUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShokiboGCUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShokiboGCUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShokiboGCUM.Location = New System.Drawing.Point(686, 264)
        Me.cmbShokiboGCUM.Name = "cmbShokiboGCUM"
        Me.cmbShokiboGCUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShokiboGCUM.Size = New System.Drawing.Size(291, 21)
        Me.cmbShokiboGCUM.TabIndex = 79
        '
        'lblShokiboGCUM
        '
        Me.lblShokiboGCUM.AutoSize = True
        Me.lblShokiboGCUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblShokiboGCUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShokiboGCUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokiboGCUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShokiboGCUM.Location = New System.Drawing.Point(517, 258)
        Me.lblShokiboGCUM.Name = "lblShokiboGCUM"
        Me.lblShokiboGCUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShokiboGCUM.Size = New System.Drawing.Size(133, 26)
        Me.lblShokiboGCUM.TabIndex = 320
        Me.lblShokiboGCUM.Text = "小規模グループケア" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　  加算の有無"
        '
        'cmbTokubetuSUM
        '
        Me.cmbTokubetuSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTokubetuSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTokubetuSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTokubetuSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTokubetuSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTokubetuSUM.Location = New System.Drawing.Point(276, 264)
        Me.cmbTokubetuSUM.Name = "cmbTokubetuSUM"
        Me.cmbTokubetuSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTokubetuSUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbTokubetuSUM.TabIndex = 77
        '
        'lblTokubetuSUM
        '
        Me.lblTokubetuSUM.AutoSize = True
        Me.lblTokubetuSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTokubetuSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTokubetuSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetuSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTokubetuSUM.Location = New System.Drawing.Point(35, 267)
        Me.lblTokubetuSUM.Name = "lblTokubetuSUM"
        Me.lblTokubetuSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokubetuSUM.Size = New System.Drawing.Size(133, 13)
        Me.lblTokubetuSUM.TabIndex = 315
        Me.lblTokubetuSUM.Text = "特別支援加算の有無"
        '
        'lblDyogaijisiset
        '
        Me.lblDyogaijisiset.AutoSize = True
        Me.lblDyogaijisiset.BackColor = System.Drawing.SystemColors.Control
        Me.lblDyogaijisiset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDyogaijisiset.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDyogaijisiset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDyogaijisiset.Location = New System.Drawing.Point(35, 239)
        Me.lblDyogaijisiset.Name = "lblDyogaijisiset"
        Me.lblDyogaijisiset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDyogaijisiset.Size = New System.Drawing.Size(105, 13)
        Me.lblDyogaijisiset.TabIndex = 311
        Me.lblDyogaijisiset.Text = "障害児施設区分"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.gcdKTorokuStYMD)
        Me.GroupBox3.Controls.Add(Me.lblKTorokuEdYMD)
        Me.GroupBox3.Controls.Add(Me.gcdKTorokuEdYMD)
        Me.GroupBox3.Controls.Add(Me.lblKTorokuStYMD)
        Me.GroupBox3.Controls.Add(Me.cmbKJuryoUM)
        Me.GroupBox3.Controls.Add(Me.lblKJuryoUM)
        Me.GroupBox3.Controls.Add(Me.txtTSNoK)
        Me.GroupBox3.Controls.Add(Me.lblTSNoK)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(12, 154)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(957, 72)
        Me.GroupBox3.TabIndex = 72
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "基準該当"
        '
        'gcdKTorokuStYMD
        '
        Me.gcdKTorokuStYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTorokuStYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdKTorokuStYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdKTorokuStYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdKTorokuStYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdKTorokuStYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        literalField2.Text = "年"
        literalField3.Text = "月"
        literalField4.Text = "日"
        Me.gcdKTorokuStYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {yearField1, literalField1, yearField2, literalField2, monthField1, literalField3, dayField1, literalField4})
        Me.gcdKTorokuStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTorokuStYMD.Location = New System.Drawing.Point(264, 40)
        Me.gcdKTorokuStYMD.Name = "gcdKTorokuStYMD"
        Me.gcdKTorokuStYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton9})
        Me.gcdKTorokuStYMD.Size = New System.Drawing.Size(153, 20)
        Me.gcdKTorokuStYMD.TabIndex = 74
        Me.gcdKTorokuStYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdKTorokuStYMD.Value = Nothing
        '
        'DropDownButton9
        '
        Me.DropDownButton9.Name = "DropDownButton9"
        '
        'lblKTorokuEdYMD
        '
        Me.lblKTorokuEdYMD.AutoSize = True
        Me.lblKTorokuEdYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblKTorokuEdYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKTorokuEdYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKTorokuEdYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKTorokuEdYMD.Location = New System.Drawing.Point(505, 44)
        Me.lblKTorokuEdYMD.Name = "lblKTorokuEdYMD"
        Me.lblKTorokuEdYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKTorokuEdYMD.Size = New System.Drawing.Size(105, 13)
        Me.lblKTorokuEdYMD.TabIndex = 283
        Me.lblKTorokuEdYMD.Text = "登録終了年月日"
        '
        'gcdKTorokuEdYMD
        '
        Me.gcdKTorokuEdYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTorokuEdYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdKTorokuEdYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdKTorokuEdYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdKTorokuEdYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdKTorokuEdYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        literalField6.Text = "年"
        literalField7.Text = "月"
        literalField8.Text = "日"
        Me.gcdKTorokuEdYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {yearField3, literalField5, yearField4, literalField6, monthField2, literalField7, dayField2, literalField8})
        Me.gcdKTorokuEdYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTorokuEdYMD.Location = New System.Drawing.Point(698, 42)
        Me.gcdKTorokuEdYMD.Name = "gcdKTorokuEdYMD"
        Me.gcdKTorokuEdYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton10})
        Me.gcdKTorokuEdYMD.Size = New System.Drawing.Size(154, 20)
        Me.gcdKTorokuEdYMD.TabIndex = 75
        Me.gcdKTorokuEdYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdKTorokuEdYMD.Value = Nothing
        '
        'DropDownButton10
        '
        Me.DropDownButton10.Name = "DropDownButton10"
        '
        'lblKTorokuStYMD
        '
        Me.lblKTorokuStYMD.AutoSize = True
        Me.lblKTorokuStYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblKTorokuStYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKTorokuStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKTorokuStYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKTorokuStYMD.Location = New System.Drawing.Point(23, 43)
        Me.lblKTorokuStYMD.Name = "lblKTorokuStYMD"
        Me.lblKTorokuStYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKTorokuStYMD.Size = New System.Drawing.Size(105, 13)
        Me.lblKTorokuStYMD.TabIndex = 282
        Me.lblKTorokuStYMD.Text = "登録開始年月日"
        '
        'cmbKJuryoUM
        '
        Me.cmbKJuryoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKJuryoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKJuryoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKJuryoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKJuryoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKJuryoUM.Location = New System.Drawing.Point(698, 13)
        Me.cmbKJuryoUM.Name = "cmbKJuryoUM"
        Me.cmbKJuryoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKJuryoUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbKJuryoUM.TabIndex = 73
        '
        'lblKJuryoUM
        '
        Me.lblKJuryoUM.AutoSize = True
        Me.lblKJuryoUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKJuryoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKJuryoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKJuryoUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKJuryoUM.Location = New System.Drawing.Point(505, 17)
        Me.lblKJuryoUM.Name = "lblKJuryoUM"
        Me.lblKJuryoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKJuryoUM.Size = New System.Drawing.Size(105, 13)
        Me.lblKJuryoUM.TabIndex = 279
        Me.lblKJuryoUM.Text = "受領委任の有無"
        '
        'txtTSNoK
        '
        Me.txtTSNoK.AcceptsReturn = True
        Me.txtTSNoK.BackColor = System.Drawing.SystemColors.Window
        Me.txtTSNoK.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTSNoK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTSNoK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTSNoK.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTSNoK.Location = New System.Drawing.Point(264, 13)
        Me.txtTSNoK.MaxLength = 10
        Me.txtTSNoK.Name = "txtTSNoK"
        Me.txtTSNoK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTSNoK.Size = New System.Drawing.Size(153, 20)
        Me.txtTSNoK.TabIndex = 72
        '
        'lblTSNoK
        '
        Me.lblTSNoK.AutoSize = True
        Me.lblTSNoK.BackColor = System.Drawing.SystemColors.Control
        Me.lblTSNoK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTSNoK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTSNoK.ForeColor = System.Drawing.Color.Black
        Me.lblTSNoK.Location = New System.Drawing.Point(23, 16)
        Me.lblTSNoK.Name = "lblTSNoK"
        Me.lblTSNoK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTSNoK.Size = New System.Drawing.Size(105, 13)
        Me.lblTSNoK.TabIndex = 277
        Me.lblTSNoK.Text = "登録市町村番号"
        '
        'cmbMinasiUM
        '
        Me.cmbMinasiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbMinasiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbMinasiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbMinasiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbMinasiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbMinasiUM.Location = New System.Drawing.Point(710, 129)
        Me.cmbMinasiUM.Name = "cmbMinasiUM"
        Me.cmbMinasiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbMinasiUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbMinasiUM.TabIndex = 71
        '
        'lblMinasiUM
        '
        Me.lblMinasiUM.AutoSize = True
        Me.lblMinasiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblMinasiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMinasiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinasiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMinasiUM.Location = New System.Drawing.Point(517, 133)
        Me.lblMinasiUM.Name = "lblMinasiUM"
        Me.lblMinasiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinasiUM.Size = New System.Drawing.Size(119, 13)
        Me.lblMinasiUM.TabIndex = 308
        Me.lblMinasiUM.Text = "みなし指定の有無"
        '
        'txtSiteiSNo
        '
        Me.txtSiteiSNo.AcceptsReturn = True
        Me.txtSiteiSNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteiSNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteiSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiteiSNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteiSNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSiteiSNo.Location = New System.Drawing.Point(276, 129)
        Me.txtSiteiSNo.MaxLength = 10
        Me.txtSiteiSNo.Name = "txtSiteiSNo"
        Me.txtSiteiSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteiSNo.Size = New System.Drawing.Size(153, 20)
        Me.txtSiteiSNo.TabIndex = 70
        '
        'lblSiteiSNo
        '
        Me.lblSiteiSNo.AutoSize = True
        Me.lblSiteiSNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiSNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiSNo.ForeColor = System.Drawing.Color.Black
        Me.lblSiteiSNo.Location = New System.Drawing.Point(35, 132)
        Me.lblSiteiSNo.Name = "lblSiteiSNo"
        Me.lblSiteiSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiSNo.Size = New System.Drawing.Size(105, 13)
        Me.lblSiteiSNo.TabIndex = 306
        Me.lblSiteiSNo.Text = "指定市町村番号"
        '
        'cmbJJKbn
        '
        Me.cmbJJKbn.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJJKbn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJJKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJJKbn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJJKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJJKbn.Location = New System.Drawing.Point(710, 100)
        Me.cmbJJKbn.Name = "cmbJJKbn"
        Me.cmbJJKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJJKbn.Size = New System.Drawing.Size(154, 21)
        Me.cmbJJKbn.TabIndex = 69
        '
        'lblJJKbn
        '
        Me.lblJJKbn.AutoSize = True
        Me.lblJJKbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblJJKbn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJJKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJJKbn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJJKbn.Location = New System.Drawing.Point(517, 106)
        Me.lblJJKbn.Name = "lblJJKbn"
        Me.lblJJKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJJKbn.Size = New System.Drawing.Size(91, 13)
        Me.lblJJKbn.TabIndex = 304
        Me.lblJJKbn.Text = "事業実施区分"
        '
        'lblSVTanniNo
        '
        Me.lblSVTanniNo.AutoSize = True
        Me.lblSVTanniNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblSVTanniNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSVTanniNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSVTanniNo.ForeColor = System.Drawing.Color.Blue
        Me.lblSVTanniNo.Location = New System.Drawing.Point(35, 105)
        Me.lblSVTanniNo.Name = "lblSVTanniNo"
        Me.lblSVTanniNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSVTanniNo.Size = New System.Drawing.Size(147, 13)
        Me.lblSVTanniNo.TabIndex = 302
        Me.lblSVTanniNo.Text = "サービス提供単位番号"
        '
        'KaiJoseiLabel
        '
        Me.KaiJoseiLabel.AutoSize = True
        Me.KaiJoseiLabel.BackColor = System.Drawing.SystemColors.Control
        Me.KaiJoseiLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.KaiJoseiLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaiJoseiLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KaiJoseiLabel.Location = New System.Drawing.Point(517, 73)
        Me.KaiJoseiLabel.Name = "lblKaiJoseiKPaKBN"
        Me.KaiJoseiLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KaiJoseiLabel.Size = New System.Drawing.Size(161, 26)
        Me.KaiJoseiLabel.TabIndex = 273
        Me.KaiJoseiLabel.Text = "福祉・介護職員処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　加算キャリアパス区分"
        '
        'cmbKaiJoseiKUM
        '
        Me.cmbKaiJoseiKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKaiJoseiKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKaiJoseiKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKaiJoseiKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKaiJoseiKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKaiJoseiKUM.Location = New System.Drawing.Point(276, 72)
        Me.cmbKaiJoseiKUM.Name = "cmbKaiJoseiKUM"
        Me.cmbKaiJoseiKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKaiJoseiKUM.Size = New System.Drawing.Size(156, 21)
        Me.cmbKaiJoseiKUM.TabIndex = 65
        '
        'lblKaiJoseiKUM
        '
        Me.lblKaiJoseiKUM.AutoSize = True
        Me.lblKaiJoseiKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaiJoseiKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKaiJoseiKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaiJoseiKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKaiJoseiKUM.Location = New System.Drawing.Point(35, 75)
        Me.lblKaiJoseiKUM.Name = "lblKaiJoseiKUM"
        Me.lblKaiJoseiKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaiJoseiKUM.Size = New System.Drawing.Size(203, 26)
        Me.lblKaiJoseiKUM.TabIndex = 271
        Me.lblKaiJoseiKUM.Text = "福祉・介護職員処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　加算の有無"
        '
        'cmbSTSHKUM
        '
        Me.cmbSTSHKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSTSHKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSTSHKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSTSHKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSTSHKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSTSHKUM.Location = New System.Drawing.Point(276, 45)
        Me.cmbSTSHKUM.Name = "cmbSTSHKUM"
        Me.cmbSTSHKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSTSHKUM.Size = New System.Drawing.Size(267, 21)
        Me.cmbSTSHKUM.TabIndex = 64
        '
        'FsshkLabel
        '
        Me.FsshkLabel.AutoSize = True
        Me.FsshkLabel.BackColor = System.Drawing.SystemColors.Control
        Me.FsshkLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FsshkLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FsshkLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FsshkLabel.Location = New System.Drawing.Point(35, 21)
        Me.FsshkLabel.Name = "lblFSSHKUM"
        Me.FsshkLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FsshkLabel.Size = New System.Drawing.Size(203, 13)
        Me.FsshkLabel.TabIndex = 107
        Me.FsshkLabel.Text = "福祉専門職員配置等加算の有無"
        '
        'lblSTSHKUM
        '
        Me.lblSTSHKUM.AutoSize = True
        Me.lblSTSHKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSTSHKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTSHKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSTSHKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSTSHKUM.Location = New System.Drawing.Point(35, 48)
        Me.lblSTSHKUM.Name = "lblSTSHKUM"
        Me.lblSTSHKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTSHKUM.Size = New System.Drawing.Size(189, 13)
        Me.lblSTSHKUM.TabIndex = 111
        Me.lblSTSHKUM.Text = "心理担当職員配置加算の有無"
        '
        'KhkComboBox
        '
        Me.KhkComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.KhkComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.KhkComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KhkComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KhkComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KhkComboBox.Location = New System.Drawing.Point(710, 18)
        Me.KhkComboBox.Name = "cmbKHKUM"
        Me.KhkComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KhkComboBox.Size = New System.Drawing.Size(267, 21)
        Me.KhkComboBox.TabIndex = 63
        '
        'KhkLabel
        '
        Me.KhkLabel.AutoSize = True
        Me.KhkLabel.BackColor = System.Drawing.SystemColors.Control
        Me.KhkLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.KhkLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KhkLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KhkLabel.Location = New System.Drawing.Point(517, 21)
        Me.KhkLabel.Name = "lblKHKUM"
        Me.KhkLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KhkLabel.Size = New System.Drawing.Size(161, 13)
        Me.KhkLabel.TabIndex = 112
        Me.KhkLabel.Text = "看護職員配置加算の有無"
        '
        'txtFSSHKUM
        '
        Me.txtFSSHKUM.AcceptsReturn = True
        Me.txtFSSHKUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtFSSHKUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFSSHKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFSSHKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFSSHKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFSSHKUM.Location = New System.Drawing.Point(276, 18)
        Me.txtFSSHKUM.MaxLength = 2
        Me.txtFSSHKUM.Name = "txtFSSHKUM"
        Me.txtFSSHKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFSSHKUM.Size = New System.Drawing.Size(153, 20)
        Me.txtFSSHKUM.TabIndex = 62
        '
        '_tabView_TabPage3
        '
        Me._tabView_TabPage3.BackColor = System.Drawing.Color.Transparent
        Me._tabView_TabPage3.Controls.Add(Me.cmdJidouSDUMHelp)
        Me._tabView_TabPage3.Controls.Add(Me.lblJidouNiSDUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbJidouNiSDUM)
        Me._tabView_TabPage3.Controls.Add(Me.txtHSKKUM)
        Me._tabView_TabPage3.Controls.Add(Me.txtHSKKUMHELP)
        Me._tabView_TabPage3.Controls.Add(Me.lblJidouSDUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblMigakuSKBN)
        Me._tabView_TabPage3.Controls.Add(Me.cmbJidouSDUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbMigakuSKBN)
        Me._tabView_TabPage3.Controls.Add(Me.lblSyougaijiKBN)
        Me._tabView_TabPage3.Controls.Add(Me.lblKangoJudoUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblKangoUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSyougaijiKBN)
        Me._tabView_TabPage3.Controls.Add(Me.cmbKangoJudoUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbKangoUM)
        Me._tabView_TabPage3.Controls.Add(Me.GroupBox2)
        Me._tabView_TabPage3.Controls.Add(Me.txtShisyoCD)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSougeiJudoUM)
        Me._tabView_TabPage3.Controls.Add(Me.Label26)
        Me._tabView_TabPage3.Controls.Add(Me.lblShisyoCD)
        Me._tabView_TabPage3.Controls.Add(Me.cmbShiteikanrKBN)
        Me._tabView_TabPage3.Controls.Add(Me.lblShiteikanrKBN)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSHSTUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbJSTKKyodoUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbKaishoTGenUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSSTGKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblHSKKUM)
        Me._tabView_TabPage3.Controls.Add(Me.txtJSTKKyodoUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSSTGKUM)
        Me._tabView_TabPage3.Controls.Add(Me.txtSHSTUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblYuSikakuHUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbKikanRenKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblKikanRenKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbYuSikakuHUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbKaishoTGenKBN)
        Me._tabView_TabPage3.Controls.Add(Me.lblKaishoTGenKBN)
        Me._tabView_TabPage3.Controls.Add(Me.lblKaishoTGenUM)
        Me._tabView_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage3.Name = "_tabView_TabPage3"
        Me._tabView_TabPage3.Size = New System.Drawing.Size(982, 432)
        Me._tabView_TabPage3.TabIndex = 3
        Me._tabView_TabPage3.Text = "提示事項(3)"
        Me._tabView_TabPage3.UseVisualStyleBackColor = True
        '
        'cmdJidouSDUMHelp
        '
        Me.cmdJidouSDUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdJidouSDUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdJidouSDUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdJidouSDUMHelp.Location = New System.Drawing.Point(227, 357)
        Me.cmdJidouSDUMHelp.Name = "cmdJidouSDUMHelp"
        Me.cmdJidouSDUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdJidouSDUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdJidouSDUMHelp.TabIndex = 109
        Me.cmdJidouSDUMHelp.Text = "？"
        Me.cmdJidouSDUMHelp.UseVisualStyleBackColor = False
        '
        'lblJidouNiSDUM
        '
        Me.lblJidouNiSDUM.AutoSize = True
        Me.lblJidouNiSDUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJidouNiSDUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJidouNiSDUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJidouNiSDUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJidouNiSDUM.Location = New System.Drawing.Point(37, 396)
        Me.lblJidouNiSDUM.Name = "lblJidouNiSDUM"
        Me.lblJidouNiSDUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJidouNiSDUM.Size = New System.Drawing.Size(147, 26)
        Me.lblJidouNiSDUM.TabIndex = 584
        Me.lblJidouNiSDUM.Text = "児童指導員等加配加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ⅱ）の有無"
        '
        'cmbJidouNiSDUM
        '
        Me.cmbJidouNiSDUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJidouNiSDUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJidouNiSDUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJidouNiSDUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJidouNiSDUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJidouNiSDUM.Location = New System.Drawing.Point(260, 398)
        Me.cmbJidouNiSDUM.MaxLength = 1
        Me.cmbJidouNiSDUM.Name = "cmbJidouNiSDUM"
        Me.cmbJidouNiSDUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJidouNiSDUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbJidouNiSDUM.TabIndex = 111
        '
        'txtHSKKUM
        '
        Me.txtHSKKUM.AcceptsReturn = True
        Me.txtHSKKUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtHSKKUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHSKKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHSKKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHSKKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHSKKUM.Location = New System.Drawing.Point(260, 92)
        Me.txtHSKKUM.MaxLength = 2
        Me.txtHSKKUM.Name = "txtHSKKUM"
        Me.txtHSKKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHSKKUM.Size = New System.Drawing.Size(157, 20)
        Me.txtHSKKUM.TabIndex = 96
        '
        'txtHSKKUMHELP
        '
        Me.txtHSKKUMHELP.BackColor = System.Drawing.SystemColors.Control
        Me.txtHSKKUMHELP.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHSKKUMHELP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtHSKKUMHELP.Location = New System.Drawing.Point(204, 92)
        Me.txtHSKKUMHELP.Name = "txtHSKKUMHELP"
        Me.txtHSKKUMHELP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHSKKUMHELP.Size = New System.Drawing.Size(32, 20)
        Me.txtHSKKUMHELP.TabIndex = 95
        Me.txtHSKKUMHELP.Text = "？"
        Me.txtHSKKUMHELP.UseVisualStyleBackColor = False
        '
        'lblJidouSDUM
        '
        Me.lblJidouSDUM.AutoSize = True
        Me.lblJidouSDUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJidouSDUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJidouSDUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJidouSDUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJidouSDUM.Location = New System.Drawing.Point(37, 361)
        Me.lblJidouSDUM.Name = "lblJidouSDUM"
        Me.lblJidouSDUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJidouSDUM.Size = New System.Drawing.Size(189, 13)
        Me.lblJidouSDUM.TabIndex = 580
        Me.lblJidouSDUM.Text = "児童指導員等加配加算の有無"
        '
        'lblMigakuSKBN
        '
        Me.lblMigakuSKBN.AutoSize = True
        Me.lblMigakuSKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblMigakuSKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMigakuSKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMigakuSKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMigakuSKBN.Location = New System.Drawing.Point(587, 326)
        Me.lblMigakuSKBN.Name = "lblMigakuSKBN"
        Me.lblMigakuSKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMigakuSKBN.Size = New System.Drawing.Size(133, 13)
        Me.lblMigakuSKBN.TabIndex = 579
        Me.lblMigakuSKBN.Text = "未就学児等支援区分"
        '
        'cmbJidouSDUM
        '
        Me.cmbJidouSDUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJidouSDUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJidouSDUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJidouSDUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJidouSDUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJidouSDUM.Location = New System.Drawing.Point(260, 357)
        Me.cmbJidouSDUM.MaxLength = 1
        Me.cmbJidouSDUM.Name = "cmbJidouSDUM"
        Me.cmbJidouSDUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJidouSDUM.Size = New System.Drawing.Size(644, 21)
        Me.cmbJidouSDUM.TabIndex = 110
        '
        'cmbMigakuSKBN
        '
        Me.cmbMigakuSKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbMigakuSKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbMigakuSKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbMigakuSKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbMigakuSKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbMigakuSKBN.Location = New System.Drawing.Point(751, 322)
        Me.cmbMigakuSKBN.MaxLength = 1
        Me.cmbMigakuSKBN.Name = "cmbMigakuSKBN"
        Me.cmbMigakuSKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbMigakuSKBN.Size = New System.Drawing.Size(154, 21)
        Me.cmbMigakuSKBN.TabIndex = 108
        '
        'lblSyougaijiKBN
        '
        Me.lblSyougaijiKBN.AutoSize = True
        Me.lblSyougaijiKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyougaijiKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSyougaijiKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyougaijiKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSyougaijiKBN.Location = New System.Drawing.Point(37, 326)
        Me.lblSyougaijiKBN.Name = "lblSyougaijiKBN"
        Me.lblSyougaijiKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyougaijiKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblSyougaijiKBN.TabIndex = 574
        Me.lblSyougaijiKBN.Text = "障害児状態等区分"
        '
        'lblKangoJudoUM
        '
        Me.lblKangoJudoUM.AutoSize = True
        Me.lblKangoJudoUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKangoJudoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKangoJudoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKangoJudoUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKangoJudoUM.Location = New System.Drawing.Point(518, 291)
        Me.lblKangoJudoUM.Name = "lblKangoJudoUM"
        Me.lblKangoJudoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKangoJudoUM.Size = New System.Drawing.Size(217, 13)
        Me.lblKangoJudoUM.TabIndex = 573
        Me.lblKangoJudoUM.Text = "看護職員加配加算（重度）の有無"
        '
        'lblKangoUM
        '
        Me.lblKangoUM.AutoSize = True
        Me.lblKangoUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKangoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKangoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKangoUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKangoUM.Location = New System.Drawing.Point(37, 291)
        Me.lblKangoUM.Name = "lblKangoUM"
        Me.lblKangoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKangoUM.Size = New System.Drawing.Size(161, 13)
        Me.lblKangoUM.TabIndex = 572
        Me.lblKangoUM.Text = "看護職員加配加算の有無"
        '
        'cmbSyougaijiKBN
        '
        Me.cmbSyougaijiKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyougaijiKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyougaijiKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyougaijiKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyougaijiKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyougaijiKBN.Location = New System.Drawing.Point(260, 322)
        Me.cmbSyougaijiKBN.MaxLength = 1
        Me.cmbSyougaijiKBN.Name = "cmbSyougaijiKBN"
        Me.cmbSyougaijiKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyougaijiKBN.Size = New System.Drawing.Size(311, 21)
        Me.cmbSyougaijiKBN.TabIndex = 107
        '
        'cmbKangoJudoUM
        '
        Me.cmbKangoJudoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKangoJudoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKangoJudoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKangoJudoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKangoJudoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKangoJudoUM.Location = New System.Drawing.Point(751, 287)
        Me.cmbKangoJudoUM.MaxLength = 1
        Me.cmbKangoJudoUM.Name = "cmbKangoJudoUM"
        Me.cmbKangoJudoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKangoJudoUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbKangoJudoUM.TabIndex = 106
        '
        'cmbKangoUM
        '
        Me.cmbKangoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKangoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKangoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKangoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKangoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKangoUM.Location = New System.Drawing.Point(260, 287)
        Me.cmbKangoUM.MaxLength = 1
        Me.cmbKangoUM.Name = "cmbKangoUM"
        Me.cmbKangoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKangoUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbKangoUM.TabIndex = 105
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbKSSabisuKBN)
        Me.GroupBox2.Controls.Add(Me.cmbKSSTaiseiUM)
        Me.GroupBox2.Controls.Add(Me.lblKSSTaiseiUM)
        Me.GroupBox2.Controls.Add(Me.lblKSSabisuKBN)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(18, 218)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(932, 55)
        Me.GroupBox2.TabIndex = 103
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "共生型サービス"
        '
        'cmbKSSabisuKBN
        '
        Me.cmbKSSabisuKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSSabisuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSSabisuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSSabisuKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSSabisuKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSSabisuKBN.Location = New System.Drawing.Point(242, 26)
        Me.cmbKSSabisuKBN.MaxLength = 1
        Me.cmbKSSabisuKBN.Name = "cmbKSSabisuKBN"
        Me.cmbKSSabisuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSSabisuKBN.Size = New System.Drawing.Size(154, 21)
        Me.cmbKSSabisuKBN.TabIndex = 103
        '
        'cmbKSSTaiseiUM
        '
        Me.cmbKSSTaiseiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSSTaiseiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSSTaiseiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSSTaiseiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSSTaiseiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSSTaiseiUM.Location = New System.Drawing.Point(733, 26)
        Me.cmbKSSTaiseiUM.MaxLength = 1
        Me.cmbKSSTaiseiUM.Name = "cmbKSSTaiseiUM"
        Me.cmbKSSTaiseiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSSTaiseiUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbKSSTaiseiUM.TabIndex = 104
        '
        'lblKSSTaiseiUM
        '
        Me.lblKSSTaiseiUM.AutoSize = True
        Me.lblKSSTaiseiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSSTaiseiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSSTaiseiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSSTaiseiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSSTaiseiUM.Location = New System.Drawing.Point(500, 30)
        Me.lblKSSTaiseiUM.Name = "lblKSSTaiseiUM"
        Me.lblKSSTaiseiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSSTaiseiUM.Size = New System.Drawing.Size(217, 13)
        Me.lblKSSTaiseiUM.TabIndex = 372
        Me.lblKSSTaiseiUM.Text = "共生型サービス体制強化加算区分"
        '
        'lblKSSabisuKBN
        '
        Me.lblKSSabisuKBN.AutoSize = True
        Me.lblKSSabisuKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSSabisuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSSabisuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSSabisuKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSSabisuKBN.Location = New System.Drawing.Point(19, 30)
        Me.lblKSSabisuKBN.Name = "lblKSSabisuKBN"
        Me.lblKSSabisuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSSabisuKBN.Size = New System.Drawing.Size(161, 13)
        Me.lblKSSabisuKBN.TabIndex = 372
        Me.lblKSSabisuKBN.Text = "共生型サービス対象区分"
        '
        'txtShisyoCD
        '
        Me.txtShisyoCD.AcceptsReturn = True
        Me.txtShisyoCD.BackColor = System.Drawing.SystemColors.Window
        Me.txtShisyoCD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShisyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisyoCD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShisyoCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShisyoCD.Location = New System.Drawing.Point(260, 197)
        Me.txtShisyoCD.MaxLength = 6
        Me.txtShisyoCD.Name = "txtShisyoCD"
        Me.txtShisyoCD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShisyoCD.Size = New System.Drawing.Size(157, 20)
        Me.txtShisyoCD.TabIndex = 101
        '
        'cmbSougeiJudoUM
        '
        Me.cmbSougeiJudoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSougeiJudoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSougeiJudoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSougeiJudoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSougeiJudoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSougeiJudoUM.Location = New System.Drawing.Point(751, 197)
        Me.cmbSougeiJudoUM.MaxLength = 1
        Me.cmbSougeiJudoUM.Name = "cmbSougeiJudoUM"
        Me.cmbSougeiJudoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSougeiJudoUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSougeiJudoUM.TabIndex = 102
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
