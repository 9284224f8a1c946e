' Sends the form's lifecycle and button events to shared NSACOMGAM routines, passing the form
' itself together with the executable name and screen ID held in NSAA2AP00, so every routine works
' on the same screen identity. The order is: Load centres the form and runs the load routine,
' Shown runs the after-load routine once the form is visible, and FormClosed runs the close
' routine. Each LostFocus handler passes its own input control to the NSACOMGAM routine for that
' control's type: text box, combo box, date control or mask control. No state is kept in this
' class.
Partial Friend Class NSAA2AG01
#Region "画面遷移（メニューバー）"
    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is attached to a menu event somewhere else. It
    ''' restores the normal title bar, with minimize and maximize enabled and the help button
    ''' hidden.
    ''' </summary>
    Private Sub mnuOptNormalMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.MinimizeBox = True
        Me.MaximizeBox = True
        Me.HelpButton = False

    End Sub

    ''' <summary>
    ''' WinForms shows the HelpButton only while MinimizeBox and MaximizeBox are both False, so both
    ''' are switched off here before the help button is turned on.
    ''' </summary>
    Private Sub mnuOptHelpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.HelpButton = True

    End Sub
#End Region

#Region "NSAA2AG01イベントプロシージャ"
    ''' <summary>
    ''' Centres the form on the primary screen, then runs the common load routine. Positioning comes
    ''' first, so the common routine sees the form already placed.
    ''' </summary>
    Private Sub NSAA2AG01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '中央表示
        Me.Left = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)
        ' The centre offset is (screen size − form size) / 2, and CInt rounds halves to even. For
        ' example, a height of 1080 and a form of 601 gives 239.5, which becomes 240. A form
        ' larger than the screen gets a negative offset.
        Me.Top = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)

        '画面Load処理
        Call NSACOMGAM.gMELVEDEX_Gamen_Load(Me, NSAA2AP00.g_strGamenExe, NSAA2AP00.g_strGamenID_1)

    End Sub
    'V4.0.0.0-429 ↓↓
    Private Sub NSAA2AG01_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        '画面Load完了後処理
        Call NSACOMGAM.gMELVEDEX_GamenLoad_Shown(Me, NSAA2AP00.g_strGamenExe, NSAA2AP00.g_strGamenID_1)
    End Sub
    'V4.0.0.0-429 ↑↑

    'V4.0.0.0-416 ↓↓
    Private Sub NSAA2AG01_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        '閉じる
        Call NSACOMGAM.gMELVEDEX_GamenClosed_Proc(Me, NSAA2AP00.g_strGamenExe, NSAA2AP00.g_strGamenID_1)
    End Sub
    'V4.0.0.0-416 ↑↑

    Private Sub cmdExec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdExec.Click
        '実行ボタン処理
        Call NSACOMGAM.gMELVEDEX_GamenExec_Click(Me, NSAA2AP00.g_strGamenExe, NSAA2AP00.g_strGamenID_1)

    End Sub

    ''' <summary>
    ''' The clear logic lives entirely in the shared routine, which receives the same exe name and
    ''' screen ID as the execute button.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClear.Click
        'クリアボタン処理
        Call NSACOMGAM.gMELVEDEX_GamenClear_Click(Me, NSAA2AP00.g_strGamenExe, NSAA2AP00.g_strGamenID_1)

    End Sub

    ''' <summary>
    ''' Closing through this button is also expected to raise FormClosed, so the close routine can
    ''' run after the end routine.
    ''' </summary>
    Private Sub cmdEnd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdEnd.Click
        '終了ボタン処理
        Call NSACOMGAM.gMELVEDEX_GamenEnd_Click(Me, NSAA2AP00.g_strGamenExe, NSAA2AP00.g_strGamenID_1)
    End Sub

    ''' <summary>
    ''' Text box fields send their own control to the shared text-box routine when they lose focus.
    ''' Every txt handler below follows this same pattern.
    ''' </summary>
    Private Sub txtJyusyoKjD_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKjD.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(Me.txtJyusyoKjD)
    End Sub

    ''' <summary>
    ''' Combo box fields go to the combo-box routine instead, so what happens on leaving the field
    ''' depends on the control type, not on the field.
    ''' </summary>
    Private Sub cmbIdouKBN_LostFocus(sender As Object, e As EventArgs) Handles cmbIdouKBN.LostFocus
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbIdouKBN)
    End Sub

    Private Sub cmbSKJGSKBN_LostFocus(sender As Object, e As EventArgs) Handles cmbSKJGSKBN.LostFocus
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSKJGSKBN)
    End Sub

    Private Sub cmbTseikubunKBN_LostFocus(sender As Object, e As EventArgs) Handles cmbTseikubunKBN.LostFocus
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTseikubunKBN)
    End Sub

    ''' <summary>
    ''' Date controls use their own lost-focus routine. gcdTeiseiYMD below is handled the same way.
    ''' </summary>
    Private Sub gcdIdouYMD_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles gcdIdouYMD.LostFocus
        Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdIdouYMD)
    End Sub

    Private Sub gcdTeiseiYMD_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles gcdTeiseiYMD.LostFocus
        Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdTeiseiYMD)
    End Sub
    ''' <summary>
    ''' Mask controls use the mask routine. gcmYubinNoS, just below, shares it.
    ''' </summary>
    Private Sub gcmYubinNoD_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles gcmYubinNoD.LostFocus
        Call NSACOMGAM.gMELVEDEX_GcMask_LostFocus(gcmYubinNoD)
    End Sub

    Private Sub gcmYubinNoS_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles gcmYubinNoS.LostFocus
        Call NSACOMGAM.gMELVEDEX_GcMask_LostFocus(gcmYubinNoS)
    End Sub

    Private Sub txtFaxNoS_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtFaxNoS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtFaxNoS)
    End Sub

    Private Sub cmbHoujinS_LostFocus(sender As Object, e As EventArgs) Handles cmbHoujinS.LostFocus
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbHoujinS)
    End Sub

    Private Sub txtJGSNo_LostFocus(sender As Object, e As EventArgs) Handles txtJGSNo.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJGSNo)
    End Sub

    Private Sub txtTelNoS_LostFocus(sender As Object, e As EventArgs) Handles txtTelNoS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtTelNoS)
    End Sub

    Private Sub txtJyusyoKjS_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKjS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJyusyoKjS)
    End Sub

    Private Sub txtJyusyoKnD_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKnD.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJyusyoKnD)
    End Sub

    Private Sub txtJyusyoKnS_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKnS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJyusyoKnS)
    End Sub

    Private Sub txtMeisyoKjS_LostFocus(sender As Object, e As EventArgs) Handles txtMeisyoKjS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtMeisyoKjS)
    End Sub

    Private Sub txtMeisyoKnS_LostFocus(sender As Object, e As EventArgs) Handles txtMeisyoKnS.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtMeisyoKnS)
    End Sub

    Private Sub txtShimeiKjD_LostFocus(sender As Object, e As EventArgs) Handles txtShimeiKjD.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtShimeiKjD)
    End Sub

    Private Sub txtShimeiKnD_LostFocus(sender As Object, e As EventArgs) Handles txtShimeiKnD.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtShimeiKnD)
    End Sub

    Private Sub txtSyokumeiD_LostFocus(sender As Object, e As EventArgs) Handles txtSyokumeiD.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtSyokumeiD)
    End Sub

    ''' <summary>
    ''' To add a new input field, follow the same pattern: attach LostFocus and call the routine
    ''' that matches the control's type.
    ''' </summary>
    Private Sub txtJGSName_LostFocus(sender As Object, e As EventArgs) Handles txtJGSName.LostFocus
        Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJGSName)
    End Sub
#End Region
End Class
