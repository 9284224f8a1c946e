Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    Public WithEvents lblSinJigISisetuKBN As System.Windows.Forms.Label
    Public WithEvents lblJikatuUM2 As System.Windows.Forms.Label
    Public WithEvents lblEiyoKJ As System.Windows.Forms.Label
    Public WithEvents lblSISUM As System.Windows.Forms.Label
    Public WithEvents lblKangosiUM As System.Windows.Forms.Label
    Public WithEvents lblKeikaKBN As System.Windows.Forms.Label
    Public WithEvents lblJSSKKUM1 As System.Windows.Forms.Label
    Public WithEvents lblSCGUM As System.Windows.Forms.Label
    Public WithEvents lblJSSKJUM1 As System.Windows.Forms.Label
    Public WithEvents lblTeiinKBN As System.Windows.Forms.Label
    Public WithEvents lblTeiin As System.Windows.Forms.Label
    Public WithEvents lblKyodoUM1 As System.Windows.Forms.Label
    Public WithEvents lblKyuhou As System.Windows.Forms.Label
    Public WithEvents lblSougeiUM As System.Windows.Forms.Label
    Public WithEvents cmbYakanSRiSU As System.Windows.Forms.ComboBox
    Public WithEvents lblYakanSRiSU As System.Windows.Forms.Label
    Public WithEvents cmbYakanRiSU As System.Windows.Forms.ComboBox
    Public WithEvents cmbTseiKBN As System.Windows.Forms.ComboBox
    Public WithEvents lblTseiKBN As System.Windows.Forms.Label
    Public WithEvents lblTeiseiYMD As System.Windows.Forms.Label
    Public WithEvents lblSroFtanEdYMD As System.Windows.Forms.Label
    Public WithEvents lblRNTTaiEd4YM As System.Windows.Forms.Label
    Public WithEvents lblRNTTaiEd3YM As System.Windows.Forms.Label
    Public WithEvents lblRNTTaiEd2YM As System.Windows.Forms.Label
    Public WithEvents lblHosyoTanniSu As System.Windows.Forms.Label
    Public WithEvents lblRNTTaiEd1YM As System.Windows.Forms.Label
    Public WithEvents lblSroFtanGGaku As System.Windows.Forms.Label
    Public WithEvents lblSroFtanStYMD As System.Windows.Forms.Label
    Public WithEvents cmbSroFtanGUM As System.Windows.Forms.ComboBox
    Public WithEvents lblSroFtanGUM As System.Windows.Forms.Label
    Public WithEvents lblRNTTaiSt4YM As System.Windows.Forms.Label
    Public WithEvents lblRNTTaiSt3YM As System.Windows.Forms.Label
    Public WithEvents lblRNTTaiSt2YM As System.Windows.Forms.Label
    Public WithEvents cmbTTGKanwaUM As System.Windows.Forms.ComboBox
    Public WithEvents cmbRNTTodokeUM As System.Windows.Forms.ComboBox
End Class
