Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    Public WithEvents lblKinkyuTNTUM As System.Windows.Forms.Label
    Public WithEvents cmbKinkyuTNTUM As System.Windows.Forms.ComboBox
    Public WithEvents cmbShoguTKUM As System.Windows.Forms.ComboBox
    Public WithEvents lblShoguTKUM As System.Windows.Forms.Label
    Public WithEvents lblMinasiUM As System.Windows.Forms.Label
    Public WithEvents cmbMinasiUM As System.Windows.Forms.ComboBox
    Public WithEvents txtSiteiSNo As System.Windows.Forms.TextBox
    Public WithEvents lblSiteiSNo As System.Windows.Forms.Label
    Public WithEvents lblSougeiJudoUM As System.Windows.Forms.Label
    Public WithEvents cmbSougeiJudoUM As System.Windows.Forms.ComboBox
    Public WithEvents lblJDHatSKSUM As System.Windows.Forms.Label
    Public WithEvents cmbJDHatSKSUM As System.Windows.Forms.ComboBox
    Public WithEvents lblShogaiSisetKB As System.Windows.Forms.Label
    Public WithEvents lblKTesiKaiYMD As System.Windows.Forms.Label
    Public WithEvents lblKTesiShuYMD As System.Windows.Forms.Label
    Public WithEvents cmbSiteiKoshinKB As System.Windows.Forms.ComboBox
    Public WithEvents lblSiteiKoshinKB As System.Windows.Forms.Label
    Public WithEvents lblSiteiKaiYMD As System.Windows.Forms.Label
    Public WithEvents lblSiteiShuYMD As System.Windows.Forms.Label
    Public WithEvents cmbShogaiSisetKB As System.Windows.Forms.ComboBox
    Public WithEvents Label252 As System.Windows.Forms.Label
    Public WithEvents cmbYakanIUM2 As System.Windows.Forms.ComboBox
    Public WithEvents Label251 As System.Windows.Forms.Label
    Public WithEvents cmbYKSienUM2 As System.Windows.Forms.ComboBox
    Public WithEvents cmbKSEYSTKUM2 As System.Windows.Forms.ComboBox
    Public WithEvents Label250 As System.Windows.Forms.Label
    Public WithEvents Label249 As System.Windows.Forms.Label
    Public WithEvents cmbIkouIUM2 As System.Windows.Forms.ComboBox
    Public WithEvents Label248 As System.Windows.Forms.Label
    Public WithEvents cmbIkouIUM As System.Windows.Forms.ComboBox
    Public WithEvents Label247 As System.Windows.Forms.Label
    Public WithEvents cmbEntyoIUM As System.Windows.Forms.ComboBox
    Public WithEvents cmbSyutaruSVSCd2 As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmdTeiinKBNHelp As System.Windows.Forms.Button
    Public WithEvents cmdHaitiKBNHelp As System.Windows.Forms.Button
    Public WithEvents cmdShisetuKBNHelp As System.Windows.Forms.Button
    Public WithEvents cmdDaikiboUMHelp As System.Windows.Forms.Button
    Public WithEvents cmbIryoRKUM As System.Windows.Forms.ComboBox
    Public WithEvents Label257 As System.Windows.Forms.Label
    Public WithEvents cmbHaichiIUM As System.Windows.Forms.ComboBox
    Public WithEvents Label256 As System.Windows.Forms.Label
    Public WithEvents cmbSyutaruJGSKBN As System.Windows.Forms.ComboBox
    Public WithEvents Label255 As System.Windows.Forms.Label
    Public WithEvents Label254 As System.Windows.Forms.Label

End Class
