' Compares two related condition items on a screen and reports whether they are in order, for use
' in screen condition checks. Each side is either a value passed in under the name "SystemDate" or
' the text of a control found through the ScreenItems table. That text is read according to the
' item's control kind, then the two sides are compared as numbers.
' gMELVEDEX_GamenExec_Kanren_21_Check rejects first > second, and
' gMELVEDEX_GamenExec_Kanren_22_Check rejects first >= second. On rejection the controls are
' coloured magenta, and the first failing control is recorded in the shared globals g_intErrSW and
' g_objErrItemNM.
Imports System.Drawing

Imports ADODB
Imports GrapeCity.Win.Editors

Partial Module NSACOMGAM
    '2006/10/16
    '条件チェック 関連項目 2

    '2006/10/16
    '条件チェック共通 配列

    '条件 関連チェック (条件ツール上の関連項目(LowDate) ≦ (上HighDate))
    '-------------------------------------------------------------------
    '条件関連チェック 関連項目（LowDate) ≦ (HighDate)
    '-------------------------------------------------------------------
    '   引数;ctlGamen             画面
    '         strGamenEXE          画面EXE名
    '         strGamenID           画面ID
    '         strChkItemNM         関連項目コントロール名
    '         strChkItemDT         関連項目データ値
    '         intListGrpKbn        画面定義リストグループ区分
    '                              1：初期表示　2:初期処理　3:ヘルプ
    '                              4:F5処理
    '-------------------------------------------------------------------
    Public Function gMELVEDEX_GamenExec_Kanren_21_Check(ByVal ctlGamen As System.Object, ByVal strGamenEXE As String, ByVal strGamenID As String,
                                                   ByVal strChkItemNM_1 As String, ByVal strChkItemDT_1 As String,
                                                   ByVal strChkItemNM_2 As String, ByVal strChkItemDT_2 As String, ByVal intListGrpKbn As Integer) As Boolean

        ' Returns True when the pair passes or when either control side is blank, and False when
        ' the first value exceeds the second or any runtime error occurs. intArySelect receives
        ' the ScreenItems index from the name lookup, and the second lookup reuses it.
        Dim intArySelect As Integer
        Dim intRtn As Boolean

        Dim strItemConclNum As String
        Dim strItemDate As String = ""

        Dim strChkItemDate_1 As String = ""
        Dim strChkItemDate_2 As String = ""

        Dim objFCTXT1 As System.Windows.Forms.Control = Nothing
        Dim objFCTXT2 As System.Windows.Forms.Control = Nothing


        Dim objFCCOM1 As Object = Nothing

        ' A runtime error jumps to Err_Renamed and returns False without highlighting anything.
        ' This happens, for example, when Find returns no control so indexing element 0 fails, or
        ' when CDbl cannot convert a value.
        On Error GoTo Err_Renamed

        ' The literal name "SystemDate" takes the value straight from strChkItemDT_1, with no
        ' control involved. objFCTXT1 then stays Nothing and is skipped when colouring.
        If strChkItemNM_1 = "SystemDate" Then
            strChkItemDate_1 = strChkItemDT_1
        Else
            '****2006/10/16　帳票条件項目対応***********************
            intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intArySelect)

            ' The lookup must run first, because the control name comes from ScreenItems at the
            ' index it returned. Find with True also searches nested containers, and only the
            ' first match is used.
            Dim objCTRL1 As Object = ctlGamen.Controls.Find(ScreenItems(intArySelect).strGamenItemNM, True)
            objFCTXT1 = CType(objCTRL1(0), System.Windows.Forms.Control)

            strItemConclNum = ScreenItems(intArySelect).strItemContl

            ' strItemContl decides how the control's text is read. Every blank or unfilled input
            ' returns True at once, so an empty condition is never compared.
            Select Case strItemConclNum
                Case "01"
                    If Len(CType(objFCTXT1, System.Windows.Forms.TextBox).Text) = 0 Then
                        Return True
                    End If
                    strChkItemDate_1 = CType(objFCTXT1, System.Windows.Forms.TextBox).Text
                Case "02"
                    If Len(CType(objFCTXT1, System.Windows.Forms.ComboBox).Text) = 0 Then
                        Return True
                    End If
                    ' Only the first intItemLen characters of the combo text are compared. For
                    ' example, with intItemLen 2 the text "01 abc" gives "01".
                    strChkItemDate_1 = Mid$(CType(objFCTXT1, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(intArySelect).intItemLen)
                ' Case "03" has no statements, and a Visual Basic Case does not fall through to
                ' "04", so the value stays "".
                Case "03"
                Case "04"
                    ' These are the unfilled mask texts of the date editor and count as blank.
                    ' Otherwise the converted value is returned through strItemDate.
                    If objFCTXT1.Text = "__ __年__月__日" Or
                        objFCTXT1.Text = "__ __年__月" Or
                        objFCTXT1.Text = "__ __年__月 __" Then
                        Return True
                    End If
                    intRtn = gMELVEDEX_GcDate_AD_Convert(objFCTXT1, strItemDate)
                    strChkItemDate_1 = strItemDate

                Case "05"
                    ' Unfilled number masks count as blank. Otherwise
                    ' gMELVEDEX_GcDate_Number_Convert returns the value through strItemDate.
                    If objFCTXT1.Text = "__-__-____" Or
                        objFCTXT1.Text = "〒___-____" Then
                        Return True
                    End If
                    intRtn = gMELVEDEX_GcDate_Number_Convert(objFCTXT1, strItemDate)
                    strChkItemDate_1 = strItemDate

                Case "06"
                    If Len(objFCTXT1.Text) = 0 Then
                        Return True
                    End If
                    strChkItemDate_1 = objFCTXT1.Text
            End Select
        End If

        ' The second item is resolved the same way. This overwrites intArySelect and reuses
        ' strItemDate, so nothing from the first side may depend on them after this point.
        If strChkItemNM_2 = "SystemDate" Then
            strChkItemDate_2 = strChkItemDT_2
        Else
            intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, intArySelect)

            Dim objCTRL2 As Object = ctlGamen.Controls.Find(ScreenItems(intArySelect).strGamenItemNM, True)
            objFCTXT2 = CType(objCTRL2(0), System.Windows.Forms.Control)

            strItemConclNum = ScreenItems(intArySelect).strItemContl

            Select Case strItemConclNum
                Case "01"
                    If Len(CType(objFCTXT2, System.Windows.Forms.TextBox).Text) = 0 Then
                        Return True
                    End If

                    strChkItemDate_2 = CType(objFCTXT2, System.Windows.Forms.TextBox).Text
                Case "02"
                    If Len(CType(objFCTXT2, System.Windows.Forms.ComboBox).Text) = 0 Then
                        Return True
                    End If
                    strItemDate = Mid$(CType(objFCTXT2, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(intArySelect).intItemLen)
                    strChkItemDate_2 = strItemDate
                Case "03"
                Case "04"
                    If objFCTXT2.Text = "__ __年__月__日" Or
                        objFCTXT2.Text = "__ __年__月" Or
                        objFCTXT2.Text = "__ __年__月 __" Then
                        Return True
                    End If

                    intRtn = gMELVEDEX_GcDate_AD_Convert(objFCTXT2, strItemDate)
                    strChkItemDate_2 = strItemDate
                Case "05"
                    If objFCTXT2.Text = "__-__-____" Or
                        objFCTXT2.Text = "〒___-____" Then
                        Return True
                    End If

                    intRtn = gMELVEDEX_GcDate_Number_Convert(objFCTXT2, strItemDate)
                    strChkItemDate_2 = strItemDate
                Case "06"
                    If Len(objFCTXT2.Text) = 0 Then
                        Return True
                    End If

                    strChkItemDate_2 = objFCTXT2.Text
            End Select
        End If
        ' When SystemDate is compared with a six-character value, both sides are cut to six
        ' characters so they compare at the same length. For example, "12345678" against "123456"
        ' becomes "123456" against "123456". Mid$ leaves a shorter string unchanged.
        If strChkItemNM_1 = "SystemDate" Or strChkItemNM_2 = "SystemDate" Then
            If Len(strChkItemDate_1) = 6 Or Len(strChkItemDate_2) = 6 Then
                strChkItemDate_1 = Mid$(strChkItemDate_1, 1, 6)
                strChkItemDate_2 = Mid$(strChkItemDate_2, 1, 6)
            End If
        End If


        ' CDbl makes the comparison numeric, not textual. "99" against "100" evaluates 99 > 100 as
        ' false and passes, even though "99" sorts after "100" as a string.
        If CDbl(strChkItemDate_1) > CDbl(strChkItemDate_2) Then
            ' Only sides read from a control are highlighted, because a SystemDate side leaves its
            ' control variable Nothing.
            If Not objFCTXT1 Is Nothing Then
                objFCTXT1.ForeColor = Color.Black
                objFCTXT1.BackColor = Color.Magenta
            End If
            If Not objFCTXT2 Is Nothing Then
                objFCTXT2.ForeColor = Color.Black
                objFCTXT2.BackColor = Color.Magenta
            End If

            ' The flag is shared across checks, so only the first failure since g_intErrSW was
            ' last 0 records a control. The second item's control is preferred, with a fallback to
            ' the first when the second is SystemDate. If both sides are SystemDate, Nothing is
            ' stored.
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = objFCTXT2
                If objFCTXT2 Is Nothing Then g_objErrItemNM = objFCTXT1
            End If

            Return False
        Else
            Return True
        End If

' Reached only through On Error. The check reports failure, but neither the colours nor the
' globals are touched.
Err_Renamed:
        Return False                                                    '---> 2010/08/14
    End Function
    '条件 関連チェック (条件ツール上の関連項目(LowDate) ＜ (上HighDate))
    '-------------------------------------------------------------------
    '条件関連チェック 関連項目（LowDate) ＜ (HighDate)
    '-------------------------------------------------------------------
    '   引数;ctlGamen             画面
    '         strGamenEXE          画面EXE名
    '         strGamenID           画面ID
    '         strChkItemNM         関連項目コントロール名
    '         strChkItemDT         関連項目データ値
    '         intListGrpKbn        画面定義リストグループ区分
    '                              1：初期表示　2:初期処理　3:ヘルプ
    '                              4:F5処理
    '-------------------------------------------------------------------

    Public Function gMELVEDEX_GamenExec_Kanren_22_Check(ByVal ctlGamen As System.Object, ByVal strGamenEXE As String, ByVal strGamenID As String,
                                                   ByVal strChkItemNM_1 As String, ByVal strChkItemDT_1 As String,
                                                   ByVal strChkItemNM_2 As String, ByVal strChkItemDT_2 As String, ByVal intListGrpKbn As Integer) As Boolean

        ' Same flow as gMELVEDEX_GamenExec_Kanren_21_Check, but strict: the first value must be
        ' below the second, so equal values fail here.
        Dim intArySelect As Integer
        Dim intRtn As Boolean

        Dim strItemConclNum As String
        Dim strItemDate As String = ""

        Dim strChkItemDate_1 As String = ""
        Dim strChkItemDate_2 As String = ""

        Dim objFCTXT1 As System.Windows.Forms.Control = Nothing
        Dim objFCTXT2 As System.Windows.Forms.Control = Nothing
        Dim objFCCOM1 As Object = Nothing

        ' As in the previous check, a missing control or a non-numeric value ends in Err_Renamed
        ' with False.
        On Error GoTo Err_Renamed

        ' A "SystemDate" side uses strChkItemDT_1 directly and leaves objFCTXT1 as Nothing.
        If strChkItemNM_1 = "SystemDate" Then
            strChkItemDate_1 = strChkItemDT_1
        Else
            '****2006/10/16　帳票条件項目対応***********************
            intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intArySelect)

            Dim objCTRL1 As Object = ctlGamen.Controls.Find(ScreenItems(intArySelect).strGamenItemNM, True)
            objFCTXT1 = CType(objCTRL1(0), System.Windows.Forms.Control)

            strItemConclNum = ScreenItems(intArySelect).strItemContl

            Select Case strItemConclNum
                Case "01"
                    If Len(CType(objFCTXT1, System.Windows.Forms.TextBox).Text) = 0 Then
                        Return True
                    End If
                    strChkItemDate_1 = CType(objFCTXT1, System.Windows.Forms.TextBox).Text
                Case "02"
                    If Len(CType(objFCTXT1, System.Windows.Forms.ComboBox).Text) = 0 Then
                        Return True
                    End If
                    ' Only the first intItemLen characters of the combo text count, as in the
                    ' non-strict check.
                    strChkItemDate_1 = Mid$(CType(objFCTXT1, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(intArySelect).intItemLen)
                ' No value is read for "03". It stays "", since the empty Case does not continue
                ' into "04".
                Case "03"
                Case "04"
                    If objFCTXT1.Text = "__ __年__月__日" Or
                        objFCTXT1.Text = "__ __年__月" Or
                        objFCTXT1.Text = "__ __年__月 __" Then
                        Return True
                    End If
                    intRtn = gMELVEDEX_GcDate_AD_Convert(objFCTXT1, strItemDate)
                    strChkItemDate_1 = strItemDate

                Case "05"
                    If objFCTXT1.Text = "__-__-____" Or
                        objFCTXT1.Text = "〒___-____" Then
                        Return True
                    End If
                    intRtn = gMELVEDEX_GcDate_Number_Convert(objFCTXT1, strItemDate)
                    strChkItemDate_1 = strItemDate

                Case "06"
                    If Len(objFCTXT1.Text) = 0 Then
                        Return True
                    End If
                    strChkItemDate_1 = objFCTXT1.Text
            End Select
        End If

        ' The second lookup overwrites intArySelect before its control name is read, and
        ' strItemDate is reused for the converted value.
        If strChkItemNM_2 = "SystemDate" Then
            strChkItemDate_2 = strChkItemDT_2
        Else
            intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, intArySelect)

            '****2006/10/16　帳票条件項目対応***********************
            Dim objCTRL2 As Object = ctlGamen.Controls.Find(ScreenItems(intArySelect).strGamenItemNM, True)
            objFCTXT2 = CType(objCTRL2(0), System.Windows.Forms.Control)

            strItemConclNum = ScreenItems(intArySelect).strItemContl

            Select Case strItemConclNum
                Case "01"
                    If Len(CType(objFCTXT2, System.Windows.Forms.TextBox).Text) = 0 Then
                        Return True
                    End If

                    strChkItemDate_2 = CType(objFCTXT2, System.Windows.Forms.TextBox).Text
                Case "02"
                    If Len(CType(objFCTXT2, System.Windows.Forms.ComboBox).Text) = 0 Then
                        Return True
                    End If
                    strItemDate = Mid$(CType(objFCTXT2, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(intArySelect).intItemLen)
                    strChkItemDate_2 = strItemDate
                Case "03"
                Case "04"
                    If objFCTXT2.Text = "__ __年__月__日" Or
                        objFCTXT2.Text = "__ __年__月" Or
                        objFCTXT2.Text = "__ __年__月 __" Then
                        Return True
                    End If

                    intRtn = gMELVEDEX_GcDate_AD_Convert(objFCTXT2, strItemDate)
                    strChkItemDate_2 = strItemDate
                Case "05"
                    If objFCTXT2.Text = "__-__-____" Or
                        objFCTXT2.Text = "〒___-____" Then
                        Return True
                    End If

                    intRtn = gMELVEDEX_GcDate_Number_Convert(objFCTXT2, strItemDate)
                    strChkItemDate_2 = strItemDate
                Case "06"
                    If Len(objFCTXT2.Text) = 0 Then
                        Return True
                    End If

                    strChkItemDate_2 = objFCTXT2.Text
            End Select
        End If
        ' With the sample "12345678" against "123456", truncation makes the sides equal. This
        ' check therefore fails, while the non-strict check passes.
        If strChkItemNM_1 = "SystemDate" Or strChkItemNM_2 = "SystemDate" Then
            If Len(strChkItemDate_1) = 6 Or Len(strChkItemDate_2) = 6 Then
                strChkItemDate_1 = Mid$(strChkItemDate_1, 1, 6)
                strChkItemDate_2 = Mid$(strChkItemDate_2, 1, 6)
            End If
        End If


        ' Greater-than-or-equal rejects ties. For example, 5 against 5 fails here but passes in
        ' gMELVEDEX_GamenExec_Kanren_21_Check.
        If CDbl(strChkItemDate_1) >= CDbl(strChkItemDate_2) Then
            If Not objFCTXT1 Is Nothing Then
                objFCTXT1.ForeColor = Color.Black
                objFCTXT1.BackColor = Color.Magenta
            End If
            If Not objFCTXT2 Is Nothing Then
                objFCTXT2.ForeColor = Color.Black
                objFCTXT2.BackColor = Color.Magenta
            End If

            ' Records the error control only when no earlier check has set g_intErrSW. The second
            ' item's control is preferred, and the first is used when the second side is
            ' SystemDate.
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = objFCTXT2
                If objFCTXT2 Is Nothing Then g_objErrItemNM = objFCTXT1
            End If

            Return False
        Else
            Return True
        End If

' Error exit for this check: returns False with no colouring and no change to the shared error
' globals.
Err_Renamed:
        Return False                                                    '---> 2010/08/14
    End Function
End Module
