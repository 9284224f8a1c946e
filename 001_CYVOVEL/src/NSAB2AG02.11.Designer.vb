Imports GrapeCity.Win.Editors

Partial Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    Public WithEvents txtShisetuKBN As System.Windows.Forms.TextBox
    Public WithEvents SelfCareLabel2 As System.Windows.Forms.Label
    Public WithEvents JmkSumComboBox As System.Windows.Forms.ComboBox
    Public WithEvents TtgKanwaComboBox As System.Windows.Forms.ComboBox
    Public WithEvents MealComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents JmkSumLabel As System.Windows.Forms.Label
    Public WithEvents CyoukaComboBox As System.Windows.Forms.ComboBox
    Public WithEvents MealComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents lblTTGKanwaUM As System.Windows.Forms.Label
    Public WithEvents MealLabel2 As System.Windows.Forms.Label
    Public WithEvents CyoukaLabel As System.Windows.Forms.Label
    Public WithEvents MealLabel1 As System.Windows.Forms.Label
    Public WithEvents KksktsLabel As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents StsssnComboBox As System.Windows.Forms.ComboBox
    Public WithEvents SelfCareComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents SkgsdComboBox As System.Windows.Forms.ComboBox
    Public WithEvents StssscComboBox As System.Windows.Forms.ComboBox
    Public WithEvents NutritionComboBox As System.Windows.Forms.ComboBox
    Public WithEvents cmbSkiboktUM As System.Windows.Forms.ComboBox
    Public WithEvents StsssComboBox As System.Windows.Forms.ComboBox
    Public WithEvents SelfCareComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents KksktsComboBox As System.Windows.Forms.ComboBox
    Public WithEvents SfsjbsComboBox As System.Windows.Forms.ComboBox
    Public WithEvents JcsssComboBox As System.Windows.Forms.ComboBox
    Public WithEvents StssssLabel As System.Windows.Forms.Label
    Public WithEvents StssscLabel As System.Windows.Forms.Label
    Public WithEvents NutritionLabel As System.Windows.Forms.Label
    Public WithEvents SkgsdLabel As System.Windows.Forms.Label
    Public WithEvents JcsssLabel As System.Windows.Forms.Label
    Public WithEvents StsssnLabel As System.Windows.Forms.Label
    Public WithEvents SfsjbsLabel As System.Windows.Forms.Label
    Public WithEvents SelfCareLabel1 As System.Windows.Forms.Label
    Public WithEvents lblTeiinKBN As System.Windows.Forms.Label
    Public WithEvents lblNSin As System.Windows.Forms.Label
    Public WithEvents lblSkiboktUM As System.Windows.Forms.Label
    Public WithEvents KyuhouLabel As System.Windows.Forms.Label
    Public WithEvents lblShisetuKBN As System.Windows.Forms.Label
    Public WithEvents _tabView_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents cmbSTSHKUM As System.Windows.Forms.ComboBox
    Public WithEvents KhkComboBox As System.Windows.Forms.ComboBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents KhkLabel As System.Windows.Forms.Label
    Public WithEvents lblSTSHKUM As System.Windows.Forms.Label
    Public WithEvents FsshkLabel As System.Windows.Forms.Label
    Public WithEvents lblTseiKBN As System.Windows.Forms.Label
    Public WithEvents TseiCategoryComboBox As System.Windows.Forms.ComboBox
    Public WithEvents cmbIdouKBN As System.Windows.Forms.ComboBox
    Public WithEvents lblIdouKBN As System.Windows.Forms.Label
    Public WithEvents lblIdouYMD As System.Windows.Forms.Label
    Public WithEvents KaiJoseiLabel As System.Windows.Forms.Label
    Public WithEvents cmbKaiJoseiKUM As System.Windows.Forms.ComboBox
    Public WithEvents lblKaiJoseiKUM As System.Windows.Forms.Label
End Class
