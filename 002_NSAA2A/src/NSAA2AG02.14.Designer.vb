Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    Public WithEvents lblTTGKanwaUM As System.Windows.Forms.Label
    Public WithEvents lblRNTTaiSt1YM As System.Windows.Forms.Label
    Public WithEvents lblRNTTodokeUM As System.Windows.Forms.Label
    Public WithEvents lblHaitiKBN As System.Windows.Forms.Label
    Public WithEvents lblShisetuKBN As System.Windows.Forms.Label
    Public WithEvents cmbKCyoukaUM As System.Windows.Forms.ComboBox
    Public WithEvents lblKCyoukaUM1 As System.Windows.Forms.Label
    Public WithEvents txtTelNoJ As System.Windows.Forms.TextBox
    Public WithEvents txtFaxNoJ As System.Windows.Forms.TextBox
    Public WithEvents lblJSaiYMD As System.Windows.Forms.Label
    Public WithEvents lblJKaiYMD As System.Windows.Forms.Label
    Public WithEvents lblJHaiYMD As System.Windows.Forms.Label
    Public WithEvents lblJKyuYMD As System.Windows.Forms.Label
    Public WithEvents cmbDaikiboUM As System.Windows.Forms.ComboBox
    Public WithEvents cmbTCyoukaUM As System.Windows.Forms.ComboBox
    Public WithEvents lblTCyoukaUM As System.Windows.Forms.Label
    Public WithEvents lblDaikiboUM As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents cmbKJuryoUMK As System.Windows.Forms.ComboBox
    Public WithEvents lblKJuryoUMK As System.Windows.Forms.Label
    Public WithEvents txtTSNoK As System.Windows.Forms.TextBox
    Public WithEvents lblKTorokuEdYMDK As System.Windows.Forms.Label
    Public WithEvents lblKJSCNo As System.Windows.Forms.Label
    Public WithEvents lblKTorokuStYMDK As System.Windows.Forms.Label
    Public WithEvents _tabView_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents cmbJSTKUM As System.Windows.Forms.ComboBox
    Public WithEvents lblJSTKUM As System.Windows.Forms.Label
    Public WithEvents cmbKSEYSTRSU As System.Windows.Forms.ComboBox
    Public WithEvents lblKSEYSTRSU As System.Windows.Forms.Label
    Public WithEvents cmbKSEYSTKUM As System.Windows.Forms.ComboBox
    Public WithEvents lblKSEYSTKUM As System.Windows.Forms.Label
    Public WithEvents cmbSTKUM As System.Windows.Forms.ComboBox
    Public WithEvents lblSTKUM As System.Windows.Forms.Label
    Public WithEvents cmbTKUM As System.Windows.Forms.ComboBox
    Public WithEvents lblTKUM As System.Windows.Forms.Label
    Public WithEvents cmbMKTSHKUM As System.Windows.Forms.ComboBox
    Public WithEvents lblMKTSHKUM As System.Windows.Forms.Label
End Class
