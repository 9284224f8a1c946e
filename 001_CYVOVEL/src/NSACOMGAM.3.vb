' Runs the table-driven cross-field checks for one screen. The main function first asks
' NSAB2AP00.MELVEDEX_Own_Kanren_Check whether to run at all and for the judging date. It then
' reads the S9030_KANRENCHKTBL rows for this screen EXE and ID whose validity window contains that
' date, and sends each row by its condition code to a numbered check function. It stops at the
' first failure. Each check finds its target control through ScreenItems, tests whether it is
' filled according to its control kind, paints a failing control magenta, and records the first
' failure in the shared g_intErrSW and g_objErrItemNM. The main function then uses that record to
' bring the failing tab page forward.
Partial Module NSACOMGAM
    '******************************************************************************
    '機能：項目関連チェック
    '引数：  ctlGamen = コントロール
    '   ：  strGamenEXE = 画面EXE名
    '   ：  strGamenID = 画面ID
    '戻値：True - 正常  False - ｴﾗｰ
    '******************************************************************************
    Public Function gMELVEDEX_GamenExec_Kanren_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String) As Boolean
        Dim strSQL As String
        Dim rs As ADODB.Recordset
        Dim i As Integer
        Dim blnFlg As Boolean
        Dim strChkJouken As String = ""
        Dim strChkDT As String = ""
        Dim ctlObject As Control = Nothing
        ' Receives the tab page from gMELVEDEX_GamenExec_SetTabFocus at the end; if it is still
        ' Nothing, no tab is switched.
        Dim objCtrl As Object = Nothing
        Dim strChkItemNM_1 As String = ""   '項目チェック項目名1
        Dim strChkItemDT_1 As String = ""   '項目チェック項目データ1
        Dim strChkItemNM_2 As String = ""   '項目チェック項目名2
        Dim strChkItemDT_2 As String = ""   '項目チェック項目データ2
        ' Read from S9030_LISTGRPKBN for each row, with a null column mapped to 0, and passed
        ' through to every check function.
        Dim intListGrpKbn As Integer = 0    '一覧外チェック
        ' Any runtime error in the body, such as a failed open, a missing column or a failed cast,
        ' jumps to the handler at the end, which returns False.
        On Error GoTo gMELVEDEX_GamenExec_Kanren_Check_Err
        ' Starts True so that a screen with no matching rows, or with rows whose codes match no
        ' Case, reports success.
        blnFlg = True
        '対象コントロールチェック
        '判定用日付取得
        Dim HANTEIYMD As String = ""
        ' A return of 0 skips every relation check and counts as a pass. Otherwise HANTEIYMD,
        ' passed in here, is used below as both bounds of the validity window.
        If NSAB2AP00.MELVEDEX_Own_Kanren_Check(ctlGamen, strGamenEXE, strGamenID, HANTEIYMD) = 0 Then
            '対象項目チェック　終了
            Return True
        End If
        ' Clears the shared error switch before any check runs. The check functions set it only
        ' while it is 0, so this pass records only its own first failing control.
        g_intErrSW = 0
        'SQL
        strSQL = "select * from S9030_KANRENCHKTBL where " & _
            "S9030_GAMENEXE=? AND " & _
            "S9030_GAMENID=? AND " & _
            "S9030_TEKISTRYMD <=? AND " & _
            "S9030_TEKIENDYMD >=?;"
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = g_objADOCn
        cmd.CommandText = strSQL
        ' Appending "" turns a Nothing argument into an empty string. The Len + 1 size keeps the
        ' parameter size at least 1 even for an empty value.
        cmd.Parameters.Append(cmd.CreateParameter("GAMENEXE", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Len(strGamenEXE) + 1, strGamenEXE & ""))
        cmd.Parameters.Append(cmd.CreateParameter("GAMENID", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Len(strGamenID) + 1, strGamenID & ""))
        ' HANTEIYMD is bound twice because ADO placeholders are positional: the start bound and
        ' the end bound each need their own parameter.
        cmd.Parameters.Append(cmd.CreateParameter("TEKISTRYMD", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Len(HANTEIYMD) + 1, HANTEIYMD & ""))
        cmd.Parameters.Append(cmd.CreateParameter("TEKIENDYMD", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Len(HANTEIYMD) + 1, HANTEIYMD & ""))
        'Recordset生成
        rs = New ADODB.Recordset
        ' A keyset cursor makes RecordCount return the real row count, which the loop bound below
        ' relies on; a forward-only cursor would report -1.
        rs.Open(cmd, , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' No rule rows means nothing to check, so the function falls through with blnFlg still
        ' True.
        If rs.RecordCount = 0 Then
            '正常
        Else
            ' Runs RecordCount times and advances with MoveNext at the bottom. Leaving through
            ' Exit For keeps blnFlg False for the result handling after the loop.
            For i = 0 To rs.RecordCount - 1
                '=====================================================================
                ' 1)関連チェック項目条件の取得
                '=====================================================================

                '関連チェック項目条件
                If IsDBNull(rs.Fields("S9030_CHKJOUKEN").Value) Then
                    rs.Close()
                    rs = Nothing
                    Return False
                Else
                    strChkJouken = rs.Fields("S9030_CHKJOUKEN").Value
                End If

                '関連チェック対象項目名１
                If IsDBNull(rs.Fields("S9030_CHKITEMNM_1").Value) Then
                    rs.Close()
                    rs = Nothing
                    Return False
                Else
                    strChkItemNM_1 = rs.Fields("S9030_CHKITEMNM_1").Value
                    ' The literal name "SystemDate" makes data 1 today's date as yyyyMMdd instead
                    ' of the table's data column.
                    If strChkItemNM_1 = "SystemDate" Then
                        strChkItemDT_1 = Format(Now(), "yyyyMMdd")
                    Else
                        '関連チェック項目データ１
                        If IsDBNull(rs.Fields("S9030_CHKITEMDT_1").Value) Then
                            strChkItemDT_1 = ""
                        Else
                            strChkItemDT_1 = rs.Fields("S9030_CHKITEMDT_1").Value
                        End If
                    End If
                End If

                '関連チェック対象項目名２
                If IsDBNull(rs.Fields("S9030_CHKITEMNM_2").Value) Then
                    strChkItemNM_2 = ""
                Else
                    strChkItemNM_2 = rs.Fields("S9030_CHKITEMNM_2").Value
                    ' Same "SystemDate" substitution as for item 1, giving today's date as
                    ' yyyyMMdd.
                    If strChkItemNM_2 = "SystemDate" Then
                        strChkItemDT_2 = Format(Now(), "yyyyMMdd")
                    Else
                        '関連チェック項目データ２
                        If IsDBNull(rs.Fields("S9030_CHKITEMDT_2").Value) Then
                            strChkItemDT_2 = ""
                        Else
                            strChkItemDT_2 = rs.Fields("S9030_CHKITEMDT_2").Value
                        End If
                    End If
                End If

                '一覧外チェック区分
                If IsDBNull(rs.Fields("S9030_LISTGRPKBN").Value) Then
                    intListGrpKbn = 0
                Else
                    intListGrpKbn = rs.Fields("S9030_LISTGRPKBN").Value
                End If

                '※常に、関連チェック対象項目名１でチェックを行う。
                '※関連チェック対象項目名２　も条件に追加する（必要があれば）
                Select Case strChkJouken
                    ' Code "01" fails when item 1 is empty (see
                    ' gMELVEDEX_GamenExec_Kanren_01_Check below).
                    Case "01"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_01_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        ' Stops at the first failing rule, so at most one control per pass is
                        ' painted and recorded.
                        If blnFlg = False Then
                            Exit For
                        End If

                    ' Code "02" is the reverse of "01": it fails when item 1 holds a value.
                    Case "02"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_02_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If
                    ' Receives the same eight arguments as every other code, so a new code can be
                    ' added by copying one Case block.
                    Case "11"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_11_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If

                    Case "12"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_12_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)

                        If blnFlg = False Then
                            Exit For
                        End If
                    Case "21"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_21_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)

                        If blnFlg = False Then
                            Exit For
                        End If
                    Case "22"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_22_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If
                    Case "23"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_23_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If
                    Case "24"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_24_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If

                    Case "31"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_31_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If

                    Case "32"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_32_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If

                    Case "41"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_41_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If

                    Case "42"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_42_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If

                    Case "51"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_51_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If

                    Case "52"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_52_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If

                    Case "61"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_61_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If

                    Case "62"
                        blnFlg = gMELVEDEX_GamenExec_Kanren_62_Check(ctlGamen, _
                                                                strGamenEXE, _
                                                                strGamenID, _
                                                                strChkItemNM_1, _
                                                                strChkItemDT_1, _
                                                                strChkItemNM_2, _
                                                                strChkItemDT_2, _
                                                                intListGrpKbn)
                        If blnFlg = False Then
                            Exit For
                        End If
                End Select

                ' Must remain the last step of each pass. Without it, every pass would re-read the
                ' first row RecordCount times.
                rs.MoveNext()
            Next
        End If

        ' Reached both after the full loop and after an Exit For, so the recordset is closed on
        ' every normal path.
        rs.Close()
        rs = Nothing

        ' The tab is only focused when a check actually recorded a control (g_intErrSW = 1).
        ' Failures from null rule columns return False without that step.
        If blnFlg = False Then
            If g_intErrSW = 1 Then
                ' Given the control recorded by the first failing check; it is expected to supply
                ' the containing tab page through objCtrl.
                Call gMELVEDEX_GamenExec_SetTabFocus(g_objErrItemNM, objCtrl)
                If objCtrl Is Nothing Then
                Else
                    ' Finds the control named like objCtrl anywhere on the screen and casts its
                    ' parent to TabControl. It then makes objCtrl the selected tab. If nothing is
                    ' found, or the parent is not a TabControl, the error handler returns False,
                    ' which is the same result.
                    CType(ctlGamen.Controls.Find(objCtrl.name, True)(0).Parent, TabControl).SelectedTab = objCtrl
                End If
            End If
            Return False
        Else
            Return True
        End If

        Exit Function
' Errors report the same False as a failed rule, so a caller cannot tell the two apart.
gMELVEDEX_GamenExec_Kanren_Check_Err:
        Return False
    End Function

    '******************************************************************************
    '機能：項目関連チェック
    '引数：  ctlGamen = コントロール
    '   ：  strGamenEXE = 画面EXE名
    '   ：  strGamenID = 画面ID
    '   ：  strChkItemNM_1 = 対象項目名1
    '   ：  strChkItemDT_1 = 対象項目データ1
    '   ：  strChkItemNM_2 =　対象項目名2
    '   ：  strChkItemDT_2 = 対象項目データ2
    '   ：  intListGrpKbn = 一覧外チェック
    '戻値： True - 正常  False - ｴﾗｰ
    '******************************************************************************
    Public Function gMELVEDEX_GamenExec_Kanren_01_Check(ByVal ctlGamen As Object, _
                                          ByVal strGamenEXE As String, _
                                          ByVal strGamenID As String, _
                                          ByVal strChkItemNM_1 As String, _
                                          ByVal strChkItemDT_1 As String, _
                                          ByVal strChkItemNM_2 As String, _
                                          ByVal strChkItemDT_2 As String, _
                                          ByVal intListGrpKbn As Integer _
                                          ) As Boolean
        ' Index into ScreenItems for item 1, filled by the name search below.
        Dim intChkItemID As Integer '対象項目配列位置
        Dim blnFlg As Boolean
        Dim strItemContl As String
        Dim objItem As Control
        Dim objCtrl As Object = Nothing
        ' A failed cast, a missing control or a bad index all land in the handler and return False
        ' without marking any control.
        On Error GoTo gMELVEDEX_GamenExec_Kanren_01_Check_Err

        '=====================================================================
        ' 1)エラーアイテム名が存在する場合
        '      エラーデータを表示し処理終了
        '=====================================================================

        '該当アイテム検索 - strChkItemNM_1
        blnFlg = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intChkItemID)

        ' The True argument searches nested containers such as tab pages, and (0) takes the first
        ' match. When no control matches, indexing throws, and the handler returns False.
        objItem = ctlGamen.Controls.Find(ScreenItems(intChkItemID).strGamenItemNM, True)(0)

        ' The control kind code selects which emptiness test applies below. A kind not listed
        ' passes unchecked.
        strItemContl = ScreenItems(intChkItemID).strItemContl

        ' Rule "01": item 1 must be filled. For example, a text box with Text "" has length 0, so
        ' it is painted magenta and False is returned.
        Select Case strItemContl
            Case "01" 'テキスト
                ' The cast assumes kind "01" is a TextBox. Any other control type throws, and the
                ' handler returns False.
                If Len(CType(objItem, TextBox).Text) = 0 Then
                    CType(objItem, TextBox).ForeColor = Color.Black
                    CType(objItem, TextBox).BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If
            Case "02" '選択
                ' Kind "02" is treated as a ComboBox; its Text is empty when nothing is selected
                ' or typed.
                If Len(CType(objItem, ComboBox).Text) = 0 Then
                    CType(objItem, ComboBox).ForeColor = Color.Black
                    CType(objItem, ComboBox).BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If
            ' Check boxes are never tested here, so kind "03" always passes rule "01".
            Case "03" 'チェックボックス
            Case "04" '年月入力
                ' An empty masked date field shows one of these three placeholder texts. Matching
                ' any of them means nothing was typed. A single typed digit makes the text differ
                ' from all three, so the field passes.
                If objItem.Text = "__ __年__月__日" Or _
                    objItem.Text = "__ __年__月" Or _
                    objItem.Text = "__ __年__月 __" Then
                    objItem.ForeColor = Color.Black
                    objItem.BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If
            Case "05" '郵便番号
                ' The same placeholder test for postal code fields, using the two mask layouts.
                If objItem.Text = "__-__-____" Or _
                    objItem.Text = "〒___-____" Then
                    objItem.ForeColor = Color.Black
                    objItem.BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If

            Case "06" 'LisitView のチェック
                ' Uses the plain Control Text, with no cast, so any control type configured as
                ' kind "06" can be tested.
                If Len(objItem.Text) = 0 Then
                    objItem.ForeColor = Color.Black
                    objItem.BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If
        End Select

        '=====================================================================
        ' 6)正常
        '=====================================================================
        Return True
        Exit Function
' Errors return the same False as an empty item, but mark no control.
gMELVEDEX_GamenExec_Kanren_01_Check_Err:
        Return False
    End Function

    '******************************************************************************
    '機能：項目関連チェック
    '引数：  ctlGamen = コントロール
    '   ：  strGamenEXE = 画面EXE名
    '   ：  strGamenID = 画面ID
    '   ：  strChkItemNM_1 = 対象項目名1
    '   ：  strChkItemDT_1 = 対象項目データ1
    '   ：  strChkItemNM_2 =　対象項目名2
    '   ：  strChkItemDT_2 = 対象項目データ2
    '   ：  intListGrpKbn = 一覧外チェック
    '戻値：True - 正常  False - ｴﾗｰ
    '******************************************************************************
    Public Function gMELVEDEX_GamenExec_Kanren_02_Check(ByVal ctlGamen As Object, _
                                          ByVal strGamenEXE As String, _
                                          ByVal strGamenID As String, _
                                          ByVal strChkItemNM_1 As String, _
                                          ByVal strChkItemDT_1 As String, _
                                          ByVal strChkItemNM_2 As String, _
                                          ByVal strChkItemDT_2 As String, _
                                          ByVal intListGrpKbn As Integer _
                                          ) As Boolean
        ' Index into ScreenItems for item 1, filled by the name search below.
        Dim intChkItemID As Integer '対象項目配列位置
        Dim blnFlg As Boolean
        Dim strItemContl As String
        Dim objItem As Control
        Dim objCtrl As Object = Nothing
        ' Same error route as rule "01": any runtime error returns False with no control marked.
        On Error GoTo gMELVEDEX_GamenExec_Kanren_02_Check_Err
        '=====================================================================
        ' 1)エラーアイテム名が存在する場合
        '      エラーデータを表示し処理終了
        '=====================================================================

        '該当アイテム検索 - strChkItemNM_1
        blnFlg = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intChkItemID)

        ' Searches nested containers and takes the first match; no match throws into the handler.
        objItem = ctlGamen.Controls.Find(ScreenItems(intChkItemID).strGamenItemNM, True)(0)

        strItemContl = ScreenItems(intChkItemID).strItemContl

        ' Rule "02" inverts rule "01": item 1 must be empty, so any content fails. For example, a
        ' text box holding "A" has length 1, so it is painted magenta and False is returned.
        Select Case strItemContl
            Case "01" 'テキスト
                ' Assumes kind "01" is a TextBox, as in rule "01"; another type throws into the
                ' handler.
                If Len(CType(objItem, TextBox).Text) > 0 Then
                    CType(objItem, TextBox).ForeColor = Color.Black
                    CType(objItem, TextBox).BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If
            Case "02" '選択
                If Len(CType(objItem, ComboBox).Text) > 0 Then
                    CType(objItem, ComboBox).ForeColor = Color.Black
                    CType(objItem, ComboBox).BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If
            ' Check boxes pass rule "02" unchecked, just as they pass rule "01".
            Case "03" 'チェックボックス
            Case "04" '年月入力
                ' Passes only when the text equals one of the three blank mask layouts. For
                ' example, "__ __年__月" passes, while any typed digit changes the text and fails.
                If objItem.Text <> "__ __年__月__日" And _
                    objItem.Text <> "__ __年__月" And _
                    objItem.Text <> "__ __年__月 __" Then
                    objItem.ForeColor = Color.Black
                    objItem.BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If
            Case "05" '郵便番号
                ' A postal field passes only when it shows one of the two blank masks; any entered
                ' digit fails it.
                If objItem.Text <> "__-__-____" And _
                    objItem.Text <> "〒___-____" Then
                    objItem.ForeColor = Color.Black
                    objItem.BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If

            Case "06" 'LisitView のチェック
                ' For kind "06", any Text at all counts as a value and fails the rule.
                If Len(objItem.Text) > 0 Then
                    objItem.ForeColor = Color.Black
                    objItem.BackColor = Color.Magenta
                    ''''エラーデータ保留''''                    
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = objItem
                    End If
                    Return False
                End If
        End Select

        '=====================================================================
        ' 6)正常
        '=====================================================================
        Return True
        Exit Function
' Errors return False, the same as a filled item, without marking any control.
gMELVEDEX_GamenExec_Kanren_02_Check_Err:
        Return False
    End Function
End Module
