Partial Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    Public WithEvents cmbShoguTKUM As System.Windows.Forms.ComboBox
    Public WithEvents lblShoguTKUM As System.Windows.Forms.Label
    Public WithEvents cmbEnchoSienUM As System.Windows.Forms.ComboBox
    Public WithEvents lblEnchoSienUM As System.Windows.Forms.Label
    Public WithEvents lblKTesiShuYMD As System.Windows.Forms.Label
    Public WithEvents lblKTesiKaiYMD As System.Windows.Forms.Label
    Public WithEvents cmbSiteiKoshinKB As System.Windows.Forms.ComboBox
    Public WithEvents lblSiteiKoshinKB As System.Windows.Forms.Label
    Public WithEvents lblSiteiShuYMD As System.Windows.Forms.Label
    Public WithEvents cmbJidoHSKSUM As System.Windows.Forms.ComboBox
    Public WithEvents lblJidoHSKSUM As System.Windows.Forms.Label
    Public WithEvents lblSiteiKaiYMD As System.Windows.Forms.Label
    Public WithEvents cmbSKKUM As System.Windows.Forms.ComboBox
    Public WithEvents lblSKKUM As System.Windows.Forms.Label
    Public WithEvents cmbShokiboGCUM As System.Windows.Forms.ComboBox
    Public WithEvents lblShokiboGCUM As System.Windows.Forms.Label
    Public WithEvents cmbTokubetuSUM As System.Windows.Forms.ComboBox
    Public WithEvents lblTokubetuSUM As System.Windows.Forms.Label
    Public WithEvents lblDyogaijisiset As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents lblKTorokuEdYMD As System.Windows.Forms.Label
    Public WithEvents lblKTorokuStYMD As System.Windows.Forms.Label
    Public WithEvents cmbKJuryoUM As System.Windows.Forms.ComboBox
    Public WithEvents lblKJuryoUM As System.Windows.Forms.Label
    Public WithEvents txtTSNoK As System.Windows.Forms.TextBox
    Public WithEvents lblTSNoK As System.Windows.Forms.Label
    Public WithEvents cmbMinasiUM As System.Windows.Forms.ComboBox
    Public WithEvents lblMinasiUM As System.Windows.Forms.Label
    Public WithEvents txtSiteiSNo As System.Windows.Forms.TextBox
    Public WithEvents lblSiteiSNo As System.Windows.Forms.Label
    Public WithEvents cmbJJKbn As System.Windows.Forms.ComboBox
    Public WithEvents lblJJKbn As System.Windows.Forms.Label
    Public WithEvents lblSVTanniNo As System.Windows.Forms.Label
    Public WithEvents txtDyogaijisiset As System.Windows.Forms.TextBox
    Public WithEvents txtSVTanniNo As System.Windows.Forms.TextBox
    Public WithEvents cmdShisetuKBNHelp As System.Windows.Forms.Button
    Public WithEvents cmdFSSHKUMHelp As System.Windows.Forms.Button
    Public WithEvents cmdKaiJoKPaKBNHelp As System.Windows.Forms.Button
    Public WithEvents txtFSSHKUM As System.Windows.Forms.TextBox
    Public WithEvents txtKaiJoKPaKBN As System.Windows.Forms.TextBox
    Public WithEvents _tabView_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents cmbSHSTUM As System.Windows.Forms.ComboBox

End Class
