<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NSAB2AG00
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents lblTittle As System.Windows.Forms.Label
    Public WithEvents fraTittle As System.Windows.Forms.GroupBox
    Public WithEvents BasicInfoOption As System.Windows.Forms.RadioButton
    Public WithEvents ServiceInfoOption As System.Windows.Forms.RadioButton
    Public WithEvents fraSelect As System.Windows.Forms.GroupBox
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fraTittle = New System.Windows.Forms.GroupBox
        Me.lblTittle = New System.Windows.Forms.Label
        Me.fraSelect = New System.Windows.Forms.GroupBox
        Me.BasicInfoOption = New System.Windows.Forms.RadioButton
        Me.ServiceInfoOption = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdEnd = New System.Windows.Forms.Button
        Me.cmdExec = New System.Windows.Forms.Button
        Me.fraTittle.SuspendLayout()
        Me.fraSelect.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraTittle
        '
        Me.fraTittle.BackColor = System.Drawing.SystemColors.Control
        Me.fraTittle.Controls.Add(Me.lblTittle)
        Me.fraTittle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraTittle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTittle.Location = New System.Drawing.Point(4, 7)
        Me.fraTittle.Name = "fraTittle"
        Me.fraTittle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTittle.Size = New System.Drawing.Size(507, 44)
        Me.fraTittle.TabIndex = 41
        Me.fraTittle.TabStop = False
        '
        'lblTittle
        '
        Me.lblTittle.AutoSize = True
        Me.lblTittle.BackColor = System.Drawing.Color.Transparent
        Me.lblTittle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTittle.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTittle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTittle.Location = New System.Drawing.Point(87, 15)
        Me.lblTittle.Name = "lblTittle"
        Me.lblTittle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTittle.Size = New System.Drawing.Size(378, 21)
        Me.lblTittle.TabIndex = 42
        Me.lblTittle.Text = "障害児施設訂正連絡票情報メニュー"
        Me.lblTittle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraSelect
        '
        Me.fraSelect.BackColor = System.Drawing.SystemColors.Control
        Me.fraSelect.Controls.Add(Me.BasicInfoOption)
        Me.fraSelect.Controls.Add(Me.ServiceInfoOption)
        Me.fraSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSelect.Location = New System.Drawing.Point(4, 59)
        Me.fraSelect.Name = "fraSelect"
        Me.fraSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSelect.Size = New System.Drawing.Size(507, 129)
        Me.fraSelect.TabIndex = 43
        Me.fraSelect.TabStop = False
        Me.fraSelect.Text = "表示する画面選択"
        '
        'BasicInfoOption
        '
        Me.BasicInfoOption.BackColor = System.Drawing.SystemColors.Control
        Me.BasicInfoOption.Checked = True
        Me.BasicInfoOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasicInfoOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasicInfoOption.Location = New System.Drawing.Point(24, 18)
        Me.BasicInfoOption.Name = "BasicInfoOption"
        Me.BasicInfoOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasicInfoOption.Size = New System.Drawing.Size(449, 20)
        Me.BasicInfoOption.TabIndex = 10
        Me.BasicInfoOption.TabStop = True
        Me.BasicInfoOption.Text = "障害児施設訂正連絡票情報（基本情報）"
        Me.BasicInfoOption.UseVisualStyleBackColor = False
        '
        'ServiceInfoOption
        '
        Me.ServiceInfoOption.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ServiceInfoOption.BackColor = System.Drawing.SystemColors.Control
        Me.ServiceInfoOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.ServiceInfoOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ServiceInfoOption.Location = New System.Drawing.Point(24, 47)
        Me.ServiceInfoOption.Name = "ServiceInfoOption"
        Me.ServiceInfoOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ServiceInfoOption.Size = New System.Drawing.Size(449, 20)
        Me.ServiceInfoOption.TabIndex = 11
        Me.ServiceInfoOption.TabStop = True
        Me.ServiceInfoOption.Text = "障害児施設訂正連絡票情報（サービス情報）"
        Me.ServiceInfoOption.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdEnd)
        Me.GroupBox1.Controls.Add(Me.cmdExec)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(4, 194)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(507, 45)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'cmdEnd
        '
        Me.cmdEnd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEnd.Location = New System.Drawing.Point(406, 11)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEnd.Size = New System.Drawing.Size(88, 30)
        Me.cmdEnd.TabIndex = 61
        Me.cmdEnd.Text = "終了"
        Me.cmdEnd.UseVisualStyleBackColor = False
        '
        'cmdExec
        '
        Me.cmdExec.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExec.Location = New System.Drawing.Point(302, 11)
        Me.cmdExec.Name = "cmdExec"
        Me.cmdExec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExec.Size = New System.Drawing.Size(88, 30)
        Me.cmdExec.TabIndex = 60
        Me.cmdExec.Text = "実行"
        Me.cmdExec.UseVisualStyleBackColor = False
        '
        'NSAB2AG00
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(514, 248)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fraTittle)
        Me.Controls.Add(Me.fraSelect)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(5, 24)
        Me.MaximizeBox = False
        Me.Name = "NSAB2AG00"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "障害児施設訂正連絡票情報メニュー(NSAB2AG00)"
        Me.fraTittle.ResumeLayout(False)
        Me.fraTittle.PerformLayout()
        Me.fraSelect.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdEnd As System.Windows.Forms.Button
    Public WithEvents cmdExec As System.Windows.Forms.Button
End Class
