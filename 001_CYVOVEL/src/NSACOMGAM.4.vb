' Checks a rule between two related screen items: when the first item holds a given value, the
' second item must be filled in (Kanren_11) or must be left empty (Kanren_12). Each function looks
' up both item names in ScreenItems, finds the matching controls anywhere under ctlGamen, and
' compares their text in a way that depends on the item's control-kind code. A result of True
' means the rule passes. A result of False means a violation, or a runtime error caught by On
' Error. On a violation, both controls are painted black on magenta, and the shared g_intErrSW /
' g_objErrItemNM pair records only the first failing control, so callers can run many checks and
' then move focus once. With Option Strict Off, the late-bound call ctlGamen.Controls on a plain
' Object compiles.
Option Strict Off
Option Explicit On

Imports ADODB
Imports GrapeCity.Win.Editors


Partial Module NSACOMGAM

    '************************************************************************************************
    '* 機能　　　　　　：　ＩＩ．関連項目＿コントロール配列チェック（関連項目１と２）　ファンクション
    '*
    '* 返送値　　　　　：　TRUEConst/FALSEConst＝True/False
    '*
    '* 機能説明　　　　：　引数で指定されたコントロールのデータを検索設定されているデータと
    '*                     　比較し、その結果を返す
    '*
    '* 備考　　　　　　：　【引数】ctlGamen    ：対象のコントロール
    '*                         　　strGamenEXE  ：画面ＥＸＥ名（EXE名＋画面Ｎｏ）
    '*                         　　strGamenID   ：画面ＩＤ
    '*                         　　strChkItemNM_1：関連チェック項目名１
    '*                         　　strChkItemDT_1：関連チェック値１
    '*                         　　strChkItemNM_2：関連チェック項目名２
    '*                         　　strChkItemDT_2：関連チェック値２
    '*                         　　intListGrpKbn：リスト項目グループ区分
    ' '************************************************************************************************
    Function gMELVEDEX_GamenExec_Kanren_11_Check(ctlGamen As Object, strGamenEXE As String, strGamenID As String, strChkItemNM_1 As String, strChkItemDT_1 As String, strChkItemNM_2 As String, strChkItemDT_2 As String, intListGrpKbn As Integer) As Boolean
        ' Returns True when the rule does not apply or is met. Returns False when item 1 equals
        ' strChkItemDT_1 and item 2 is empty, or when any step raises an error.
        Dim blnRtn As Boolean  '関数戻り値
        Dim intAryCnt As Integer  'ArrayList(S9020_GamenItem)の配列位置
        Dim strItemConttl As String
        Dim ctlChkItem1Obj As System.Windows.Forms.Control
        Dim ctlChkItem2Obj As System.Windows.Forms.Control
        Dim objMultiRowCtl As Object
        Dim strChkItemDT As String  'チェックデータのバッファ
        strChkItemDT = "" 'チェックデータのバッファクリア
        ctlChkItem1Obj = Nothing
        ctlChkItem2Obj = Nothing
        objMultiRowCtl = Nothing
        'ファンクション開始
        On Error GoTo gMELVEDEX_GamenExec_Kanren_11_Check_Err
        '関連項目チェック項目名１をS9020_GamenItemから検索し、指定コントロールのデータを
        '検索データと比較
        blnRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intAryCnt)
        ' intAryCnt indexes ScreenItems after the search by name. Find with True searches nested
        ' containers, and (0) takes the first match. If no control has that name, the empty array
        ' throws, and the error handler returns False.
        ctlChkItem1Obj = ctlGamen.Controls.Find(ScreenItems.Item(intAryCnt).strGamenItemNM, True)(0)
        strItemConttl = ScreenItems.Item(intAryCnt).strItemContl
        ' The item's control-kind code chooses how its text is read: 01 text, 02 combo, 03 check
        ' box, 04 date, 05 postal number, 06 numeric.
        Select Case strItemConttl
            Case "01"
                'コントロールがテキストボックスの場合
                If Len(ctlChkItem1Obj.Text) = 0 Then
                    ' If item 1 is empty, the condition is not triggered, so the function returns
                    ' at once and item 2 is never looked at.
                    Return True
                Else
                    If strChkItemDT_1 <> ctlChkItem1Obj.Text Then
                        Return True
                    End If
                End If
            Case "02"
                'コントロールがコンボボックスの場合
                If Len(CType(ctlChkItem1Obj, ComboBox).Text) = 0 Then
                    Return True
                Else
                    ' Only the first intItemLen characters of the combo text are compared. For
                    ' example, text "01:Yes" with intItemLen 2 gives "01", which matches a check
                    ' value of "01".
                    strChkItemDT = Mid(CType(ctlChkItem1Obj, ComboBox).Text, 1, ScreenItems.Item(intAryCnt).intItemLen)
                    If strChkItemDT_1 <> strChkItemDT Then
                        Return True
                    End If
                End If
            ' Kinds 03 and any unknown code do no comparison and fall through to the item 2 test,
            ' as though item 1 matched.
            Case "03"
            'コントロールがチェックボックスの場合
            Case "04"
                '年月日を検索
                'コントロールがグリッドやフレックスグリッドの場合
                If ctlChkItem1Obj.Text = "__ __年__月__日" Or _
                    ctlChkItem1Obj.Text = "__ __年__月" Or _
                        ctlChkItem1Obj.Text = "__ __年__月 __" Then
                    ' These masked placeholder texts count as an empty date, so the rule does not
                    ' apply.
                    Return True
                End If
                'ｃｔｌObjの値を（西暦８桁に）変換し、変数変換後に格納
                blnRtn = gMELVEDEX_GcDate_AD_Convert(ctlChkItem1Obj, strChkItemDT)
                '変換後のチェック文字列とチェック値１が一致しない場合はTrueを返す
                If strChkItemDT_1 <> strChkItemDT Then
                    Return True
                End If
            Case "05"
                '(郵便番号)
                'コントロールがグリッドやフレックスグリッドの場合
                If ctlChkItem1Obj.Text = "__-__-____" Or _
                    ctlChkItem1Obj.Text = "〒___-____" Then
                    Return True
                End If
                ' Only a non-placeholder postal value is converted before it is compared with
                ' strChkItemDT_1.
                blnRtn = gMELVEDEX_GcDate_Number_Convert(ctlChkItem1Obj, strChkItemDT)
                '変換後のチェック文字列とチェック値１が一致しない場合はTrueを返す
                If strChkItemDT_1 <> strChkItemDT Then
                    Return True
                End If
            Case "06"
                '数値
                'コントロールがポイントショットの場合
                If Len(ctlChkItem1Obj.Text) = 0 Then
                    Return True
                Else
                    ' The comparison is numeric. "1.0" and "1" both become 1 and so match. Text
                    ' that CDbl cannot convert raises an error, and the handler returns False.
                    If CDbl(strChkItemDT_1) <> CDbl(ctlChkItem1Obj.Text) Then
                        Return True
                    End If
                End If
            Case Else
        End Select
        '関連項目チェック項目名２をS9020_GamenItemから検索し、指定コントロールのデータを
        '検索データと比較し、チェック データが存在した場合、チェックデータを非抑止とする
        blnRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, intAryCnt)
        ' intAryCnt is reused, now pointing at item 2's ScreenItems entry. Item 2 is only reached
        ' when item 1 matched strChkItemDT_1 or its kind had no comparison.
        ctlChkItem2Obj = ctlGamen.Controls.Find(ScreenItems.Item(intAryCnt).strGamenItemNM, True)(0)
        strItemConttl = ScreenItems.Item(intAryCnt).strItemContl
        Select Case strItemConttl
            Case "01"
                'コントロールがテキストボックスの場合
                If Len(ctlChkItem2Obj.Text) = 0 Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    ' Both controls of the pair are coloured, so the user sees which two fields
                    ' are related.
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    If g_intErrSW = 0 Then
                        ' Only the first failure since g_intErrSW was last zero is kept in
                        ' g_objErrItemNM. Later failures still colour their controls but do not
                        ' replace it.
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    ' False reports the violation to the caller after the controls are marked.
                    Return False
                End If
            Case "02"
                'コントロールがコンボボックスの場合
                If Len(ctlChkItem2Obj.Text) = 0 Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    Return False
                End If
            ' A check-box item 2 never fails this rule. The same holds for an unknown kind, which
            ' falls to the final True.
            Case "03"
            'コントロールがチェックボックスの場合
            Case "04"
                '年月日を検索
                'コントロールがグリッドやフレックスグリッドの場合
                If ctlChkItem2Obj.Text = "__ __年__月__日" Or _
                    ctlChkItem2Obj.Text = "__ __年__月" Or _
                        ctlChkItem2Obj.Text = "__ __年__月 __" Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    Return False
                End If
            Case "05"
                '(郵便番号)
                'コントロールがグリッドやフレックスグリッドの場合
                If ctlChkItem2Obj.Text = "__-__-____" Or _
                    ctlChkItem2Obj.Text = "〒___-____" Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    Return False
                End If
            Case "06"
                '数値
                'コントロールがポイントショットの場合
                If Len(ctlChkItem2Obj.Text) = 0 Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    Return False
                End If
            Case Else
        End Select
        ' Item 2 had a value, or its kind is not checked, so the pair passes.
        Return True
' This is reached through On Error from a failed Find index, an invalid cast or a bad CDbl. It
' returns False without colouring anything or setting g_intErrSW.
gMELVEDEX_GamenExec_Kanren_11_Check_Err:
        Return False
    End Function
    '************************************************************************************************
    '* 機能　　　　　　：　ＩＩ．関連項目＿コントロール配列チェック（関連項目１と２）　テキスト集団
    '*
    '* 返送値　　　　　：　TRUEConst/FALSEConst＝True/False
    '*
    '* 機能説明　　　　：　引数で指定されたコントロールのデータを検索設定されているデータと
    '*                     　比較し、その結果を返す
    '*
    '* 備考　　　　　　：　【引数】ctlGamen    ：対象のコントロール
    '*                         　　strGamenEXE  ：画面ＥＸＥ名（EXE名＋画面Ｎｏ）
    '*                         　　strGamenID   ：画面ＩＤ
    '*                         　　strChkItemNM_1：関連チェック項目名１
    '*                         　　strChkItemDT_1：関連チェック値１
    '*                         　　strChkItemNM_2：関連チェック項目名２
    '*                         　　strChkItemDT_2：関連チェック値２
    '*                         　　intListGrpKbn：リスト項目グループ区分
    ' '************************************************************************************************
    Function gMELVEDEX_GamenExec_Kanren_12_Check(ctlGamen As Object, strGamenEXE As String, strGamenID As String, strChkItemNM_1 As String, strChkItemDT_1 As String, strChkItemNM_2 As String, strChkItemDT_2 As String, intListGrpKbn As Integer) As Boolean
        'ファンクション開始
        On Error GoTo gMELVEDEX_GamenExec_Kanren_12_Check_Err
        ' The item 1 half is the same as in Kanren_11. The item 2 half is inverted: once item 1
        ' matches, any value in item 2 is a violation.
        Dim blnRtn As Boolean  '関数戻り値
        Dim intAryCnt As Integer  'ArrayList(S9020_GamenItem)の配列位置
        Dim strItemConttl As String
        Dim strChkItemDT As String  'チェックデータのバッファ
        Dim ctlChkItem1Obj As System.Windows.Forms.Control
        Dim ctlChkItem2Obj As System.Windows.Forms.Control
        Dim objMultiRowCtl As Object
        strChkItemDT = ""  'チェックデータのバッファクリア
        ctlChkItem1Obj = Nothing
        ctlChkItem2Obj = Nothing
        objMultiRowCtl = Nothing
        '関連項目チェック項目名１をS9020_GamenItemから検索し、指定コントロールのデータを
        '検索データと比較（検索結果が一致しない場合でTrue）
        blnRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intAryCnt)
        ctlChkItem1Obj = ctlGamen.Controls.Find(ScreenItems.Item(intAryCnt).strGamenItemNM, True)(0)
        strItemConttl = ScreenItems.Item(intAryCnt).strItemContl
        Select Case strItemConttl
            ' Unlike Kanren_11, kinds 01 and 02 cast to TextBox and ComboBox. A control of another
            ' type throws, and the handler returns False.
            Case "01"
                'コントロールがテキストボックスの場合
                If Len(CType(ctlChkItem1Obj, TextBox).Text) = 0 Then
                    Return True
                Else
                    If strChkItemDT_1 <> CType(ctlChkItem1Obj, TextBox).Text Then
                        Return True
                    End If
                End If
            Case "02"
                'コントロールがコンボボックスの場合
                If Len(CType(ctlChkItem1Obj, ComboBox).Text) = 0 Then
                    Return True
                Else
                    strChkItemDT = Mid(CType(ctlChkItem1Obj, ComboBox).Text, 1, ScreenItems.Item(intAryCnt).intItemLen)
                    If strChkItemDT_1 <> strChkItemDT Then
                        Return True
                    End If
                End If
            Case "03"
            'コントロールがチェックボックスの場合
            Case "04"
                '年月日を検索
                'コントロールがグリッドやフレックスグリッドの場合
                If ctlChkItem1Obj.Text = "__ __年__月__日" Or _
                    ctlChkItem1Obj.Text = "__ __年__月" Or _
                        ctlChkItem1Obj.Text = "__ __年__月 __" Then
                    Return True
                End If
                'ｃｔｌObjの値を（西暦８桁に）変換し、変数変換後に格納
                blnRtn = gMELVEDEX_GcDate_AD_Convert(ctlChkItem1Obj, strChkItemDT)
                '変換後のチェック文字列とチェック値１が一致しない場合はTrueを返す
                If strChkItemDT_1 <> strChkItemDT Then
                    Return True
                End If
            Case "05"
                '(郵便番号)
                'コントロールがグリッドやフレックスグリッドの場合
                If ctlChkItem1Obj.Text = "__-__-____" Or _
                    ctlChkItem1Obj.Text = "〒___-____" Then
                    Return True
                End If
                blnRtn = gMELVEDEX_GcDate_Number_Convert(ctlChkItem1Obj, strChkItemDT)
                '変換後のチェック文字列とチェック値１が一致しない場合はTrueを返す
                If strChkItemDT_1 <> strChkItemDT Then
                    Return True
                End If
            Case "06"
                '数値
                'コントロールがポイントショットの場合
                If Len(ctlChkItem1Obj.Text) = 0 Then
                    Return True
                Else
                    If CDbl(strChkItemDT_1) <> CDbl(ctlChkItem1Obj.Text) Then
                        Return True
                    End If
                End If
            Case Else
        End Select
        '関連項目チェック項目名２をS9020_GamenItemから検索し、指定コントロールのデータを
        '検索データと比較（検索結果が一致した場合にエラー）
        blnRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, intAryCnt)
        ' From here on, a non-empty item 2 is the failure, the reverse of Kanren_11.
        ctlChkItem2Obj = ctlGamen.Controls.Find(ScreenItems.Item(intAryCnt).strGamenItemNM, True)(0)
        strItemConttl = ScreenItems.Item(intAryCnt).strItemContl
        Select Case strItemConttl
            ' Any text at all in item 2 fails the rule. For example, item 1 = "1" with check value
            ' "1", and item 2 = "A", returns False.
            Case "01"
                'コントロールがテキストボックスの場合
                If Len(CType(ctlChkItem2Obj, TextBox).Text) > 0 Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    ' As in Kanren_11, only the first failure is recorded while g_intErrSW is
                    ' zero. Here the colouring happens before this test.
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    Return False
                End If
            Case "02"
                'コントロールがコンボボックスの場合
                If Len(CType(ctlChkItem2Obj, ComboBox).Text) > 0 Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    Return False
                End If
            ' For kinds 04 and 05 below, Not(...) flags any text other than the blank mask
            ' patterns. That includes a partly typed date or postal number.
            Case "03"
            'コントロールがチェックボックスの場合
            Case "04"
                '年月日を検索
                'コントロールがグリッドやフレックスグリッドの場合
                If Not (ctlChkItem2Obj.Text = "__ __年__月__日" Or _
                  ctlChkItem2Obj.Text = "__ __年__月" Or _
                      ctlChkItem2Obj.Text = "__ __年__月 __") Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    Return False
                End If
            Case "05"
                '(郵便番号)
                'コントロールがグリッドやフレックスグリッドの場合
                If Not (ctlChkItem2Obj.Text = "__-__-____" Or _
                    ctlChkItem2Obj.Text = "〒___-____") Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    Return False
                End If
            ' A numeric item 2 fails on any non-empty text, including "0", because only the length
            ' is tested.
            Case "06"
                '数値
                'コントロールがポイントショットの場合
                If Len(ctlChkItem2Obj.Text) > 0 Then
                    '文字色を黒
                    ctlChkItem1Obj.ForeColor = Color.Black
                    '背景色をマゼンダ
                    ctlChkItem1Obj.BackColor = Color.Magenta
                    'g_intErrSWが0（初期値）の場合、エラーフラグ・エラーコントロールを保持
                    ctlChkItem2Obj.ForeColor = Color.Black
                    ctlChkItem2Obj.BackColor = Color.Magenta
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChkItem2Obj
                    End If
                    Return False
                End If
            Case Else
        End Select
        ' Item 2 was empty, or showed only a blank mask, or its kind is not checked, so the pair
        ' passes.
        Return True
' Runtime errors end here. The function returns False, and no colour or error flag is changed.
gMELVEDEX_GamenExec_Kanren_12_Check_Err:
        Return False
    End Function
End Module
