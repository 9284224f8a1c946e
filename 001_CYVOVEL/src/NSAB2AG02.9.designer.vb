Partial Friend Class NSAB2AG02
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField15 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField16 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField17 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Me.gcdIdouYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.[Public], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.[Public], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdIdouYMD.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
        DateLiteralField15.Text = "年"
        DateLiteralField16.Text = "月"
        Me.gcdIdouYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField14, DateEraYearField2, DateLiteralField15, DateMonthField2, DateLiteralField16, DateLiteralField17, DateDayField2})
        Me.gcdIdouYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdIdouYMD.Location = New System.Drawing.Point(167, 132)
        Me.gcdIdouYMD.Name = "gcdIdouYMD"
        Me.gcdIdouYMD.Size = New System.Drawing.Size(147, 20)
        Me.gcdIdouYMD.TabIndex = 4
        Me.gcdIdouYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Validate
        Me.gcdIdouYMD.Value = Nothing
        Me.lblIdouKBN.AutoSize = True
        Me.lblIdouKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblIdouKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIdouKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdouKBN.ForeColor = System.Drawing.Color.Blue
        Me.lblIdouKBN.Location = New System.Drawing.Point(494, 135)
        Me.lblIdouKBN.Name = "lblIdouKBN"
        Me.lblIdouKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIdouKBN.Size = New System.Drawing.Size(105, 13)
        Me.lblIdouKBN.TabIndex = 139
        Me.lblIdouKBN.Text = "異動区分コード"
        'lblIdouYMD
        Me.lblIdouYMD.AutoSize = True
        Me.lblIdouYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblIdouYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIdouYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdouYMD.ForeColor = System.Drawing.Color.Blue
        Me.lblIdouYMD.Location = New System.Drawing.Point(52, 134)
        Me.lblIdouYMD.Name = "lblIdouYMD"
        Me.lblIdouYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIdouYMD.Size = New System.Drawing.Size(77, 13)
        Me.lblIdouYMD.TabIndex = 138
        Me.lblIdouYMD.Text = "異動年月日"
        'cmdFKSyKaiKs5KBNHelp
        Me.cmdFKSyKaiKs5KBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFKSyKaiKs5KBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFKSyKaiKs5KBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFKSyKaiKs5KBNHelp.Location = New System.Drawing.Point(723, 398)
        Me.cmdFKSyKaiKs5KBNHelp.Name = "cmdFKSyKaiKs5KBNHelp"
        Me.cmdFKSyKaiKs5KBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFKSyKaiKs5KBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdFKSyKaiKs5KBNHelp.TabIndex = 172
        Me.cmdFKSyKaiKs5KBNHelp.Text = "？"
        Me.cmdFKSyKaiKs5KBNHelp.UseVisualStyleBackColor = False
        'cmdFKSyKaiKsUMHelp
        Me.cmdFKSyKaiKsUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFKSyKaiKsUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFKSyKaiKsUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFKSyKaiKsUMHelp.Location = New System.Drawing.Point(253, 398)
        Me.cmdFKSyKaiKsUMHelp.Name = "cmdFKSyKaiKsUMHelp"
        Me.cmdFKSyKaiKsUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFKSyKaiKsUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdFKSyKaiKsUMHelp.TabIndex = 170
        Me.cmdFKSyKaiKsUMHelp.Text = "？"
        Me.cmdFKSyKaiKsUMHelp.UseVisualStyleBackColor = False
        'Label271
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.SystemColors.Control
        Me.Label271.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label271.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label271.Location = New System.Drawing.Point(491, 396)
        Me.Label271.Name = "Label271"
        Me.Label271.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label271.Size = New System.Drawing.Size(203, 26)
        Me.Label271.TabIndex = 669
        Me.Label271.Text = "福祉・介護職員等処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              加算（Ⅴ）区分"
        'cmbFKSyKaiKs5KBN
        Me.cmbFKSyKaiKs5KBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKSyKaiKs5KBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKSyKaiKs5KBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKSyKaiKs5KBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKSyKaiKs5KBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKSyKaiKs5KBN.Location = New System.Drawing.Point(768, 398)
        Me.cmbFKSyKaiKs5KBN.MaxLength = 1
        Me.cmbFKSyKaiKs5KBN.Name = "cmbFKSyKaiKs5KBN"
        Me.cmbFKSyKaiKs5KBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKSyKaiKs5KBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKSyKaiKs5KBN.TabIndex = 173
        'Label258
        Me.Label258.AutoSize = True
        Me.Label258.BackColor = System.Drawing.SystemColors.Control
        Me.Label258.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label258.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label258.Location = New System.Drawing.Point(31, 396)
        Me.Label258.Name = "Label258"
        Me.Label258.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label258.Size = New System.Drawing.Size(217, 26)
        Me.Label258.TabIndex = 668
        Me.Label258.Text = "福祉・介護職員等処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    加算の有無"
        'cmbFKSyKaiKsUM
        Me.cmbFKSyKaiKsUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKSyKaiKsUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKSyKaiKsUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKSyKaiKsUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKSyKaiKsUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKSyKaiKsUM.Location = New System.Drawing.Point(292, 399)
        Me.cmbFKSyKaiKsUM.MaxLength = 1
        Me.cmbFKSyKaiKsUM.Name = "cmbFKSyKaiKsUM"
        Me.cmbFKSyKaiKsUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKSyKaiKsUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKSyKaiKsUM.TabIndex = 171
        'NSAB2AG02
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(999, 676)
        Me.Controls.Add(Me.gcdTeiseiYMD)
        Me.Controls.Add(Me.lblTeiseiYMD)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tabView)
        Me.Controls.Add(Me.lblTseiKBN)
        Me.Controls.Add(Me.TseiCategoryComboBox)
        Me.Controls.Add(Me.cmbIdouKBN)
        Me.Controls.Add(Me.gcdIdouYMD)
        Me.Controls.Add(Me.lblIdouKBN)
        Me.Controls.Add(Me.lblIdouYMD)
        Me.Controls.Add(Me.txtJGSNo)
        Me.Controls.Add(Me.lblJGSNo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fraTittle)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Name = "NSAB2AG02"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "障害児施設訂正連絡票情報[サービス情報](NSAB2AG02）"
        Me.fraTittle.ResumeLayout(False)
        Me.fraTittle.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.gcdTeiseiYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabView.ResumeLayout(False)
        Me._tabView_TabPage0.ResumeLayout(False)
        Me.fraKanrisya.ResumeLayout(False)
        Me.fraKanrisya.PerformLayout()
        CType(Me.gcmYubinNoK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSonota.ResumeLayout(False)
        Me.fraSonota.PerformLayout()
        CType(Me.gcdJSaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdJkyuYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdJHaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdJKaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraJigyosya.ResumeLayout(False)
        Me.fraJigyosya.PerformLayout()
        CType(Me.gcmYubinNoJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabView_TabPage1.ResumeLayout(False)
        Me._tabView_TabPage1.PerformLayout()
        CType(Me.KyuhouNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcnNSin, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabView_TabPage2.ResumeLayout(False)
        Me._tabView_TabPage2.PerformLayout()
        CType(Me.gcdKTesiKaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdKTesiShuYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdSiteiKaiYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdSiteiShuYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.gcdKTorokuStYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdKTorokuEdYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabView_TabPage3.ResumeLayout(False)
        Me._tabView_TabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me._tabView_TabPage4.ResumeLayout(False)
        Me._tabView_TabPage4.PerformLayout()
        CType(Me.BusinessChangeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdJiSKSLackYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdSKetujyoStYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabView_TabPage5.ResumeLayout(False)
        Me._tabView_TabPage5.PerformLayout()
        CType(Me.gcdIdouYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
