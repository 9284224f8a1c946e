Option Strict Off
Option Explicit On

Imports System.Math
Partial Friend Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a Handles clause bind to these fields. If a field is later assigned a new
    ''' control instance, its handlers move to the new instance automatically.
    ''' </summary>
    Public WithEvents lblYSJ2UM As Label
    ''' <summary>
    ''' These fields are Public, so code can reach these controls through the form reference. Every
    ''' shared call below gets that reference as Me in its first argument.
    ''' </summary>
    Public WithEvents cmbYSJ2UM As ComboBox
    Public WithEvents lblGCSateUM As Label
    Public WithEvents cmbGCSateUM As ComboBox
    Public WithEvents lblTaSyokuUM As Label
    Public WithEvents cmbTaSyokuUM As ComboBox
    Public WithEvents lblSCSUM As Label
    Public WithEvents cmbSCSUM As ComboBox
    Public WithEvents lblKSupport1UM As Label
    Public WithEvents cmbKSupport1UM As ComboBox
    Public WithEvents lblSougeiICUM As Label
    Public WithEvents cmbSougeiICUM As ComboBox
    Public WithEvents lblNyuyokuSienUM As Label
    Public WithEvents cmbNyuyokuSienUM As ComboBox
    Public WithEvents lblSyokuKBN As Label
    Public WithEvents cmbSyokuKBN As ComboBox
    ''' <summary>
    ''' Each help button is its own field. A Click binding for one of them needs its own Handles
    ''' clause naming that field, as the help handlers further down have.
    ''' </summary>
    Public WithEvents cmdJinkoNaijiUMHelp As Button
    Public WithEvents cmdFKSyKaiKs5KBNHelp As Button
    Public WithEvents cmdFKSyKaiKsUMHelp As Button
    Public WithEvents Label271 As Label
    Public WithEvents cmbFKSyKaiKs5KBN As ComboBox
    Public WithEvents Label258 As Label
    Public WithEvents cmbFKSyKaiKsUM As ComboBox

    ''' <summary>
    ''' This turns the help button off and brings back minimise and maximise. It is the reverse of
    ''' the help-mode handler below.
    ''' </summary>
    Private Sub mnuOptNormalMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Setting both boxes back to True is what hides the help button again, because the title
        ' bar offers it only while both are False. Clearing HelpButton keeps the property in line
        ' with what is shown.
        Me.MinimizeBox = True
        Me.MaximizeBox = True
        Me.HelpButton = False

    End Sub

    ''' <summary>
    ''' Windows Forms shows the title-bar help button only when both MinimizeBox and MaximizeBox are
    ''' False. Both must be cleared here, or setting HelpButton has no visible effect.
    ''' </summary>
    Private Sub mnuOptHelpMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Neither menu Sub has a Handles clause, so each runs only when it is attached with
        ' AddHandler.
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.HelpButton = True

    End Sub

    ''' <summary>
    ''' Centring runs before gMELVEDEX_Gamen_Load, so it uses the size the form has at that moment.
    ''' Anything the shared routine does to the size afterwards is not re-centred.
    ''' </summary>
    Private Sub NSAB2AG02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Option Strict is Off, so the Double from "/" is rounded to an Integer when assigned,
        ' using banker's rounding. For example, a 1920-wide screen and an 805-wide form give
        ' 557.5, which becomes 558. Bounds covers the whole primary screen including the taskbar,
        ' and a form wider or taller than the screen gets a negative position.
        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        ' The vertical centring works the same way. A 1080-high screen and a 600-high form give
        ' 240. Only odd differences reach the rounding: 1080 minus 599 is 481, halved to 240.5,
        ' which rounds to the even 240.
        Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2

        ' The shared load routine gets the form itself plus two module-level values. Every handler
        ' here passes the same two, so whatever they hold when an event fires is what the shared
        ' routines receive.
        Call gMELVEDEX_Gamen_Load(Me, g_strGamenExe, g_strGamenID_2)

    End Sub

    ''' <summary>
    ''' Shown fires once, after the form is first displayed. Work placed here runs after Load has
    ''' finished and the controls are visible.
    ''' </summary>
    Private Sub NSAB2AG02_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Shown follows Load, so this shared routine runs only after gMELVEDEX_Gamen_Load has
        ' returned for the same form.
        Call gMELVEDEX_GamenLoad_Shown(Me, g_strGamenExe, g_strGamenID_2)

    End Sub

    ''' <summary>
    ''' FormClosed fires after the close can no longer be cancelled. The routine here cannot keep
    ''' the form open.
    ''' </summary>
    Private Sub NSAB2AG02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Only the form is passed on, not e. The close reason carried by FormClosedEventArgs does
        ' not reach the shared routine from this handler.
        Call gMELVEDEX_GamenClosed_Proc(Me, g_strGamenExe, g_strGamenID_2)

    End Sub

    ''' <summary>
    ''' Execute, clear and end hold no logic of their own. All their behaviour, including any checks
    ''' before saving, lives in the shared gMELVEDEX_ routines.
    ''' </summary>
    Private Sub cmdExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExec.Click

        ' sender and e are dropped. Which action happens depends on which shared routine is
        ' called, not on the button that raised the event.
        Call gMELVEDEX_GamenExec_Click(Me, g_strGamenExe, g_strGamenID_2)

    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click

        ' Nothing in this handler touches a control directly. Any change to the fields comes from
        ' the shared clear routine.
        Call gMELVEDEX_GamenClear_Click(Me, g_strGamenExe, g_strGamenID_2)

    End Sub

    Private Sub cmdEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnd.Click

        ' If the shared end routine closes the form, FormClosed then fires and
        ' gMELVEDEX_GamenClosed_Proc runs after it.
        Call gMELVEDEX_GamenEnd_Click(Me, g_strGamenExe, g_strGamenID_2)

    End Sub

    ''' <summary>
    ''' The help file name is a literal string tied to this button. Renaming the control or its
    ''' field does not rename the file that is opened.
    ''' </summary>
    Private Sub cmdTeiinKBNHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTeiinKBNHelp.Click

        ' The help handlers differ only in the fourth argument, the file name. The first three are
        ' the same form and module-level values used by every other call here.
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtTeiinKBN.txt")

    End Sub

    Private Sub cmdShisetuKBNHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdShisetuKBNHelp.Click

        ' A new help button needs a handler like this one, with its own Handles clause and its own
        ' file name. The string is passed as written, with no path added in this class.
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtShisetuKBN.txt")

    End Sub

    Private Sub cmdFSSHKUMHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFSSHKUMHelp.Click

        ' txtFSSHKUM has this help handler and also a TextBox LostFocus handler further down. They
        ' are bound separately, so renaming the control means updating both Handles clauses and
        ' this file name stays as it is.
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtFSSHKUM.txt")

    End Sub

    Private Sub cmdKaiJoKPaKBNHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKaiJoKPaKBNHelp.Click

        ' txtKaiJoKPaKBN likewise has a help handler here and a LostFocus handler below. Each
        ' names the control in its own Handles clause.
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtKaiJoKPaKBN.txt")

    End Sub

    Private Sub cmdShokiboGCUMHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdShokiboGCUMHelp.Click

        ' This file name starts with "txt", while the field it shares a name with in the LostFocus
        ' handlers is cmbShokiboGCUM. Only the literal decides which file is opened.
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtShokiboGCUM.txt")

    End Sub

    Private Sub cmdJidouSDUMHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdJidouSDUMHelp.Click

        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtJidouSDUM.txt")

    End Sub

    Private Sub txtSenSienUMHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSenSienUMHelp.Click

        ' This handler is bound to the Click of txtSenSienUMHelp. The file name is that field name
        ' without its "Help" ending.
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtSenSienUM.txt")

    End Sub


    ''' <summary>
    ''' Every LostFocus handler is bound by its Handles clause, not by its name, and several handler
    ''' names differ from their control names. Renaming a control means updating its Handles clause
    ''' and the argument inside the handler. Renaming the Sub changes nothing.
    ''' </summary>
    Private Sub cmbSkgsdUM_LostFocus(sender As Object, e As EventArgs) Handles SkgsdComboBox.LostFocus

        ' The field is passed rather than sender, so the Handles clause and this argument must
        ' name the same control. If they drift apart, the shared routine is handed a control other
        ' than the one that lost focus.
        Call gMELVEDEX_ComboBox_LostFocus(SkgsdComboBox)

    End Sub

    Private Sub cmbEiyoKJ_LostFocus(sender As Object, e As EventArgs) Handles NutritionComboBox.LostFocus

        ' LostFocus fires whenever focus leaves the control, including when another window or form
        ' takes it. The shared routine can therefore run without the user moving to another field
        ' on this form.
        Call gMELVEDEX_ComboBox_LostFocus(NutritionComboBox)

    End Sub

    Private Sub cmbTSyokuUM1_LostFocus(sender As Object, e As EventArgs) Handles MealComboBox1.LostFocus

        ' MealComboBox1 and MealComboBox2 each have their own handler, and the second sits much
        ' further down. Changes to the pair must be made in both places.
        Call gMELVEDEX_ComboBox_LostFocus(MealComboBox1)

    End Sub

    Private Sub cmbTseiKBN_LostFocus(sender As Object, e As EventArgs) Handles TseiCategoryComboBox.LostFocus

        ' As with the others, the Sub name and the control name differ here. Only
        ' TseiCategoryComboBox in the Handles clause and in the argument decide which control is
        ' handled.
        Call gMELVEDEX_ComboBox_LostFocus(TseiCategoryComboBox)

    End Sub

    Private Sub cmbTKBCd_LostFocus(sender As Object, e As EventArgs) Handles cmbTKBCd.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbTKBCd)

    End Sub

    Private Sub cmbTCyoukaUM_LostFocus(sender As Object, e As EventArgs) Handles CyoukaComboBox.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(CyoukaComboBox)

    End Sub

    Private Sub cmbSVSCd_LostFocus(sender As Object, e As EventArgs) Handles cmbSVSCd.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbSVSCd)

    End Sub

    Private Sub cmbStssssUM_LostFocus(sender As Object, e As EventArgs) Handles StsssComboBox.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(StsssComboBox)

    End Sub

    Private Sub cmbStsssnUM_LostFocus(sender As Object, e As EventArgs) Handles StsssnComboBox.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(StsssnComboBox)

    End Sub

    Private Sub cmbStssscUM_LostFocus(sender As Object, e As EventArgs) Handles StssscComboBox.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(StssscComboBox)

    End Sub

    Private Sub cmbTTGKanwaUM_LostFocus(sender As Object, e As EventArgs) Handles TtgKanwaComboBox.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(TtgKanwaComboBox)

    End Sub

    Private Sub cmbSkiboktUM_LostFocus(sender As Object, e As EventArgs) Handles cmbSkiboktUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbSkiboktUM)

    End Sub

    ''' <summary>
    ''' Date fields go to gMELVEDEX_GcDate_LostFocus, not the TextBox routine.
    ''' </summary>
    Private Sub gcdIdouYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdIdouYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdIdouYMD)

    End Sub

    Private Sub cmbSfsjbsUM_LostFocus(sender As Object, e As EventArgs) Handles SfsjbsComboBox.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(SfsjbsComboBox)

    End Sub

    ''' <summary>
    ''' This file name is passed exactly as written and starts with "cmb", unlike the "txt" names
    ''' above. It has to match the help file under that same name.
    ''' </summary>
    Private Sub cmdKksktsUMHelp_Click(sender As Object, e As EventArgs) Handles KksktsHelpButton.Click

        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "cmbKksktsUM.txt")

    End Sub

    Private Sub cmbKksktsUM_LostFocus(sender As Object, e As EventArgs) Handles KksktsComboBox.LostFocus

        ' The help button and this combo box are separate controls with separate handlers.
        ' Renaming KksktsComboBox does not change the help handler above or its file name.
        Call gMELVEDEX_ComboBox_LostFocus(KksktsComboBox)

    End Sub

    Private Sub cmbKHKUM_LostFocus(sender As Object, e As EventArgs) Handles KhkComboBox.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(KhkComboBox)

    End Sub

    Private Sub cmbJMKSUM_LostFocus(sender As Object, e As EventArgs) Handles JmkSumComboBox.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(JmkSumComboBox)

    End Sub

    Private Sub cmbJikatuUM2_LostFocus(sender As Object, e As EventArgs) Handles SelfCareComboBox2.LostFocus

        ' SelfCareComboBox2 appears before SelfCareComboBox1. Where a handler sits in the class
        ' has no effect on when it runs, since each runs only for its own control's event.
        Call gMELVEDEX_ComboBox_LostFocus(SelfCareComboBox2)

    End Sub

    Private Sub cmbJikatuUM1_LostFocus(sender As Object, e As EventArgs) Handles SelfCareComboBox1.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(SelfCareComboBox1)

    End Sub

    Private Sub cmbJcsssUM_LostFocus(sender As Object, e As EventArgs) Handles JcsssComboBox.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(JcsssComboBox)

    End Sub

    Private Sub cmbIdouKBN_LostFocus(sender As Object, e As EventArgs) Handles cmbIdouKBN.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbIdouKBN)

    End Sub

    Private Sub txtFSSHKUM_LostFocus(sender As Object, e As EventArgs) Handles txtFSSHKUM.LostFocus

        ' TextBox fields go to gMELVEDEX_TextBox_LostFocus. The shared routine is chosen by the
        ' control's kind, so changing a field's control type means switching the routine called
        ' here as well.
        Call gMELVEDEX_TextBox_LostFocus(txtFSSHKUM)

    End Sub

    Private Sub cmbSTSHKUM_LostFocus(sender As Object, e As EventArgs) Handles cmbSTSHKUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbSTSHKUM)

    End Sub

    Private Sub cmbKaiJoseiKUM_LostFocus(sender As Object, e As EventArgs) Handles cmbKaiJoseiKUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbKaiJoseiKUM)

    End Sub

    Private Sub txtKaiJoKPaKBN_LostFocus(sender As Object, e As EventArgs) Handles txtKaiJoKPaKBN.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtKaiJoKPaKBN)

    End Sub

    Private Sub txtFaxNoJ_LostFocus(sender As Object, e As EventArgs) Handles txtFaxNoJ.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtFaxNoJ)

    End Sub

    Private Sub txtTeiinKBN_LostFocus(sender As Object, e As EventArgs) Handles txtTeiinKBN.LostFocus

        ' txtTeiinKBN also has a help button above. Its help file name is the field name with
        ' ".txt" added.
        Call gMELVEDEX_TextBox_LostFocus(txtTeiinKBN)

    End Sub

    Private Sub txtShisetuKBN_LostFocus(sender As Object, e As EventArgs) Handles txtShisetuKBN.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtShisetuKBN)

    End Sub

    Private Sub txtShimeiKnK_LostFocus(sender As Object, e As EventArgs) Handles txtShimeiKnK.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtShimeiKnK)

    End Sub

    Private Sub txtShimeiKjK_LostFocus(sender As Object, e As EventArgs) Handles txtShimeiKjK.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtShimeiKjK)

    End Sub

    Private Sub txtMeisyouKnJ_LostFocus(sender As Object, e As EventArgs) Handles txtMeisyouKnJ.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtMeisyouKnJ)

    End Sub

    Private Sub txtMeisyouKjJ_LostFocus(sender As Object, e As EventArgs) Handles txtMeisyouKjJ.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtMeisyouKjJ)

    End Sub

    Private Sub txtJyusyoKnK_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKnK.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtJyusyoKnK)

    End Sub

    Private Sub txtJyusyoKnJ_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKnJ.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtJyusyoKnJ)

    End Sub

    Private Sub txtJyusyoKjK_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKjK.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtJyusyoKjK)

    End Sub

    Private Sub cmbTSyokuUM2_LostFocus(sender As Object, e As EventArgs) Handles MealComboBox2.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(MealComboBox2)

    End Sub

    Private Sub txtJGSNo_LostFocus(sender As Object, e As EventArgs) Handles txtJGSNo.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtJGSNo)

    End Sub

    Private Sub txtTelNoJ_LostFocus(sender As Object, e As EventArgs) Handles txtTelNoJ.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtTelNoJ)

    End Sub

    ''' <summary>
    ''' Number fields go to gMELVEDEX_GcNumber_LostFocus.
    ''' </summary>
    Private Sub gcnNSin_LostFocus(sender As Object, e As EventArgs) Handles gcnNSin.LostFocus

        Call gMELVEDEX_GcNumber_LostFocus(gcnNSin)

    End Sub

    Private Sub gcnKyuhou_LostFocus(sender As Object, e As EventArgs) Handles KyuhouNumber.LostFocus

        ' KyuhouNumber goes to the same number routine as gcnNSin, not to the TextBox routine.
        Call gMELVEDEX_GcNumber_LostFocus(KyuhouNumber)

    End Sub

    ''' <summary>
    ''' Masked fields go to gMELVEDEX_GcMask_LostFocus.
    ''' </summary>
    Private Sub gcmYubinNoK_LostFocus(sender As Object, e As EventArgs) Handles gcmYubinNoK.LostFocus

        Call gMELVEDEX_GcMask_LostFocus(gcmYubinNoK)

    End Sub

    Private Sub gcmYubinNoJ_LostFocus(sender As Object, e As EventArgs) Handles gcmYubinNoJ.LostFocus

        ' gcmYubinNoJ and gcmYubinNoK are bound one by one. A further masked field would need its
        ' own handler naming it.
        Call gMELVEDEX_GcMask_LostFocus(gcmYubinNoJ)

    End Sub

    Private Sub gcdTeiseiYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdTeiseiYMD.LostFocus

        ' Each date control has its own handler, even though all of them call the same routine.
        ' One Sub listing several controls in its Handles clause and passing sender would call the
        ' routine in the same way.
        Call gMELVEDEX_GcDate_LostFocus(gcdTeiseiYMD)

    End Sub

    Private Sub gcdJSaiYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdJSaiYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdJSaiYMD)

    End Sub

    Private Sub gcdJkyuYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdJkyuYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdJkyuYMD)

    End Sub

    Private Sub gcdJKaiYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdJKaiYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdJKaiYMD)

    End Sub

    Private Sub gcdJHaiYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdJHaiYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdJHaiYMD)

    End Sub

    Private Sub txtJyusyoKjJ_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKjJ.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtJyusyoKjJ)

    End Sub

    Private Sub txtSVTanniNo_LostFocus(sender As Object, e As EventArgs) Handles txtSVTanniNo.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtSVTanniNo)

    End Sub

    Private Sub cmbJJKbn_LostFocus(sender As Object, e As EventArgs) Handles cmbJJKbn.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbJJKbn)

    End Sub

    Private Sub txtSiteiSNo_LostFocus(sender As Object, e As EventArgs) Handles txtSiteiSNo.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtSiteiSNo)

    End Sub

    Private Sub cmbMinasiUM_LostFocus(sender As Object, e As EventArgs) Handles cmbMinasiUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbMinasiUM)

    End Sub

    Private Sub txtTSNoK_LostFocus(sender As Object, e As EventArgs) Handles txtTSNoK.LostFocus

        Call gMELVEDEX_TextBox_LostFocus(txtTSNoK)

    End Sub

    Private Sub cmbKJuryoUM_LostFocus(sender As Object, e As EventArgs) Handles cmbKJuryoUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbKJuryoUM)

    End Sub

    Private Sub gcdKTorokuStYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdKTorokuStYMD.LostFocus

        ' gcdKTorokuStYMD and gcdKTorokuEdYMD are handled one at a time as each loses focus. No
        ' handler here reads both together.
        Call gMELVEDEX_GcDate_LostFocus(gcdKTorokuStYMD)

    End Sub

    Private Sub gcdKTorokuEdYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdKTorokuEdYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdKTorokuEdYMD)

    End Sub

    Private Sub txtDyogaijisisetu_LostFocus(sender As Object, e As EventArgs) Handles txtDyogaijisiset.LostFocus

        ' The Sub name ends in "sisetu" while the field is txtDyogaijisiset. Only the field in the
        ' Handles clause and in the argument matter.
        Call gMELVEDEX_TextBox_LostFocus(txtDyogaijisiset)

    End Sub

    Private Sub cmbSyokuinUM_LostFocus(sender As Object, e As EventArgs) Handles cmbSyokuinUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbSyokuinUM)

    End Sub

    Private Sub cmbTokubetusienUM_LostFocus(sender As Object, e As EventArgs) Handles cmbTokubetuSUM.LostFocus

        ' The handler name spells out more than the field cmbTokubetuSUM does. Renaming the field
        ' must update both the Handles clause and this argument.
        Call gMELVEDEX_ComboBox_LostFocus(cmbTokubetuSUM)

    End Sub

    Private Sub cmbShokiboGCUM_LostFocus(sender As Object, e As EventArgs) Handles cmbShokiboGCUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbShokiboGCUM)

    End Sub

    Private Sub cmbSKKUM_LostFocus(sender As Object, e As EventArgs) Handles cmbSKKUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbSKKUM)

    End Sub

    Private Sub cmbEnchoSienUM_LostFocus(sender As Object, e As EventArgs) Handles cmbEnchoSienUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbEnchoSienUM)

    End Sub

    Private Sub cmbJIdoHatatuSKSUM_LostFocus(sender As Object, e As EventArgs) Handles cmbJidoHSKSUM.LostFocus

        ' This handler is likewise bound to cmbJidoHSKSUM, not to the longer name in the Sub.
        Call gMELVEDEX_ComboBox_LostFocus(cmbJidoHSKSUM)

    End Sub

    Private Sub cmbShoguTKUM_LostFocus(sender As Object, e As EventArgs) Handles cmbShoguTKUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbShoguTKUM)

    End Sub

    Private Sub gcdSiteiKaiYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdSiteiKaiYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdSiteiKaiYMD)

    End Sub

    Private Sub gcdSiteiShuYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdSiteiShuYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdSiteiShuYMD)

    End Sub

    Private Sub cmbSiteiKoshinKB_LostFocus(sender As Object, e As EventArgs) Handles cmbSiteiKoshinKB.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbSiteiKoshinKB)

    End Sub

    Private Sub gcdKTesiKaiYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdKTesiKaiYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdKTesiKaiYMD)

    End Sub

    Private Sub gcdKTesiShuYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdKTesiShuYMD.LostFocus

        Call gMELVEDEX_GcDate_LostFocus(gcdKTesiShuYMD)

    End Sub

    Private Sub cmbKikanRenKUM_LostFocus(sender As Object, e As EventArgs) Handles cmbKikanRenKUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbKikanRenKUM)

    End Sub

    Private Sub cmbYuSikakuHUM_LostFocus(sender As Object, e As EventArgs) Handles cmbYuSikakuHUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbYuSikakuHUM)

    End Sub

    Private Sub cmbKaishoTGenUM_LostFocus(sender As Object, e As EventArgs) Handles cmbKaishoTGenUM.LostFocus

        Call gMELVEDEX_ComboBox_LostFocus(cmbKaishoTGenUM)

    End Sub

    Private Sub cmbKaishoTGenKBN_LostFocus(sender As Object, e As EventArgs) Handles cmbKaishoTGenKBN.LostFocus

        ' cmbKaishoTGenUM and cmbKaishoTGenKBN are separate controls with separate handlers. Both
        ' are sent to the ComboBox routine.
        Call gMELVEDEX_ComboBox_LostFocus(cmbKaishoTGenKBN)

    End Sub

    Private Sub txtHSKKUM_LostFocus(sender As Object, e As EventArgs) Handles txtHSKKUM.LostFocus

        ' LostFocus fires after focus has already left and has no cancel argument. The shared
        ' routine can react to the move but cannot stop it from this handler, as a Validating
        ' handler could.
        Call gMELVEDEX_TextBox_LostFocus(txtHSKKUM)

    End Sub

End Class
