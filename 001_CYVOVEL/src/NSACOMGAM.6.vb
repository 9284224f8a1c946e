' Validates related screen items. The first two functions compare two values numerically, and the
' third checks one screen field against an expected value. Each field name is resolved to a row of
' the shared ScreenItems table through gMELVEDEX_AryS9020_GamenItemNm_Serch, the control of that
' name is found anywhere under the passed form, and its value is read according to the row's
' control-kind code; date and postal-code mask inputs are converted first through the GcDate
' helpers. An empty field or an untouched input mask ends the check with True, so only values that
' were filled in are checked. On failure the controls concerned are painted black on magenta, and
' only while g_intErrSW is still 0 the switch becomes 1 and g_objErrItemNM records a control, so
' the first error of a pass keeps its target. Any runtime error jumps to the function's error
' label and returns False.
Option Strict Off
Option Explicit On

Imports ADODB
Imports VB = Microsoft.VisualBasic
Imports GrapeCity.Win.Editors
Partial Module NSACOMGAM
    ''' <summary>
    ''' Returns False when the first value is numerically less than the second, so item 1 must be
    ''' greater than or equal to item 2. Either item can be the literal name "SystemDate"; its value
    ''' then comes from the matching strChkItemDT argument, no control is looked up for it, and that
    ''' side's control stays Nothing.
    ''' </summary>
    Public Function gMELVEDEX_GamenExec_Kanren_23_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, _
                                                  ByVal strGamenID As String, _
                                                  ByVal strChkItemNM_1 As String, _
                                                  ByVal strChkItemDT_1 As String, _
                                                  ByVal strChkItemNM_2 As String, _
                                                  ByVal strChkItemDT_2 As String, _
                                                  ByVal intListGrpKbn As Integer) As Boolean

        Dim intGrIx As Integer
        Dim blnRet As Boolean
        Dim strChkItemDT_N1 As String = ""
        Dim strChkItemDT_N2 As String = ""
        Dim strChkItemNM_N1 As String = ""
        Dim strItemContl As String
        Dim txtControl1 As Control = Nothing
        Dim txtControl2 As Control = Nothing
        Dim wkControls As Object = Nothing

        ' An exception below lands at the label and returns False without colouring anything or
        ' recording an error item. Examples are Find returning an empty array so that (0) throws,
        ' or CDbl meeting non-numeric or empty text.
        On Error GoTo gMELVEDEX_GamenExec_Kanren_23_Check_ERR

        If strChkItemNM_1 = "SystemDate" Then
            strChkItemDT_N1 = strChkItemDT_1
        Else
            'ScreenItemsの何番目か？
            blnRet = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intGrIx)
            ' Find with True also searches nested containers, and the first control matching the
            ' name is used; intGrIx is the ScreenItems index set by the search call above.
            txtControl1 = ctlGamen.Controls.Find(ScreenItems(intGrIx).strGamenItemNM, True)(0) 'コントロールを取得
            strItemContl = ScreenItems(intGrIx).strItemContl 'Contolの種類を取得
            ' The kind code decides how the value is read; kind "03" reads nothing, so the value
            ' stays the empty string it was initialised with.
            Select Case strItemContl
                Case "01" 'テキスト・バイト
                    '未入力なら検証終了
                    If Len(CType(txtControl1, TextBox).Text) = 0 Then
                        Return True
                    End If

                    strChkItemDT_N1 = CType(txtControl1, TextBox).Text

                Case "02" 'コンボボックス
                    '未入力なら検証終了
                    If Len(CType(txtControl1, ComboBox).Text) = 0 Then
                        Return True
                    End If
                    ' Only the first intItemLen characters of the combo text are kept, so with a
                    ' length of 2 the text "01 xxx" gives "01"; Mid returns the whole text when it
                    ' is shorter.
                    strChkItemDT_N1 = Mid(CType(txtControl1, ComboBox).Text, 1, ScreenItems(intGrIx).intItemLen)

                Case "03" 'ラジオボタン

                Case "04" '年月日チェック
                    '日付チェック
                    If txtControl1.Text = "__ __年__月__日" Or txtControl1.Text = "__ __年__月" Or txtControl1.Text = "__ __年__月 __" Then
                        Return True
                    Else
                        ' The converted text is read back from strChkItemNM_N1, which serves only
                        ' as a scratch output variable here.
                        blnRet = gMELVEDEX_GcDate_AD_Convert(txtControl1, strChkItemNM_N1)
                        strChkItemDT_N1 = strChkItemNM_N1

                    End If

                Case "05" '郵便番号コード変換
                    '郵便番号チェック
                    If txtControl1.Text = "__-__-____" Or txtControl1.Text = "〒___-____" Then
                        Return True
                    Else
                        blnRet = gMELVEDEX_GcDate_Number_Convert(txtControl1, strChkItemNM_N1)
                        strChkItemDT_N1 = strChkItemNM_N1

                    End If

                Case "06" 'テキスト・数値
                    '未入力なら検証終了
                    If Len(txtControl1.Text) = 0 Then
                        Return True
                    End If

                    strChkItemDT_N1 = txtControl1.Text

            End Select

        End If


        ' The second item is resolved the same way; intGrIx and strItemContl are overwritten by
        ' this lookup.
        If strChkItemNM_2 = "SystemDate" Then
            strChkItemDT_N2 = strChkItemDT_2
        Else
            'ScreenItemsの何番目か？
            blnRet = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, intGrIx)
            txtControl2 = ctlGamen.Controls.Find(ScreenItems(intGrIx).strGamenItemNM, True)(0) 'コントロールを取得
            strItemContl = ScreenItems(intGrIx).strItemContl 'Contolの種類を取得
            Select Case strItemContl
                Case "01" 'テキスト・バイト
                    '未入力なら検証終了
                    If Len(CType(txtControl2, TextBox).Text) = 0 Then
                        Return True
                    End If

                    strChkItemDT_N2 = CType(txtControl2, TextBox).Text

                Case "02" 'コンボボックス
                    '未入力なら検証終了
                    If Len(CType(txtControl2, ComboBox).Text) = 0 Then
                        Return True
                    End If
                    ' strChkItemNM_N1 is only scratch here; the value ends up in strChkItemDT_N2,
                    ' just as the first item's combo branch fills strChkItemDT_N1.
                    strChkItemNM_N1 = Mid(CType(txtControl2, ComboBox).Text, 1, ScreenItems(intGrIx).intItemLen)
                    strChkItemDT_N2 = strChkItemNM_N1

                Case "03" 'ラジオボタン

                Case "04" '年月日チェック
                    '日付チェック
                    If txtControl2.Text = "__ __年__月__日" Or txtControl2.Text = "__ __年__月" Or txtControl2.Text = "__ __年__月 __" Then
                        Return True
                    Else
                        blnRet = gMELVEDEX_GcDate_AD_Convert(txtControl2, strChkItemNM_N1)
                        strChkItemDT_N2 = strChkItemNM_N1
                    End If

                Case "05" '郵便番号コード変換
                    '郵便番号チェック
                    If txtControl2.Text = "__-__-____" Or txtControl2.Text = "〒___-____" Then
                        Return True
                    Else
                        blnRet = gMELVEDEX_GcDate_Number_Convert(txtControl2, strChkItemNM_N1)
                        strChkItemDT_N2 = strChkItemNM_N1
                    End If

                Case "06" 'テキスト・数値
                    '未入力なら検証終了
                    If Len(txtControl2.Text) = 0 Then
                        Return True
                    End If

                    strChkItemDT_N2 = txtControl2.Text

            End Select

        End If

        'システム日付の場合、年月が入るよう加工
        If strChkItemNM_1 = "SystemDate" Or strChkItemNM_2 = "SystemDate" Then
            ' Cutting happens only when one side is exactly 6 characters, so a 6-character item
            ' can be compared with a longer system value. For example, with "12345678" and
            ' "123456", both become "123456" (Mid leaves a shorter string unchanged). With two
            ' 8-character values nothing is cut.
            If Len(strChkItemDT_N1) = 6 Or Len(strChkItemDT_N2) = 6 Then
                strChkItemDT_N1 = Mid(strChkItemDT_N1, 1, 6)
                strChkItemDT_N2 = Mid(strChkItemDT_N2, 1, 6)
            End If
        End If

        ' Equal values pass. For "150" against "200", 150 < 200 holds, so both fields are marked
        ' and False is returned. CDbl raises on text that is not numeric, including an empty
        ' string, which sends control to the error label.
        If CDbl(strChkItemDT_N1) < CDbl(strChkItemDT_N2) Then
            ' A SystemDate side has no control, so only on-screen fields are coloured.
            If Not txtControl1 Is Nothing Then
                txtControl1.ForeColor = Color.Black
                txtControl1.BackColor = Color.Magenta
            End If
            If Not txtControl2 Is Nothing Then
                txtControl2.ForeColor = Color.Black
                txtControl2.BackColor = Color.Magenta
            End If
            'エラー項目にセット
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                ' The second field is the one recorded for focus when it is a screen control,
                ' even though both fields are coloured.
                g_objErrItemNM = txtControl2
                If txtControl2 Is Nothing Then g_objErrItemNM = txtControl1
            End If
            Return False

        End If
        ' Reached when both values were read and item 1 is not below item 2.
        Return True

gMELVEDEX_GamenExec_Kanren_23_Check_ERR:

        ' Error path: returns False without colouring a control or touching g_intErrSW.
        Return False

    End Function
    ''' <summary>
    ''' Same reading rules as gMELVEDEX_GamenExec_Kanren_23_Check but with the comparison reversed:
    ''' it returns False when item 1 is numerically greater than item 2, so item 1 must not exceed
    ''' item 2.
    ''' </summary>
    Public Function gMELVEDEX_GamenExec_Kanren_24_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, _
                                                   ByVal strGamenID As String, _
                                                   ByVal strChkItemNM_1 As String, _
                                                   ByVal strChkItemDT_1 As String, _
                                                   ByVal strChkItemNM_2 As String, _
                                                   ByVal strChkItemDT_2 As String, _
                                                   ByVal intListGrpKbn As Integer) As Boolean

        Dim intGrIx As Integer
        Dim blnRet As Boolean
        Dim strChkItemDT_N1 As String = ""
        Dim strChkItemDT_N2 As String = ""
        Dim strChkItemNM_N1 As String = ""
        Dim strItemContl As String
        Dim txtControl1 As Control = Nothing
        Dim txtControl2 As Control = Nothing
        Dim wkControls As Object = Nothing

        On Error GoTo gMELVEDEX_GamenExec_Kanren_24_Check_ERR

        If strChkItemNM_1 = "SystemDate" Then
            strChkItemDT_N1 = strChkItemDT_1
        Else
            'ScreenItemsの何番目か？
            blnRet = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intGrIx)
            ' The first item is looked up the same way as in the greater-or-equal check, including
            ' the recursive Find and the (0) that throws when nothing matches.
            txtControl1 = ctlGamen.Controls.Find(ScreenItems(intGrIx).strGamenItemNM, True)(0) 'コントロールを取得
            strItemContl = ScreenItems(intGrIx).strItemContl 'Contolの種類を取得
            Select Case strItemContl
                Case "01" 'テキスト・バイト
                    '未入力なら検証終了
                    If Len(CType(txtControl1, TextBox).Text) = 0 Then
                        Return True
                    End If

                    strChkItemDT_N1 = CType(txtControl1, TextBox).Text

                Case "02" 'コンボボックス
                    '未入力なら検証終了
                    If Len(CType(txtControl1, ComboBox).Text) = 0 Then
                        Return True
                    End If
                    strChkItemDT_N1 = Mid(CType(txtControl1, ComboBox).Text, 1, ScreenItems(intGrIx).intItemLen)

                Case "03" 'ラジオボタン

                Case "04" '年月日チェック
                    '日付チェック
                    If txtControl1.Text = "__ __年__月__日" Or txtControl1.Text = "__ __年__月" Or txtControl1.Text = "__ __年__月 __" Then
                        Return True
                    Else
                        blnRet = gMELVEDEX_GcDate_AD_Convert(txtControl1, strChkItemNM_N1)
                        strChkItemDT_N1 = strChkItemNM_N1

                    End If

                Case "05" '郵便番号コード変換
                    '郵便番号チェック
                    If txtControl1.Text = "__-__-____" Or txtControl1.Text = "〒___-____" Then
                        Return True
                    Else
                        blnRet = gMELVEDEX_GcDate_Number_Convert(txtControl1, strChkItemNM_N1)
                        strChkItemDT_N1 = strChkItemNM_N1

                    End If

                Case "06" 'テキスト・数値
                    '未入力なら検証終了
                    If Len(txtControl1.Text) = 0 Then
                        Return True
                    End If

                    strChkItemDT_N1 = txtControl1.Text

            End Select

        End If


        ' "SystemDate" on the second side takes strChkItemDT_2 as its value, and txtControl2 stays
        ' Nothing.
        If strChkItemNM_2 = "SystemDate" Then
            strChkItemDT_N2 = strChkItemDT_2
        Else
            'ScreenItemsの何番目か？
            blnRet = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, intGrIx)
            txtControl2 = ctlGamen.Controls.Find(ScreenItems(intGrIx).strGamenItemNM, True)(0) 'コントロールを取得
            strItemContl = ScreenItems(intGrIx).strItemContl 'Contolの種類を取得
            Select Case strItemContl
                Case "01" 'テキスト・バイト
                    '未入力なら検証終了
                    If Len(CType(txtControl2, TextBox).Text) = 0 Then
                        Return True
                    End If

                    strChkItemDT_N2 = CType(txtControl2, TextBox).Text

                Case "02" 'コンボボックス
                    '未入力なら検証終了
                    If Len(CType(txtControl2, ComboBox).Text) = 0 Then
                        Return True
                    End If
                    ' strChkItemNM_N1 is scratch again; the leading intItemLen characters of the
                    ' combo text become strChkItemDT_N2.
                    strChkItemNM_N1 = Mid(CType(txtControl2, ComboBox).Text, 1, ScreenItems(intGrIx).intItemLen)
                    strChkItemDT_N2 = strChkItemNM_N1

                Case "03" 'ラジオボタン

                Case "04" '年月日チェック
                    '日付チェック
                    If txtControl2.Text = "__ __年__月__日" Or txtControl2.Text = "__ __年__月" Or txtControl2.Text = "__ __年__月 __" Then
                        Return True
                    Else
                        blnRet = gMELVEDEX_GcDate_AD_Convert(txtControl2, strChkItemNM_N1)
                        strChkItemDT_N2 = strChkItemNM_N1
                    End If

                Case "05" '郵便番号コード変換
                    '郵便番号チェック
                    If txtControl2.Text = "__-__-____" Or txtControl2.Text = "〒___-____" Then
                        Return True
                    Else
                        blnRet = gMELVEDEX_GcDate_Number_Convert(txtControl2, strChkItemNM_N1)
                        strChkItemDT_N2 = strChkItemNM_N1
                    End If

                Case "06" 'テキスト・数値
                    '未入力なら検証終了
                    If Len(txtControl2.Text) = 0 Then
                        Return True
                    End If

                    strChkItemDT_N2 = txtControl2.Text

            End Select

        End If

        'システム日付の場合、年月が入るよう加工
        If strChkItemNM_1 = "SystemDate" Or strChkItemNM_2 = "SystemDate" Then
            ' Same 6-character rule as before: one side of exactly 6 characters cuts both to their
            ' first six, so a 6-character item lines up with a longer system value.
            If Len(strChkItemDT_N1) = 6 Or Len(strChkItemDT_N2) = 6 Then
                strChkItemDT_N1 = Mid(strChkItemDT_N1, 1, 6)
                strChkItemDT_N2 = Mid(strChkItemDT_N2, 1, 6)
            End If
        End If

        ' Equal values pass. For "300" against "200", 300 > 200 holds, so the fields are marked
        ' and False is returned.
        If CDbl(strChkItemDT_N1) > CDbl(strChkItemDT_N2) Then
            If Not txtControl1 Is Nothing Then
                txtControl1.ForeColor = Color.Black
                txtControl1.BackColor = Color.Magenta
            End If
            If Not txtControl2 Is Nothing Then
                txtControl2.ForeColor = Color.Black
                txtControl2.BackColor = Color.Magenta
            End If
            'エラー項目にセット
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                ' The second control is recorded unless that side is SystemDate, in which case the
                ' first is; if both sides are SystemDate, g_objErrItemNM becomes Nothing.
                g_objErrItemNM = txtControl2
                If txtControl2 Is Nothing Then g_objErrItemNM = txtControl1
            End If
            Return False

        End If
        Return True

gMELVEDEX_GamenExec_Kanren_24_Check_ERR:

        ' Error path: returns False without colouring a control or setting g_intErrSW.
        Return False

    End Function
    ''' <summary>
    ''' Checks one screen field against the expected value in strChkItemDT_1; strChkItemNM_2 and
    ''' strChkItemDT_2 play no part. Kinds 01, 02, 04 and 05 compare as strings, so spaces, case and
    ''' leading zeros must match exactly, while kind 06 compares as numbers.
    ''' </summary>
    Public Function gMELVEDEX_GamenExec_Kanren_31_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, _
                                                      ByVal strGamenID As String, _
                                                      ByVal strChkItemNM_1 As String, _
                                                      ByVal strChkItemDT_1 As String, _
                                                      ByVal strChkItemNM_2 As String, _
                                                      ByVal strChkItemDT_2 As String, _
                                                        ByVal intListGrpKbn As Integer) As Boolean

        Dim intGrIx As Integer
        Dim blnRet As Boolean
        Dim strChkItemNM_N1 As String = ""
        Dim strItemContl As String
        Dim txtControl1 As Control = Nothing
        Dim wkControls As Object = Nothing

        On Error GoTo gMELVEDEX_GamenExec_Kanren_31_Check_ERR

        'ScreenItemsの何番目か？
        blnRet = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intGrIx)
        ' There is no SystemDate branch here, so strChkItemNM_1 must name a screen item or the
        ' lookup and Find take the error path.
        txtControl1 = ctlGamen.Controls.Find(ScreenItems(intGrIx).strGamenItemNM, True)(0) 'コントロールを取得
        strItemContl = ScreenItems(intGrIx).strItemContl 'Contolの種類を取得
        Select Case strItemContl
            Case "01" 'テキスト・バイト
                '未入力なら検証終了
                If Len(CType(txtControl1, TextBox).Text) = 0 Then
                    Return True
                End If

                ' Exact string comparison against the raw text-box contents, so "01" and "1"
                ' differ.
                If strChkItemDT_1 <> CType(txtControl1, TextBox).Text Then
                    CType(txtControl1, TextBox).ForeColor = Color.Black
                    CType(txtControl1, TextBox).BackColor = Color.Magenta
                    'エラー項目にセット
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = txtControl1
                    End If
                    Return False
                End If

            Case "02" 'コンボボックス
                '未入力なら検証終了
                If Len(CType(txtControl1, ComboBox).Text) = 0 Then
                    Return True
                End If
                strChkItemNM_N1 = Mid(CType(txtControl1, ComboBox).Text, 1, ScreenItems(intGrIx).intItemLen)
                ' Only the leading intItemLen characters of the combo text take part; anything
                ' after them is ignored.
                If strChkItemDT_1 <> strChkItemNM_N1 Then
                    CType(txtControl1, ComboBox).ForeColor = Color.Black
                    CType(txtControl1, ComboBox).BackColor = Color.Magenta
                    'エラー項目にセット
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = txtControl1
                    End If
                    Return False
                End If

            ' Radio-button items are not compared and fall through to return True.
            Case "03" 'ラジオボタン

            Case "04" '年月日チェック
                '日付チェック
                If txtControl1.Text = "__ __年__月__日" Or txtControl1.Text = "__ __年__月" Or txtControl1.Text = "__ __年__月 __" Then
                    Return True
                Else
                    blnRet = gMELVEDEX_GcDate_AD_Convert(txtControl1, strChkItemNM_N1)
                    ' The comparison uses the converted date text, so strChkItemDT_1 must be in
                    ' the converter's output form, not in the displayed mask form.
                    If strChkItemDT_1 <> strChkItemNM_N1 Then
                        txtControl1.ForeColor = Color.Black
                        txtControl1.BackColor = Color.Magenta
                        'エラー項目にセット
                        If g_intErrSW = 0 Then
                            g_intErrSW = 1
                            g_objErrItemNM = txtControl1
                        End If
                        Return False
                    End If
                End If

            Case "05" '郵便番号コード変換
                '郵便番号チェック
                If txtControl1.Text = "__-__-____" Or txtControl1.Text = "〒___-____" Then
                    Return True
                Else
                    blnRet = gMELVEDEX_GcDate_Number_Convert(txtControl1, strChkItemNM_N1)
                    ' As with dates, the expected value must match the converter's output for the
                    ' postal code, not the text shown in the mask.
                    If strChkItemDT_1 <> strChkItemNM_N1 Then
                        txtControl1.ForeColor = Color.Black
                        txtControl1.BackColor = Color.Magenta
                        'エラー項目にセット
                        If g_intErrSW = 0 Then
                            g_intErrSW = 1
                            g_objErrItemNM = txtControl1
                        End If
                        Return False
                    End If
                End If

            Case "06" 'テキスト・数値
                '未入力なら検証終了
                If Len(txtControl1.Text) = 0 Then
                    Return True
                End If

                ' Numeric comparison, so "1.0" and "1" match. Non-numeric text on either side
                ' makes CDbl raise, and the error label returns False with the field left
                ' uncoloured.
                If CDbl(strChkItemDT_1) <> CDbl(txtControl1.Text) Then
                    txtControl1.ForeColor = Color.Black
                    txtControl1.BackColor = Color.Magenta
                    'エラー項目にセット
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = txtControl1
                    End If
                    Return False
                End If

        End Select

        ' Reached for a match, for the radio-button kind, or for any kind code not listed above.
        Return True

gMELVEDEX_GamenExec_Kanren_31_Check_ERR:

        ' Error path: returns False without colouring the field or recording an error item.
        Return False

    End Function
End Module
