' Connects this form's buttons, option-menu items and input controls to shared gMELVEDEX_
' routines, so the form holds almost no logic of its own. Each lifecycle and command handler
' passes the form itself together with g_strGamenExe and g_strGamenID_2. The shared routine
' therefore gets the screen instance and its identifiers in one call. Help handlers add one more
' argument, the name of a text file for that field, and each LostFocus handler passes only its own
' control to the routine named for that control's kind. At run time the form goes through Load,
' then Shown, then user actions such as Exec, Clear, Help and End, and finally FormClosed.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Editors
Partial Friend Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses, such as the one on
    ''' cmdJinHaiTKUMHelp_Click below, bind to them. If one of these fields is reassigned, Visual
    ''' Basic moves any Handles-bound handler to the new control instance automatically.
    ''' </summary>
    Public WithEvents lblJyoukinKSHSU As System.Windows.Forms.Label
    Public WithEvents lblYakanKangoSU As System.Windows.Forms.Label
    Public WithEvents lblCIkoSienGSU As System.Windows.Forms.Label
    Public WithEvents lblCIkoSienUM As System.Windows.Forms.Label
    Public WithEvents cmbCIkoSienUM As System.Windows.Forms.ComboBox
    Public WithEvents lblTokuJKSKBN As System.Windows.Forms.Label
    Public WithEvents cmbTokuJKSKBN As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Help buttons are kept as separate fields so that each one can be wired to its own handler
    ''' and its own help file name. The shared help routine cannot tell which button was pressed
    ''' except through the file name it receives.
    ''' </summary>
    Public WithEvents cmdJinHaiTKUMHelp As System.Windows.Forms.Button
    Public WithEvents cmdYakanKangoSUHelp As System.Windows.Forms.Button
    Public WithEvents cmdJyoukinKSHSUHelp As System.Windows.Forms.Button
    Public WithEvents cmdFKSyKaiKs5KBNHelp As System.Windows.Forms.Button
    Public WithEvents cmdFKSyKaiKsUMHelp As System.Windows.Forms.Button
    Public WithEvents Label271 As System.Windows.Forms.Label
    ''' <summary>
    ''' The combo boxes here are plain Windows Forms ComboBox controls. A LostFocus handler for a
    ''' combo box follows the pattern of cmbSougeiUM_LostFocus: it passes the control itself to
    ''' gMELVEDEX_ComboBox_LostFocus.
    ''' </summary>
    Public WithEvents cmbFKSyKaiKs5KBN As System.Windows.Forms.ComboBox
    Public WithEvents Label258 As System.Windows.Forms.Label
    Public WithEvents cmbFKSyKaiKsUM As System.Windows.Forms.ComboBox

    '// Form mnuOptMenu オプションメニュー、クリックイベント
    Private Sub mnuOptNormalMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' ノーマル表示
        Me.MinimizeBox = True
        ' Windows Forms draws the caption help button only while MinimizeBox and MaximizeBox are
        ' both False. Turning the two boxes back on therefore also removes the help button, and
        ' this "normal" mode must set all three properties together.
        Me.MaximizeBox = True
        Me.HelpButton = False

    End Sub


    '// Form mnuOptMenu オプションメニュー、クリックイベント
    Private Sub mnuOptHelpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' ヘルプボタン表示
        Me.MinimizeBox = False
        ' Both boxes are cleared because HelpButton has no visible effect while either of them is
        ' True. With this setting the title bar shows the help button in their place.
        Me.MaximizeBox = False
        Me.HelpButton = True

    End Sub

    '// SubForm_Load フォーム読み込み処理
    Private Sub NSAA1AG02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Centres the form on the primary screen before it is first shown, using the full screen
        ' Bounds rather than the working area. The "/" operator yields a Double, which Option
        ' Strict Off converts to Integer with banker's rounding. For example, a 1920-pixel screen
        ' and an 801-pixel form give (1920 - 801) / 2 = 559.5, which is stored as 560. A form
        ' larger than the screen gives a negative position.
        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
        ' The shared load routine runs after positioning, so anything it does to size or layout
        ' can override the centring above. The same g_strGamenExe and g_strGamenID_2 pair is
        ' passed by every handler in this class, so all calls for this screen stay consistent.
        Call gMELVEDEX_Gamen_Load(Me, g_strGamenExe, g_strGamenID_2)

    End Sub

    '// SubForm_Shown フォームshown処理
    Private Sub NSAA1AG02_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown is raised once, after Load has finished and the form is first displayed. Work done
        ' here therefore sees the form on screen with its final position.
        Call gMELVEDEX_GamenLoad_Shown(Me, g_strGamenExe, g_strGamenID_2)
    End Sub

    '// SubForm_Closed フォーム消し込み時処理
    Private Sub NSAA2AG02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosed is raised after the form has closed and closing can no longer be cancelled.
        ' It fires whether the close came from the title-bar close box or from code, so this is
        ' the one point reached on every exit.
        Call gMELVEDEX_GamenClosed_Proc(Me, g_strGamenExe, g_strGamenID_2)
    End Sub

    '// cmdExec_Click 実行処理
    Private Sub cmdExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExec.Click
        ' Only the form and the two identifiers are passed. Any field values the shared routine
        ' needs must be read through this form reference.
        Call gMELVEDEX_GamenExec_Click(Me, g_strGamenExe, g_strGamenID_2)
    End Sub

    '// cmdClear_Click クリア処理
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        ' Clear takes the same arguments as Exec, so the shared routine decides which controls are
        ' reset.
        Call gMELVEDEX_GamenClear_Click(Me, g_strGamenExe, g_strGamenID_2)
    End Sub

    '// cmdShisetuKBNHelp_Click ヘルプ表示処理
    Private Sub cmdShisetuKBNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShisetuKBNHelp.Click
        ' The final argument is the only value that differs between Help handlers. It must stay
        ' matched to the field its button sits beside.
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtShisetuKBN.txt")
    End Sub

    '// cmdHaitiKBNHelp_Click ヘルプ表示処理
    Private Sub cmdHaitiKBNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHaitiKBNHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtHaitiKBN.txt")
    End Sub

    '// cmdTeiinKBNHelp_Click ヘルプ表示処理
    Private Sub cmdTeiinKBNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTeiinKBNHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtTeiinKBN.txt")
    End Sub

    '// cmdDaikiboUMHelp_Click ヘルプ表示処理
    Private Sub cmdDaikiboUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDaikiboUMHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtDaikiboUM.txt")
    End Sub

    '// cmdTakiTeiinKBNHelp_Click ヘルプ表示処理
    Private Sub cmdTakiTeiinKBNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTakiTeiinKBNHelp.Click
        ' Each Help handler builds no path itself. It hands over a bare file name, and the shared
        ' routine combines it with the screen identifiers.
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtTakiTeiinKBN.txt")
    End Sub

    '// cmdEnd_Click 終了処理
    Private Sub cmdEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnd.Click
        ' End goes through its own shared routine rather than calling Close directly. The
        ' FormClosed handler above still runs afterwards if the form actually closes.
        Call gMELVEDEX_GamenEnd_Click(Me, g_strGamenExe, g_strGamenID_2)
    End Sub

    ''' <summary>
    ''' The handlers from here on have no header comment, but each follows one of two shapes. A Help
    ''' click passes a file name, and a LostFocus handler passes its own control.
    ''' </summary>
    Private Sub cmdSougeiUMHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSougeiUMHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtSougeiUM.txt")
    End Sub
    Private Sub cmdMokuUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMokuUMHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtMokuUM.txt")
    End Sub
    Private Sub cmdFSSHUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFSSHUMHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtFSSHUM.txt")
    End Sub
    Private Sub cmdTJKKBNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTJKKBNHelp.Click
        ' The help file name repeats the related control's name with ".txt" appended, here the
        ' same as the cmbTJKKBN field's suffix.
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtTJKKBN.txt")
    End Sub
    Private Sub cmdKaiJoKPaKBNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKaiJoKPaKBNHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtKaiJoKPaKBN.txt")
    End Sub
    Private Sub cmdYakanSKRiSUHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYakanSKRiSUHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtYakanSKRiSU.txt")
    End Sub

    ''' <summary>
    ''' LostFocus is raised whenever this combo box gives up input focus. That includes a mouse
    ''' press on a button such as cmdExec, so this runs before that button's Click handler. The
    ''' handler passes cmbSougeiUM itself rather than sender, so a copied handler needs both its
    ''' Handles clause and its argument changed together.
    ''' </summary>
    Private Sub cmbSougeiUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSougeiUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSougeiUM)
    End Sub
    Private Sub cmbTKBCd_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTKBCd.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbTKBCd)
    End Sub
    Private Sub cmbMKTSHKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMKTSHKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbMKTSHKUM)
    End Sub
    ''' <summary>
    ''' Text boxes go to the TextBox routine rather than the ComboBox one. Each shared routine is
    ''' named for the kind of control it receives.
    ''' </summary>
    Private Sub txtMokuUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMokuUM.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtMokuUM)
    End Sub
    Private Sub cmbRNTTodokeUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRNTTodokeUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbRNTTodokeUM)
    End Sub
    Private Sub cmbRTKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRTKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbRTKUM)
    End Sub
    Private Sub cmbShinkeiUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShinkeiUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbShinkeiUM)
    End Sub
    Private Sub cmbSikaSSenHUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSikaSSenHUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSikaSSenHUM)
    End Sub
    Private Sub cmbSISTKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSISTKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSISTKUM)
    End Sub
    Private Sub cmbSISUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSISUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSISUM)
    End Sub
    Private Sub cmbSJSisetuKBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSJSisetuKBN.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSJSisetuKBN)
    End Sub
    Private Sub cmbKSEYSTRSU_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKSEYSTRSU.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbKSEYSTRSU)
    End Sub
    Private Sub cmbSKKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSKKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSKKUM)
    End Sub
    Private Sub cmbKSEYSTKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKSEYSTKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbKSEYSTKUM)
    End Sub
    Private Sub cmbSroFtanGUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSroFtanGUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSroFtanGUM)
    End Sub
    Private Sub cmbSSKKSKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSSKKSKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSSKKSKUM)
    End Sub
    Private Sub cmbSSTJKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSSTJKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSSTJKUM)
    End Sub
    Private Sub cmbSSTSUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSSTSUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSSTSUM)
    End Sub
    Private Sub cmbSTKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSTKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSTKUM)
    End Sub
    Private Sub cmbSVSCd_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSVSCd.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSVSCd)
    End Sub
    Private Sub cmbSyokuinUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSyokuinUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSyokuinUM)
    End Sub
    Private Sub cmbTankiUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTankiUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbTankiUM)
    End Sub
    Private Sub cmbTCyoukaUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTCyoukaUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbTCyoukaUM)
    End Sub
    Private Sub cmbCIkoTKKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCIkoTKKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbCIkoTKKUM)
    End Sub
    Private Sub cmbSKiboUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSKiboUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbSKiboUM)
    End Sub
    Private Sub cmbJJSUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJJSUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJJSUM)
    End Sub

    ''' <summary>
    ''' cmdSCGUMHelp and txtSCGUM are handled as a pair: the button shows the help file named after
    ''' the text box, and the text box gets its own focus-loss processing.
    ''' </summary>
    Private Sub cmdSCGUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSCGUMHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtSCGUM.txt")
    End Sub
    Private Sub txtSCGUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSCGUM.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtSCGUM)
    End Sub

    Private Sub cmbDaikiboUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDaikiboUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbDaikiboUM)
    End Sub
    Private Sub cmbEiyoKJ_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEiyoKJ.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbEiyoKJ)
    End Sub
    Private Sub txtFSSHUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFSSHUM.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtFSSHUM)
    End Sub
    Private Sub cmbHKRKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHKRKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbHKRKUM)
    End Sub
    Private Sub cmbHoumonUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHoumonUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbHoumonUM)
    End Sub
    ''' <summary>
    ''' Each combo box keeps a separate one-line handler, because a Handles clause ties exactly
    ''' these events to exactly this method.
    ''' </summary>
    Private Sub cmbIdouKBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIdouKBN.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbIdouKBN)
    End Sub
    Private Sub cmbJikatuUM1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJikatuUM1.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJikatuUM1)
    End Sub
    Private Sub cmbJikatuUM2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJikatuUM2.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJikatuUM2)
    End Sub
    ''' <summary>
    ''' Here the help file name is taken from the combo box name cmbJinHaiTKUM, following the
    ''' control this button belongs to.
    ''' </summary>
    Private Sub cmdJinHaiTKUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJinHaiTKUMHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "cmbJinHaiTKUM.txt")
    End Sub
    Private Sub cmbJinHaiTKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJinHaiTKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJinHaiTKUM)
    End Sub
    Private Sub cmbKyodoUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKyodoUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbKyodoUM)
    End Sub
    ''' <summary>
    ''' cmbJJKbn follows the same ComboBox path as the other combo boxes, regardless of the letter
    ''' case in its name.
    ''' </summary>
    Private Sub cmbJJKbn_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJJKbn.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJJKbn)
    End Sub
    Private Sub cmbTKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbTKUM)
    End Sub
    Private Sub cmbJSSK1JUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJSSK1JUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJSSK1JUM)
    End Sub
    Private Sub cmbJSSK1KUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJSSK1KUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJSSK1KUM)
    End Sub
    Private Sub cmbJSSK2UM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJSSK2UM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJSSK2UM)
    End Sub
    Private Sub cmbJSSKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJSSKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJSSKUM)
    End Sub
    Private Sub cmbJSTKUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJSTKUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJSTKUM)
    End Sub
    Private Sub cmbJyoukinUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJyoukinUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJyoukinUM)
    End Sub
    ''' <summary>
    ''' txtKangosiUM is a text box, so it takes the TextBox routine even though similarly named
    ''' fields ending in UM are combo boxes.
    ''' </summary>
    Private Sub txtKangosiUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKangosiUM.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtKangosiUM)
    End Sub
    Private Sub cmbKCyoukaUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKCyoukaUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbKCyoukaUM)
    End Sub
    Private Sub cmbKeikaKBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKeikaKBN.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbKeikaKBN)
    End Sub
    Private Sub cmbKJuryoUMK_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKJuryoUMK.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbKJuryoUMK)
    End Sub
    Private Sub cmbJirituUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJirituUM.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbJirituUM)
    End Sub
    Private Sub txtJyusyoKjK_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJyusyoKjK.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtJyusyoKjK)
    End Sub
    Private Sub cmbTJKKBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTJKKBN.LostFocus
        Call gMELVEDEX_ComboBox_LostFocus(cmbTJKKBN)
    End Sub
    ''' <summary>
    ''' Date editors use the GcDate routine. gcdTeiseiYMD, gcdSroFtanEdYMD and gcdRNTTaiSt4YM are
    ''' the three controls in this file that take this path.
    ''' </summary>
    Private Sub gcdTeiseiYMD_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcdTeiseiYMD.LostFocus
        Call gMELVEDEX_GcDate_LostFocus(gcdTeiseiYMD)
    End Sub
    ''' <summary>
    ''' The masked editors gcmYubinNoJ and gcmYubinNoK share the GcMask routine, with one handler
    ''' for each control.
    ''' </summary>
    Private Sub gcmYubinNoJ_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcmYubinNoJ.LostFocus
        Call gMELVEDEX_GcMask_LostFocus(gcmYubinNoJ)
    End Sub
    Private Sub gcmYubinNoK_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcmYubinNoK.LostFocus
        Call gMELVEDEX_GcMask_LostFocus(gcmYubinNoK)
    End Sub
    ''' <summary>
    ''' Numeric editors use the GcNumber routine. Five controls in this file take this path:
    ''' gcnHosyoTanniSu, gcnIkoHoTaniSU, gcnKyuhou, gcnSroFtanGGaku and gcnTeiin.
    ''' </summary>
    Private Sub gcnHosyoTanniSu_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcnHosyoTanniSu.LostFocus
        Call gMELVEDEX_GcNumber_LostFocus(gcnHosyoTanniSu)
    End Sub
    Private Sub gcnIkoHoTaniSU_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcnIkoHoTaniSU.LostFocus
        Call gMELVEDEX_GcNumber_LostFocus(gcnIkoHoTaniSU)
    End Sub
    Private Sub gcnKyuhou_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcnKyuhou.LostFocus
        Call gMELVEDEX_GcNumber_LostFocus(gcnKyuhou)
    End Sub
    Private Sub gcnSroFtanGGaku_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcnSroFtanGGaku.LostFocus
        Call gMELVEDEX_GcNumber_LostFocus(gcnSroFtanGGaku)
    End Sub
    Private Sub gcnTeiin_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcnTeiin.LostFocus
        Call gMELVEDEX_GcNumber_LostFocus(gcnTeiin)
    End Sub
    ''' <summary>
    ''' txtFaxNoJ is a plain text box, so it goes through the TextBox routine and not the GcMask
    ''' routine used by the gcm controls.
    ''' </summary>
    Private Sub txtFaxNoJ_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFaxNoJ.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtFaxNoJ)
    End Sub
    Private Sub txtHaitiKBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHaitiKBN.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtHaitiKBN)
    End Sub
    ''' <summary>
    ''' gcdSroFtanEdYMD is a date editor placed among text-box handlers. Its handler still calls the
    ''' GcDate routine, because the routine must match the control's kind and not the handler's
    ''' position.
    ''' </summary>
    Private Sub gcdSroFtanEdYMD_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcdSroFtanEdYMD.LostFocus
        Call gMELVEDEX_GcDate_LostFocus(gcdSroFtanEdYMD)
    End Sub
    Private Sub txtJyusyoKjJ_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJyusyoKjJ.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtJyusyoKjJ)
    End Sub
    ''' <summary>
    ''' gcdRNTTaiSt4YM also goes through the GcDate routine, like the other gcd controls.
    ''' </summary>
    Private Sub gcdRNTTaiSt4YM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcdRNTTaiSt4YM.LostFocus
        Call gMELVEDEX_GcDate_LostFocus(gcdRNTTaiSt4YM)
    End Sub
    Private Sub txtJyusyoKnJ_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJyusyoKnJ.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtJyusyoKnJ)
    End Sub
    ''' <summary>
    ''' The file ends with this text-box handler. An input control with no LostFocus handler of this
    ''' shape does not get the shared focus-loss processing at all.
    ''' </summary>
    Private Sub txtJyusyoKnK_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJyusyoKnK.LostFocus
        Call gMELVEDEX_TextBox_LostFocus(txtJyusyoKnK)
    End Sub

End Class
