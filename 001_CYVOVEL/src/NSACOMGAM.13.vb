' Moves one screen's data between Windows Forms controls and the tab-separated text column
' S1000_DBDATA of S1000_DBDATATBL. The layout rows of S9110_CSVOUTSEQTBL, read through g_objADOCn
' and ordered by S9110_SUBGAMENID then S9110_OUTSEQ, decide which control fills which field. A
' layout row of kind "0" is tied to a control in two steps: gMELVEDEX_AryS9020_GamenItemNm_Serch
' finds its item name in the shared ScreenItems list, then the form's controls are searched by
' that name. gMELVEDEX_UpdGamenSet loads record g_dblAutoNo into the controls, and
' gMELVEDEX_DBDataTbl_Create reads them back into a record plus five summary values, which it
' hands to gMELVEDEX_DBDataTbl_Update or gMELVEDEX_DBDataTbl_Insert. The writers and
' gMELVEDEX_DBDataTbl_Haita_Update each run one statement in their own transaction on
' g_objADODtCn. Option Strict Off lets the form be passed as Object and lets a Control be narrowed
' to TextBox, ComboBox or Label by plain assignment.
Option Strict Off
Option Explicit On

Partial Module NSACOMGAM

    ''' <summary>
    ''' Fills the form's controls from record g_dblAutoNo. The record text is split on tabs, and
    ''' each kind "0" layout row copies field S9110_OUTSEQ - 1 into its control. It returns False
    ''' with intErrCode -1 when the record is missing, or with the runtime error number when
    ''' anything else fails. Controls already set before a failure keep their new values.
    ''' </summary>
    Public Function gMELVEDEX_UpdGamenSet(ByVal ctlGamen As Object, _
                                   ByVal strGamenEXE As String, _
                                   ByVal strGamenID As String, _
                            ByRef intErrCode As Integer, _
                            ByRef strErrMsg As String) As Boolean
        '------------------------------------------------------------------------------------
        '   返り値      :正常終了:True   異常終了:False
        '   機能説明    :入力データテーブルのデータを画面項目に設定する
        '------------------------------------------------------------------------------------
        '===VARIABLE SET=====================================================================
        Dim dsSQL As String                 'SQL文
        Dim rds As ADODB.Recordset          'ADOレコードセット
        Dim intLoop As Integer
        '----CSV項目順設定テーブル-----------------------------------------------------------
        Dim strDBdata() As String           'ＤＢ用データ
        Dim strGamenItemNm As String        '画面項目名
        Dim strItemContl As String          '項目タイプコード
        '-------------------------------------------------------------------------------------
        Dim aryIndex As Integer
        Dim ctlControl As Control
        ctlControl = Nothing

        On Error GoTo ErrorHandler
        
        ' Outputs start at 0 and empty so the caller sees them cleared on success.
        intErrCode = 0 : strErrMsg = ""
        '------------------------------------------------------------------------------------
        '   呼び出すグループデータテーブルよりDBDATAの取得1
        '------------------------------------------------------------------------------------
        dsSQL = "select S1000_DBDATA from S1000_DBDATATBL where S1000_AUTONO=" & g_dblAutoNo & " "
        ' The record is read on the data connection g_objADODtCn, while the layout below comes
        ' from g_objADOCn. g_dblAutoNo is joined in as a number, so no quotes surround it.
        rds = New ADODB.Recordset
        'SQL文実行
        rds.Open(dsSQL, g_objADODtCn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' A keyset cursor is opened so RecordCount holds the real row count; ADO reports -1 for a
        ' forward-only cursor. Both this test and the count-driven loop below rely on it.
        If rds.RecordCount = 0 Then
            'エラー
            intErrCode = -1 : strErrMsg = "呼び出す入力データテーブルに該当レコードが存在しません。　主キー項目(AutoNo)='" & g_dblAutoNo & "' "
            gMELVEDEX_UpdGamenSet = False
            ' The recordset is closed before the early exit so it is not left open.
            rds.Close() : rds = Nothing
            Exit Function
        End If
        ' The record is tab-separated and, as built by gMELVEDEX_DBDataTbl_Create, ends with a tab. So
        ' "A<TAB>B<TAB>" splits into {"A","B",""} with UBound 2, one more slot than there are
        ' fields.
        strDBdata = Split(rds.Fields("S1000_DBDATA").Value, Chr(9))
        ' Only the split array is kept. The recordset is closed at once because the same variable
        ' is reused for the layout query.
        rds.Close() : rds = Nothing
        '------------------------------------------------------------------------------------
        '   CSV項目順設定テーブルよりの項目順取得
        '   ⇒SQL文(SELECT)定義
        '------------------------------------------------------------------------------------
        dsSQL = "select * from S9110_CSVOUTSEQTBL" & " where S9110_GAMENEXE='" & _
                                               strGamenEXE & "'" & " AND S9110_GAMENID='" & _
                                               strGamenID & "' " & _
                                               " ORDER BY S9110_SUBGAMENID, S9110_OUTSEQ "
        '        ⇒レコードセットオブジェクト生成
        rds = New ADODB.Recordset
        'SQL文実行
        rds.Open(dsSQL, g_objADOCn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' An empty layout leaves every control untouched and the function still returns True.
        If rds.RecordCount <> 0 Then
            'レコードの個数分繰返し
            For intLoop = 0 To rds.RecordCount - 1
                'S9110_DBSETKBN    :1:固定値設定
                '                  :0:項目をセット
                If rds.Fields("S9110_DBSETKBN").Value = "0" Then
                    '項目名一致の画面項目インデックス取得
                    If gMELVEDEX_AryS9020_GamenItemNm_Serch(rds.Fields("S9110_GAMENITEMNM").Value, aryIndex) = False Then
                        ' End stops the whole application at once, so this function neither
                        ' returns nor reaches its Close calls.
                        MsgBox("画面項目テーブル(S9020_GAMENITEMTBL）に指定の項目名（" & rds.Fields("S9110_GAMENITEMNM").Value & "）が存在しません。" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
                        End
                    End If
                    '画面項目の設定
                    ctlControl = ctlGamen.Controls.Find(ScreenItems(aryIndex).strGamenItemNm, True)(0)

                    '----------------------------------------------------------------------------------------------------------------
                    '項目タイプを判断する
                    strItemContl = ScreenItems(aryIndex).strItemContl
                    ' The control is searched by name through the whole control tree of the form.
                    ' If none has that name, indexing (0) into the empty result raises an error
                    ' that lands in ErrorHandler. Type codes 01 to 06 are copied; any other code
                    ' leaves the control unchanged.
                    Select Case strItemContl
                        Case "01"   'テキスト項目タイプ判断
                            ' OUTSEQ is 1-based and the array is 0-based. Example: stored
                            ' "A<TAB>B<TAB>" splits to UBound 2. OUTSEQ 1 gives "A", and OUTSEQ 3
                            ' gives the trailing empty string and clears the control. OUTSEQ 4
                            ' fails the test, so that control keeps its old text. The index is
                            ' right only when OUTSEQ - 1 equals the field's position in the record
                            ' built by gMELVEDEX_DBDataTbl_Create.
                            If rds.Fields("S9110_OUTSEQ").Value - 1 <= UBound(strDBdata) Then
                                ' Under Option Strict Off this assignment is a runtime cast. If
                                ' the found control is not a TextBox, an InvalidCastException
                                ' jumps to ErrorHandler.
                                Dim ctrl As TextBox = (ctlControl)
                                ctrl.Text = strDBdata(rds.Fields("S9110_OUTSEQ").Value - 1)
                            End If
                        Case "02"   'コンボボックス項目タイプ判断
                            If rds.Fields("S9110_OUTSEQ").Value - 1 <= UBound(strDBdata) Then
                                Dim ctrl As ComboBox = (ctlControl)
                                ctrl.Text = strDBdata(rds.Fields("S9110_OUTSEQ").Value - 1)
                            End If
                        Case "03"   'ラベル項目タイプ判断
                            If rds.Fields("S9110_OUTSEQ").Value - 1 <= UBound(strDBdata) Then
                                Dim ctrl As Label = (ctlControl)
                                ctrl.Text = strDBdata(rds.Fields("S9110_OUTSEQ").Value - 1)
                            End If
                        Case "04"   'チェックボックス項目タイプ判断
                            If rds.Fields("S9110_OUTSEQ").Value - 1 <= UBound(strDBdata) Then
                                ' Types 04 to 06 set Text through the base Control type, so no
                                ' cast is made and any kind of control is accepted.
                                ctlControl.Text = strDBdata(rds.Fields("S9110_OUTSEQ").Value - 1)
                            End If
                        Case "05"   'YMDボックス項目タイプ判断
                            If rds.Fields("S9110_OUTSEQ").Value - 1 <= UBound(strDBdata) Then
                                ctlControl.Text = strDBdata(rds.Fields("S9110_OUTSEQ").Value - 1)
                            End If
                        Case "06"   '年月ボックス項目タイプ判断
                            If rds.Fields("S9110_OUTSEQ").Value - 1 <= UBound(strDBdata) Then
                                ctlControl.Text = strDBdata(rds.Fields("S9110_OUTSEQ").Value - 1)
                            End If
                        Case Else   '診療報酬とかはセットしない
                    End Select
                End If
                ' MoveNext runs for every row, including rows of other kinds, so the cursor stays
                ' in step with intLoop over RecordCount rows.
                rds.MoveNext()  'レコードの移動
            Next
        End If
        rds.Close() : rds = Nothing
        ' True means every layout row was walked; it does not tell how many controls were actually
        ' set.
        gMELVEDEX_UpdGamenSet = True
        Exit Function

ErrorHandler:
        ' intErrCode takes the runtime error number, so -1 appears only for the missing record.
        intErrCode = Err.Number
        ' When a recordset is open, the message names the item of the layout row current when the error occurred.
        If Not rds Is Nothing AndAlso rds.State = ADODB.ObjectStateEnum.adStateOpen Then
            strErrMsg = "指定の項目名（" & rds.Fields("S9110_GAMENITEMNM").Value & "）でエラーが発生しました。" & Chr(13) & Chr(10) & Err.Description
        Else
            strErrMsg = Err.Description
        End If
        gMELVEDEX_UpdGamenSet = False
        Exit Function
    End Function
    ''' <summary>
    ''' Builds a tab-separated record from the screen in layout order, picks up to five summary
    ''' values, then writes it with gMELVEDEX_DBDataTbl_Update or gMELVEDEX_DBDataTbl_Insert. A failed write
    ''' is only shown in a message box; the function still returns True.
    ''' </summary>
    Public Function gMELVEDEX_DBDataTbl_Create(ByVal ctlGamen As Object, _
                                   ByVal strGamenEXE As String, _
                                   ByVal strGamenID As String, _
                            ByRef intErrCode As Integer, _
                            ByRef strErrMsg As String) As Boolean
        '------------------------------------------------------------------------------------
        '   返り値      :正常終了:True   異常終了:False
        '   機能説明    :画面項目から入力データテーブルへの追加・更新処理
        '------------------------------------------------------------------------------------
        '===VARIABLE SET=====================================================================
        Dim dsSQL As String                 'SQL文
        ' Two recordset variables are used so the error handler can close whichever one is open.
        Dim rds As ADODB.Recordset          'ADOレコードセット
        Dim rdsCSVOSeq As ADODB.Recordset   'ADOレコードセット
        Dim intLoop As Integer
        Dim strItemTxt As String = ""
        '----CSV項目順設定テーブル-----------------------------------------------------------
        Dim strGamenItemNm As String        '画面項目名
        Dim strItemContl As String          '項目タイプコード
        '----S1000_DBDATATBL-----------------------------------------------------------------
        Dim strCreDate As String            '最終データ更新日時
        ' The five summary values stay empty unless a layout row or the 99999 step below fills
        ' them. The writers cut each one to 20 characters.
        Dim strVIEWOUTSEQDT_1 As String = ""     '画面OUTSEQ(Seqshu照会NO)
        Dim strVIEWOUTSEQDT_2 As String = ""     '画面OUTSEQ(Seqshu照会NO)
        Dim strVIEWOUTSEQDT_3 As String = ""     '画面OUTSEQ(Seqshu照会NO)
        Dim strVIEWOUTSEQDT_4 As String = ""     '画面OUTSEQ(Seqshu照会NO)
        Dim strVIEWOUTSEQDT_5 As String = ""     '画面OUTSEQ(Seqshu照会NO)
        Dim strDBDATA As String             'DBデータ
        '----S9040_GEAMENSETTBL--------------------------------------------------------------
        Dim strTREEVIEWSET As String = ""        '登録コントロール名
        ' OUTSEQ numbers read from the S9040 row. Each one selects which layout row's text goes
        ' into the summary value with the same suffix.
        Dim intGAMENSET_1 As Integer        '登録コントロールCSV出力順_1
        Dim intGAMENSET_2 As Integer        '登録コントロールCSV出力順_2
        Dim intGAMENSET_3 As Integer        '登録コントロールCSV出力順_3
        Dim intGAMENSET_4 As Integer        '登録コントロールCSV出力順_4
        Dim intGAMENSET_5 As Integer        '登録コントロールCSV出力順_5
        '-------------------------------------------------------------------------------------
        Dim aryIndex As Integer
        Dim ctlControl As Control
        ctlControl = Nothing

        ' Any runtime error, including a failed cast or a missing control, jumps to ErrorHandler,
        ' which returns False with the error number and text.
        On Error GoTo ErrorHandler
        '------------------------------------------------------------------------------------
        '   初期処理
        '------------------------------------------------------------------------------------
        intErrCode = 0 : strErrMsg = ""
        '------------------------------------------------------------------------------------
        '   登録又は更新用にTREEVIEW設定テーブルの表示管理コントロールのOUTSEQを取得する
        '------------------------------------------------------------------------------------
        '   ⇒SQL文(SELECT)定義
        dsSQL = "SELECT * FROM S9040_TREEVIEWTBL "
        ' Only the first character of g_strUserID is compared with S9040_USERKBN. The screen EXE
        ' and ID are placed inside single quotes exactly as given.
        dsSQL = dsSQL & "WHERE S9040_USERKBN='" & Mid(g_strUserID, 1, 1) & "' "
        dsSQL = dsSQL & "AND S9040_GAMENEXE='" & strGamenEXE & "' "
        dsSQL = dsSQL & "AND S9040_GAMENID='" & strGamenID & "'"
        '        ⇒レコードセットオブジェクト生成
        rds = New ADODB.Recordset
        'SQL文実行
        rds.Open(dsSQL, g_objADOCn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' Only the row the cursor is on first is used. The query has no ORDER BY, so when several
        ' rows match, the database decides which row that is.
        If rds.RecordCount <> 0 Then
            ' S9040_GAMENINF is the text later copied into the summary slot whose number is 99999.
            strTREEVIEWSET = rds.Fields("S9040_GAMENINF").Value
            intGAMENSET_1 = rds.Fields("S9040_VIEWOUTSEQ_1").Value
            intGAMENSET_2 = rds.Fields("S9040_VIEWOUTSEQ_2").Value
            intGAMENSET_3 = rds.Fields("S9040_VIEWOUTSEQ_3").Value
            intGAMENSET_4 = rds.Fields("S9040_VIEWOUTSEQ_4").Value
            intGAMENSET_5 = rds.Fields("S9040_VIEWOUTSEQ_5").Value
        Else
            '該当のデータがない場合、INITIALIZE
            strTREEVIEWSET = ""
            ' With no S9040 row, all five numbers are 0. A summary slot is then filled only by a
            ' layout row with OUTSEQ 0, and the 99999 step never fires.
            intGAMENSET_1 = 0
            intGAMENSET_2 = 0
            intGAMENSET_3 = 0
            intGAMENSET_4 = 0
            intGAMENSET_5 = 0
        End If
        rds.Close() : rds = Nothing
        '画面項目の取得と設定を行う
        '------------------------------------------------------------------------------------
        '   CSV項目順設定テーブルよりの項目順取得
        '   ⇒SQL文(SELECT)定義
        '------------------------------------------------------------------------------------
        dsSQL = "select * from S9110_CSVOUTSEQTBL" & " where S9110_GAMENEXE='" & _
                                               strGamenEXE & "'" & " AND S9110_GAMENID='" & _
                                               strGamenID & "' " & _
                                               " ORDER BY S9110_SUBGAMENID, S9110_OUTSEQ "
        '        ⇒レコードセットオブジェクト生成
        rdsCSVOSeq = New ADODB.Recordset
        'SQL文実行
        rdsCSVOSeq.Open(dsSQL, g_objADOCn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

        '------------------------------------------------------------------------------------
        '   データテーブルの更新
        '------------------------------------------------------------------------------------
        strCreDate = Format(Now, "yyyy/MM/dd HH:mm:ss")
        ' The record is built by appending. Every field added below ends with a tab, so a
        ' non-empty record always ends with a tab.
        strDBDATA = ""
        ' With no layout rows the record stays empty, and an empty record is still written.
        If rdsCSVOSeq.RecordCount <> 0 Then
            'レコードの個数分繰返し
            For intLoop = 0 To rdsCSVOSeq.RecordCount - 1
                'S9110_DBSETKBN    :1:固定値設定
                '                  :0:項目をセット
                If rdsCSVOSeq.Fields("S9110_DBSETKBN").Value = "0" Then
                    '項目名一致の画面項目インデックス取得
                    If gMELVEDEX_AryS9020_GamenItemNm_Serch(rdsCSVOSeq.Fields("S9110_GAMENITEMNM").Value, aryIndex) = False Then
                        ' As in the load path, End stops the program, so nothing is written for
                        ' this screen.
                        MsgBox("画面項目テーブル(S9020_GAMENITEMTBL）に指定の項目名（" & rdsCSVOSeq.Fields("S9110_GAMENITEMNM").Value & "）が存在しません。" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
                        End
                    End If
                    '画面項目の設定
                    ctlControl = ctlGamen.Controls.Find(ScreenItems(aryIndex).strGamenItemNm, True)(0)
                    '項目タイプを判断する
                    strItemContl = ScreenItems(aryIndex).strItemContl
                    ' Each known type appends the control's text and a tab, one field per row. An
                    ' unknown code appends nothing, so later fields move one position left in the
                    ' record. It also clears strItemTxt, so a summary slot matching that row gets
                    ' an empty string.
                    Select Case strItemContl
                        Case "01"   'テキスト項目タイプ判断
                            ' This narrowing cast fails at run time if the control's type doesn't
                            ' match the code, and the error goes to ErrorHandler.
                            Dim ctrl As TextBox = (ctlControl)
                            strItemTxt = ctrl.text
                            strDBDATA = strDBDATA & strItemTxt & vbTab
                        Case "02"   'コンボボックス項目タイプ判断
                            Dim ctrl As ComboBox = (ctlControl)
                            strItemTxt = ctrl.text
                            strDBDATA = strDBDATA & strItemTxt & vbTab
                        Case "03"   'ラベル項目タイプ判断
                            Dim ctrl As Label = (ctlControl)
                            strItemTxt = ctrl.text
                            strDBDATA = strDBDATA & strItemTxt & vbTab
                        Case "04"   'チェックボックス項目タイプ判断
                            strItemTxt = ctlControl.Text
                            strDBDATA = strDBDATA & strItemTxt & vbTab
                        Case "05"   'YMDボックス項目タイプ判断
                            strItemTxt = ctlControl.Text
                            strDBDATA = strDBDATA & strItemTxt & vbTab
                        Case "06"   '年月ボックス項目タイプ判断
                            strItemTxt = ctlControl.Text
                            strDBDATA = strDBDATA & strItemTxt & vbTab
                        Case Else   '診療報酬とかはセットしない
                            strItemTxt = ""
                    End Select
                    '------------------------------------------------------------------------------------
                    '   TREEVIEW設定テーブルのOUTSEQをCSV即的出力順の対応項目の取得
                    '------------------------------------------------------------------------------------
                    If intGAMENSET_1 = 99999 Then
                        ' The Else chain gives strTREEVIEWSET only to the first of the five
                        ' numbers, checked in order 1 to 5, that equals 99999. This step repeats
                        ' for every kind "0" row and assigns the same text each time.
                        strVIEWOUTSEQDT_1 = strTREEVIEWSET
                    Else
                        If intGAMENSET_2 = 99999 Then
                            strVIEWOUTSEQDT_2 = strTREEVIEWSET
                        Else
                            If intGAMENSET_3 = 99999 Then
                                strVIEWOUTSEQDT_3 = strTREEVIEWSET
                            Else
                                If intGAMENSET_4 = 99999 Then
                                    strVIEWOUTSEQDT_4 = strTREEVIEWSET
                                Else
                                    If intGAMENSET_5 = 99999 Then
                                        strVIEWOUTSEQDT_5 = strTREEVIEWSET
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' The current row's text then goes to the first slot whose number equals the
                    ' row's OUTSEQ, so each row fills at most one slot. Example: with numbers (2,
                    ' 5, 0, 0, 0), a row with OUTSEQ 5 and text "ABC" sets strVIEWOUTSEQDT_2 =
                    ' "ABC". If slots 1 and 2 both held 5, only slot 1 would get it. Kind "1" rows
                    ' never reach this step, so fixed values never feed a summary.
                    If intGAMENSET_1 = rdsCSVOSeq.Fields("S9110_OUTSEQ").Value Then
                        strVIEWOUTSEQDT_1 = strItemTxt
                    Else
                        If intGAMENSET_2 = rdsCSVOSeq.Fields("S9110_OUTSEQ").Value Then
                            strVIEWOUTSEQDT_2 = strItemTxt
                        Else
                            If intGAMENSET_3 = rdsCSVOSeq.Fields("S9110_OUTSEQ").Value Then
                                strVIEWOUTSEQDT_3 = strItemTxt
                            Else
                                If intGAMENSET_4 = rdsCSVOSeq.Fields("S9110_OUTSEQ").Value Then
                                    strVIEWOUTSEQDT_4 = strItemTxt
                                Else
                                    If intGAMENSET_5 = rdsCSVOSeq.Fields("S9110_OUTSEQ").Value Then
                                        strVIEWOUTSEQDT_5 = strItemTxt
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                'S9110_DBSETKBN    :1:固定値設定
                '                  :0:項目をセット
                If rdsCSVOSeq.Fields("S9110_DBSETKBN").Value = "1" Then
                    ' Kind "1" rows add S9110_FIXVALUE as a field, or an empty field when the
                    ' column is NULL. Either way the row takes exactly one position in the record.
                    If IsDBNull(rdsCSVOSeq.Fields("S9110_FIXVALUE").Value) Then
                        strItemTxt = ""
                        strDBDATA = strDBDATA & strItemTxt & Chr(9)     '固定値が設定されていない場合、空白をDBDATAに設定し
                    Else
                        strItemTxt = rdsCSVOSeq.Fields("S9110_FIXVALUE").Value
                        strDBDATA = strDBDATA & strItemTxt & Chr(9)     'TAB区切
                    End If
                End If
                'S9110_DBSETKBN    :2:プログラムNo設定
                If rdsCSVOSeq.Fields("S9110_DBSETKBN").Value = "2" Then
                End If
                '次のレコードへ
                rdsCSVOSeq.MoveNext()
            Next

        End If
        ' Kind "2" rows and rows of any other kind add no field to the record.
        rdsCSVOSeq.Close() : rdsCSVOSeq = Nothing
        ' g_strUpdKBN "1" selects gMELVEDEX_DBDataTbl_Update; any other value, including empty, selects
        ' gMELVEDEX_DBDataTbl_Insert.
        If g_strUpdKBN = "1" Then  '新規追加モードの場合は追加新規とする。
            ' The update targets row g_dblAutoNo, the same key gMELVEDEX_UpdGamenSet loads. A
            ' False result only shows a warning, and intErrCode and strErrMsg keep the writer's
            ' values.
            If gMELVEDEX_DBDataTbl_Update(g_dblAutoNo, _
                                                       g_strUserID, _
                                                       strGamenEXE, _
                                                       strGamenID, _
                                                       strCreDate, _
                                                       strVIEWOUTSEQDT_1, _
                                                       strVIEWOUTSEQDT_2, _
                                                       strVIEWOUTSEQDT_3, _
                                                       strVIEWOUTSEQDT_4, _
                                                       strVIEWOUTSEQDT_5, _
                                                       strDBDATA, _
                                                       intErrCode, _
                                                       strErrMsg) = False Then
                'データベースエラーの場合画面終了
                MsgBox("入力データテーブルへの更新処理でエラーが発生しました。" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                        " Code=" & intErrCode & Chr(13) & Chr(10) & _
                        " Reason=" & strErrMsg & Chr(13) & Chr(10), _
                            MsgBoxStyle.Exclamation, "障害者総合支援エントリー機能")
            End If
        Else
            ' Insert failures are handled the same way: a warning box, with the writer's code and
            ' message left in intErrCode and strErrMsg.
            If gMELVEDEX_DBDataTbl_Insert(g_dblAutoNo, _
                                                 g_strUserID, _
                                                 strGamenEXE, _
                                                 strGamenID, _
                                                 strCreDate, _
                                                 strVIEWOUTSEQDT_1, _
                                                 strVIEWOUTSEQDT_2, _
                                                 strVIEWOUTSEQDT_3, _
                                                 strVIEWOUTSEQDT_4, _
                                                 strVIEWOUTSEQDT_5, _
                                                 strDBDATA, _
                                                 intErrCode, _
                                                 strErrMsg) = False Then
                'データベースエラーの場合画面終了
                MsgBox("入力データテーブルへの追加処理でエラーが発生しました。" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                        " Code=" & intErrCode & Chr(13) & Chr(10) & _
                        " Reason=" & strErrMsg & Chr(13) & Chr(10), _
                            MsgBoxStyle.Exclamation, "障害者総合支援エントリー機能")
            End If
        End If
        ' When the write failed, the nonzero intErrCode is the only sign of it left for the
        ' caller.
        gMELVEDEX_DBDataTbl_Create = True
        Exit Function

' Either recordset may be open, depending on which query failed. rds is set to Nothing after the
' first query, so each is tested for Nothing and open state before Close.
ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        If Not rds Is Nothing AndAlso rds.State = ADODB.ObjectStateEnum.adStateOpen Then rds.Close()
        If Not rdsCSVOSeq Is Nothing AndAlso rdsCSVOSeq.State = ADODB.ObjectStateEnum.adStateOpen Then rdsCSVOSeq.Close()
        gMELVEDEX_DBDataTbl_Create = False
        Exit Function
    End Function
    ''' <summary>
    ''' Scans ScreenItems in order for the first entry whose name equals the argument. On a match it
    ''' stores the index in intAreyIndex and returns True. With no match or an empty list it returns
    ''' the default False and leaves intAreyIndex as passed in. Duplicate names resolve to the
    ''' lowest index.
    ''' </summary>
    Public Function gMELVEDEX_AryS9020_GamenItemNm_Serch(ByVal strGamenItemNm As String, _
                                         ByRef intAreyIndex As Integer) As Boolean
        '------------------------------------------------------------------------------------
        '   返り値      :Boolean
        '   機能説明    :画面項目テーブルに該当するものがあるかをチェックする
        '------------------------------------------------------------------------------------
        Dim intLoop As Integer

        ' For an empty list Count - 1 is -1, so the loop body never runs.
        For intLoop = 0 To ScreenItems.Count - 1
            If strGamenItemNm = ScreenItems(intLoop).strGamenItemNM Then
                intAreyIndex = intLoop
                '正常
                gMELVEDEX_AryS9020_GamenItemNm_Serch = True
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Inserts one S1000_DBDATATBL row inside a transaction on g_objADODtCn: it commits on success,
    ''' and on any error it rolls back and returns False. Flag columns get fixed starting values,
    ''' the five summaries are cut to 20 characters, and strCreDate fills both the create date and
    ''' the system update date.
    ''' </summary>
    Public Function gMELVEDEX_DBDataTbl_Insert(ByVal dblAutoNo As Double, _
                                           ByVal strUserID As String, _
                                           ByVal strGamenEXE As String, _
                                           ByVal strGamenID As String, _
                                           ByVal strCreDate As String, _
                                           ByVal strViewOutSeq_1 As String, _
                                           ByVal strViewOutSeq_2 As String, _
                                           ByVal strViewOutSeq_3 As String, _
                                           ByVal strViewOutSeq_4 As String, _
                                           ByVal strViewOutSeq_5 As String, _
                                           ByVal strDbData As String, _
                                    ByRef intErrCode As Integer, _
                                    ByRef strErrMsg As String) As Boolean
        '------------------------------------------------------------------------------------
        '   機能        :入力データテーブルへのInsert処理
        '   返り値      :正常終了:True   異常終了:False
        '   機能説明    :重症心身障害者費用徴収決定データテーブルへの追加処理
        '------------------------------------------------------------------------------------
        '===VARIABLE SET=====================================================================
        On Error GoTo ErrorHandler
        Dim dsSQL As String                 'SQL文
        Dim rds As ADODB.Recordset          'ADOレコードセット
        '------------------------------------------------------------------------------------
        '  コネクションオブジェクトをbeginする。
        '------------------------------------------------------------------------------------
        g_objADODtCn.BeginTrans()
        intErrCode = 0 : strErrMsg = ""
        '------------------------------------------------------------------------------------
        '   トランザクション開始終了
        '------------------------------------------------------------------------------------
        dsSQL = "INSERT INTO S1000_DBDATATBL "
        ' The nineteen columns here must stay in the same order as the nineteen values appended
        ' below. A new column needs its value added at the matching position.
        dsSQL = dsSQL & "(S1000_USERID, S1000_GAMENEXE, S1000_GAMENID, S1000_CREDATE, S1000_GRPNO, S1000_CHKZMFLG, S1000_RECKBN, S1000_VIEWOUTSEQDT_1, S1000_VIEWOUTSEQDT_2, S1000_VIEWOUTSEQDT_3, S1000_VIEWOUTSEQDT_4, S1000_VIEWOUTSEQDT_5, S1000_DBDATA, S1000_TRANSKBN, S1000_TRANSDATE, S1000_SYORIYM, S1000_MEDIAKBN, S1000_HAITAFLG, S1000_SYSUPDDATE) "
        dsSQL = dsSQL & "VALUES ( "
        ' Single quotes are doubled so that text such as it's becomes 'it''s' and stays one SQL
        ' literal.
        dsSQL = dsSQL & "'" & Replace(strUserID, "'", "''") & "'"
        dsSQL = dsSQL & ",'" & Replace(strGamenEXE, "'", "''") & "'"
        dsSQL = dsSQL & ",'" & Replace(strGamenID, "'", "''") & "'"
        ' strCreDate is inserted without quote doubling. The caller builds it with Format(Now,
        ' "yyyy/MM/dd HH:mm:ss"), a fixed pattern that contains no quotes.
        dsSQL = dsSQL & ",'" & strCreDate & "'"
        dsSQL = dsSQL & ",0"          '審査請求一覧表から作成時には値を設定する
        dsSQL = dsSQL & ",'1'"          'チェック無しで設定する。
        dsSQL = dsSQL & ",'0'"          '突合結果は現在トランザクション中かどうかの判断
        ' Mid keeps at most the first 20 characters, and quotes are doubled afterwards. A
        ' 25-character value keeps characters 1 to 20, while shorter or empty values are
        ' unchanged. The stored text is thus at most 20 characters even when the SQL literal is
        ' longer.
        dsSQL = dsSQL & ",'" & Replace(Mid(strViewOutSeq_1, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",'" & Replace(Mid(strViewOutSeq_2, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",'" & Replace(Mid(strViewOutSeq_3, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",'" & Replace(Mid(strViewOutSeq_4, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",'" & Replace(Mid(strViewOutSeq_5, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",'" & Replace(strDbData, "'", "''") & "'"
        dsSQL = dsSQL & ",'0'"      'トランザクション区分
        dsSQL = dsSQL & ",null"         'トランザクション日付
        dsSQL = dsSQL & ",''"           '処理年月は空白で作成
        dsSQL = dsSQL & ",'1'"          'チェック無しで設定する。
        dsSQL = dsSQL & ",'0'"          '廃棄フラグ
        dsSQL = dsSQL & ",'" & strCreDate & "')"
        rds = New ADODB.Recordset
        ' The INSERT is executed through Recordset.Open. It returns no rows, and the recordset
        ' object is simply dropped.
        rds.Open(dsSQL, g_objADODtCn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        ' Commit happens only after the statement succeeded; any earlier error jumps to the
        ' handler, which rolls back.
        g_objADODtCn.CommitTrans()
        gMELVEDEX_DBDataTbl_Insert = True
        Exit Function

ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        ' Rolling back undoes the transaction begun at the top, so no partial insert remains.
        g_objADODtCn.RollbackTrans()  'エラーロールバック
        gMELVEDEX_DBDataTbl_Insert = False
        Exit Function
    End Function
    ''' <summary>
    ''' Rewrites the row whose S1000_AUTONO equals dblAutoNo in one transaction on g_objADODtCn. It
    ''' sets the summaries, the record text, the check flag '1', HAITAFLG '0' and the system update
    ''' date. S1000_CREDATE and the user and screen columns are not changed. If no row has that key,
    ''' zero rows change, and the function still commits and returns True.
    ''' </summary>
    Public Function gMELVEDEX_DBDataTbl_Update(ByVal dblAutoNo As Double, _
                                          ByVal strUserID As String, _
                                          ByVal strGamenEXE As String, _
                                          ByVal strGamenID As String, _
                                           ByVal strCreDate As String, _
                                           ByVal strViewOutSeq_1 As String, _
                                           ByVal strViewOutSeq_2 As String, _
                                           ByVal strViewOutSeq_3 As String, _
                                           ByVal strViewOutSeq_4 As String, _
                                           ByVal strViewOutSeq_5 As String, _
                                           ByVal strDbData As String, _
                                   ByRef intErrCode As Integer, _
                                   ByRef strErrMsg As String) As Boolean
        '------------------------------------------------------------------------------------
        '   機能        :入力データテーブルへのUpdate処理
        '   返り値      :正常終了:True   異常終了:False
        '   機能説明    :重症心身障害者費用徴収決定データテーブルへの更新処理
        '------------------------------------------------------------------------------------
        '===VARIABLE SET=====================================================================
        Dim dsSQL As String                 'SQL文
        Dim rds As ADODB.Recordset          'ADOレコードセット

        On Error GoTo ErrorHandler
        '------------------------------------------------------------------------------------
        '  コネクションオブジェクトをbeginする。
        '------------------------------------------------------------------------------------
        g_objADODtCn.BeginTrans()
        intErrCode = 0 : strErrMsg = ""
        '------------------------------------------------------------------------------------
        '   トランザクション開始終了
        '------------------------------------------------------------------------------------
        dsSQL = "UPDATE S1000_DBDATATBL SET "
        ' The SET list starts without a comma, and every later column begins with one, so the list
        ' stays valid when a column is added after this line.
        dsSQL = dsSQL & "S1000_CHKZMFLG='1'"          'チェック無しで設定する。
        dsSQL = dsSQL & ",S1000_VIEWOUTSEQDT_1='" & Replace(Mid(strViewOutSeq_1, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",S1000_VIEWOUTSEQDT_2='" & Replace(Mid(strViewOutSeq_2, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",S1000_VIEWOUTSEQDT_3='" & Replace(Mid(strViewOutSeq_3, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",S1000_VIEWOUTSEQDT_4='" & Replace(Mid(strViewOutSeq_4, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",S1000_VIEWOUTSEQDT_5='" & Replace(Mid(strViewOutSeq_5, 1, 20), "'", "''") & "'"
        dsSQL = dsSQL & ",S1000_DBDATA='" & Replace(strDbData, "'", "''") & "'"
        dsSQL = dsSQL & ",S1000_HAITAFLG='0'"
        dsSQL = dsSQL & ",S1000_SYSUPDDATE='" & strCreDate & "'"
        ' dblAutoNo is joined in unquoted as a number, as in the load query.
        dsSQL = dsSQL & " WHERE S1000_AUTONO=" & dblAutoNo & "; "
        rds = New ADODB.Recordset
        ' As in the insert, the statement runs through Recordset.Open and returns no rows.
        rds.Open(dsSQL, g_objADODtCn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        'データベースのコミットを宣言します。
        g_objADODtCn.CommitTrans()
        gMELVEDEX_DBDataTbl_Update = True
        Exit Function

ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        'データベースのロールバックを宣言します。
        g_objADODtCn.RollbackTrans()
        gMELVEDEX_DBDataTbl_Update = False
        Exit Function
    End Function
    ''' <summary>
    ''' Sets only S1000_HAITAFLG to '0' for row dblAutoNo, the same value both writers set. It runs
    ''' in its own transaction, committing on success and rolling back and returning False on error.
    ''' </summary>
    Public Function gMELVEDEX_DBDataTbl_Haita_Update(ByVal dblAutoNo As Double, _
                              ByRef intErrCode As Integer, _
                              ByRef strErrMsg As String) As Boolean
        '------------------------------------------------------------------------------------
        '   機能        :入力データテーブルへのUpdate処理
        '   返り値      :正常終了:True   異常終了:False
        '   機能説明    :入力データテーブルの排他フラグ解除処理
        '------------------------------------------------------------------------------------
        '===VARIABLE SET=====================================================================
        Dim dsSQL As String                 'SQL文
        Dim rds As ADODB.Recordset          'ADOレコードセット

        On Error GoTo ErrorHandler
        '------------------------------------------------------------------------------------
        '  コネクションオブジェクトをbeginする。
        '------------------------------------------------------------------------------------
        g_objADODtCn.BeginTrans()
        intErrCode = 0 : strErrMsg = ""
        '------------------------------------------------------------------------------------
        '   トランザクション開始終了
        '------------------------------------------------------------------------------------
        dsSQL = "UPDATE S1000_DBDATATBL SET "
        dsSQL = dsSQL & "S1000_HAITAFLG='0'"
        ' If no row has that key, nothing changes and True is still returned.
        dsSQL = dsSQL & " WHERE S1000_AUTONO=" & dblAutoNo & "; "
        rds = New ADODB.Recordset
        rds.Open(dsSQL, g_objADODtCn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        'データベースのコミットを宣言します。
        g_objADODtCn.CommitTrans()
        gMELVEDEX_DBDataTbl_Haita_Update = True
        Exit Function

ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        'データベースのロールバックを宣言します。
        g_objADODtCn.RollbackTrans()
        gMELVEDEX_DBDataTbl_Haita_Update = False
        Exit Function
    End Function


End Module
