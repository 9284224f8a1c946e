<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NSAB2AG01
#Region "Windows フォーム デザイナで必要です。"
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer


    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateEraField26 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField27 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField28 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField29 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField30 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField31 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField32 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField33 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateEraField10 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField12 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField34 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField13 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField35 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField36 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField14 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Me.fraTittle = New System.Windows.Forms.GroupBox()
        Me.lblTittle = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdEnd = New System.Windows.Forms.Button()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.cmdExec = New System.Windows.Forms.Button()
        Me.GcIme = New GrapeCity.Win.Editors.GcIme()
        Me.txtShimeiKjD = New System.Windows.Forms.TextBox()
        Me.txtShimeiKnD = New System.Windows.Forms.TextBox()
        Me.txtJyusyoKjD = New System.Windows.Forms.TextBox()
        Me.txtJyusyoKnD = New System.Windows.Forms.TextBox()
        Me.txtJyusyoKjS = New System.Windows.Forms.TextBox()
        Me.txtJyusyoKnS = New System.Windows.Forms.TextBox()
        Me.txtMeisyoKjS = New System.Windows.Forms.TextBox()
        Me.txtMeisyoKnS = New System.Windows.Forms.TextBox()
        Me.lblJyusyoKnS = New System.Windows.Forms.Label()
        Me.lblMeisyoKnS = New System.Windows.Forms.Label()
        Me.txtJGSNo = New System.Windows.Forms.TextBox()
        Me.lblJGSNo = New System.Windows.Forms.Label()
        Me.tabMEISAI = New System.Windows.Forms.TabControl()
        Me._tabView_TabPage0 = New System.Windows.Forms.TabPage()
        Me.gcdTeiseiYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.gcdIdouYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.lblTeiseiYMD = New System.Windows.Forms.Label()
        Me.lblIdouYMD = New System.Windows.Forms.Label()
        Me.lblTseiKBN = New System.Windows.Forms.Label()
        Me.lblIdouKBN = New System.Windows.Forms.Label()
        Me.cmbTseiKBN = New System.Windows.Forms.ComboBox()
        Me.fraShinsei = New System.Windows.Forms.GroupBox()
        Me.txtFaxNoS = New System.Windows.Forms.TextBox()
        Me.txtTelNoS = New System.Windows.Forms.TextBox()
        Me.gcmYubinNoS = New GrapeCity.Win.Editors.GcMask(Me.components)
        Me.lblMeisyoKjS = New System.Windows.Forms.Label()
        Me.lblShimeiKjS = New System.Windows.Forms.Label()
        Me.lblShimeiKnS = New System.Windows.Forms.Label()
        Me.lblJyusyoKjS = New System.Windows.Forms.Label()
        Me.lblYubinNoS = New System.Windows.Forms.Label()
        Me.lblTelNoS = New System.Windows.Forms.Label()
        Me.lblFaxNo = New System.Windows.Forms.Label()
        Me.cmbIdouKBN = New System.Windows.Forms.ComboBox()
        Me.fraDaihyou = New System.Windows.Forms.GroupBox()
        Me.gcmYubinNoD = New GrapeCity.Win.Editors.GcMask(Me.components)
        Me.txtSyokumeiD = New System.Windows.Forms.TextBox()
        Me.lblSyokumeiD = New System.Windows.Forms.Label()
        Me.lblYubinNoD = New System.Windows.Forms.Label()
        Me.lblJyusyoKjD = New System.Windows.Forms.Label()
        Me.lblShimeiKnD = New System.Windows.Forms.Label()
        Me.lblShimeiKjD = New System.Windows.Forms.Label()
        Me.lblJyusyoKnD = New System.Windows.Forms.Label()
        Me.fraSonota = New System.Windows.Forms.GroupBox()
        Me.cmbSKJGSKBN = New System.Windows.Forms.ComboBox()
        Me.lblSKJGSKBN = New System.Windows.Forms.Label()
        Me.cmbHoujinS = New System.Windows.Forms.ComboBox()
        Me.txtJGSName = New System.Windows.Forms.TextBox()
        Me.lblKeigenYMD = New System.Windows.Forms.Label()
        Me.lblJGSName = New System.Windows.Forms.Label()
        Me.lblHoujinSb = New System.Windows.Forms.Label()
        Me.fraTittle.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabMEISAI.SuspendLayout()
        Me._tabView_TabPage0.SuspendLayout()
        CType(Me.gcdTeiseiYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdIdouYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraShinsei.SuspendLayout()
        CType(Me.gcmYubinNoS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDaihyou.SuspendLayout()
        CType(Me.gcmYubinNoD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSonota.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraTittle
        '
        Me.fraTittle.BackColor = System.Drawing.SystemColors.Control
        Me.fraTittle.Controls.Add(Me.lblTittle)
        Me.fraTittle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraTittle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTittle.Location = New System.Drawing.Point(8, 15)
        Me.fraTittle.Name = "fraTittle"
        Me.fraTittle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTittle.Size = New System.Drawing.Size(979, 41)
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
        Me.lblTittle.Location = New System.Drawing.Point(277, 15)
        Me.lblTittle.Name = "lblTittle"
        Me.lblTittle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTittle.Size = New System.Drawing.Size(424, 21)
        Me.lblTittle.TabIndex = 42
        Me.lblTittle.Text = "障害児施設訂正連絡票情報（基本情報）"
        Me.lblTittle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdEnd)
        Me.GroupBox1.Controls.Add(Me.cmdClear)
        Me.GroupBox1.Controls.Add(Me.cmdExec)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(8, 623)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(979, 45)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        '
        'cmdEnd
        '
        Me.cmdEnd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEnd.Location = New System.Drawing.Point(861, 9)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEnd.Size = New System.Drawing.Size(88, 30)
        Me.cmdEnd.TabIndex = 28
        Me.cmdEnd.Text = "終了(&X)"
        Me.cmdEnd.UseVisualStyleBackColor = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(763, 9)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(88, 30)
        Me.cmdClear.TabIndex = 27
        Me.cmdClear.Text = "クリア(&C)"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'cmdExec
        '
        Me.cmdExec.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExec.Location = New System.Drawing.Point(665, 9)
        Me.cmdExec.Name = "cmdExec"
        Me.cmdExec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExec.Size = New System.Drawing.Size(88, 30)
        Me.cmdExec.TabIndex = 26
        Me.cmdExec.Text = "実行(&G)"
        Me.cmdExec.UseVisualStyleBackColor = False
        '
        'txtShimeiKjD
        '
        Me.txtShimeiKjD.AcceptsReturn = True
        Me.txtShimeiKjD.BackColor = System.Drawing.SystemColors.Window
        Me.txtShimeiKjD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShimeiKjD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShimeiKjD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShimeiKjD.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcIme.SetReadingStringOutput(Me.txtShimeiKjD, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtShimeiKnD, GrapeCity.Win.Editors.ReadingStringOutputMode.Katakana))
        Me.txtShimeiKjD.Location = New System.Drawing.Point(147, 44)
        Me.txtShimeiKjD.MaxLength = 20
        Me.txtShimeiKjD.Name = "txtShimeiKjD"
        Me.txtShimeiKjD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShimeiKjD.Size = New System.Drawing.Size(775, 20)
        Me.txtShimeiKjD.TabIndex = 3
        '
        'txtShimeiKnD
        '
        Me.txtShimeiKnD.AcceptsReturn = True
        Me.txtShimeiKnD.BackColor = System.Drawing.SystemColors.Window
        Me.txtShimeiKnD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShimeiKnD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShimeiKnD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShimeiKnD.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtShimeiKnD.Location = New System.Drawing.Point(147, 18)
        Me.txtShimeiKnD.MaxLength = 25
        Me.txtShimeiKnD.Name = "txtShimeiKnD"
        Me.txtShimeiKnD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShimeiKnD.Size = New System.Drawing.Size(775, 20)
        Me.txtShimeiKnD.TabIndex = 1
        Me.txtShimeiKnD.TabStop = False
        '
        'txtJyusyoKjD
        '
        Me.txtJyusyoKjD.AcceptsReturn = True
        Me.txtJyusyoKjD.BackColor = System.Drawing.SystemColors.Window
        Me.txtJyusyoKjD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJyusyoKjD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyoKjD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJyusyoKjD.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcIme.SetReadingStringOutput(Me.txtJyusyoKjD, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtJyusyoKnD, GrapeCity.Win.Editors.ReadingStringOutputMode.Katakana))
        Me.txtJyusyoKjD.Location = New System.Drawing.Point(147, 122)
        Me.txtJyusyoKjD.MaxLength = 64
        Me.txtJyusyoKjD.Name = "txtJyusyoKjD"
        Me.txtJyusyoKjD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyusyoKjD.Size = New System.Drawing.Size(775, 20)
        Me.txtJyusyoKjD.TabIndex = 11
        '
        'txtJyusyoKnD
        '
        Me.txtJyusyoKnD.AcceptsReturn = True
        Me.txtJyusyoKnD.BackColor = System.Drawing.SystemColors.Window
        Me.txtJyusyoKnD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJyusyoKnD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyoKnD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJyusyoKnD.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtJyusyoKnD.Location = New System.Drawing.Point(147, 96)
        Me.txtJyusyoKnD.MaxLength = 75
        Me.txtJyusyoKnD.Name = "txtJyusyoKnD"
        Me.txtJyusyoKnD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyusyoKnD.Size = New System.Drawing.Size(775, 20)
        Me.txtJyusyoKnD.TabIndex = 9
        Me.txtJyusyoKnD.TabStop = False
        '
        'txtJyusyoKjS
        '
        Me.txtJyusyoKjS.AcceptsReturn = True
        Me.txtJyusyoKjS.BackColor = System.Drawing.SystemColors.Window
        Me.txtJyusyoKjS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJyusyoKjS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyoKjS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJyusyoKjS.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcIme.SetReadingStringOutput(Me.txtJyusyoKjS, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtJyusyoKnS, GrapeCity.Win.Editors.ReadingStringOutputMode.Katakana))
        Me.txtJyusyoKjS.Location = New System.Drawing.Point(147, 123)
        Me.txtJyusyoKjS.MaxLength = 64
        Me.txtJyusyoKjS.Name = "txtJyusyoKjS"
        Me.txtJyusyoKjS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyusyoKjS.Size = New System.Drawing.Size(775, 20)
        Me.txtJyusyoKjS.TabIndex = 13
        '
        'txtJyusyoKnS
        '
        Me.txtJyusyoKnS.AcceptsReturn = True
        Me.txtJyusyoKnS.BackColor = System.Drawing.SystemColors.Window
        Me.txtJyusyoKnS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJyusyoKnS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyoKnS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJyusyoKnS.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtJyusyoKnS.Location = New System.Drawing.Point(147, 97)
        Me.txtJyusyoKnS.MaxLength = 75
        Me.txtJyusyoKnS.Name = "txtJyusyoKnS"
        Me.txtJyusyoKnS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyusyoKnS.Size = New System.Drawing.Size(775, 20)
        Me.txtJyusyoKnS.TabIndex = 11
        Me.txtJyusyoKnS.TabStop = False
        '
        'txtMeisyoKjS
        '
        Me.txtMeisyoKjS.AcceptsReturn = True
        Me.txtMeisyoKjS.BackColor = System.Drawing.SystemColors.Window
        Me.txtMeisyoKjS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMeisyoKjS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMeisyoKjS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMeisyoKjS.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcIme.SetReadingStringOutput(Me.txtMeisyoKjS, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtMeisyoKnS, GrapeCity.Win.Editors.ReadingStringOutputMode.Katakana))
        Me.txtMeisyoKjS.Location = New System.Drawing.Point(147, 46)
        Me.txtMeisyoKjS.MaxLength = 35
        Me.txtMeisyoKjS.Name = "txtMeisyoKjS"
        Me.txtMeisyoKjS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMeisyoKjS.Size = New System.Drawing.Size(775, 20)
        Me.txtMeisyoKjS.TabIndex = 3
        '
        'txtMeisyoKnS
        '
        Me.txtMeisyoKnS.AcceptsReturn = True
        Me.txtMeisyoKnS.BackColor = System.Drawing.SystemColors.Window
        Me.txtMeisyoKnS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMeisyoKnS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMeisyoKnS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMeisyoKnS.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtMeisyoKnS.Location = New System.Drawing.Point(147, 20)
        Me.txtMeisyoKnS.MaxLength = 80
        Me.txtMeisyoKnS.Name = "txtMeisyoKnS"
        Me.txtMeisyoKnS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMeisyoKnS.Size = New System.Drawing.Size(775, 20)
        Me.txtMeisyoKnS.TabIndex = 1
        Me.txtMeisyoKnS.TabStop = False
        '
        'lblJyusyoKnS
        '
        Me.lblJyusyoKnS.AutoSize = True
        Me.lblJyusyoKnS.BackColor = System.Drawing.Color.Transparent
        Me.lblJyusyoKnS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyusyoKnS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyoKnS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJyusyoKnS.Location = New System.Drawing.Point(31, 101)
        Me.lblJyusyoKnS.Name = "lblJyusyoKnS"
        Me.lblJyusyoKnS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyusyoKnS.Size = New System.Drawing.Size(91, 13)
        Me.lblJyusyoKnS.TabIndex = 60
        Me.lblJyusyoKnS.Text = "住所（カナ）"
        Me.lblJyusyoKnS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMeisyoKnS
        '
        Me.lblMeisyoKnS.AutoSize = True
        Me.lblMeisyoKnS.BackColor = System.Drawing.Color.Transparent
        Me.lblMeisyoKnS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMeisyoKnS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisyoKnS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMeisyoKnS.Location = New System.Drawing.Point(31, 24)
        Me.lblMeisyoKnS.Name = "lblMeisyoKnS"
        Me.lblMeisyoKnS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMeisyoKnS.Size = New System.Drawing.Size(91, 13)
        Me.lblMeisyoKnS.TabIndex = 56
        Me.lblMeisyoKnS.Text = "名称（カナ）"
        Me.lblMeisyoKnS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtJGSNo
        '
        Me.txtJGSNo.AcceptsReturn = True
        Me.txtJGSNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtJGSNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJGSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJGSNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJGSNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtJGSNo.Location = New System.Drawing.Point(171, 86)
        Me.txtJGSNo.MaxLength = 10
        Me.txtJGSNo.Name = "txtJGSNo"
        Me.txtJGSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJGSNo.Size = New System.Drawing.Size(100, 20)
        Me.txtJGSNo.TabIndex = 0
        '
        'lblJGSNo
        '
        Me.lblJGSNo.AutoSize = True
        Me.lblJGSNo.BackColor = System.Drawing.Color.Transparent
        Me.lblJGSNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJGSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJGSNo.ForeColor = System.Drawing.Color.Blue
        Me.lblJGSNo.Location = New System.Drawing.Point(58, 89)
        Me.lblJGSNo.Name = "lblJGSNo"
        Me.lblJGSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJGSNo.Size = New System.Drawing.Size(77, 13)
        Me.lblJGSNo.TabIndex = 53
        Me.lblJGSNo.Text = "事業所番号"
        Me.lblJGSNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tabMEISAI
        '
        Me.tabMEISAI.Controls.Add(Me._tabView_TabPage0)
        Me.tabMEISAI.ItemSize = New System.Drawing.Size(42, 18)
        Me.tabMEISAI.Location = New System.Drawing.Point(8, 131)
        Me.tabMEISAI.Name = "tabMEISAI"
        Me.tabMEISAI.SelectedIndex = 0
        Me.tabMEISAI.Size = New System.Drawing.Size(979, 476)
        Me.tabMEISAI.TabIndex = 2
        '
        '_tabView_TabPage0
        '
        Me._tabView_TabPage0.BackColor = System.Drawing.Color.Transparent
        Me._tabView_TabPage0.Controls.Add(Me.gcdTeiseiYMD)
        Me._tabView_TabPage0.Controls.Add(Me.gcdIdouYMD)
        Me._tabView_TabPage0.Controls.Add(Me.lblTeiseiYMD)
        Me._tabView_TabPage0.Controls.Add(Me.lblIdouYMD)
        Me._tabView_TabPage0.Controls.Add(Me.lblTseiKBN)
        Me._tabView_TabPage0.Controls.Add(Me.lblIdouKBN)
        Me._tabView_TabPage0.Controls.Add(Me.cmbTseiKBN)
        Me._tabView_TabPage0.Controls.Add(Me.fraShinsei)
        Me._tabView_TabPage0.Controls.Add(Me.cmbIdouKBN)
        Me._tabView_TabPage0.Controls.Add(Me.fraDaihyou)
        Me._tabView_TabPage0.Controls.Add(Me.fraSonota)
        Me._tabView_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage0.Name = "_tabView_TabPage0"
        Me._tabView_TabPage0.Size = New System.Drawing.Size(971, 450)
        Me._tabView_TabPage0.TabIndex = 0
        Me._tabView_TabPage0.Text = "基本事項"
        Me._tabView_TabPage0.UseVisualStyleBackColor = True
        '
        'gcdTeiseiYMD
        '
        Me.gcdTeiseiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdTeiseiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdTeiseiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Solid, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Both)
        Me.gcdTeiseiYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdTeiseiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.None))
        Me.gcdTeiseiYMD.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        DateLiteralField29.Text = "年"
        DateLiteralField31.Text = "月"
        Me.gcdTeiseiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField26, DateLiteralField27, DateEraYearField28, DateLiteralField29, DateMonthField30, DateLiteralField31, DateLiteralField32, DateDayField33})
        Me.gcdTeiseiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdTeiseiYMD.Location = New System.Drawing.Point(159, 8)
        Me.gcdTeiseiYMD.Name = "gcdTeiseiYMD"
        Me.gcdTeiseiYMD.Size = New System.Drawing.Size(147, 20)
        Me.gcdTeiseiYMD.TabIndex = 1
        Me.gcdTeiseiYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Immediate
        Me.gcdTeiseiYMD.Value = Nothing
        '
        'gcdIdouYMD
        '
        Me.gcdIdouYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdIdouYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdIdouYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Solid, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Both)
        Me.gcdIdouYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdIdouYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.None))
        Me.gcdIdouYMD.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        DateLiteralField34.Text = "年"
        DateLiteralField35.Text = "月"
        Me.gcdIdouYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField10, DateLiteralField11, DateEraYearField12, DateLiteralField34, DateMonthField13, DateLiteralField35, DateLiteralField36, DateDayField14})
        Me.gcdIdouYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdIdouYMD.Location = New System.Drawing.Point(159, 33)
        Me.gcdIdouYMD.Name = "gcdIdouYMD"
        Me.gcdIdouYMD.Size = New System.Drawing.Size(147, 20)
        Me.gcdIdouYMD.TabIndex = 5
        Me.gcdIdouYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Immediate
        Me.gcdIdouYMD.Value = Nothing
        '
        'lblTeiseiYMD
        '
        Me.lblTeiseiYMD.AutoSize = True
        Me.lblTeiseiYMD.BackColor = System.Drawing.Color.Transparent
        Me.lblTeiseiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTeiseiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeiseiYMD.ForeColor = System.Drawing.Color.Blue
        Me.lblTeiseiYMD.Location = New System.Drawing.Point(46, 11)
        Me.lblTeiseiYMD.Name = "lblTeiseiYMD"
        Me.lblTeiseiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTeiseiYMD.Size = New System.Drawing.Size(77, 13)
        Me.lblTeiseiYMD.TabIndex = 62
        Me.lblTeiseiYMD.Text = "訂正年月日"
        '
        'lblIdouYMD
        '
        Me.lblIdouYMD.AutoSize = True
        Me.lblIdouYMD.BackColor = System.Drawing.Color.Transparent
        Me.lblIdouYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIdouYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdouYMD.ForeColor = System.Drawing.Color.Blue
        Me.lblIdouYMD.Location = New System.Drawing.Point(46, 36)
        Me.lblIdouYMD.Name = "lblIdouYMD"
        Me.lblIdouYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIdouYMD.Size = New System.Drawing.Size(77, 13)
        Me.lblIdouYMD.TabIndex = 62
        Me.lblIdouYMD.Text = "異動年月日"
        '
        'lblTseiKBN
        '
        Me.lblTseiKBN.AutoSize = True
        Me.lblTseiKBN.BackColor = System.Drawing.Color.Transparent
        Me.lblTseiKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTseiKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTseiKBN.ForeColor = System.Drawing.Color.Blue
        Me.lblTseiKBN.Location = New System.Drawing.Point(606, 11)
        Me.lblTseiKBN.Name = "lblTseiKBN"
        Me.lblTseiKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTseiKBN.Size = New System.Drawing.Size(105, 13)
        Me.lblTseiKBN.TabIndex = 64
        Me.lblTseiKBN.Text = "訂正区分コード"
        '
        'lblIdouKBN
        '
        Me.lblIdouKBN.AutoSize = True
        Me.lblIdouKBN.BackColor = System.Drawing.Color.Transparent
        Me.lblIdouKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIdouKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdouKBN.ForeColor = System.Drawing.Color.Blue
        Me.lblIdouKBN.Location = New System.Drawing.Point(606, 36)
        Me.lblIdouKBN.Name = "lblIdouKBN"
        Me.lblIdouKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIdouKBN.Size = New System.Drawing.Size(105, 13)
        Me.lblIdouKBN.TabIndex = 64
        Me.lblIdouKBN.Text = "異動区分コード"
        '
        'cmbTseiKBN
        '
        Me.cmbTseiKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTseiKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTseiKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTseiKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTseiKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTseiKBN.Location = New System.Drawing.Point(716, 8)
        Me.cmbTseiKBN.Name = "cmbTseiKBN"
        Me.cmbTseiKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTseiKBN.Size = New System.Drawing.Size(100, 21)
        Me.cmbTseiKBN.TabIndex = 3
        '
        'fraShinsei
        '
        Me.fraShinsei.BackColor = System.Drawing.SystemColors.Control
        Me.fraShinsei.Controls.Add(Me.txtFaxNoS)
        Me.fraShinsei.Controls.Add(Me.txtTelNoS)
        Me.fraShinsei.Controls.Add(Me.gcmYubinNoS)
        Me.fraShinsei.Controls.Add(Me.txtJyusyoKjS)
        Me.fraShinsei.Controls.Add(Me.txtJyusyoKnS)
        Me.fraShinsei.Controls.Add(Me.txtMeisyoKjS)
        Me.fraShinsei.Controls.Add(Me.txtMeisyoKnS)
        Me.fraShinsei.Controls.Add(Me.lblJyusyoKnS)
        Me.fraShinsei.Controls.Add(Me.lblMeisyoKjS)
        Me.fraShinsei.Controls.Add(Me.lblShimeiKjS)
        Me.fraShinsei.Controls.Add(Me.lblMeisyoKnS)
        Me.fraShinsei.Controls.Add(Me.lblShimeiKnS)
        Me.fraShinsei.Controls.Add(Me.lblJyusyoKjS)
        Me.fraShinsei.Controls.Add(Me.lblYubinNoS)
        Me.fraShinsei.Controls.Add(Me.lblTelNoS)
        Me.fraShinsei.Controls.Add(Me.lblFaxNo)
        Me.fraShinsei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraShinsei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraShinsei.Location = New System.Drawing.Point(12, 56)
        Me.fraShinsei.Name = "fraShinsei"
        Me.fraShinsei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraShinsei.Size = New System.Drawing.Size(930, 150)
        Me.fraShinsei.TabIndex = 8
        Me.fraShinsei.TabStop = False
        Me.fraShinsei.Text = "申請（開設）者"
        '
        'txtFaxNoS
        '
        Me.txtFaxNoS.AcceptsReturn = True
        Me.txtFaxNoS.BackColor = System.Drawing.SystemColors.Window
        Me.txtFaxNoS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFaxNoS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFaxNoS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFaxNoS.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFaxNoS.Location = New System.Drawing.Point(792, 72)
        Me.txtFaxNoS.MaxLength = 15
        Me.txtFaxNoS.Name = "txtFaxNoS"
        Me.txtFaxNoS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFaxNoS.Size = New System.Drawing.Size(130, 20)
        Me.txtFaxNoS.TabIndex = 9
        '
        'txtTelNoS
        '
        Me.txtTelNoS.AcceptsReturn = True
        Me.txtTelNoS.BackColor = System.Drawing.SystemColors.Window
        Me.txtTelNoS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTelNoS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNoS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTelNoS.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTelNoS.Location = New System.Drawing.Point(468, 71)
        Me.txtTelNoS.MaxLength = 15
        Me.txtTelNoS.Name = "txtTelNoS"
        Me.txtTelNoS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTelNoS.Size = New System.Drawing.Size(130, 20)
        Me.txtTelNoS.TabIndex = 7
        '
        'gcmYubinNoS
        '
        Me.gcmYubinNoS.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.gcmYubinNoS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcmYubinNoS.Location = New System.Drawing.Point(147, 72)
        Me.gcmYubinNoS.Name = "gcmYubinNoS"
        Me.gcmYubinNoS.Size = New System.Drawing.Size(147, 19)
        Me.gcmYubinNoS.TabIndex = 5
        '
        'lblMeisyoKjS
        '
        Me.lblMeisyoKjS.AutoSize = True
        Me.lblMeisyoKjS.BackColor = System.Drawing.Color.Transparent
        Me.lblMeisyoKjS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMeisyoKjS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisyoKjS.ForeColor = System.Drawing.Color.Blue
        Me.lblMeisyoKjS.Location = New System.Drawing.Point(31, 49)
        Me.lblMeisyoKjS.Name = "lblMeisyoKjS"
        Me.lblMeisyoKjS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMeisyoKjS.Size = New System.Drawing.Size(91, 13)
        Me.lblMeisyoKjS.TabIndex = 58
        Me.lblMeisyoKjS.Text = "名称（漢字）"
        Me.lblMeisyoKjS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblShimeiKjS
        '
        Me.lblShimeiKjS.AutoSize = True
        Me.lblShimeiKjS.BackColor = System.Drawing.Color.Transparent
        Me.lblShimeiKjS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShimeiKjS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimeiKjS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShimeiKjS.Location = New System.Drawing.Point(34, 49)
        Me.lblShimeiKjS.Name = "lblShimeiKjS"
        Me.lblShimeiKjS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShimeiKjS.Size = New System.Drawing.Size(91, 13)
        Me.lblShimeiKjS.TabIndex = 58
        Me.lblShimeiKjS.Text = "名称（漢字）"
        Me.lblShimeiKjS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblShimeiKnS
        '
        Me.lblShimeiKnS.AutoSize = True
        Me.lblShimeiKnS.BackColor = System.Drawing.Color.Transparent
        Me.lblShimeiKnS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShimeiKnS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimeiKnS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShimeiKnS.Location = New System.Drawing.Point(34, 24)
        Me.lblShimeiKnS.Name = "lblShimeiKnS"
        Me.lblShimeiKnS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShimeiKnS.Size = New System.Drawing.Size(91, 13)
        Me.lblShimeiKnS.TabIndex = 56
        Me.lblShimeiKnS.Text = "名称（カナ）"
        Me.lblShimeiKnS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblJyusyoKjS
        '
        Me.lblJyusyoKjS.AutoSize = True
        Me.lblJyusyoKjS.BackColor = System.Drawing.Color.Transparent
        Me.lblJyusyoKjS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyusyoKjS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyoKjS.ForeColor = System.Drawing.Color.Blue
        Me.lblJyusyoKjS.Location = New System.Drawing.Point(31, 128)
        Me.lblJyusyoKjS.Name = "lblJyusyoKjS"
        Me.lblJyusyoKjS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyusyoKjS.Size = New System.Drawing.Size(91, 13)
        Me.lblJyusyoKjS.TabIndex = 54
        Me.lblJyusyoKjS.Text = "住所（漢字）"
        Me.lblJyusyoKjS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblYubinNoS
        '
        Me.lblYubinNoS.AutoSize = True
        Me.lblYubinNoS.BackColor = System.Drawing.Color.Transparent
        Me.lblYubinNoS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYubinNoS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinNoS.ForeColor = System.Drawing.Color.Blue
        Me.lblYubinNoS.Location = New System.Drawing.Point(31, 75)
        Me.lblYubinNoS.Name = "lblYubinNoS"
        Me.lblYubinNoS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYubinNoS.Size = New System.Drawing.Size(63, 13)
        Me.lblYubinNoS.TabIndex = 53
        Me.lblYubinNoS.Text = "郵便番号"
        Me.lblYubinNoS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTelNoS
        '
        Me.lblTelNoS.AutoSize = True
        Me.lblTelNoS.BackColor = System.Drawing.Color.Transparent
        Me.lblTelNoS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTelNoS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTelNoS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTelNoS.Location = New System.Drawing.Point(391, 75)
        Me.lblTelNoS.Name = "lblTelNoS"
        Me.lblTelNoS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTelNoS.Size = New System.Drawing.Size(63, 13)
        Me.lblTelNoS.TabIndex = 52
        Me.lblTelNoS.Text = "電話番号"
        Me.lblTelNoS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFaxNo
        '
        Me.lblFaxNo.AutoSize = True
        Me.lblFaxNo.BackColor = System.Drawing.Color.Transparent
        Me.lblFaxNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFaxNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFaxNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFaxNo.Location = New System.Drawing.Point(695, 75)
        Me.lblFaxNo.Name = "lblFaxNo"
        Me.lblFaxNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFaxNo.Size = New System.Drawing.Size(77, 13)
        Me.lblFaxNo.TabIndex = 51
        Me.lblFaxNo.Text = "ＦＡＸ番号"
        Me.lblFaxNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbIdouKBN
        '
        Me.cmbIdouKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIdouKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIdouKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIdouKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIdouKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIdouKBN.Location = New System.Drawing.Point(716, 33)
        Me.cmbIdouKBN.Name = "cmbIdouKBN"
        Me.cmbIdouKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIdouKBN.Size = New System.Drawing.Size(100, 21)
        Me.cmbIdouKBN.TabIndex = 7
        '
        'fraDaihyou
        '
        Me.fraDaihyou.BackColor = System.Drawing.SystemColors.Control
        Me.fraDaihyou.Controls.Add(Me.gcmYubinNoD)
        Me.fraDaihyou.Controls.Add(Me.txtShimeiKnD)
        Me.fraDaihyou.Controls.Add(Me.txtShimeiKjD)
        Me.fraDaihyou.Controls.Add(Me.txtJyusyoKnD)
        Me.fraDaihyou.Controls.Add(Me.txtJyusyoKjD)
        Me.fraDaihyou.Controls.Add(Me.txtSyokumeiD)
        Me.fraDaihyou.Controls.Add(Me.lblSyokumeiD)
        Me.fraDaihyou.Controls.Add(Me.lblYubinNoD)
        Me.fraDaihyou.Controls.Add(Me.lblJyusyoKjD)
        Me.fraDaihyou.Controls.Add(Me.lblShimeiKnD)
        Me.fraDaihyou.Controls.Add(Me.lblShimeiKjD)
        Me.fraDaihyou.Controls.Add(Me.lblJyusyoKnD)
        Me.fraDaihyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraDaihyou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDaihyou.Location = New System.Drawing.Point(12, 211)
        Me.fraDaihyou.Name = "fraDaihyou"
        Me.fraDaihyou.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDaihyou.Size = New System.Drawing.Size(930, 153)
        Me.fraDaihyou.TabIndex = 8
        Me.fraDaihyou.TabStop = False
        Me.fraDaihyou.Text = "代表者"
        '
        'gcmYubinNoD
        '
        Me.gcmYubinNoD.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.gcmYubinNoD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcmYubinNoD.Location = New System.Drawing.Point(468, 70)
        Me.gcmYubinNoD.Name = "gcmYubinNoD"
        Me.gcmYubinNoD.Size = New System.Drawing.Size(130, 19)
        Me.gcmYubinNoD.TabIndex = 7
        '
        'txtSyokumeiD
        '
        Me.txtSyokumeiD.AcceptsReturn = True
        Me.txtSyokumeiD.BackColor = System.Drawing.SystemColors.Window
        Me.txtSyokumeiD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSyokumeiD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyokumeiD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSyokumeiD.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyokumeiD.Location = New System.Drawing.Point(147, 70)
        Me.txtSyokumeiD.MaxLength = 10
        Me.txtSyokumeiD.Name = "txtSyokumeiD"
        Me.txtSyokumeiD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSyokumeiD.Size = New System.Drawing.Size(205, 20)
        Me.txtSyokumeiD.TabIndex = 5
        '
        'lblSyokumeiD
        '
        Me.lblSyokumeiD.AutoSize = True
        Me.lblSyokumeiD.BackColor = System.Drawing.Color.Transparent
        Me.lblSyokumeiD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSyokumeiD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokumeiD.ForeColor = System.Drawing.Color.Blue
        Me.lblSyokumeiD.Location = New System.Drawing.Point(31, 75)
        Me.lblSyokumeiD.Name = "lblSyokumeiD"
        Me.lblSyokumeiD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyokumeiD.Size = New System.Drawing.Size(35, 13)
        Me.lblSyokumeiD.TabIndex = 80
        Me.lblSyokumeiD.Text = "職名"
        Me.lblSyokumeiD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblYubinNoD
        '
        Me.lblYubinNoD.AutoSize = True
        Me.lblYubinNoD.BackColor = System.Drawing.Color.Transparent
        Me.lblYubinNoD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYubinNoD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinNoD.ForeColor = System.Drawing.Color.Blue
        Me.lblYubinNoD.Location = New System.Drawing.Point(391, 73)
        Me.lblYubinNoD.Name = "lblYubinNoD"
        Me.lblYubinNoD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYubinNoD.Size = New System.Drawing.Size(63, 13)
        Me.lblYubinNoD.TabIndex = 79
        Me.lblYubinNoD.Text = "郵便番号"
        Me.lblYubinNoD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblJyusyoKjD
        '
        Me.lblJyusyoKjD.AutoSize = True
        Me.lblJyusyoKjD.BackColor = System.Drawing.Color.Transparent
        Me.lblJyusyoKjD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyusyoKjD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyoKjD.ForeColor = System.Drawing.Color.Blue
        Me.lblJyusyoKjD.Location = New System.Drawing.Point(31, 126)
        Me.lblJyusyoKjD.Name = "lblJyusyoKjD"
        Me.lblJyusyoKjD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyusyoKjD.Size = New System.Drawing.Size(91, 13)
        Me.lblJyusyoKjD.TabIndex = 78
        Me.lblJyusyoKjD.Text = "住所（漢字）"
        Me.lblJyusyoKjD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblShimeiKnD
        '
        Me.lblShimeiKnD.AutoSize = True
        Me.lblShimeiKnD.BackColor = System.Drawing.Color.Transparent
        Me.lblShimeiKnD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShimeiKnD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimeiKnD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShimeiKnD.Location = New System.Drawing.Point(31, 22)
        Me.lblShimeiKnD.Name = "lblShimeiKnD"
        Me.lblShimeiKnD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShimeiKnD.Size = New System.Drawing.Size(91, 13)
        Me.lblShimeiKnD.TabIndex = 77
        Me.lblShimeiKnD.Text = "氏名（カナ）"
        Me.lblShimeiKnD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblShimeiKjD
        '
        Me.lblShimeiKjD.AutoSize = True
        Me.lblShimeiKjD.BackColor = System.Drawing.Color.Transparent
        Me.lblShimeiKjD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShimeiKjD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimeiKjD.ForeColor = System.Drawing.Color.Blue
        Me.lblShimeiKjD.Location = New System.Drawing.Point(31, 47)
        Me.lblShimeiKjD.Name = "lblShimeiKjD"
        Me.lblShimeiKjD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShimeiKjD.Size = New System.Drawing.Size(91, 13)
        Me.lblShimeiKjD.TabIndex = 76
        Me.lblShimeiKjD.Text = "氏名（漢字）"
        Me.lblShimeiKjD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblJyusyoKnD
        '
        Me.lblJyusyoKnD.AutoSize = True
        Me.lblJyusyoKnD.BackColor = System.Drawing.Color.Transparent
        Me.lblJyusyoKnD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyusyoKnD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyoKnD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJyusyoKnD.Location = New System.Drawing.Point(31, 100)
        Me.lblJyusyoKnD.Name = "lblJyusyoKnD"
        Me.lblJyusyoKnD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyusyoKnD.Size = New System.Drawing.Size(91, 13)
        Me.lblJyusyoKnD.TabIndex = 75
        Me.lblJyusyoKnD.Text = "住所（カナ）"
        Me.lblJyusyoKnD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraSonota
        '
        Me.fraSonota.BackColor = System.Drawing.SystemColors.Control
        Me.fraSonota.Controls.Add(Me.cmbSKJGSKBN)
        Me.fraSonota.Controls.Add(Me.lblSKJGSKBN)
        Me.fraSonota.Controls.Add(Me.cmbHoujinS)
        Me.fraSonota.Controls.Add(Me.txtJGSName)
        Me.fraSonota.Controls.Add(Me.lblKeigenYMD)
        Me.fraSonota.Controls.Add(Me.lblJGSName)
        Me.fraSonota.Controls.Add(Me.lblHoujinSb)
        Me.fraSonota.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraSonota.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSonota.Location = New System.Drawing.Point(12, 368)
        Me.fraSonota.Name = "fraSonota"
        Me.fraSonota.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSonota.Size = New System.Drawing.Size(930, 73)
        Me.fraSonota.TabIndex = 23
        Me.fraSonota.TabStop = False
        '
        'cmbSKJGSKBN
        '
        Me.cmbSKJGSKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSKJGSKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSKJGSKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSKJGSKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSKJGSKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSKJGSKBN.Location = New System.Drawing.Point(750, 40)
        Me.cmbSKJGSKBN.Name = "cmbSKJGSKBN"
        Me.cmbSKJGSKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSKJGSKBN.Size = New System.Drawing.Size(172, 21)
        Me.cmbSKJGSKBN.TabIndex = 4
        '
        'lblSKJGSKBN
        '
        Me.lblSKJGSKBN.AutoSize = True
        Me.lblSKJGSKBN.BackColor = System.Drawing.Color.Transparent
        Me.lblSKJGSKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKJGSKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKJGSKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSKJGSKBN.Location = New System.Drawing.Point(594, 37)
        Me.lblSKJGSKBN.Name = "lblSKJGSKBN"
        Me.lblSKJGSKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKJGSKBN.Size = New System.Drawing.Size(126, 26)
        Me.lblSKJGSKBN.TabIndex = 90
        Me.lblSKJGSKBN.Text = "指定／基準該当等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 事業所区分コード"
        Me.lblSKJGSKBN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbHoujinS
        '
        Me.cmbHoujinS.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHoujinS.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHoujinS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHoujinS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHoujinS.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHoujinS.Location = New System.Drawing.Point(147, 42)
        Me.cmbHoujinS.Name = "cmbHoujinS"
        Me.cmbHoujinS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHoujinS.Size = New System.Drawing.Size(322, 21)
        Me.cmbHoujinS.TabIndex = 3
        '
        'txtJGSName
        '
        Me.txtJGSName.AcceptsReturn = True
        Me.txtJGSName.BackColor = System.Drawing.SystemColors.Window
        Me.txtJGSName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJGSName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJGSName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJGSName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJGSName.Location = New System.Drawing.Point(147, 14)
        Me.txtJGSName.MaxLength = 40
        Me.txtJGSName.Name = "txtJGSName"
        Me.txtJGSName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJGSName.Size = New System.Drawing.Size(775, 20)
        Me.txtJGSName.TabIndex = 1
        '
        'lblKeigenYMD
        '
        Me.lblKeigenYMD.AutoSize = True
        Me.lblKeigenYMD.BackColor = System.Drawing.Color.Transparent
        Me.lblKeigenYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeigenYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenYMD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeigenYMD.Location = New System.Drawing.Point(875, 171)
        Me.lblKeigenYMD.Name = "lblKeigenYMD"
        Me.lblKeigenYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeigenYMD.Size = New System.Drawing.Size(105, 13)
        Me.lblKeigenYMD.TabIndex = 88
        Me.lblKeigenYMD.Text = "軽減開始年月日"
        Me.lblKeigenYMD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblJGSName
        '
        Me.lblJGSName.AutoSize = True
        Me.lblJGSName.BackColor = System.Drawing.Color.Transparent
        Me.lblJGSName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJGSName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJGSName.ForeColor = System.Drawing.Color.Blue
        Me.lblJGSName.Location = New System.Drawing.Point(31, 18)
        Me.lblJGSName.Name = "lblJGSName"
        Me.lblJGSName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJGSName.Size = New System.Drawing.Size(119, 13)
        Me.lblJGSName.TabIndex = 84
        Me.lblJGSName.Text = "主たる事業所名称"
        Me.lblJGSName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHoujinSb
        '
        Me.lblHoujinSb.AutoSize = True
        Me.lblHoujinSb.BackColor = System.Drawing.Color.Transparent
        Me.lblHoujinSb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHoujinSb.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoujinSb.ForeColor = System.Drawing.Color.Blue
        Me.lblHoujinSb.Location = New System.Drawing.Point(31, 46)
        Me.lblHoujinSb.Name = "lblHoujinSb"
        Me.lblHoujinSb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHoujinSb.Size = New System.Drawing.Size(119, 13)
        Me.lblHoujinSb.TabIndex = 83
        Me.lblHoujinSb.Text = "法人等種別コード"
        Me.lblHoujinSb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NSAB2AG01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(999, 676)
        Me.Controls.Add(Me.tabMEISAI)
        Me.Controls.Add(Me.txtJGSNo)
        Me.Controls.Add(Me.lblJGSNo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fraTittle)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Location = New System.Drawing.Point(5, 30)
        Me.Name = "NSAB2AG01"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "障害児施設訂正連絡票情報[基本情報](NSAB2AG01）"
        Me.fraTittle.ResumeLayout(False)
        Me.fraTittle.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.tabMEISAI.ResumeLayout(False)
        Me._tabView_TabPage0.ResumeLayout(False)
        Me._tabView_TabPage0.PerformLayout()
        CType(Me.gcdTeiseiYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdIdouYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraShinsei.ResumeLayout(False)
        Me.fraShinsei.PerformLayout()
        CType(Me.gcmYubinNoS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDaihyou.ResumeLayout(False)
        Me.fraDaihyou.PerformLayout()
        CType(Me.gcmYubinNoD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSonota.ResumeLayout(False)
        Me.fraSonota.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdEnd As System.Windows.Forms.Button
    Public WithEvents cmdClear As System.Windows.Forms.Button
    Public WithEvents cmdExec As System.Windows.Forms.Button
    Friend WithEvents GcIme As GrapeCity.Win.Editors.GcIme
    Public WithEvents txtJGSNo As System.Windows.Forms.TextBox
    Public WithEvents lblJGSNo As System.Windows.Forms.Label
    Public WithEvents tabMEISAI As System.Windows.Forms.TabControl
    Public WithEvents _tabView_TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents gcdTeiseiYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents gcdIdouYMD As GrapeCity.Win.Editors.GcDateTime
    Public WithEvents lblTeiseiYMD As System.Windows.Forms.Label
    Public WithEvents lblIdouYMD As System.Windows.Forms.Label
    Public WithEvents lblTseiKBN As System.Windows.Forms.Label
    Public WithEvents lblIdouKBN As System.Windows.Forms.Label
    Public WithEvents cmbTseiKBN As System.Windows.Forms.ComboBox
    Public WithEvents fraShinsei As System.Windows.Forms.GroupBox
    Public WithEvents txtFaxNoS As System.Windows.Forms.TextBox
    Public WithEvents txtTelNoS As System.Windows.Forms.TextBox
    Friend WithEvents gcmYubinNoS As GrapeCity.Win.Editors.GcMask
    Public WithEvents txtJyusyoKjS As System.Windows.Forms.TextBox
    Public WithEvents txtJyusyoKnS As System.Windows.Forms.TextBox
    Public WithEvents txtMeisyoKjS As System.Windows.Forms.TextBox
    Public WithEvents txtMeisyoKnS As System.Windows.Forms.TextBox
    Public WithEvents lblJyusyoKnS As System.Windows.Forms.Label
    Public WithEvents lblMeisyoKjS As System.Windows.Forms.Label
    Public WithEvents lblShimeiKjS As System.Windows.Forms.Label
    Public WithEvents lblMeisyoKnS As System.Windows.Forms.Label
    Public WithEvents lblShimeiKnS As System.Windows.Forms.Label
    Public WithEvents lblJyusyoKjS As System.Windows.Forms.Label
    Public WithEvents lblYubinNoS As System.Windows.Forms.Label
    Public WithEvents lblTelNoS As System.Windows.Forms.Label
    Public WithEvents lblFaxNo As System.Windows.Forms.Label
    Public WithEvents cmbIdouKBN As System.Windows.Forms.ComboBox
    Public WithEvents fraDaihyou As System.Windows.Forms.GroupBox
    Friend WithEvents gcmYubinNoD As GrapeCity.Win.Editors.GcMask
    Public WithEvents txtShimeiKnD As System.Windows.Forms.TextBox
    Public WithEvents txtShimeiKjD As System.Windows.Forms.TextBox
    Public WithEvents txtJyusyoKnD As System.Windows.Forms.TextBox
    Public WithEvents txtJyusyoKjD As System.Windows.Forms.TextBox
    Public WithEvents txtSyokumeiD As System.Windows.Forms.TextBox
    Public WithEvents lblSyokumeiD As System.Windows.Forms.Label
    Public WithEvents lblYubinNoD As System.Windows.Forms.Label
    Public WithEvents lblJyusyoKjD As System.Windows.Forms.Label
    Public WithEvents lblShimeiKnD As System.Windows.Forms.Label
    Public WithEvents lblShimeiKjD As System.Windows.Forms.Label
    Public WithEvents lblJyusyoKnD As System.Windows.Forms.Label
    Public WithEvents fraSonota As System.Windows.Forms.GroupBox
    Public WithEvents cmbHoujinS As System.Windows.Forms.ComboBox
    Public WithEvents txtJGSName As System.Windows.Forms.TextBox
    Public WithEvents lblKeigenYMD As System.Windows.Forms.Label
    Public WithEvents lblJGSName As System.Windows.Forms.Label
    Public WithEvents lblHoujinSb As System.Windows.Forms.Label
    Public WithEvents cmbSKJGSKBN As System.Windows.Forms.ComboBox
    Public WithEvents lblSKJGSKBN As System.Windows.Forms.Label
#End Region
End Class
