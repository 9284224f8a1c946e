' Validates input controls on a screen, either one control when it loses focus or all configured
' controls at once, and marks each control by its background colour: magenta when a check fails,
' white when all checks pass. For date, mask and number controls, each LostFocus function passes
' the control's name to the item search. It then derives the essential sequence flag from the
' matching ScreenItems entry and runs the essential check, the type check and the per-control
' check in that order, stopping at the first failure. The Exec variants run the same chain with
' the index and flag supplied by the caller, and record the first failing control in the shared
' g_intErrSW and g_objErrItemNM. gMELVEDEX_GamenExec_Check resets that shared state, reads the
' screen's item rows from S9110_CSVOUTSEQTBL, sends each row to the matching Exec check, and
' finally brings forward the tab that holds the first failure.
Option Strict Off
Option Explicit On

Imports ADODB
Partial Module NSACOMGAM

    ''共通変数定義

    '********************************************************************************
    '*  処理概要           : GcDateエッセンシャルチェック(LostFocusイベント)
    '*
    '*  引数               :  I/ gcdDate  -  チェック対象コントロール名
    '*                        
    '*  戻値               : true  - OK
    '*                       false - NG
    '*                       
    '*  処理説明           :
    '********************************************************************************
    Public Function gMELVEDEX_GcDate_LostFocus(gcdDate As Object) As Boolean

        Dim strGamenItemNM As String        '///項目名
        Dim strEssenSeq As String           '///項目名

        Dim intIndex As Integer             '///項目定義データ位置

        ' The control's Name is the key into the item definitions, so a control renamed on the
        ' form no longer matches its ScreenItems row.
        strGamenItemNM = gcdDate.Name()

        '//項目定義レコード検索
        Call gMELVEDEX_AryS9020_GamenItemNm_Serch(strGamenItemNM, intIndex)

        ' intIndex, as it stands after the search call, selects the ScreenItems entry. A
        ' strEssentialKBN of "0" gives sequence "1", and any other value gives "0". The flag goes
        ' straight into the essential check.
        If ScreenItems(intIndex).strEssentialKBN = "0" Then
            strEssenSeq = "1"
        Else
            strEssenSeq = "0"
        End If

        'gcDateエッセンシャルチェック
        If gMELVEDEX_GcDate_Essential_Check(gcdDate, intIndex, strEssenSeq) = False Then
            ' Every failure path exits without assigning the function name, so the caller receives
            ' False, the default Boolean value.
            gcdDate.ForeColor = Color.Black
            gcdDate.BackColor = Color.Magenta
            Exit Function
        End If

        'gcDateデータタイプチェック
        If gMELVEDEX_GcDate_Check(gcdDate, intIndex) = False Then
            gcdDate.ForeColor = Color.Black
            gcdDate.BackColor = Color.Magenta
            Exit Function
        End If
        '
        'コントロール単位独自チェック
        If MELVEDEX_Own_Input_GcDate_Check(gcdDate, intIndex) = False Then
            gcdDate.ForeColor = Color.Black
            gcdDate.BackColor = Color.Magenta
            Exit Function
        End If

        ' Reached only when all three checks pass. The white background clears any magenta left on
        ' this control by an earlier failed check.
        gcdDate.ForeColor = Color.Black
        gcdDate.BackColor = Color.White
        gMELVEDEX_GcDate_LostFocus = True

    End Function

    '********************************************************************************
    '*  処理概要           : GcDateエッセンシャルチェック(Execイベント)
    '*
    '*  引数               :   I/ gcdDate -  チェック対象コントロール名
    '*                        O/ intIndex  -  エラー項目データ位置
    '*                        
    '*  戻値               : true  - OK
    '*                       false - NG
    '*                       
    '*  処理説明           :
    '********************************************************************************
    Public Function gMELVEDEX_GcDate_Exec_Check(gcdDate As Object,
                                           intIndex As Integer,
                                           strEssenSeq As String) As Boolean


        'gcDateエッセンシャルチェック
        If gMELVEDEX_GcDate_Essential_Check(gcdDate, intIndex, strEssenSeq) = False Then
            gcdDate.ForeColor = Color.Black
            gcdDate.BackColor = Color.Magenta
            ' Only the first failing control since g_intErrSW was last reset to 0 is recorded.
            ' Later failures are still coloured but do not overwrite g_objErrItemNM, which
            ' gMELVEDEX_GamenExec_Check later uses to choose the tab to show.
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcdDate
            End If
            ' The function returns False here, and the type and per-control checks are not run for
            ' this control.
            Exit Function
        End If

        'gcDateデータタイプチェック
        If gMELVEDEX_GcDate_Check(gcdDate, intIndex) = False Then
            gcdDate.ForeColor = Color.Black
            gcdDate.BackColor = Color.Magenta
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcdDate
            End If
            Exit Function
        End If
        '
        'コントロール単位独自チェック
        If MELVEDEX_Own_Input_GcDate_Check(gcdDate, intIndex) = False Then
            gcdDate.ForeColor = Color.Black
            gcdDate.BackColor = Color.Magenta
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcdDate
            End If
            Exit Function
        End If

        ' Passing all checks leaves g_intErrSW and g_objErrItemNM untouched, so an earlier
        ' recorded failure stays in place.
        gcdDate.ForeColor = Color.Black
        gcdDate.BackColor = Color.White
        gMELVEDEX_GcDate_Exec_Check = True

    End Function


    '********************************************************************************
    '*  処理概要           : GcMaskエッセンシャルチェック(LostFocusイベント)
    '*
    '*  引数               :  I/ gcmMask  -  チェック対象コントロール名
    '*
    '*  戻値               : true  - OK
    '*                       false - NG
    '*
    '*  処理説明           :
    '********************************************************************************
    Public Function gMELVEDEX_GcMask_LostFocus(gcmMask As Object) As Boolean

        Dim strGamenItemNM As String        '///項目名
        Dim strEssenSeq As String           '///項目名

        Dim intIndex As Integer             '///項目定義データ位置

        strGamenItemNM = gcmMask.Name()

        '//項目定義レコード検索
        Call gMELVEDEX_AryS9020_GamenItemNm_Serch(strGamenItemNM, intIndex)

        ' Same derivation as for dates: strEssentialKBN "0" maps to "1", and every other value
        ' maps to "0".
        If ScreenItems(intIndex).strEssentialKBN = "0" Then
            strEssenSeq = "1"
        Else
            strEssenSeq = "0"
        End If

        'gcMaskエッセンシャルチェック
        If gMELVEDEX_GcMask_Essential_Check(gcmMask, intIndex, strEssenSeq) = False Then
            ' Each failure exits with the function still False, and the later checks in the chain
            ' are skipped for this control.
            gcmMask.ForeColor = Color.Black
            gcmMask.BackColor = Color.Magenta
            Exit Function
        End If

        'gcMaskデータタイプチェック
        If gMELVEDEX_GcMask_Check(gcmMask, intIndex) = False Then
            gcmMask.ForeColor = Color.Black
            gcmMask.BackColor = Color.Magenta
            Exit Function
        End If
        '
        'コントロール単位独自チェック
        If MELVEDEX_Own_Input_GcMask_Check(gcmMask, intIndex) = False Then
            gcmMask.ForeColor = Color.Black
            gcmMask.BackColor = Color.Magenta
            Exit Function
        End If

        ' White is set only after the essential, type and per-control checks have all returned
        ' True.
        gcmMask.ForeColor = Color.Black
        gcmMask.BackColor = Color.White
        gMELVEDEX_GcMask_LostFocus = True

    End Function

    '********************************************************************************
    '*  処理概要           : GcMaskエッセンシャルチェック(Execイベント)
    '*
    '*  引数               :   I/ gcmMask -  チェック対象コントロール名
    '*                        O/ intIndex  -  エラー項目データ位置
    '*
    '*  戻値               : true  - OK
    '*                       false - NG
    '*
    '*  処理説明           :
    '********************************************************************************
    Public Function gMELVEDEX_GcMask_Exec_Check(gcmMask As Object,
                                           intIndex As Integer,
                                           strEssenSeq As String) As Boolean


        'gcMaskエッセンシャルチェック
        If gMELVEDEX_GcMask_Essential_Check(gcmMask, intIndex, strEssenSeq) = False Then
            gcmMask.ForeColor = Color.Black
            gcmMask.BackColor = Color.Magenta
            ' The first failing control of the current run is kept as the focus target, and later
            ' failures leave it unchanged.
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcmMask
            End If
            Exit Function
        End If

        'gcMaskデータタイプチェック
        If gMELVEDEX_GcMask_Check(gcmMask, intIndex) = False Then
            gcmMask.ForeColor = Color.Black
            gcmMask.BackColor = Color.Magenta
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcmMask
            End If
            Exit Function
        End If
        '
        'コントロール単位独自チェック
        If MELVEDEX_Own_Input_GcMask_Check(gcmMask, intIndex) = False Then
            gcmMask.ForeColor = Color.Black
            gcmMask.BackColor = Color.Magenta
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcmMask
            End If
            Exit Function
        End If


        ' On success the shared error state is not touched, so earlier failures from other
        ' controls still decide the focus.
        gcmMask.ForeColor = Color.Black
        gcmMask.BackColor = Color.White
        gMELVEDEX_GcMask_Exec_Check = True

    End Function

    '********************************************************************************
    '*  処理概要           : GcNumberエッセンシャルチェック(LostFocusイベント)
    '*
    '*  引数               :  I/ gcmNumber  -  チェック対象コントロール名
    '*
    '*  戻値               : true  - OK
    '*                       false - NG
    '*
    '*  処理説明           :
    '********************************************************************************
    Public Function gMELVEDEX_GcNumber_LostFocus(gcmNumber As Object) As Boolean

        Dim strGamenItemNM As String        '///項目名
        Dim strEssenSeq As String           '///項目名

        Dim intIndex As Integer             '///項目定義データ位置

        strGamenItemNM = gcmNumber.Name()

        '//項目定義レコード検索
        Call gMELVEDEX_AryS9020_GamenItemNm_Serch(strGamenItemNM, intIndex)

        ' strEssentialKBN "0" maps to "1", and every other value maps to "0", as in the date and
        ' mask handlers.
        If ScreenItems(intIndex).strEssentialKBN = "0" Then
            strEssenSeq = "1"
        Else
            strEssenSeq = "0"
        End If

        'gcNumberエッセンシャルチェック
        If gMELVEDEX_GcNumber_Essential_Check(gcmNumber, intIndex, strEssenSeq) = False Then
            gcmNumber.ForeColor = Color.Black
            gcmNumber.BackColor = Color.Magenta
            Exit Function
        End If

        'gcNumberデータタイプチェック
        If gMELVEDEX_GcNumber_Check(gcmNumber, intIndex) = False Then
            gcmNumber.ForeColor = Color.Black
            gcmNumber.BackColor = Color.Magenta
            Exit Function
        End If

        '// 値が"-0"、"-0.0"、"-0.00"、"-0.000"、"-0.0000"の場合
        '// 符号を削除する
        If gcmNumber.text = "-0" Then
            ' Negative zero is rewritten only for these exact texts. For example, "-0.00" becomes
            ' "0.00", while "-0.00000" or "-00" stay unchanged. The rewrite happens after the type
            ' check and before the digit-count check.
            gcmNumber.text = "0"
        ElseIf gcmNumber.text = "-0.0" Then
            gcmNumber.text = "0.0"
        ElseIf gcmNumber.text = "-0.00" Then
            gcmNumber.text = "0.00"
        ElseIf gcmNumber.text = "-0.000" Then
            gcmNumber.text = "0.000"
        ElseIf gcmNumber.text = "-0.0000" Then
            gcmNumber.text = "0.0000"
        End If

        '16桁超えチェック（BSPHプログラムのgMELVEDEX_GcNumber_Check内で実装した場合、符号の有無が確定済みの為、符合を除いた値をカウントするためNG）
        If gMELVEDEX_GcNumber_Value_Check(gcmNumber, intIndex) = False Then
            ' The value check sees the normalised text, so "-0.000" is measured as "0.000".
            gcmNumber.ForeColor = Color.Black
            gcmNumber.BackColor = Color.Magenta
            Exit Function
        End If

        'コントロール単位独自チェック
        If MELVEDEX_Own_Input_GcNumber_Check(gcmNumber, intIndex) = False Then
            gcmNumber.ForeColor = Color.Black
            gcmNumber.BackColor = Color.Magenta
            Exit Function
        End If
        ' The control turns white only after the essential, type, value and per-control checks
        ' have all passed.
        gcmNumber.ForeColor = Color.Black
        gcmNumber.BackColor = Color.White
        gMELVEDEX_GcNumber_LostFocus = True

    End Function

    '********************************************************************************
    '*  処理概要           : GcNumberエッセンシャルチェック(Execイベント)
    '*
    '*  引数               :   I/ gcmNumber -  チェック対象コントロール名
    '*                        O/ intIndex  -  エラー項目データ位置
    '*
    '*  戻値               : true  - OK
    '*                       false - NG
    '*
    '*  処理説明           :
    '********************************************************************************
    Public Function gMELVEDEX_GcNumber_Exec_Check(gcmNumber As Object,
                                             intIndex As Integer,
                                             strEssenSeq As String) As Boolean

        'gcNumberエッセンシャルチェック
        If gMELVEDEX_GcNumber_Essential_Check(gcmNumber, intIndex, strEssenSeq) = False Then
            gcmNumber.ForeColor = Color.Black
            gcmNumber.BackColor = Color.Magenta
            ' Only the first failure since the reset in gMELVEDEX_GamenExec_Check becomes the
            ' focus target.
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcmNumber
            End If
            Exit Function
        End If

        'gcNumberデータタイプチェック
        If gMELVEDEX_GcNumber_Check(gcmNumber, intIndex) = False Then
            gcmNumber.ForeColor = Color.Black
            gcmNumber.BackColor = Color.Magenta
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcmNumber
            End If
            Exit Function
        End If

        '16桁超えチェック（BSPHプログラムのgMELVEDEX_GcNumber_Check内で実装した場合、符号の有無が確定済みの為、符合を除いた値をカウントするためNG）
        If gMELVEDEX_GcNumber_Value_Check(gcmNumber, intIndex) = False Then
            ' No negative-zero rewrite happens on this path, so the value check sees the text
            ' exactly as it is in the control.
            gcmNumber.ForeColor = Color.Black
            gcmNumber.BackColor = Color.Magenta
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcmNumber
            End If
            Exit Function
        End If

        'コントロール単位独自チェック
        If MELVEDEX_Own_Input_GcNumber_Check(gcmNumber, intIndex) = False Then
            gcmNumber.ForeColor = Color.Black
            gcmNumber.BackColor = Color.Magenta
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = gcmNumber
            End If
            Exit Function
        End If

        ' A passing control ends white, replacing any magenta from an earlier LostFocus failure.
        gcmNumber.ForeColor = Color.Black
        gcmNumber.BackColor = Color.White
        gMELVEDEX_GcNumber_Exec_Check = True

    End Function

    '********************************************************************************
    '*  処理概要           : 画面項目Execチェック (サブルーチン)
    '*
    '*  引数               :   I/ ctlGamen -  フォームオブジェクト
    '*                           strGamenEXE -  実行プログラム名
    '*                           strGamenID  -  画面トップID
    '*                         
    '*  戻値               : true  - OK
    '*                       false - NG
    '*                       
    '*  処理説明           :
    '********************************************************************************

    Public Function gMELVEDEX_GamenExec_Check(ctlGamen As Object,
                                         strGamenEXE As String,
                                         strGamenID As String) As Boolean
        Dim strSqlStr As String         '///SQL文字列
        Dim adoCmd As ADODB.Command     '///SQLコマンド
        Dim adoRcdSet As Recordset     '///ＳＥＴレコード
        Dim intIndex As Integer         '///項目定義データ位置

        Dim intRow As Integer           '///行ｶｳﾝﾀ
        Dim blnRtn As Boolean           '///Functionリターン値

        Dim blnErrSw As Boolean         '///エラーフラグ
        Dim strChkType As String        '///タイプチェック単位
        ' Declared once, outside the row loop, so a value set for one row stays in effect for
        ' later rows unless reassigned. Rows with strEssentialKBN "0" always set "1", and other
        ' rows get whatever MELVEDEX_Own_Essential_Select leaves in it.
        Dim strEssenSeq As String = ""       '///エッセンシャルチェックシーケンス区分
        Dim DpContObj As Control = Nothing        '///表示制御コントロールオブジェクト

        Dim FocusControlObjNm As Object = Nothing 'フォーカスを設定するコントロールオブジェクトを格納する


        ' Any runtime error in this function lands here and returns False. That includes a failed
        ' query, a missing control or a failed tab cast. The recordset is then closed if open and
        ' no tab is brought forward.
        On Error GoTo gMELVEDEX_GamenExec_Check_Err

        ' blnErrSw True means no failure so far. g_intErrSW is reset so that the Exec checks
        ' record the first failing control of this run only.
        blnErrSw = True
        g_intErrSW = 0

        '//画面項目定義テーブルレコード取得SQL文編集
        strSqlStr = "select * from S9110_CSVOUTSEQTBL "
        ' The ORDER BY on sub-screen id and output sequence fixes the check order, which decides
        ' which failing control counts as the first.
        strSqlStr = strSqlStr & "where S9110_GAMENEXE=? AND "
        strSqlStr = strSqlStr & "S9110_GAMENID=? "
        strSqlStr = strSqlStr & " ORDER BY S9110_SUBGAMENID, S9110_OUTSEQ "

        adoCmd = New ADODB.Command
        adoCmd.ActiveConnection = g_objADOCn
        adoCmd.CommandText = strSqlStr
        ' ADO binds the ? placeholders by position, so the two parameters must be appended in the
        ' same order as they appear in the WHERE clause.
        adoCmd.Parameters.Append(adoCmd.CreateParameter("S9110_GAMENEXE", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, strGamenEXE & ""))
        adoCmd.Parameters.Append(adoCmd.CreateParameter("S9110_GAMENID", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, strGamenID & ""))

        '//画面項目定義テーブルレコード取得
        adoRcdSet = New ADODB.Recordset
        ' A keyset cursor is used so that RecordCount returns the real row count, which the loop
        ' below relies on for its bound.
        adoRcdSet.Open(adoCmd, , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

        If adoRcdSet.RecordCount <> 0 Then

            '//すべてのチェック項目をチェック
            For intRow = 0 To adoRcdSet.RecordCount - 1

                ' Only rows whose S9110_DBSETKBN is "0" are validated. Other rows are skipped but
                ' still advanced past by MoveNext.
                If adoRcdSet.Fields("S9110_DBSETKBN").Value = "0" Then

                    '//画面項目定義レコード検索
                    blnRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(adoRcdSet.Fields("S9110_GAMENITEMNM").Value, intIndex)

                    ' Find searches nested containers such as tab pages and takes the first match.
                    ' If no control has that name, indexing the empty result raises an error, and
                    ' the handler then returns False for the whole screen.
                    DpContObj = ctlGamen.Controls.Find(ScreenItems(intIndex).strGamenItemNM, True)(0)
                    '// エッセンシャルチェック区分の値
                    If ScreenItems(intIndex).strEssentialKBN = "0" Then
                        '// "1"かつ、未入力の場合、エラー
                        strEssenSeq = "1"

                    Else
                        '// 値が"0"の場合、チェック単位の設定処理
                        MELVEDEX_Own_Essential_Select(ctlGamen, strGamenEXE, strGamenID, strEssenSeq)
                    End If

                    '//画面項目定義.チェックタイプ単位で処理
                    strChkType = ScreenItems(intIndex).strItemContl
                    ' The strItemContl code picks the check: "01" text box, "02" combo box, "04"
                    ' date, "05" mask, "06" number. Code "03" or any unlisted code runs no check
                    ' and cannot fail the screen.
                    Select Case strChkType
                        Case "01"
                            'テキストボックスExecチェック
                            If gMELVEDEX_TextBox_Exec_Check(DpContObj, intIndex, strEssenSeq) = False Then
                                ' A failure does not leave the loop. The remaining rows are still
                                ' checked, so every invalid control on the screen is coloured in
                                ' one pass.
                                blnErrSw = False
                            End If

                        Case "02"
                            'コンボボックスExecチェック
                            If gMELVEDEX_ComboBox_Exec_Check(DpContObj, intIndex, strEssenSeq) = False Then
                                blnErrSw = False
                            End If

                        Case "03"
                            '移行準備中

                        Case "04"
                            'gcDateExecチェック
                            If gMELVEDEX_GcDate_Exec_Check(DpContObj, intIndex, strEssenSeq) = False Then
                                blnErrSw = False
                            End If

                        Case "05"
                            'gcMaskExecチェック
                            If gMELVEDEX_GcMask_Exec_Check(DpContObj, intIndex, strEssenSeq) = False Then
                                blnErrSw = False
                            End If

                        Case "06"
                            'gcNumberExecチェック
                            If gMELVEDEX_GcNumber_Exec_Check(DpContObj, intIndex, strEssenSeq) = False Then
                                blnErrSw = False
                            End If

                    End Select

                End If

                '//次のレコード読込
                adoRcdSet.MoveNext()

            Next

        End If

        ' The recordset is closed here on the normal path and in the error handler otherwise.
        adoRcdSet.Close()
        adoRcdSet = Nothing

        ' blnErrSw is False if any Exec check failed during the loop.
        If blnErrSw = False Then
            ' The tab is switched only when a failing control was recorded in the shared state.
            ' Otherwise the function simply returns False.
            If g_intErrSW = 1 Then
                '//エラー項目（一番初めのエラー）にフォーカスを設定する
                Call gMELVEDEX_GamenExec_SetTabFocus(g_objErrItemNM, FocusControlObjNm)
                ' If FocusControlObjNm is still Nothing after the helper call, the function exits
                ' without assigning its result, so it returns False and no tab changes.
                If FocusControlObjNm Is Nothing Then
                    Exit Function
                End If
                ' FocusControlObjNm is treated as a TabPage. It is found on the form by name, its
                ' Parent is cast to TabControl and that page is selected. A parent of another type
                ' makes the cast fail, and the handler returns False.
                CType(ctlGamen.Controls.Find(FocusControlObjNm.name, True)(0).Parent, TabControl).SelectedTab = CType(FocusControlObjNm, TabPage)
            End If
            gMELVEDEX_GamenExec_Check = False
        Else
            gMELVEDEX_GamenExec_Check = True
        End If
        ' Keeps the normal path from falling into the error handler below.
        Exit Function
        '
gMELVEDEX_GamenExec_Check_Err:
        If Not adoRcdSet Is Nothing AndAlso adoRcdSet.State = ADODB.ObjectStateEnum.adStateOpen Then
            adoRcdSet.Close()
        End If
        adoRcdSet = Nothing
        gMELVEDEX_GamenExec_Check = False

    End Function

End Module
