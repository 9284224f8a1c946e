Partial Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '        Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Me.fraTittle = New System.Windows.Forms.GroupBox()
        Me.lblTittle = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdEnd = New System.Windows.Forms.Button()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.cmdExec = New System.Windows.Forms.Button()
        Me.GcIme = New GrapeCity.Win.Editors.GcIme()
        Me.txtJyusyoKjK = New System.Windows.Forms.TextBox()
        Me.txtJyusyoKnK = New System.Windows.Forms.TextBox()
        Me.txtShimeiKjK = New System.Windows.Forms.TextBox()
        Me.txtShimeiKnK = New System.Windows.Forms.TextBox()
        Me.txtJyusyoKjJ = New System.Windows.Forms.TextBox()
        Me.txtJyusyoKnJ = New System.Windows.Forms.TextBox()
        Me.txtMeisyouKjJ = New System.Windows.Forms.TextBox()
        Me.txtMeisyouKnJ = New System.Windows.Forms.TextBox()
        Me.txtJGSNo = New System.Windows.Forms.TextBox()
        Me.lblJGSNo = New System.Windows.Forms.Label()
        Me.gcdTeiseiYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.lblTeiseiYMD = New System.Windows.Forms.Label()
        Me.tabView = New System.Windows.Forms.TabControl()
        Me._tabView_TabPage0 = New System.Windows.Forms.TabPage()
        Me.fraKanrisya = New System.Windows.Forms.GroupBox()
        Me.gcmYubinNoK = New GrapeCity.Win.Editors.GcMask(Me.components)
        Me.lblJyusyoKjK = New System.Windows.Forms.Label()
        Me.lblJyusyoKnK = New System.Windows.Forms.Label()
        Me.lblYubinNoK = New System.Windows.Forms.Label()
        Me.lblShimeiKnK = New System.Windows.Forms.Label()
        Me.lblShimeiKjK = New System.Windows.Forms.Label()
        Me.fraSonota = New System.Windows.Forms.GroupBox()
        Me.cmbSVSCd = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gcdJSaiYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.gcdJkyuYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.gcdJHaiYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblSVSCd = New System.Windows.Forms.Label()
        Me.gcdJKaiYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton8 = New GrapeCity.Win.Editors.DropDownButton()
        Me.cmbTKBCd = New System.Windows.Forms.ComboBox()
        Me.lblJSaiYMD = New System.Windows.Forms.Label()
        Me.lblJKaiYMD = New System.Windows.Forms.Label()
        Me.lblJHaiYMD = New System.Windows.Forms.Label()
        Me.lblJKyuYMD = New System.Windows.Forms.Label()
        Me.lblTKBCd = New System.Windows.Forms.Label()
        Me.fraJigyosya = New System.Windows.Forms.GroupBox()
        Me.txtFaxNoJ = New System.Windows.Forms.TextBox()
        Me.txtTelNoJ = New System.Windows.Forms.TextBox()
        Me.gcmYubinNoJ = New GrapeCity.Win.Editors.GcMask(Me.components)
        Me.lblYubinNoJ = New System.Windows.Forms.Label()
        Me.lblTelNoJ = New System.Windows.Forms.Label()
        Me.lblJyusyoKjJ = New System.Windows.Forms.Label()
        Me.lblMeisyouKjJ = New System.Windows.Forms.Label()
        Me.lblMeisyouKnJ = New System.Windows.Forms.Label()
        Me.lblFaxNoJ = New System.Windows.Forms.Label()
        Me.lblJyusyoKnJ = New System.Windows.Forms.Label()
        Me._tabView_TabPage1 = New System.Windows.Forms.TabPage()
        Me.KksktsHelpButton = New System.Windows.Forms.Button()
        Me.cmdShisetuKBNHelp = New System.Windows.Forms.Button()
        Me.cmdTeiinKBNHelp = New System.Windows.Forms.Button()
        Me.txtTeiinKBN = New System.Windows.Forms.TextBox()
        Me.txtShisetuKBN = New System.Windows.Forms.TextBox()
        Me.SelfCareLabel2 = New System.Windows.Forms.Label()
        Me.JmkSumComboBox = New System.Windows.Forms.ComboBox()
        Me.TtgKanwaComboBox = New System.Windows.Forms.ComboBox()
        Me.MealComboBox2 = New System.Windows.Forms.ComboBox()
        Me.JmkSumLabel = New System.Windows.Forms.Label()
        Me.CyoukaComboBox = New System.Windows.Forms.ComboBox()
        Me.MealComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lblTTGKanwaUM = New System.Windows.Forms.Label()
        Me.MealLabel2 = New System.Windows.Forms.Label()
        Me.CyoukaLabel = New System.Windows.Forms.Label()
        Me.MealLabel1 = New System.Windows.Forms.Label()
        Me.KksktsLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.KyuhouNumber = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.DropDownButton6 = New GrapeCity.Win.Editors.DropDownButton()
        Me.gcnNSin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton()
        Me.StsssnComboBox = New System.Windows.Forms.ComboBox()
        Me.SelfCareComboBox2 = New System.Windows.Forms.ComboBox()
        Me.SkgsdComboBox = New System.Windows.Forms.ComboBox()
        Me.StssscComboBox = New System.Windows.Forms.ComboBox()
        Me.NutritionComboBox = New System.Windows.Forms.ComboBox()
        Me.cmbSkiboktUM = New System.Windows.Forms.ComboBox()
        Me.StsssComboBox = New System.Windows.Forms.ComboBox()
        Me.SelfCareComboBox1 = New System.Windows.Forms.ComboBox()
        Me.KksktsComboBox = New System.Windows.Forms.ComboBox()
        Me.SfsjbsComboBox = New System.Windows.Forms.ComboBox()
        Me.JcsssComboBox = New System.Windows.Forms.ComboBox()
        Me.StssssLabel = New System.Windows.Forms.Label()
        Me.StssscLabel = New System.Windows.Forms.Label()
        Me.NutritionLabel = New System.Windows.Forms.Label()
        Me.SkgsdLabel = New System.Windows.Forms.Label()
        Me.JcsssLabel = New System.Windows.Forms.Label()
        Me.StsssnLabel = New System.Windows.Forms.Label()
        Me.SfsjbsLabel = New System.Windows.Forms.Label()
        Me.SelfCareLabel1 = New System.Windows.Forms.Label()
        Me.lblTeiinKBN = New System.Windows.Forms.Label()
        Me.lblNSin = New System.Windows.Forms.Label()
        Me.lblSkiboktUM = New System.Windows.Forms.Label()
        Me.KyuhouLabel = New System.Windows.Forms.Label()
        Me.lblShisetuKBN = New System.Windows.Forms.Label()
        Me._tabView_TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdShokiboGCUMHelp = New System.Windows.Forms.Button()
        Me.txtKaiJoKPaKBN = New System.Windows.Forms.TextBox()
        Me.cmdKaiJoKPaKBNHelp = New System.Windows.Forms.Button()
        Me.cmdFSSHKUMHelp = New System.Windows.Forms.Button()
        Me.txtSVTanniNo = New System.Windows.Forms.TextBox()
        Me.txtDyogaijisiset = New System.Windows.Forms.TextBox()
        Me.cmbShoguTKUM = New System.Windows.Forms.ComboBox()
        Me.lblShoguTKUM = New System.Windows.Forms.Label()
        Me.cmbEnchoSienUM = New System.Windows.Forms.ComboBox()
        Me.lblEnchoSienUM = New System.Windows.Forms.Label()
        Me.gcdKTesiKaiYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton13 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblKTesiShuYMD = New System.Windows.Forms.Label()
        Me.gcdKTesiShuYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton14 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblKTesiKaiYMD = New System.Windows.Forms.Label()
        Me.cmbSiteiKoshinKB = New System.Windows.Forms.ComboBox()
        Me.lblSiteiKoshinKB = New System.Windows.Forms.Label()
        Me.gcdSiteiKaiYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton11 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblSiteiShuYMD = New System.Windows.Forms.Label()
        Me.cmbJidoHSKSUM = New System.Windows.Forms.ComboBox()
        Me.gcdSiteiShuYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton12 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblJidoHSKSUM = New System.Windows.Forms.Label()
        Me.lblSiteiKaiYMD = New System.Windows.Forms.Label()
        Me.cmbSKKUM = New System.Windows.Forms.ComboBox()
        Me.lblSKKUM = New System.Windows.Forms.Label()
        Me.cmbShokiboGCUM = New System.Windows.Forms.ComboBox()
        Me.lblShokiboGCUM = New System.Windows.Forms.Label()
        Me.cmbTokubetuSUM = New System.Windows.Forms.ComboBox()
        Me.lblTokubetuSUM = New System.Windows.Forms.Label()
        Me.lblDyogaijisiset = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.gcdKTorokuStYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton9 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblKTorokuEdYMD = New System.Windows.Forms.Label()
        Me.gcdKTorokuEdYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton10 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblKTorokuStYMD = New System.Windows.Forms.Label()
        Me.cmbKJuryoUM = New System.Windows.Forms.ComboBox()
        Me.lblKJuryoUM = New System.Windows.Forms.Label()
        Me.txtTSNoK = New System.Windows.Forms.TextBox()
        Me.lblTSNoK = New System.Windows.Forms.Label()
        Me.cmbMinasiUM = New System.Windows.Forms.ComboBox()
        Me.lblMinasiUM = New System.Windows.Forms.Label()
        Me.txtSiteiSNo = New System.Windows.Forms.TextBox()
        Me.lblSiteiSNo = New System.Windows.Forms.Label()
        Me.cmbJJKbn = New System.Windows.Forms.ComboBox()
        Me.lblJJKbn = New System.Windows.Forms.Label()
        Me.lblSVTanniNo = New System.Windows.Forms.Label()
        Me.KaiJoseiLabel = New System.Windows.Forms.Label()
        Me.cmbKaiJoseiKUM = New System.Windows.Forms.ComboBox()
        Me.lblKaiJoseiKUM = New System.Windows.Forms.Label()
        Me.cmbSTSHKUM = New System.Windows.Forms.ComboBox()
        Me.FsshkLabel = New System.Windows.Forms.Label()
        Me.lblSTSHKUM = New System.Windows.Forms.Label()
        Me.KhkComboBox = New System.Windows.Forms.ComboBox()
        Me.KhkLabel = New System.Windows.Forms.Label()
        Me.txtFSSHKUM = New System.Windows.Forms.TextBox()
        Me._tabView_TabPage3 = New System.Windows.Forms.TabPage()
        Me.cmdJidouSDUMHelp = New System.Windows.Forms.Button()
        Me.lblJidouNiSDUM = New System.Windows.Forms.Label()
        Me.cmbJidouNiSDUM = New System.Windows.Forms.ComboBox()
        Me.txtHSKKUM = New System.Windows.Forms.TextBox()
        Me.txtHSKKUMHELP = New System.Windows.Forms.Button()
        Me.lblJidouSDUM = New System.Windows.Forms.Label()
        Me.lblMigakuSKBN = New System.Windows.Forms.Label()
        Me.cmbJidouSDUM = New System.Windows.Forms.ComboBox()
        Me.cmbMigakuSKBN = New System.Windows.Forms.ComboBox()
        Me.lblSyougaijiKBN = New System.Windows.Forms.Label()
        Me.lblKangoJudoUM = New System.Windows.Forms.Label()
        Me.lblKangoUM = New System.Windows.Forms.Label()
        Me.cmbSyougaijiKBN = New System.Windows.Forms.ComboBox()
        Me.cmbKangoJudoUM = New System.Windows.Forms.ComboBox()
        Me.cmbKangoUM = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbKSSabisuKBN = New System.Windows.Forms.ComboBox()
        Me.cmbKSSTaiseiUM = New System.Windows.Forms.ComboBox()
        Me.lblKSSTaiseiUM = New System.Windows.Forms.Label()
        Me.lblKSSabisuKBN = New System.Windows.Forms.Label()
        Me.txtShisyoCD = New System.Windows.Forms.TextBox()
        Me.cmbSougeiJudoUM = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblShisyoCD = New System.Windows.Forms.Label()
        Me.cmbShiteikanrKBN = New System.Windows.Forms.ComboBox()
        Me.lblShiteikanrKBN = New System.Windows.Forms.Label()
        Me.cmbSHSTUM = New System.Windows.Forms.ComboBox()
        Me.cmbJSTKKyodoUM = New System.Windows.Forms.ComboBox()
        Me.cmbKaishoTGenUM = New System.Windows.Forms.ComboBox()
        Me.cmbSSTGKUM = New System.Windows.Forms.ComboBox()
        Me.lblHSKKUM = New System.Windows.Forms.Label()
        Me.txtJSTKKyodoUM = New System.Windows.Forms.Label()
        Me.lblSSTGKUM = New System.Windows.Forms.Label()
        Me.txtSHSTUM = New System.Windows.Forms.Label()
        Me.lblYuSikakuHUM = New System.Windows.Forms.Label()
        Me.cmbKikanRenKUM = New System.Windows.Forms.ComboBox()
        Me.lblKikanRenKUM = New System.Windows.Forms.Label()
        Me.cmbYuSikakuHUM = New System.Windows.Forms.ComboBox()
        Me.cmbKaishoTGenKBN = New System.Windows.Forms.ComboBox()
        Me.lblKaishoTGenKBN = New System.Windows.Forms.Label()
        Me.lblKaishoTGenUM = New System.Windows.Forms.Label()
        Me._tabView_TabPage4 = New System.Windows.Forms.TabPage()
        Me.cmbCTKKSienUM = New System.Windows.Forms.ComboBox()
        Me.lblCTKKSienUM = New System.Windows.Forms.Label()
        Me.cmbProgramMGUM = New System.Windows.Forms.ComboBox()
        Me.lblProgramMGUM = New System.Windows.Forms.Label()
        Me.CkkCombo = New System.Windows.Forms.ComboBox()
        Me.CkkLabel = New System.Windows.Forms.Label()
        Me.ElapsedCombo = New System.Windows.Forms.ComboBox()
        Me.ElapsedLabel = New System.Windows.Forms.Label()
        Me.BuCombo = New System.Windows.Forms.ComboBox()
        Me.BuLabel = New System.Windows.Forms.Label()
        Me.cmbPTUM = New System.Windows.Forms.ComboBox()
        Me.lblPTUM = New System.Windows.Forms.Label()
        Me.cmbShuSSienSHUM = New System.Windows.Forms.ComboBox()
        Me.lblShuSSienSHUM = New System.Windows.Forms.Label()
        Me.cmbSWHUM = New System.Windows.Forms.ComboBox()
        Me.lblSWHUM = New System.Windows.Forms.Label()
        Me.txtSenSienUMHelp = New System.Windows.Forms.Button()
        Me.txtSenSienUM = New System.Windows.Forms.TextBox()
        Me.lblSenSienUM = New System.Windows.Forms.Label()
        Me.BusinessChangeDate = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton64 = New GrapeCity.Win.Editors.DropDownButton()
        Me.BusinessChangeLabel = New System.Windows.Forms.Label()
        Me.cmbFKKaizenKsKBN = New System.Windows.Forms.ComboBox()
        Me.lblFKKaizenKsKBN = New System.Windows.Forms.Label()
        Me.lblFKKaizenKsUM = New System.Windows.Forms.Label()
        Me.cmbFKKaizenKsUM = New System.Windows.Forms.ComboBox()
        Me.LifeActivityCombo = New System.Windows.Forms.ComboBox()
        Me.LifeActivityLabel = New System.Windows.Forms.Label()
        Me.lblJiSKSLackYMD = New System.Windows.Forms.Label()
        Me.gcdJiSKSLackYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton16 = New GrapeCity.Win.Editors.DropDownButton()
        Me.cmbJiSKSLackUM = New System.Windows.Forms.ComboBox()
        Me.lblJiSKSLackUM = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cmbSyokuinUM = New System.Windows.Forms.ComboBox()
        Me.lblSKetujyoStYMD = New System.Windows.Forms.Label()
        Me.gcdSKetujyoStYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.DropDownButton15 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblSeisinSGUM = New System.Windows.Forms.Label()
        Me.lblYouiryoujiUM = New System.Windows.Forms.Label()
        Me.lblKoudouSGUM = New System.Windows.Forms.Label()
        Me.lblJihyoukaMUM = New System.Windows.Forms.Label()
        Me.cmbSeisinSGUM = New System.Windows.Forms.ComboBox()
        Me.cmbYouiryoujiUM = New System.Windows.Forms.ComboBox()
        Me.cmbKoudouSGUM = New System.Windows.Forms.ComboBox()
        Me.EvaluationCombo = New System.Windows.Forms.ComboBox()
        Me._tabView_TabPage5 = New System.Windows.Forms.TabPage()
        Me.lblSyokuKBN = New System.Windows.Forms.Label()
        Me.cmbSyokuKBN = New System.Windows.Forms.ComboBox()
        Me.cmdJinkoNaijiUMHelp = New System.Windows.Forms.Button()
        Me.KstKyokaLabel = New System.Windows.Forms.Label()
        Me.KstKyokaCombo = New System.Windows.Forms.ComboBox()
        Me.lblJinkoNaijiUM = New System.Windows.Forms.Label()
        Me.cmbJinkoNaijiUM = New System.Windows.Forms.ComboBox()
        Me.lblCKKJUM = New System.Windows.Forms.Label()
        Me.cmbCKKJUM = New System.Windows.Forms.ComboBox()
        Me.lblSSSKansenTUM = New System.Windows.Forms.Label()
        Me.cmbSSSKansenTUM = New System.Windows.Forms.ComboBox()
        Me.ContinuationLabel = New System.Windows.Forms.Label()
        Me.ContinuationCombo = New System.Windows.Forms.ComboBox()
        Me.InformationLabel = New System.Windows.Forms.Label()
        Me.InformationCombo = New System.Windows.Forms.ComboBox()
        Me.IndividualLabel = New System.Windows.Forms.Label()
        Me.IndividualCombo = New System.Windows.Forms.ComboBox()
        Me.ExpressLabel = New System.Windows.Forms.Label()
        Me.ExpressCombo = New System.Windows.Forms.ComboBox()
        Me.AbuseLabel = New System.Windows.Forms.Label()
        Me.AbuseCombo = New System.Windows.Forms.ComboBox()
        Me.lblCSKyotenTUM = New System.Windows.Forms.Label()
        Me.cmbCSKyotenTUM = New System.Windows.Forms.ComboBox()
        Me.lblYSJ2UM = New System.Windows.Forms.Label()
        Me.cmbYSJ2UM = New System.Windows.Forms.ComboBox()
        Me.lblGCSateUM = New System.Windows.Forms.Label()
        Me.cmbGCSateUM = New System.Windows.Forms.ComboBox()
        Me.lblTaSyokuUM = New System.Windows.Forms.Label()
        Me.cmbTaSyokuUM = New System.Windows.Forms.ComboBox()
        Me.lblSCSUM = New System.Windows.Forms.Label()
        Me.cmbSCSUM = New System.Windows.Forms.ComboBox()
        Me.lblKSupport1UM = New System.Windows.Forms.Label()
        Me.cmbKSupport1UM = New System.Windows.Forms.ComboBox()
        Me.lblSougeiICUM = New System.Windows.Forms.Label()
        Me.cmbSougeiICUM = New System.Windows.Forms.ComboBox()
        Me.lblNyuyokuSienUM = New System.Windows.Forms.Label()
        Me.cmbNyuyokuSienUM = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTseiKBN = New System.Windows.Forms.Label()
        Me.TseiCategoryComboBox = New System.Windows.Forms.ComboBox()
        Me.cmbIdouKBN = New System.Windows.Forms.ComboBox()
        Me.gcdIdouYMD = New GrapeCity.Win.Editors.GcDateTime(Me.components)
        Me.lblIdouKBN = New System.Windows.Forms.Label()
        Me.lblIdouYMD = New System.Windows.Forms.Label()
        Me.cmdFKSyKaiKs5KBNHelp = New System.Windows.Forms.Button()
        Me.cmdFKSyKaiKsUMHelp = New System.Windows.Forms.Button()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.cmbFKSyKaiKs5KBN = New System.Windows.Forms.ComboBox()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.cmbFKSyKaiKsUM = New System.Windows.Forms.ComboBox()
        Me.fraTittle.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.gcdTeiseiYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabView.SuspendLayout()
        Me._tabView_TabPage0.SuspendLayout()
        Me.fraKanrisya.SuspendLayout()
        CType(Me.gcmYubinNoK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSonota.SuspendLayout()
        CType(Me.gcdJSaiYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdJkyuYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdJHaiYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdJKaiYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraJigyosya.SuspendLayout()
        CType(Me.gcmYubinNoJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabView_TabPage1.SuspendLayout()
        CType(Me.KyuhouNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcnNSin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabView_TabPage2.SuspendLayout()
        CType(Me.gcdKTesiKaiYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdKTesiShuYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdSiteiKaiYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdSiteiShuYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.gcdKTorokuStYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdKTorokuEdYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabView_TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me._tabView_TabPage4.SuspendLayout()
        CType(Me.BusinessChangeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdJiSKSLackYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdSKetujyoStYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabView_TabPage5.SuspendLayout()
        CType(Me.gcdIdouYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraTittle
        '
        Me.fraTittle.BackColor = System.Drawing.SystemColors.Control
        Me.fraTittle.Controls.Add(Me.lblTittle)
        Me.fraTittle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTittle.Location = New System.Drawing.Point(4, 15)
        Me.fraTittle.Name = "fraTittle"
        Me.fraTittle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTittle.Size = New System.Drawing.Size(990, 41)
        Me.fraTittle.TabIndex = 97
        Me.fraTittle.TabStop = False
        '
        'lblTittle
        '
        Me.lblTittle.AutoSize = True
        Me.lblTittle.BackColor = System.Drawing.Color.Transparent
        Me.lblTittle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTittle.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTittle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTittle.Location = New System.Drawing.Point(260, 14)
        Me.lblTittle.Name = "lblTittle"
        Me.lblTittle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTittle.Size = New System.Drawing.Size(470, 21)
        Me.lblTittle.TabIndex = 98
        Me.lblTittle.Text = "障害児施設訂正連絡票情報（サービス情報）"
        Me.lblTittle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdEnd)
        Me.GroupBox1.Controls.Add(Me.cmdClear)
        Me.GroupBox1.Controls.Add(Me.cmdExec)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(4, 629)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(990, 45)
        Me.GroupBox1.TabIndex = 150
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
        Me.cmdEnd.TabIndex = 183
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
        Me.cmdClear.TabIndex = 182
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
        Me.cmdExec.TabIndex = 181
        Me.cmdExec.Text = "実行(&G)"
        Me.cmdExec.UseVisualStyleBackColor = False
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
        Me.GcIme.SetReadingStringOutput(Me.txtJyusyoKjK, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtJyusyoKnK, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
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
        Me.GcIme.SetReadingStringOutput(Me.txtShimeiKjK, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtShimeiKnK, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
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
        Me.GcIme.SetReadingStringOutput(Me.txtJyusyoKjJ, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtJyusyoKnJ, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.txtJyusyoKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyusyoKjJ.Size = New System.Drawing.Size(757, 20)
        Me.txtJyusyoKjJ.TabIndex = 18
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
        Me.GcIme.SetReadingStringOutput(Me.txtMeisyouKjJ, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtMeisyouKnJ, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.txtMeisyouKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMeisyouKjJ.Size = New System.Drawing.Size(757, 20)
        Me.txtMeisyouKjJ.TabIndex = 13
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
        'txtJGSNo
        '
        Me.txtJGSNo.AcceptsReturn = True
        Me.txtJGSNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtJGSNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJGSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJGSNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJGSNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtJGSNo.Location = New System.Drawing.Point(167, 75)
        Me.txtJGSNo.MaxLength = 10
        Me.txtJGSNo.Name = "txtJGSNo"
        Me.txtJGSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJGSNo.Size = New System.Drawing.Size(100, 20)
        Me.txtJGSNo.TabIndex = 1
        '
        'lblJGSNo
        '
        Me.lblJGSNo.AutoSize = True
        Me.lblJGSNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblJGSNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJGSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJGSNo.ForeColor = System.Drawing.Color.Blue
        Me.lblJGSNo.Location = New System.Drawing.Point(52, 78)
        Me.lblJGSNo.Name = "lblJGSNo"
        Me.lblJGSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJGSNo.Size = New System.Drawing.Size(77, 13)
        Me.lblJGSNo.TabIndex = 106
        Me.lblJGSNo.Text = "事業所番号"
        '
        'gcdTeiseiYMD
        '
        Me.gcdTeiseiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdTeiseiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdTeiseiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Middle)
        Me.gcdTeiseiYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdTeiseiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdTeiseiYMD.EditMode = GrapeCity.Win.Editors.EditMode.Static
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        Me.gcdTeiseiYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateLiteralField4, DateDayField1})
        Me.gcdTeiseiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdTeiseiYMD.Location = New System.Drawing.Point(167, 102)
        Me.gcdTeiseiYMD.Name = "gcdTeiseiYMD"
        Me.gcdTeiseiYMD.Size = New System.Drawing.Size(147, 20)
        Me.gcdTeiseiYMD.TabIndex = 2
        Me.gcdTeiseiYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Immediate
        Me.gcdTeiseiYMD.Value = Nothing
        '
        'lblTeiseiYMD
        '
        Me.lblTeiseiYMD.AutoSize = True
        Me.lblTeiseiYMD.BackColor = System.Drawing.Color.Transparent
        Me.lblTeiseiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTeiseiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeiseiYMD.ForeColor = System.Drawing.Color.Blue
        Me.lblTeiseiYMD.Location = New System.Drawing.Point(52, 104)
        Me.lblTeiseiYMD.Name = "lblTeiseiYMD"
        Me.lblTeiseiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTeiseiYMD.Size = New System.Drawing.Size(77, 13)
        Me.lblTeiseiYMD.TabIndex = 140
        Me.lblTeiseiYMD.Text = "訂正年月日"
        '
        'tabView
        '
        Me.tabView.Controls.Add(Me._tabView_TabPage0)
        Me.tabView.Controls.Add(Me._tabView_TabPage1)
        Me.tabView.Controls.Add(Me._tabView_TabPage2)
        Me.tabView.Controls.Add(Me._tabView_TabPage3)
        Me.tabView.Controls.Add(Me._tabView_TabPage4)
        Me.tabView.Controls.Add(Me._tabView_TabPage5)
        Me.tabView.ItemSize = New System.Drawing.Size(42, 18)
        Me.tabView.Location = New System.Drawing.Point(4, 170)
        Me.tabView.Name = "tabView"
        Me.tabView.SelectedIndex = 0
        Me.tabView.Size = New System.Drawing.Size(990, 458)
        Me.tabView.TabIndex = 6
        '
        '_tabView_TabPage0
        '
        Me._tabView_TabPage0.BackColor = System.Drawing.Color.Transparent
        Me._tabView_TabPage0.Controls.Add(Me.fraKanrisya)
        Me._tabView_TabPage0.Controls.Add(Me.fraSonota)
        Me._tabView_TabPage0.Controls.Add(Me.fraJigyosya)
        Me._tabView_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage0.Name = "_tabView_TabPage0"
        Me._tabView_TabPage0.Size = New System.Drawing.Size(982, 432)
        Me._tabView_TabPage0.TabIndex = 0
        Me._tabView_TabPage0.Text = "基本事項"
        Me._tabView_TabPage0.UseVisualStyleBackColor = True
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
        Me.fraKanrisya.Controls.Add(Me.lblYubinNoK)
        Me.fraKanrisya.Controls.Add(Me.lblShimeiKnK)
        Me.fraKanrisya.Controls.Add(Me.lblShimeiKjK)
        Me.fraKanrisya.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraKanrisya.Location = New System.Drawing.Point(10, 8)
        Me.fraKanrisya.Name = "fraKanrisya"
        Me.fraKanrisya.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraKanrisya.Size = New System.Drawing.Size(939, 136)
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
        Me.gcmYubinNoK.Size = New System.Drawing.Size(149, 19)
        Me.gcmYubinNoK.TabIndex = 9
        '
        'lblJyusyoKjK
        '
        Me.lblJyusyoKjK.AutoSize = True
        Me.lblJyusyoKjK.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyusyoKjK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyusyoKjK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyoKjK.ForeColor = System.Drawing.Color.Blue
        Me.lblJyusyoKjK.Location = New System.Drawing.Point(34, 111)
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
        'lblYubinNoK
        '
        Me.lblYubinNoK.AutoSize = True
        Me.lblYubinNoK.BackColor = System.Drawing.SystemColors.Control
        Me.lblYubinNoK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYubinNoK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinNoK.ForeColor = System.Drawing.Color.Blue
        Me.lblYubinNoK.Location = New System.Drawing.Point(34, 64)
        Me.lblYubinNoK.Name = "lblYubinNoK"
        Me.lblYubinNoK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYubinNoK.Size = New System.Drawing.Size(63, 13)
        Me.lblYubinNoK.TabIndex = 134
        Me.lblYubinNoK.Text = "郵便番号"
        '
        'lblShimeiKnK
        '
        Me.lblShimeiKnK.AutoSize = True
        Me.lblShimeiKnK.BackColor = System.Drawing.SystemColors.Control
        Me.lblShimeiKnK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShimeiKnK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimeiKnK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShimeiKnK.Location = New System.Drawing.Point(34, 17)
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
        Me.lblShimeiKjK.Location = New System.Drawing.Point(34, 41)
        Me.lblShimeiKjK.Name = "lblShimeiKjK"
        Me.lblShimeiKjK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShimeiKjK.Size = New System.Drawing.Size(91, 13)
        Me.lblShimeiKjK.TabIndex = 132
        Me.lblShimeiKjK.Text = "氏名（漢字）"
        '
        'fraSonota
        '
        Me.fraSonota.BackColor = System.Drawing.SystemColors.Control
        Me.fraSonota.Controls.Add(Me.cmbSVSCd)
        Me.fraSonota.Controls.Add(Me.Label1)
        Me.fraSonota.Controls.Add(Me.gcdJSaiYMD)
        Me.fraSonota.Controls.Add(Me.gcdJkyuYMD)
        Me.fraSonota.Controls.Add(Me.gcdJHaiYMD)
        Me.fraSonota.Controls.Add(Me.lblSVSCd)
        Me.fraSonota.Controls.Add(Me.gcdJKaiYMD)
        Me.fraSonota.Controls.Add(Me.cmbTKBCd)
        Me.fraSonota.Controls.Add(Me.lblJSaiYMD)
        Me.fraSonota.Controls.Add(Me.lblJKaiYMD)
        Me.fraSonota.Controls.Add(Me.lblJHaiYMD)
        Me.fraSonota.Controls.Add(Me.lblJKyuYMD)
        Me.fraSonota.Controls.Add(Me.lblTKBCd)
        Me.fraSonota.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSonota.Location = New System.Drawing.Point(10, 296)
        Me.fraSonota.Name = "fraSonota"
        Me.fraSonota.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSonota.Size = New System.Drawing.Size(939, 121)
        Me.fraSonota.TabIndex = 19
        Me.fraSonota.TabStop = False
        '
        'cmbSVSCd
        '
        Me.cmbSVSCd.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSVSCd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSVSCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSVSCd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSVSCd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSVSCd.Location = New System.Drawing.Point(147, 15)
        Me.cmbSVSCd.Name = "cmbSVSCd"
        Me.cmbSVSCd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSVSCd.Size = New System.Drawing.Size(420, 21)
        Me.cmbSVSCd.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(352, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 150
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'gcdJSaiYMD
        '
        Me.gcdJSaiYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdJSaiYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdJSaiYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dotted, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Middle)
        Me.gcdJSaiYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdJSaiYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdJSaiYMD.EditMode = GrapeCity.Win.Editors.EditMode.Static
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
