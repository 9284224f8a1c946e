Partial Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each LostFocus handler passes its own control to the shared routine for that control type,
    ''' so the tidy rule lives in one place and acts the same on every field of the type. A field
    ''' added to the form needs its own handler here, or it is not tidied when focus leaves it.
    ''' </summary>
    Private Sub cmbJSTKKyodoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJSTKKyodoUM.LostFocus
        ' The routine is given the control by name and ignores sender, so if this handler is
        ' copied for a new field, the Handles clause and the argument must both be changed or the
        ' wrong field is tidied.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJSTKKyodoUM)
    End Sub

    Private Sub cmbSSTGKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSTGKUM.LostFocus
        ' Each combo box here has its own handler, so a field is tidied only when focus leaves
        ' that field. Tidying one field does not touch any other.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSSTGKUM)
    End Sub

    Private Sub cmbSHSTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSHSTUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSHSTUM)
    End Sub

    Private Sub cmbShiteikanrKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShiteikanrKBN.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbShiteikanrKBN)
    End Sub

    Private Sub cmbSougeiJudoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSougeiJudoUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSougeiJudoUM)
    End Sub

    ''' <summary>
    ''' Free-text fields go through the text box routine, not the combo box one.
    ''' </summary>
    Private Sub txtShisyoCD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShisyoCD.LostFocus
        ' Unlike the combo boxes around it, txtShisyoCD goes through the text box routine. If this
        ' field's control type changes, the routine called must change with it.
        NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtShisyoCD)
    End Sub

    Private Sub cmbKSSabisuKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKSSabisuKBN.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKSSabisuKBN)
    End Sub

    Private Sub cmbKSSTaiseiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKSSTaiseiUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKSSTaiseiUM)
    End Sub

    Private Sub cmbKangoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKangoUM.LostFocus
        ' cmbKangoUM and cmbKangoJudoUM below are separate controls with separate handlers.
        ' Tidying one leaves the other as it is.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKangoUM)
    End Sub

    Private Sub cmbKangoJudoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKangoJudoUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKangoJudoUM)
    End Sub

    Private Sub cmbSyougaijiKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyougaijiKBN.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSyougaijiKBN)
    End Sub

    Private Sub cmbMigakuSKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMigakuSKBN.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbMigakuSKBN)
    End Sub

    Private Sub cmbJidouSDUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJidouSDUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJidouSDUM)
    End Sub

    Private Sub cmbJidouNiSDUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJidouNiSDUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJidouNiSDUM)
    End Sub

    ''' <summary>
    ''' The Handles clause binds the event, not the method name, so this handler serves
    ''' EvaluationCombo although its name differs. The same holds for every handler here whose name
    ''' does not match its control.
    ''' </summary>
    Private Sub cmbJihyoukaMUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EvaluationCombo.LostFocus
        ' The argument repeats the control in the Handles clause. That match, not the method name,
        ' decides which field gets tidied.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(EvaluationCombo)
    End Sub

    Private Sub cmbKoudouSGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKoudouSGUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKoudouSGUM)
    End Sub

    Private Sub cmbYouiryoujiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYouiryoujiUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYouiryoujiUM)
    End Sub

    Private Sub cmbSeisinSGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSeisinSGUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSeisinSGUM)
    End Sub

    Private Sub cmbCTKKSTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCTKKSienUM.LostFocus
        ' The argument must be cmbCTKKSienUM, the control in the Handles clause, and not the
        ' cmbCTKKSTUM spelled in the method name. A control of that name would be a different
        ' field.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbCTKKSienUM)
    End Sub

    ''' <summary>
    ''' This handler serves gcdSKetujyoStYMD through its Handles clause, whatever its name says.
    ''' </summary>
    Private Sub grdSKetujyoStYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSKetujyoStYMD.LostFocus
        ' Date fields go through the GcDate routine. The routine is chosen by the kind of control,
        ' never by the field's meaning, so a date field passed to the combo box routine would not
        ' get the date handling.
        NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdSKetujyoStYMD)
    End Sub

    Private Sub cmbJiSKSLackUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJiSKSLackUM.LostFocus
        ' cmbJiSKSLackUM and gcdJiSKSLackYMD below are tidied by two different routines, one per
        ' control type. Each runs only when focus leaves its own control, so the order follows
        ' where the user moves focus, not the order of these handlers.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJiSKSLackUM)
    End Sub

    Private Sub gcdJiSKSLackYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdJiSKSLackYMD.LostFocus
        NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdJiSKSLackYMD)
    End Sub

    Private Sub cmbTSeiikatuiKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LifeActivityCombo.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(LifeActivityCombo)
    End Sub

    ''' <summary>
    ''' Field help is found from the program name, the ID of this screen held in g_strGamenID_2, and
    ''' a file named for the field. Changing that screen ID in the module points every help button
    ''' on this form at other help.
    ''' </summary>
    Private Sub txtHSKKUMHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHSKKUMHELP.Click
        ' Me is passed as the form the help belongs to. g_strGamenExe and g_strGamenID_2 are read
        ' when the button is clicked, so a change to them before the click changes which help is
        ' found. The file name "txtHSKKUM.txt" does not follow the button's own name,
        ' txtHSKKUMHELP.
        NSACOMGAM.gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtHSKKUM.txt")
    End Sub

    Private Sub cmbFKKaizenKsUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFKKaizenKsUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbFKKaizenKsUM)
    End Sub

    Private Sub cmbFKKaizenKsKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFKKaizenKsKBN.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbFKKaizenKsKBN)
    End Sub

    Private Sub gcdJigyoHenkoYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BusinessChangeDate.LostFocus
        ' BusinessChangeDate is a date field, so it goes through the GcDate routine even though
        ' the method name keeps the gcd form.
        NSACOMGAM.gMELVEDEX_GcDate_LostFocus(BusinessChangeDate)
    End Sub

    Private Sub txtSenSienUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSenSienUM.LostFocus
        ' txtSenSienUM ends in UM like many combo boxes here, yet it is passed to the text box
        ' routine. Choose the routine by the control's type, not by its name pattern.
        NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtSenSienUM)
    End Sub

    Private Sub cmbSWHUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSWHUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSWHUM)
    End Sub

    Private Sub cmbShuSSienSHUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShuSSienSHUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbShuSSienSHUM)
    End Sub

    Private Sub cmbPTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPTUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbPTUM)
    End Sub

    Private Sub cmbBUUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuCombo.LostFocus
        ' From here on, several controls such as BuCombo, ElapsedCombo and CkkCombo are handled by
        ' methods whose names use cmb forms. To find a field's handler, search for the control in
        ' the Handles clauses.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(BuCombo)
    End Sub

    Private Sub cmbKeikaSKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ElapsedCombo.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(ElapsedCombo)
    End Sub

    ''' <summary>
    ''' CkkCombo and cmbCKKJUM further down are two distinct controls, each with its own handler.
    ''' Changing one handler does not affect the other field.
    ''' </summary>
    Private Sub cmbCKKKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkkCombo.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(CkkCombo)
    End Sub

    Private Sub cmbProgramMGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProgramMGUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbProgramMGUM)
    End Sub

    Private Sub cmbNyuyokuSienUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbNyuyokuSienUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbNyuyokuSienUM)
    End Sub

    Private Sub cmbSougeiICUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSougeiICUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSougeiICUM)
    End Sub

    Private Sub cmbKSupport1UM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKSupport1UM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKSupport1UM)
    End Sub

    Private Sub cmbSCSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSCSUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSCSUM)
    End Sub

    Private Sub cmbTaSyokuUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTaSyokuUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTaSyokuUM)
    End Sub

    Private Sub cmbGCSateUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGCSateUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbGCSateUM)
    End Sub

    Private Sub cmbYSJ2UM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYSJ2UM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYSJ2UM)
    End Sub

    Private Sub cmbCSKyotenTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCSKyotenTUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbCSKyotenTUM)
    End Sub

    ''' <summary>
    ''' In this run, from AbuseCombo to ContinuationCombo, the Handles clause and the argument both
    ''' name the same control. If either is renamed alone, the wrong field is tidied, or the code
    ''' fails to compile.
    ''' </summary>
    Private Sub cmbGyakutaiGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AbuseCombo.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(AbuseCombo)
    End Sub

    Private Sub cmbSKosokuGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExpressCombo.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(ExpressCombo)
    End Sub

    Private Sub cmbKojinoTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndividualCombo.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(IndividualCombo)
    End Sub

    Private Sub cmbJohoMGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InformationCombo.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(InformationCombo)
    End Sub

    Private Sub cmbGKeizokuGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContinuationCombo.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(ContinuationCombo)
    End Sub

    Private Sub cmbSSSKansenTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSSKansenTUM.LostFocus
        ' cmbSSSKansenTUM follows the usual pattern: the method, the Handles clause and the
        ' argument all share the control's name.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSSSKansenTUM)
    End Sub

    Private Sub cmbCKKJUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCKKJUM.LostFocus
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbCKKJUM)
    End Sub

    ''' <summary>
    ''' The help file name is a fixed string. Renaming the combo box does not change it, so the two
    ''' must be kept in step by hand.
    ''' </summary>
    Private Sub cmdJinkoNaijiUMHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdJinkoNaijiUMHelp.Click
        ' Clicking this button only opens help. It does not read or tidy cmbJinkoNaijiUM, which
        ' has its own LostFocus handler just below.
        NSACOMGAM.gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "cmbJinkoNaijiUM.txt")
    End Sub

    Private Sub cmbJinkoNaijiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJinkoNaijiUM.LostFocus
        ' Clicking the help button normally takes focus off this combo box. So this tidy step
        ' usually runs before the help click handler above.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJinkoNaijiUM)
    End Sub

    Private Sub cmbKSTKyokaUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KstKyokaCombo.LostFocus
        ' KstKyokaCombo is reached through a method named cmbKSTKyokaUM. Only the Handles clause
        ' ties it to the control.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(KstKyokaCombo)
    End Sub

    Private Sub cmbSyokuKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyokuKBN.LostFocus
        ' cmbSyokuKBN uses the same combo box routine as the other KBN fields. Nothing here treats
        ' KBN and UM fields differently.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSyokuKBN)
    End Sub

    Private Sub cmbFKSyKaiKsUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFKSyKaiKsUM.LostFocus
        ' cmbFKSyKaiKsUM and its help button form a pair. The tidy step runs on leaving the combo
        ' box, and the help below is looked up by a file named for it.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbFKSyKaiKsUM)
    End Sub

    ''' <summary>
    ''' The help file name is tied to cmbFKSyKaiKsUM by a fixed string, not by the control itself.
    ''' </summary>
    Private Sub cmdFKSyKaiKsUMHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFKSyKaiKsUMHelp.Click
        ' All help buttons on this form share g_strGamenExe and g_strGamenID_2, so they differ
        ' only in the file name passed here.
        NSACOMGAM.gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "cmbFKSyKaiKsUM.txt")
    End Sub

    Private Sub cmbFKSyKaiKs5KBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFKSyKaiKs5KBN.LostFocus
        ' cmbFKSyKaiKs5KBN is a separate field from cmbFKSyKaiKsUM, with its own handler and its
        ' own help file. Tidying one does not tidy the other.
        NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbFKSyKaiKs5KBN)
    End Sub

    ''' <summary>
    ''' The help file name is tied to cmbFKSyKaiKs5KBN by a fixed string, not by the control itself.
    ''' </summary>
    Private Sub cmdFKSyKaiKs5KBNHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFKSyKaiKs5KBNHelp.Click
        ' The file name matches the combo box name plus .txt, as in the help button above. A help
        ' file missing under that name is not caught here; what happens then is left to the shared
        ' help routine.
        NSACOMGAM.gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "cmbFKSyKaiKs5KBN.txt")
    End Sub
End Class
