' Implements one data-entry form that positions itself on the primary screen and then delegates
' nearly all of its behaviour to shared routines in NSACOMGAM. Load, Shown, FormClosed and the
' execute, clear and end buttons each pass the form together with NSAB2AP00.g_strGamenExe and
' NSAB2AP00.g_strGamenID_1, so the shared routines receive the same executable and screen
' identifier at every stage of the form's life. Each input control's LostFocus handler forwards
' only that control to the routine matching its kind: text box, combo box, GcDate or GcMask. Two
' option-menu handlers switch the title bar between normal and help modes.
Option Strict Off
Option Explicit On

Friend Class NSAB2AG01

    '''<summary>
    '''オプションメニュー標準クリック時処理
    '''</summary>
    Private Sub mnuOptNormalMenuItem_Click(sender As System.Object, e As System.EventArgs)
        ' Normal mode restores the minimize and maximize boxes and hides the help button.
        Me.MinimizeBox = True
        Me.MaximizeBox = True
        Me.HelpButton = False
    End Sub

    '''<summary>
    '''オプションメニューヘルプクリック時処理
    '''</summary>
    Private Sub mnuOptHelpMenuItem_Click(sender As System.Object, e As System.EventArgs)
        ' Windows Forms draws the help button only when MinimizeBox and MaximizeBox are both
        ' False, so clearing them is what makes the HelpButton setting visible.
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.HelpButton = True
    End Sub


    '''<summary>
    '''フォームロード時処理
    '''</summary>
    Private Sub NSAB2AG01_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        '位置（位置指定：手動、モニターの中央に表示）
        Me.Left = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)
        ' The form is centred on the full primary screen bounds, taskbar included, not the working
        ' area. For a 1920x1080 screen and an 800x600 form, Left is (1920-800)/2 = 560 and Top is
        ' (1080-600)/2 = 240. A half-pixel result such as 559.5 is rounded by CInt to the nearest
        ' even integer, 560. The position is set before the shared load routine runs, so that
        ' routine sees the form already placed.
        Me.Top = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)

        'フォームロード
        Call NSACOMGAM.gMELVEDEX_Gamen_Load(Me, NSAB2AP00.g_strGamenExe, NSAB2AP00.g_strGamenID_1)
    End Sub

    '''<summary>
    '''フォームシェイン後処理
    '''</summary>
    Private Sub NSAB2AG01_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        ' Shown fires once, after Load, when the form is first displayed, so the shared routine
        ' here runs with the form already visible.
        Call NSACOMGAM.gMELVEDEX_GamenLoad_Shown(Me, NSAB2AP00.g_strGamenExe, NSAB2AP00.g_strGamenID_1)
    End Sub

    '''<summary>
    '''フォームクローズ後処理
    '''</summary>
    Private Sub NSAB2AG01_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' FormClosed fires after the close has completed, so this routine cannot cancel it. It
        ' receives the same exe and screen ID as the load routines.
        Call NSACOMGAM.gMELVEDEX_GamenClosed_Proc(Me, NSAB2AP00.g_strGamenExe, NSAB2AP00.g_strGamenID_1)
    End Sub

    '''<summary>
    '''実行ボタンクリック時処理
    '''</summary>
    Private Sub cmdExec_Click(sender As System.Object, e As System.EventArgs) Handles cmdExec.Click
        ' Execution logic is entirely in the shared routine, which takes the whole form so it can
        ' read every input control.
        Call NSACOMGAM.gMELVEDEX_GamenExec_Click(Me, NSAB2AP00.g_strGamenExe, NSAB2AP00.g_strGamenID_1)

    End Sub

    '''<summary>
    '''クリアボタンクリック時処理
    '''</summary>
    Private Sub cmdClear_Click(sender As System.Object, e As System.EventArgs) Handles cmdClear.Click
        ' Clearing is delegated with the same form and identifiers, so the shared routine decides
        ' which fields are reset.
        Call NSACOMGAM.gMELVEDEX_GamenClear_Click(Me, NSAB2AP00.g_strGamenExe, NSAB2AP00.g_strGamenID_1)

    End Sub

    '''<summary>
    '''終了ボタンクリック時処理
    '''</summary>
    Private Sub cmdEnd_Click(sender As System.Object, e As System.EventArgs) Handles cmdEnd.Click
        ' The end button does not close the form itself; closing, and the FormClosed processing
        ' that follows, are left to the shared routine.
        Call NSACOMGAM.gMELVEDEX_GamenEnd_Click(Me, NSAB2AP00.g_strGamenExe, NSAB2AP00.g_strGamenID_1)

    End Sub

    '''<summary>
    '''代表者住所（漢字）ロストフォーカス時処理
    '''</summary>
    Private Sub txtJyusyoKjD_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtJyusyoKjD.LostFocus
        ' Every text-box field, whatever its content (address, name, phone, FAX or office number),
        ' goes through the same shared TextBox handler; only the control is passed, not the screen
        ' ID.
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJyusyoKjD)
    End Sub

    '''<summary>
    '''異動区分コードロストフォーカス時処理
    '''</summary>
    Private Sub cmbIdouKBN_LostFocus(sender As System.Object, e As System.EventArgs) Handles cmbIdouKBN.LostFocus
        ' Combo-box fields use a separate shared handler from text boxes, so per-field differences
        ' must come from the control itself.
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbIdouKBN)
    End Sub

    '''<summary>
    '''訂正区分コードロストフォーカス時処理
    '''</summary>
    Private Sub cmbTseiKBN_LostFocus(sender As System.Object, e As System.EventArgs) Handles cmbTseiKBN.LostFocus
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTseiKBN)
    End Sub

    '''<summary>
    '''異動年月日ロストフォーカス時処理
    '''</summary>
    Private Sub gcdIdouYMD_LostFocus(sender As System.Object, e As System.EventArgs) Handles gcdIdouYMD.LostFocus
        ' Date controls have their own shared LostFocus routine, used by both the change date and
        ' the correction date.
        Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdIdouYMD)
    End Sub

    '''<summary>
    '''訂正年月日ロストフォーカス時処理
    '''</summary>
    Private Sub gcdTeiseiYMD_LostFocus(sender As System.Object, e As System.EventArgs) Handles gcdTeiseiYMD.LostFocus
        Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdTeiseiYMD)
    End Sub

    '''<summary>
    '''代表者郵便番号ロストフォーカス時処理
    '''</summary>
    Private Sub gcmYubinNoD_LostFocus(sender As System.Object, e As System.EventArgs) Handles gcmYubinNoD.LostFocus
        ' Postal-code fields are masked controls and go through the GcMask routine rather than the
        ' TextBox one, for both the representative and the applicant.
        Call NSACOMGAM.gMELVEDEX_GcMask_LostFocus(gcmYubinNoD)
    End Sub

    '''<summary>
    '''申請者郵便番号ロストフォーカス時処理
    '''</summary>
    Private Sub gcmYubinNoS_LostFocus(sender As System.Object, e As System.EventArgs) Handles gcmYubinNoS.LostFocus
        Call NSACOMGAM.gMELVEDEX_GcMask_LostFocus(gcmYubinNoS)
    End Sub

    '''<summary>
    '''申請者ＦＡＸ番号ロストフォーカス時処理
    '''</summary>
    Private Sub txtFaxNoS_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtFaxNoS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtFaxNoS)
    End Sub

    '''<summary>
    '''法人等種別コードロストフォーカス時処理
    '''</summary>
    Private Sub cmbHoujinS_LostFocus(sender As System.Object, e As System.EventArgs) Handles cmbHoujinS.LostFocus
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbHoujinS)
    End Sub

    '''<summary>
    '''事業所番号ロストフォーカス時処理
    '''</summary>
    Private Sub txtJGSNo_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtJGSNo.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJGSNo)
    End Sub

    '''<summary>
    '''申請者電話番号ロストフォーカス時処理
    '''</summary>
    Private Sub txtTelNoS_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtTelNoS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtTelNoS)
    End Sub

    '''<summary>
    '''申請者住所（漢字）ロストフォーカス時処理
    '''</summary>
    Private Sub txtJyusyoKjS_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtJyusyoKjS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJyusyoKjS)
    End Sub

    '''<summary>
    '''代表者住所（カナ）ロストフォーカス時処理
    '''</summary>
    Private Sub txtJyusyoKnD_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtJyusyoKnD.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJyusyoKnD)
    End Sub

    '''<summary>
    '''申請者住所（カナ）ロストフォーカス時処理
    '''</summary>
    Private Sub txtJyusyoKnS_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtJyusyoKnS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJyusyoKnS)
    End Sub

    '''<summary>
    '''申請者名称（漢字）ロストフォーカス時処理
    '''</summary>
    Private Sub txtMeisyoKjS_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtMeisyoKjS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtMeisyoKjS)
    End Sub

    '''<summary>
    '''申請者名称（カナ）ロストフォーカス時処理
    '''</summary>
    Private Sub txtMeisyoKnS_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtMeisyoKnS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtMeisyoKnS)
    End Sub

    '''<summary>
    '''代表者氏名（漢字）ロストフォーカス時処理
    '''</summary>
    Private Sub txtShimeiKjD_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtShimeiKjD.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtShimeiKjD)
    End Sub

    '''<summary>
    '''代表者氏名（カナ）ロストフォーカス時処理
    '''</summary>
    Private Sub txtShimeiKnD_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtShimeiKnD.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtShimeiKnD)
    End Sub

    '''<summary>
    '''代表者職名ロストフォーカス時処理
    '''</summary>
    Private Sub txtSyokumeiD_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtSyokumeiD.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtSyokumeiD)
    End Sub

    '''<summary>
    '''主たる事業所名称ロストフォーカス時処理
    '''</summary>
    Private Sub txtJGSName_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtJGSName.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJGSName)
    End Sub

    '''<summary>
    '''指定／基準該当等事業所区分コードロストフォーカス時処理
    '''</summary>
    Private Sub cmbSKJGSKBN_LostFocus(sender As System.Object, e As System.EventArgs) Handles cmbSKJGSKBN.LostFocus
        ' The last combo box is wired the same way as the others; a new input control needs its
        ' own LostFocus handler calling the routine for its control type.
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSKJGSKBN)
    End Sub

End Class
