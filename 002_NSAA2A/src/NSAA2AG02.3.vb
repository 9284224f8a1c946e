' Routes focus-loss and help-button events for this form's input fields to shared routines. Each
' LostFocus handler passes its own control to one of four NSACOMGAM routines, chosen by the
' control's prefix. Text boxes (txt) go to gMELVEDEX_TextBox_LostFocus and combo boxes (cmb) go to
' gMELVEDEX_ComboBox_LostFocus. Date fields (gcd) and number fields (gcn) go to the GcDate and
' GcNumber routines. Each help-button Click handler calls gMELVEDEX_GamenHelp_Click with the form,
' g_strGamenExe, g_strGamenID_2 and a per-field .txt name. The handlers keep no state, and only
' their Handles clauses bind them, so a new or renamed control needs its own matching handler in
' this partial class.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Editors

Partial Friend Class NSAA2AG02
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler reads neither sender nor e, because the call names the control itself. When you
    ''' copy a handler for a new field, change both the Handles clause and the argument. If only one
    ''' is changed, leaving one field sends a different control to the routine.
    ''' </summary>
    Private Sub txtMeisyouKjJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMeisyouKjJ.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtMeisyouKjJ)
	End Sub
	
	''' <summary>
	''' txtMeisyouKnJ is a separate text box from txtMeisyouKjJ above. Each needs its own handler
	''' because every Handles clause in this class binds exactly one control.
	''' </summary>
	Private Sub txtMeisyouKnJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMeisyouKnJ.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtMeisyouKnJ)
	End Sub
	
	''' <summary>
	''' The control is the routine's only argument, so this handler passes no per-field option. The
	''' call is the same as for the name fields above.
	''' </summary>
	Private Sub txtShimeiKjK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShimeiKjK.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtShimeiKjK)
	End Sub
	
	Private Sub txtShimeiKnK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShimeiKnK.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtShimeiKnK)
	End Sub
	
	''' <summary>
	''' The routine is chosen by control kind, not by the value the field holds. txtShisetuKBN is a
	''' text box, so it takes the text-box routine, while many other KBN fields here are combo boxes
	''' and take the combo routine.
	''' </summary>
	Private Sub txtShisetuKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShisetuKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtShisetuKBN)
	End Sub
	
	''' <summary>
	''' txtSVTanniNo is a txt-prefixed field, so it goes to gMELVEDEX_TextBox_LostFocus like the
	''' other text boxes.
	''' </summary>
	Private Sub txtSVTanniNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSVTanniNo.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtSVTanniNo)
	End Sub
	
	Private Sub txtTeiinKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTeiinKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtTeiinKBN)
	End Sub
	
	Private Sub txtTelNoJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTelNoJ.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtTelNoJ)
	End Sub
	
	Private Sub txtJGSNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJGSNo.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJGSNo)
	End Sub
	
	''' <summary>
	''' txtTakiTeiinKBN and txtTeiinKBN are distinct text boxes with their own Handles clauses.
	''' Changing one handler has no effect on the other.
	''' </summary>
	Private Sub txtTakiTeiinKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTakiTeiinKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtTakiTeiinKBN)
	End Sub
	
	''' <summary>
	''' Date fields go to gMELVEDEX_GcDate_LostFocus, not the text-box routine. A new date field needs
	''' this call, or it gets the wrong display handling.
	''' </summary>
	Private Sub gcdJkyuYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdJkyuYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdJkyuYMD)
	End Sub
	
	''' <summary>
	''' This is the first combo box handler. Every cmb-prefixed control in this class is sent to
	''' gMELVEDEX_ComboBox_LostFocus, with the control as the only argument.
	''' </summary>
	Private Sub cmbTseiKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTseiKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTseiKBN)
	End Sub
	
	Private Sub cmbTSSKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTSSKUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTSSKUM)
	End Sub
	
	Private Sub cmbTSyokuUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTSyokuUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTSyokuUM)
	End Sub
	
	Private Sub cmbTTGKanwaUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTTGKanwaUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTTGKanwaUM)
	End Sub
	
	''' <summary>
	''' cmbYakanRiSU, cmbYakanSRiSU, cmbYakanSUM and cmbYakanUM are four separate combo boxes. Each
	''' is bound through its own Handles clause to the same combo routine.
	''' </summary>
	Private Sub cmbYakanRiSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakanRiSU.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYakanRiSU)
	End Sub
	
	Private Sub cmbYakanSRiSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakanSRiSU.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYakanSRiSU)
	End Sub
	
	Private Sub cmbYakanSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakanSUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYakanSUM)
	End Sub
	
	Private Sub cmbYakanUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakanUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYakanUM)
	End Sub
	
	Private Sub cmbYakHaiTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakHaiTKUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYakHaiTKUM)
	End Sub
	
	Private Sub cmbKaiJoseiKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKaiJoseiKUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKaiJoseiKUM)
	End Sub
	
	''' <summary>
	''' cmbSyutaruSVSCd has a numbered twin, cmbSyutaruSVSCd2, whose handler comes further down.
	''' They are separate controls, and each needs its own call.
	''' </summary>
	Private Sub cmbSyutaruSVSCd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyutaruSVSCd.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSyutaruSVSCd)
	End Sub
	
	''' <summary>
	''' This text box sits among combo handlers. The control's kind, not its position in this file,
	''' decides that it takes the text-box routine.
	''' </summary>
	Private Sub txtKaiJoKPaKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKaiJoKPaKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtKaiJoKPaKBN)
	End Sub
	
	Private Sub cmbIkoUneiJUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIkoUneiJUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbIkoUneiJUM)
	End Sub
	
	''' <summary>
	''' gcdIdouYMD is a date control, so it goes to the GcDate routine like every gcd-prefixed
	''' control here.
	''' </summary>
	Private Sub gcdIdouYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdIdouYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdIdouYMD)
	End Sub
	
	Private Sub gcdSroFtanStYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSroFtanStYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdSroFtanStYMD)
	End Sub
	
	Private Sub gcdJKaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdJKaiYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdJKaiYMD)
	End Sub
	
	''' <summary>
	''' txtTSNoK is a text box, so it returns to the text-box routine between runs of date handlers.
	''' </summary>
	Private Sub txtTSNoK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTSNoK.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtTSNoK)
	End Sub
	
	Private Sub gcdJSaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdJSaiYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdJSaiYMD)
	End Sub
	
	''' <summary>
	''' gcdKTorokuEdYMDK and gcdKTorokuStYMDK form an end-and-start pair by name. Each handler
	''' passes only its own control, so nothing in this file compares the two dates when focus
	''' leaves either one.
	''' </summary>
	Private Sub gcdKTorokuEdYMDK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdKTorokuEdYMDK.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdKTorokuEdYMDK)
	End Sub
	
	Private Sub gcdKTorokuStYMDK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdKTorokuStYMDK.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdKTorokuStYMDK)
	End Sub
	
	''' <summary>
	''' The gcdRNTTai date controls are numbered: end months Ed1 to Ed4 and start months St1 to St3.
	''' Each has its own handler, so adding another numbered control means adding another handler
	''' here.
	''' </summary>
	Private Sub gcdRNTTaiEd1YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdRNTTaiEd1YM.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdRNTTaiEd1YM)
	End Sub
	
	Private Sub gcdRNTTaiEd2YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdRNTTaiEd2YM.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdRNTTaiEd2YM)
	End Sub
	
	Private Sub gcdRNTTaiEd3YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdRNTTaiEd3YM.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdRNTTaiEd3YM)
	End Sub
	
	Private Sub gcdRNTTaiEd4YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdRNTTaiEd4YM.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdRNTTaiEd4YM)
	End Sub
	
	''' <summary>
	''' The start-month controls go to the same GcDate routine as the end-month ones above. Start
	''' and end are handled independently.
	''' </summary>
	Private Sub gcdRNTTaiSt1YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdRNTTaiSt1YM.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdRNTTaiSt1YM)
	End Sub
	
	Private Sub gcdRNTTaiSt2YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdRNTTaiSt2YM.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdRNTTaiSt2YM)
	End Sub
	
	Private Sub gcdRNTTaiSt3YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdRNTTaiSt3YM.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdRNTTaiSt3YM)
	End Sub
	
	Private Sub gcdJHaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdJHaiYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdJHaiYMD)
	End Sub
	
	''' <summary>
	''' txtSiteiSNo is a text box, so it takes the text-box routine.
	''' </summary>
	Private Sub txtSiteiSNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSiteiSNo.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtSiteiSNo)
	End Sub
	
	Private Sub cmbMinasiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMinasiUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbMinasiUM)
	End Sub
	
	Private Sub cmbShoguTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShoguTKUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbShoguTKUM)
	End Sub
	
	''' <summary>
	''' The method name spells cmbKinkyuTNTaiseiUM, but the Handles clause and the argument both use
	''' cmbKinkyuTNTUM. The clause is what binds the event, so the method name can differ from the
	''' control's name.
	''' </summary>
	Private Sub cmbKinkyuTNTaiseiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKinkyuTNTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKinkyuTNTUM)
	End Sub
	
	Private Sub cmbEYhaiciUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEYhaiciUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbEYhaiciUM)
	End Sub
	
	Private Sub cmbSuroTJisekiKB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSuroTJisekiKB.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSuroTJisekiKB)
	End Sub
	
	Private Sub cmbYKSienUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYKSienUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYKSienUM)
	End Sub
	
	''' <summary>
	''' Here too the method name is longer than the control name, cmbShokuSidoTUM. When renaming
	''' either, keep the Handles clause and the argument on the control's real name.
	''' </summary>
	Private Sub cmbShokuinSidoTaiseiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShokuSidoTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbShokuSidoTUM)
	End Sub
	
	''' <summary>
	''' The method name and the control name differ again here (cmbJChitekiSUM). To find this
	''' handler, search by the control name, not the method name.
	''' </summary>
	Private Sub cmbJudoChitekiSechiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJChitekiSUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJChitekiSUM)
	End Sub
	
	''' <summary>
	''' The bound control is cmbSFShisetuSUM, even though the method is named with a longer
	''' spelling.
	''' </summary>
	Private Sub cmbSFShisetuSechiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSFShisetuSUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSFShisetuSUM)
	End Sub
	
	''' <summary>
	''' The bound control is cmbSinriSKHUM, which the method name does not match.
	''' </summary>
	Private Sub cmbSinriSKHaichiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSinriSKHUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSinriSKHUM)
	End Sub
	
	Private Sub cmbSyokiboGCUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyokiboGCUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSyokiboGCUM)
	End Sub
	
	''' <summary>
	''' This handler is reached through cmbJDHatSKSUM, named in the Handles clause. Only that clause
	''' matters for binding.
	''' </summary>
	Private Sub cmbJDHatatuSienKSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJDHatSKSUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJDHatSKSUM)
	End Sub
	
	''' <summary>
	''' The control is cmbShogaiSisetKB, while the method name carries the longer spelling
	''' cmbShogaiSisetuKB.
	''' </summary>
	Private Sub cmbShogaiSisetuKB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShogaiSisetKB.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbShogaiSisetKB)
	End Sub
	
	Private Sub cmbSougeiJudoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSougeiJudoUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSougeiJudoUM)
	End Sub
	
	''' <summary>
	''' gcdSiteiKaiYMD and gcdSiteiShuYMD are a date pair by name. Each is sent alone to the GcDate
	''' routine.
	''' </summary>
	Private Sub gcdSiteiKaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSiteiKaiYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdSiteiKaiYMD)
	End Sub
	
	Private Sub gcdSiteiShuYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSiteiShuYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdSiteiShuYMD)
	End Sub
	
	Private Sub cmbSiteiKoshinKB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSiteiKoshinKB.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSiteiKoshinKB)
	End Sub
	
	''' <summary>
	''' The gcdKTesi dates are another named pair that is handled one control at a time.
	''' </summary>
	Private Sub gcdKTesiKaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdKTesiKaiYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdKTesiKaiYMD)
	End Sub
	
	Private Sub gcdKTesiShuYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdKTesiShuYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdKTesiShuYMD)
	End Sub
	
	''' <summary>
	''' This is the numbered twin of cmbSyutaruSVSCd above. It is a separate control with its own
	''' identical call.
	''' </summary>
	Private Sub cmbSyutaruSVSCd2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyutaruSVSCd2.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSyutaruSVSCd2)
	End Sub
	
	Private Sub cmbEntyoIUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEntyoIUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbEntyoIUM)
	End Sub
	
	''' <summary>
	''' cmbIkouIUM and cmbIkouIUM2, just below, are separate combo boxes, each with its own handler.
	''' </summary>
	Private Sub cmbIkouIUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIkouIUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbIkouIUM)
	End Sub
	
	Private Sub cmbIkouIUM2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIkouIUM2.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbIkouIUM2)
	End Sub
	
	Private Sub cmbYakanIUM2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakanIUM2.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYakanIUM2)
	End Sub
	
	Private Sub cmbKSEYSTKUM2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKSEYSTKUM2.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKSEYSTKUM2)
	End Sub
	
	Private Sub cmbYKSienUM2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYKSienUM2.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYKSienUM2)
	End Sub
	
	''' <summary>
	''' cmbYakanSKKBN is a combo box, while txtYakanSKRiSU just below is a text box. Their names are
	''' close, but they go to different routines because they are different kinds of control.
	''' </summary>
	Private Sub cmbYakanSKKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakanSKKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYakanSKKBN)
	End Sub
	
	Private Sub txtYakanSKRiSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYakanSKRiSU.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtYakanSKRiSU)
	End Sub
	
	Private Sub cmbSyutaruJGSKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyutaruJGSKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSyutaruJGSKBN)
	End Sub
	
	Private Sub cmbHaichiIUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHaichiIUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbHaichiIUM)
	End Sub
	
	Private Sub cmbIryoRKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIryoRKUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbIryoRKUM)
	End Sub
	
	Private Sub cmbKaishoTGenUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKaishoTGenUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKaishoTGenUM)
	End Sub
	
	Private Sub cmbKaishoTGenKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKaishoTGenKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKaishoTGenKBN)
	End Sub
	
	Private Sub cmbJSTKKyodoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJSTKKyodoUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJSTKKyodoUM)
	End Sub
	
	''' <summary>
	''' The three cmbSISTKKBN combos differ only by their numeric suffixes 0612, 1224 and 2436. Each
	''' suffix is part of a control name, and each control has its own handler.
	''' </summary>
	Private Sub cmbSISTKKBN0612_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSISTKKBN0612.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSISTKKBN0612)
	End Sub
	
	Private Sub cmbSISTKKBN1224_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSISTKKBN1224.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSISTKKBN1224)
	End Sub
	
	Private Sub cmbSISTKKBN2436_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSISTKKBN2436.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSISTKKBN2436)
	End Sub
	
	''' <summary>
	''' txtJyoukinKSKHUM also has a help button, handled further down, which passes the file name
	''' txtJyoukinKSKHUM.txt.
	''' </summary>
	Private Sub txtJyoukinKSKHUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJyoukinKSKHUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtJyoukinKSKHUM)
	End Sub
	
	Private Sub cmbShiteikanrKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShiteikanrKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbShiteikanrKBN)
	End Sub
	
	Private Sub txtShisyoCD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShisyoCD.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtShisyoCD)
	End Sub
	
	''' <summary>
	''' txtSuroTRKB has a help button further down that passes txtSuroTRKB.txt.
	''' </summary>
	Private Sub txtSuroTRKB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuroTRKB.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtSuroTRKB)
	End Sub
	
	Private Sub cmbTecyakuJiseki_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTecyakuJiseki.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTecyakuJiseki)
	End Sub
	
	Private Sub cmbKSSabisuKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKSSabisuKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKSSabisuKBN)
	End Sub
	
	''' <summary>
	''' The method is named txtSabisuHaichiUM_LostFocus, but the control is txtSabisuHaichUM. The
	''' help button further down passes "txtSabisuHaichiUM.txt", spelled like the method rather than
	''' the control.
	''' </summary>
	Private Sub txtSabisuHaichiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSabisuHaichUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtSabisuHaichUM)
	End Sub
	
	''' <summary>
	''' The control is cmbTanjikanRiyUM, while the method name uses a longer spelling.
	''' </summary>
	Private Sub cmbTanjikanRiyoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTanjikanRiyUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTanjikanRiyUM)
	End Sub
	
	Private Sub cmbDaikiboKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDaikiboKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbDaikiboKBN)
	End Sub
	
	Private Sub cmbSSChiikiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSChiikiUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSSChiikiUM)
	End Sub
	
	Private Sub cmbYakinSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakinSUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYakinSUM)
	End Sub
	
	Private Sub cmbKKKunrenUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKKKunrenUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKKKunrenUM)
	End Sub
	
	Private Sub cmbCKSidoinUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCKSidoinUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbCKSidoinUM)
	End Sub
	
	Private Sub cmbHRodoJKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHRodoJKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbHRodoJKBN)
	End Sub
	
	Private Sub cmbHKochiGKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHKochiGKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbHKochiGKBN)
	End Sub
	
	Private Sub cmbISyougaiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbISyougaiUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbISyougaiUM)
	End Sub
	
	Private Sub cmbYIryouJUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYIryouJUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYIryouJUM)
	End Sub
	
	Private Sub cmbSSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSSUM)
	End Sub
	
	Private Sub cmbCTKKSienUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCTKKSienUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbCTKKSienUM)
	End Sub
	
	Private Sub cmbSSSienUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSSienUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSSSienUM)
	End Sub
	
	Private Sub cmbSTAssUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSTAssUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSTAssUM)
	End Sub
	
	Private Sub cmbJJidoinUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJJidoinUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJJidoinUM)
	End Sub
	
	''' <summary>
	''' gcdSKetujyoStYMD is a date control, so it takes the GcDate routine.
	''' </summary>
	Private Sub gcdSKetujyoStYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSKetujyoStYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdSKetujyoStYMD)
	End Sub
	
	Private Sub cmbSKSLackUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSKSLackUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSKSLackUM)
	End Sub
	
	''' <summary>
	''' The method name begins with grd, but the control it handles is gcdSKSLackStYMD and the call
	''' goes to the GcDate routine. The routine follows the control named in the call, not the
	''' method's prefix.
	''' </summary>
	Private Sub grdSKSLackStYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSKSLackStYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdSKSLackStYMD)
	End Sub
	
	Private Sub cmbSTSRNUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSTSRNUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSTSRNUM)
	End Sub
	
	Private Sub cmbCSSKyoutenUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCSSKyoutenUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbCSSKyoutenUM)
	End Sub

	''' <summary>
	''' Help buttons get no focus-loss handling. A click passes the form, g_strGamenExe,
	''' g_strGamenID_2 and a file name. gMELVEDEX_GamenHelp_Click is called without the NSACOMGAM
	''' prefix that the focus routines use, so it resolves as a member in scope by that name.
	''' </summary>
	Private Sub txtSuroTRKBHelp_Click(sender As Object, e As EventArgs) Handles txtSuroTRKBHelp.Click
		Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtSuroTRKB.txt")
	End Sub

	''' <summary>
	''' The help file is named per field. Here the string matches the text box txtJyoukinKSKHUM,
	''' whose LostFocus handler is above.
	''' </summary>
	Private Sub txtJyoukinKSKHUMHelp_Click(sender As Object, e As EventArgs) Handles txtJyoukinKSKHUMHelp.Click
		Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtJyoukinKSKHUM.txt")
	End Sub

	''' <summary>
	''' Only the file name string varies between help handlers. The form, g_strGamenExe and
	''' g_strGamenID_2 are passed unchanged in each one.
	''' </summary>
	Private Sub txtKangosiUMHelp_Click(sender As Object, e As EventArgs) Handles txtKangosiUMHelp.Click
		Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtKangosiUM.txt")
	End Sub

	''' <summary>
	''' The file name here uses the method's spelling txtSabisuHaichiUM, not the control's spelling
	''' txtSabisuHaichUM.
	''' </summary>
	Private Sub txtSabisuHaichiUMHelp_Click(sender As Object, e As EventArgs) Handles txtSabisuHaichiUMHelp.Click
		Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtSabisuHaichiUM.txt")
	End Sub

	''' <summary>
	''' cmbFKKaizenKsUM and cmbFKKaizenKsKBN, just below, are separate combo boxes with their own
	''' handlers.
	''' </summary>
	Private Sub cmbFKKaizenKsUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFKKaizenKsUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbFKKaizenKsUM)
	End Sub

	Private Sub cmbFKKaizenKsKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFKKaizenKsKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbFKKaizenKsKBN)
	End Sub

	''' <summary>
	''' gcdJigyoHenkoYMD is a date control, so it takes the GcDate routine.
	''' </summary>
	Private Sub gcdJigyoHenkoYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdJigyoHenkoYMD.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcDate_LostFocus(gcdJigyoHenkoYMD)
	End Sub

	Private Sub cmbIryoKTSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIryoKTSUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbIryoKTSUM)
	End Sub

	''' <summary>
	''' Numeric fields use gMELVEDEX_GcNumber_LostFocus, the fourth routine next to the text-box, date
	''' and combo ones.
	''' </summary>
	Private Sub gcnKSEYSTRiSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnKSEYSTRiSU.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcNumber_LostFocus(gcnKSEYSTRiSU)
	End Sub

	Private Sub cmbYSTK1KSTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYSTK1KSTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbYSTK1KSTUM)
	End Sub

	Private Sub cmbHyokatenKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHyokatenKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbHyokatenKBN)
	End Sub

	Private Sub cmbJHKMUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJHKMUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJHKMUM)
	End Sub

	''' <summary>
	''' gcnSroISTTeickSU is a gcn-prefixed number field, so it goes to the GcNumber routine like the
	''' one above.
	''' </summary>
	Private Sub gcnSroISTTeickSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnSroISTTeickSU.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcNumber_LostFocus(gcnSroISTTeickSU)
	End Sub

	Private Sub cmbSWHUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSWHUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSWHUM)
	End Sub

	Private Sub cmbKEKTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKEKTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKEKTUM)
	End Sub

	Private Sub cmbNKSienUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbNKSienUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbNKSienUM)
	End Sub

	Private Sub cmbShuSSienSHUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShuSSienSHUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbShuSSienSHUM)
	End Sub

	Private Sub cmbKSRTKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKSRTKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKSRTKBN)
	End Sub

	Private Sub cmbPTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbPTUM)
	End Sub

	Private Sub cmbKyodoKSTRUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKyodoKSTRUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbKyodoKSTRUM)
	End Sub

	Private Sub cmbBUUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBUUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbBUUM)
	End Sub

	Private Sub cmbTokuJKSKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTokuJKSKBN.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbTokuJKSKBN)
	End Sub

	''' <summary>
	''' cmbCIkoSienUM and the number field gcnCIkoSienGSU below share a stem. They still use
	''' different routines because one is a combo box and the other a number field.
	''' </summary>
	Private Sub cmbCIkoSienUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCIkoSienUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbCIkoSienUM)
	End Sub

	Private Sub gcnCIkoSienGSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnCIkoSienGSU.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcNumber_LostFocus(gcnCIkoSienGSU)
	End Sub

	''' <summary>
	''' The button is cmd-prefixed, but the file name passed is built on the number field's name,
	''' gcnYakanKangoSU, whose handler follows.
	''' </summary>
	Private Sub cmdYakanKangoSUHelp_Click(sender As Object, e As EventArgs) Handles cmdYakanKangoSUHelp.Click
		Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "gcnYakanKangoSU.txt")
	End Sub

	Private Sub gcnYakanKangoSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnYakanKangoSU.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcNumber_LostFocus(gcnYakanKangoSU)
	End Sub

	''' <summary>
	''' As with the help button above, the help text is named after the number field
	''' gcnJyoukinKSHSU, not after the button.
	''' </summary>
	Private Sub cmdJyoukinKSHSUHelp_Click(sender As Object, e As EventArgs) Handles cmdJyoukinKSHSUHelp.Click
		Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "gcnJyoukinKSHSU.txt")
	End Sub

	Private Sub gcnJyoukinKSHSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnJyoukinKSHSU.LostFocus
		Call NSACOMGAM.gMELVEDEX_GcNumber_LostFocus(gcnJyoukinKSHSU)
	End Sub

	Private Sub cmbNyuyokuSienUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbNyuyokuSienUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbNyuyokuSienUM)
	End Sub

	Private Sub cmbMokuKochiTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMokuKochiTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbMokuKochiTUM)
	End Sub

	Private Sub cmbSienKoGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSienKoGUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSienKoGUM)
	End Sub

	Private Sub cmbChukakuJZTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbChukakuJZTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbChukakuJZTUM)
	End Sub

	Private Sub cmbIkoSienJS3UM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIkoSienJS3UM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbIkoSienJS3UM)
	End Sub

	Private Sub cmbCSKyotenTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCSKyotenTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbCSKyotenTUM)
	End Sub

	Private Sub cmbGyakutaiGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGyakutaiGUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbGyakutaiGUM)
	End Sub

	''' <summary>
	''' The help file is named after the text box txtSKosokuGUM, whose focus-loss handler comes
	''' next.
	''' </summary>
	Private Sub cmdSKosokuGUMHelp_Click(sender As Object, e As EventArgs) Handles cmdSKosokuGUMHelp.Click
		Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtSKosokuGUM.txt")
	End Sub

	Private Sub txtSKosokuGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSKosokuGUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtSKosokuGUM)
	End Sub

	''' <summary>
	''' The help file txtKojinoTUM.txt matches the text box handled just below.
	''' </summary>
	Private Sub cmdKojinoTUMHelp_Click(sender As Object, e As EventArgs) Handles cmdKojinoTUMHelp.Click
		Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtKojinoTUM.txt")
	End Sub

	Private Sub txtKojinoTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKojinoTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_TextBox_LostFocus(txtKojinoTUM)
	End Sub

	Private Sub cmbJohoMGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJohoMGUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbJohoMGUM)
	End Sub

	Private Sub cmbEiyoKaizenUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEiyoKaizenUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbEiyoKaizenUM)
	End Sub

	Private Sub cmbCIkoIkoGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCIkoIkoGUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbCIkoIkoGUM)
	End Sub

	Private Sub cmbGKeizokuGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGKeizokuGUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbGKeizokuGUM)
	End Sub

	''' <summary>
	''' cmbSSSKansenTUM is the last handler in this class written in the ByVal style used so far.
	''' </summary>
	Private Sub cmbSSSKansenTUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSSKansenTUM.LostFocus
		Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbSSSKansenTUM)
	End Sub

    ''' <summary>
    ''' This signature omits ByVal and uses the short EventArgs name. ByVal is the Visual Basic
    ''' default for parameters, so the handler binds the same way as the fully spelled ones above.
    ''' </summary>
    Private Sub cmbFKSyKaiKsUM_LostFocus(sender As Object, e As EventArgs) Handles cmbFKSyKaiKsUM.LostFocus
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbFKSyKaiKsUM)
    End Sub

    ''' <summary>
    ''' This help button serves a combo box. The file name is built on cmbFKSyKaiKsUM, the control
    ''' handled just above.
    ''' </summary>
    Private Sub cmdFKSyKaiKsUMHelp_Click(sender As Object, e As EventArgs) Handles cmdFKSyKaiKsUMHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "cmbFKSyKaiKsUM.txt")
    End Sub

    ''' <summary>
    ''' The 5 in cmbFKSyKaiKs5KBN is part of the control's name, and the Handles clause and the
    ''' argument must both keep it.
    ''' </summary>
    Private Sub cmbFKSyKaiKs5KBN_LostFocus(sender As Object, e As EventArgs) Handles cmbFKSyKaiKs5KBN.LostFocus
        Call NSACOMGAM.gMELVEDEX_ComboBox_LostFocus(cmbFKSyKaiKs5KBN)
    End Sub

    ''' <summary>
    ''' The help file name matches the combo box cmbFKSyKaiKs5KBN, exactly as the previous help
    ''' handler does for its control.
    ''' </summary>
    Private Sub cmdFKSyKaiKs5KBNHelp_Click(sender As Object, e As EventArgs) Handles cmdFKSyKaiKs5KBNHelp.Click
        Call gMELVEDEX_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "cmbFKSyKaiKs5KBN.txt")
    End Sub

End Class
