' Sets up a screen's controls when it is first shown. It fills combo box lists from a database
' query, applies IME mode and input length from the shared ScreenItems list, and attaches help
' text as tooltips. Each public function finds controls by name anywhere under the given
' container, using a recursive Controls.Find and taking the first match. gMELVEDEX_ItemShown reads
' each item's two-digit control-kind code and hands the control to one helper per kind, which
' checks the control's type and applies that item's settings. Failures come back as False plus a
' ByRef error number and message, but a table item name with no matching control ends the whole
' program after a message box.
Option Explicit On

Partial Module NSACOMGAM

#Region "画面の各項目を初期表示する処理"
    ' ************************************************************************************************
    ' 機能      : 各コンボボックスに初期値をセットする処理
    ' 
    ' 返り値    : True    = 初期値セット成功
    '             False   = 初期値セット失敗
    ' 
    ' 機能説明  : 画面EXE・画面IDをキーとしてQ9020_LISTDISPQUEを検索し、該当コンボボックスの項目名
    '             に一致してコード:値がリターンされたら、ADDItemする
    ' 
    ' 引数      : ctlGamen
    '             strGamenEXE
    '             strGamenID
    '             intErrCode    = エラーが発生した時のエラー番号
    '             strErrMsg     = エラーが発生した時のエラーメッセージ
    ' ************************************************************************************************
    Public Function gMELVEDEX_ComboShown(ctlGamen As Object, strGamenEXE As String, strGamenID As String, ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean

        ' Reads item name, code and code name rows for this screen and appends one "code:name"
        ' string per row to the ComboBox named in that row. List order follows the recordset's row
        ' order, and existing items are kept rather than cleared.
        Dim objFindControl As Control

        On Error GoTo gMELVEDEX_ComboShown_Err

        ' The outputs start as failure with no error code, and only the line just before Exit
        ' Function sets True, so any jump to the handler leaves the result False.
        gMELVEDEX_ComboShown = False
        intErrCode = 0
        strErrMsg = ""

        '初期表示するリストボックスの内容をQ9020_LISTDISPQUEから読み、該当リストに表示する
        Dim strSQL As String
        ' The ? placeholders are bound by position, so the two Append calls below must stay in
        ' order: EXE first, then ID.
        strSQL = "select S9020_GAMENITEMNM, S9010_CODEDATA, S9010_ITEMCODENM from Q9020_LISTDISPQUE " &
                 "where S9020_GAMENEXE=? AND S9020_GAMENID=? "
        Dim cmd As ADODB.Command
        cmd = New ADODB.Command
        cmd.ActiveConnection = g_objADOCn
        cmd.CommandText = strSQL
        cmd.Parameters.Append(cmd.CreateParameter("S9020_GAMENEXE", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, strGamenEXE))
        cmd.Parameters.Append(cmd.CreateParameter("S9020_GAMENID", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, strGamenID))
        Dim rs As ADODB.Recordset
        rs = New ADODB.Recordset
        ' A keyset cursor reports the real row count, which the loop uses as its bound; with a
        ' forward-only cursor ADO can report -1, and the loop would then not run.
        rs.Open(cmd, , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)       'レコードセットを開く

        Dim i As Integer
        Dim strCODEDATA As String
        Dim strGAMENITEMNM As String

        strGAMENITEMNM = ""

        ' Zero rows leaves every combo untouched and still returns True.
        If rs.RecordCount = 0 Then
        Else
            For i = 0 To rs.RecordCount - 1
                ' A null code name only produces a warning; the row is still concatenated and
                ' added to the list.
                If TypeOf rs.Fields(2).Value Is DBNull Then     'コードマスターの名称が取得できない場合、注意メッセージを出して続行する
                    MsgBox("画面項目テーブルの項目名（" & rs.Fields(0).Value & "）のリストグループ区分が存在しません。" & vbCrLf &
                           "ご確認ください。処理は続行します。", MsgBoxStyle.Exclamation, "障害者総合支援エントリー機能")
                End If
                strCODEDATA = rs.Fields(1).Value & ":" & rs.Fields(2).Value 'データと値をコロンで連結

                ' The control is looked up only when the item name changes from the previous row.
                ' Example: rows (cboA,1,X), (cboA,2,Y), (cboB,1,Z) call Find once for cboA, which
                ' gets "1:X" and "2:Y", and once for cboB, which gets "1:Z". If cboA rows appear
                ' again later, Find runs again and the items are appended to the same control.
                If strGAMENITEMNM <> rs.Fields(0).Value Then
                    'ComboBoxはオブジェクト配列で返されてくるので、最初のオブジェクトを特定する
                    objFindControl = CType(ctlGamen.Controls.Find(rs.Fields(0).Value, True), Control()).FirstOrDefault()   '項目名と一致する最初のコントロールを取得
                    ' End stops the whole application at once, so the caller never receives False
                    ' for this case.
                    If objFindControl Is Nothing Then
                        MsgBox("画面項目テーブルの項目名（" & rs.Fields(0).Value & "）が画面に存在しません。" & vbCrLf &
                               vbCrLf & "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
                        End
                    End If
                    strGAMENITEMNM = rs.Fields(0).Value     'リストグループ区分が連続する場合に、何番目で同じコントロールかをカウントするためのラッチ
                End If

                ' If the named control is not a ComboBox, DirectCast throws, and the handler
                ' returns False with the cast error's number and text.
                DirectCast(objFindControl, ComboBox).Items.Add(strCODEDATA)   'ComboBoxのみキャストが必要
                rs.MoveNext()                                               'レコードセットから次のデータ取得
            Next
        End If

        rs.Close()
        gMELVEDEX_ComboShown = True
        Exit Function

gMELVEDEX_ComboShown_Err:
        intErrCode = Err.Number
        strErrMsg = "gMELVEDEX_ComboShown関数=" & Err.Description
        gMELVEDEX_ComboShown = False
        ' The handler closes the recordset only if it is open, because the failure may have
        ' happened before Open or after Close.
        If rs IsNot Nothing AndAlso rs.State = ADODB.ObjectStateEnum.adStateOpen Then
            rs.Close()
        End If
        Exit Function

    End Function

    ' ************************************************************************************************
    ' 機能      : S9020内容に沿い各アイテムに必要な属性を編集する処理
    ' 
    ' 返り値    : True    = 属性編集成功
    '             False   = 属性編集失敗
    ' 
    ' 機能説明  : コントロールの種類に判断して、該当関数を呼びだす
    ' 
    ' 引数      : フォーム、パネル、グループボックスの画面オブジェクト
    '             strGamenEXE
    '             strGamenID
    '             intErrCode    = エラーが発生した時のエラー番号
    '             strErrMsg     = エラーが発生した時のエラーメッセージ
    ' 
    ' 備考      : 
    ' ************************************************************************************************
    Public Function gMELVEDEX_ItemShown(ctlGamen As Object, strGamenEXE As String, strGamenID As String, ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean

        ' Walks ScreenItems in index order and passes each found control, with its list index, to
        ' the helper for its kind. The helper reads the same ScreenItems entry, so the index
        ' passed must be the list position. No database query is made here.
        Dim objFindControl As Control
        '画面最初の表示時にDBを検索せず、配列から情報を取得する

        On Error GoTo gMELVEDEX_ItemShown_Err

        gMELVEDEX_ItemShown = False
        intErrCode = 0
        strErrMsg = ""
        Dim i As Integer
        Dim blnRet As Boolean

        ' An empty list returns True with no controls changed.
        If ScreenItems.Count = 0 Then
        Else
            For i = 0 To ScreenItems.Count - 1
                '****本来はController指定でControls.Findするべきだが、ctlGamen.Controlsの検索だと名前だけでは見つからない
                objFindControl = CType(ctlGamen.Controls.Find(ScreenItems(i).strGamenItemNm, True), Control()).FirstOrDefault()   '項目名と一致する最初のコントロールを取得

                If objFindControl Is Nothing Then
                    MsgBox("IME、入力可能桁数の設定で画面項目テーブルの項目名（" & ScreenItems(i).strGamenItemNm & "）が画面に存在しません。" & vbCrLf &
                           vbCrLf & "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
                    End
                End If

                ' Codes other than 01 to 06, including an empty code, are treated as success, so
                ' rows for other kinds don't stop the loop.
                Select Case CStr(ScreenItems(i).strItemContl) 'コントロールの種類で分岐
                    Case "01" 'テキスト
                        blnRet = gMELVEDEX_ItemShown_TextBox(objFindControl, i, intErrCode, strErrMsg)
                    Case "02" 'コンボ
                        blnRet = gMELVEDEX_ItemShown_ComboBox(objFindControl, i, intErrCode, strErrMsg)
                    Case "03" 'ラベル
                        blnRet = gMELVEDEX_ItemShown_Label(objFindControl, i, intErrCode, strErrMsg)
                    Case "04" 'GrapeCity日付
                        blnRet = gMELVEDEX_ItemShown_GcDate(objFindControl, i, intErrCode, strErrMsg)
                    Case "05" 'GrapeCityマスク
                        blnRet = gMELVEDEX_ItemShown_GcMask(objFindControl, i, intErrCode, strErrMsg)
                    Case "06" 'GrapeCity数値
                        blnRet = gMELVEDEX_ItemShown_GcNumber(objFindControl, i, intErrCode, strErrMsg)
                    Case Else
                        blnRet = True
                End Select
                ' A helper returning False stops the loop at the first bad item, and items after
                ' it get no settings. The helper has already written intErrCode and strErrMsg
                ' through the shared ByRef arguments, and this function's result is still False
                ' from its first line.
                If blnRet = False Then
                    Exit Function
                End If
            Next
        End If

        gMELVEDEX_ItemShown = True
        Exit Function

gMELVEDEX_ItemShown_Err:
        intErrCode = Err.Number
        strErrMsg = "gMELVEDEX_ItemShown関数=" & Err.Description
        gMELVEDEX_ItemShown = False
        Exit Function

    End Function

    ' ************************************************************************************************
    ' 機能      : S9020内容をヘルプ情報としてセットする処理
    ' 
    ' 返り値    : True    = ポップアップ情報（ヘルプ情報）セット成功
    '             False   = ポップアップ情報（ヘルプ情報）セット失敗
    ' 
    ' 機能説明  : 
    '
    ' 引数      : 画面オブジェクト
    '             strGamenEXE
    '             strGamenID
    '             intErrCode    = エラーが発生した時のエラー番号
    '             strErrMsg     = エラーが発生した時のエラーメッセージ
    ' 
    ' 備考      : 
    ' ************************************************************************************************
    Function gMELVEDEX_toolTipShown(ctlGamen As Object, strGamenEXE As String, strGamenID As String, ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean


        ' For every ScreenItems entry, finds the control, queries that one item's row in
        ' S9020_GAMENITEMTBL and sets its S9020_SETHELP text as the control's tooltip. This makes
        ' one query per item.
        Dim objFindControl As Control

        Dim strItemContl As String

        On Error GoTo gMELVEDEX_toolTipShown_Err

        gMELVEDEX_toolTipShown = False
        intErrCode = 0
        strErrMsg = ""
        Dim i As Integer

        Dim strSQL As String
        Dim cmd As ADODB.Command
        Dim rs As ADODB.Recordset
        Dim strSETHELP As String
        ' A new ToolTip is created on each call and holds the text for every control handled in
        ' that call.
        Dim myToolTip As New ToolTip()

        ' ToolTip情報を設定する。ポップアップ情報（ヘルプ情報）
        myToolTip.InitialDelay = 1000
        ' Delays are in milliseconds: a tip appears after 1 second, reappears after 1 second when
        ' the pointer moves to another control, and stays up for 30 seconds. ShowAlways False
        ' shows tips only while the form is active.
        myToolTip.ReshowDelay = 1000
        myToolTip.AutoPopDelay = 30000
        myToolTip.ShowAlways = False


        If ScreenItems.Count = 0 Then
        Else
            For i = 0 To ScreenItems.Count - 1
                'ctlGamen.Controlsの検索だと名前だけでは見つからない
                objFindControl = CType(ctlGamen.Controls.Find(ScreenItems(i).strGamenItemNm, True), Control()).FirstOrDefault()
                If objFindControl Is Nothing Then
                    MsgBox("ポップアップ情報（HELP情報）の設定で画面項目テーブルの項目名（" & ScreenItems(i).strGamenItemNm & "）が画面に存在しません。" & vbCrLf &
                    vbCrLf & "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
                    End
                End If
                ' KEY=項目名　 データ=ポップアップ情報（ヘルプ情報）　を読み込んでくる
                strSQL = "select * from S9020_GAMENITEMTBL " &
                         "where S9020_GAMENEXE=? AND S9020_GAMENID=? " &
                         "AND S9020_GAMENITEMNM=? "

                ' A new Command is made each pass so it holds exactly three parameters; reusing
                ' one Command would keep appending parameters on every pass.
                cmd = New ADODB.Command
                cmd.ActiveConnection = g_objADOCn
                cmd.CommandText = strSQL
                cmd.Parameters.Append(cmd.CreateParameter("S9020_GAMENEXE", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, strGamenEXE))
                cmd.Parameters.Append(cmd.CreateParameter("S9020_GAMENID", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, strGamenID))
                cmd.Parameters.Append(cmd.CreateParameter("S9020_GAMENITEMNM", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, ScreenItems(i).strGamenItemNm))
                rs = New ADODB.Recordset
                rs.Open(cmd, , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)       'レコードセットを開く


                ' If no row matches, reading a field on the empty recordset raises an ADO error
                ' and the handler returns False. A null help value becomes an empty tooltip.
                If TypeOf rs.Fields("S9020_SETHELP").Value Is DBNull Then
                    strSETHELP = ""
                Else
                    strSETHELP = rs.Fields("S9020_SETHELP").Value
                End If

                strItemContl = ScreenItems(i).strItemContl

                ' For codes 01 to 03, the cast throws if the control is of another type, which
                ' sends control to the handler; codes 04 to 06 accept any Control. Other codes get
                ' no tooltip.
                Select Case strItemContl 'コントロールの種類で分岐
                    Case "01" 'テキスト
                        myToolTip.SetToolTip(DirectCast(objFindControl, TextBox), strSETHELP)
                    Case "02" 'コンボ
                        myToolTip.SetToolTip(DirectCast(objFindControl, ComboBox), strSETHELP)
                    Case "03" 'ラベル
                        myToolTip.SetToolTip(DirectCast(objFindControl, Label), strSETHELP)
                    Case "04" 'GrapeCity日付
                        myToolTip.SetToolTip(objFindControl, strSETHELP)
                    Case "05" 'GrapeCityマスク
                        myToolTip.SetToolTip(objFindControl, strSETHELP)
                    Case "06" 'GrapeCity数値
                        myToolTip.SetToolTip(objFindControl, strSETHELP)
                End Select
                ' The recordset is closed on every pass because rs is replaced by a new one on the
                ' next pass.
                rs.Close()
            Next

        End If

        gMELVEDEX_toolTipShown = True
        Exit Function

gMELVEDEX_toolTipShown_Err:
        intErrCode = Err.Number
        strErrMsg = "gMELVEDEX_toolTipShown関数=" & Err.Description
        gMELVEDEX_toolTipShown = False
        If rs IsNot Nothing AndAlso rs.State = ADODB.ObjectStateEnum.adStateOpen Then
            rs.Close()
        End If
        Exit Function

    End Function

    ' ************************************************************************************************
    ' 機能      : コントロール種類が"01"テキストの場合、属性をセットする処理
    ' 
    ' 返り値    : True    = 属性セット成功
    '             False   = 属性セット失敗
    ' 
    ' 機能説明  : 
    '
    ' 引数      : コントロール
    '             配列のインデックス
    '             intErrCode    = エラーが発生した時のエラー番号
    '             strErrMsg     = エラーが発生した時のエラーメッセージ
    ' 
    ' 備考      : 
    ' ************************************************************************************************
    Public Function gMELVEDEX_ItemShown_TextBox(cFindControl As Control, intIndex As Integer,
                                           ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean

        On Error GoTo gMELVEDEX_ItemShown_TextBox_Err

        ' A type mismatch returns False with code -1 and its own message instead of raising an
        ' error; the caller treats this like any failure and stops its loop.
        If TypeOf cFindControl IsNot TextBox Then
            intErrCode = -1
            strErrMsg = "AccessDBの設定内容(コントロール種類=01)と画面情報が異なっています。"
            Return False
        End If

        'テキスト初期設定
        DirectCast(cFindControl, TextBox).Text = ""
        ' After the text is cleared, the stored number is cast straight to the ImeMode enum, so
        ' the table value must be the number of the wanted enum member.
        DirectCast(cFindControl, TextBox).ImeMode = CType(ScreenItems(intIndex).intImeMode, System.Windows.Forms.ImeMode)  'IME設定
        ' MaxLength counts characters; a negative stored length makes the setter throw, which the
        ' handler turns into False.
        DirectCast(cFindControl, TextBox).MaxLength = CInt(ScreenItems(intIndex).intItemLen)                    '全角、半角桁数

        Return True

gMELVEDEX_ItemShown_TextBox_Err:
        intErrCode = Err.Number
        strErrMsg = "gMELVEDEX_ItemShown_TextBox関数=" & Err.Description
        Return False

    End Function

    ' ************************************************************************************************
    ' 機能      : コントロール種類が"02"コンボの場合、属性をセットする処理
    ' 
    ' 返り値    : True    = 属性セット成功
    '             False   = 属性セット失敗
    ' 
    ' 機能説明  : 
    '
    ' 引数      : コントロール
    '             配列のインデックス
    '             intErrCode    = エラーが発生した時のエラー番号
    '             strErrMsg     = エラーが発生した時のエラーメッセージ
    ' 
    ' 備考      : 
    ' ************************************************************************************************
    Public Function gMELVEDEX_ItemShown_ComboBox(cFindControl As Control, intIndex As Integer,
                                            ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean

        On Error GoTo gMELVEDEX_ItemShown_ComboBox_Err

        ' Code 02 must be a ComboBox, or the function returns False with code -1.
        If TypeOf cFindControl IsNot ComboBox Then
            intErrCode = -1
            strErrMsg = "AccessDBの設定内容(コントロール種類=02)と画面情報が異なっています。"
            Return False
        End If

        'コンボ初期設定
        DirectCast(cFindControl, ComboBox).ImeMode = CType(ScreenItems(intIndex).intImeMode, System.Windows.Forms.ImeMode)
        ' Unlike the TextBox helper, this leaves Text and Items untouched, so the list filled by
        ' gMELVEDEX_ComboShown stays whichever function runs first.
        DirectCast(cFindControl, ComboBox).MaxLength = CInt(ScreenItems(intIndex).intItemLen)                     '全角、半角桁数

        Return True

gMELVEDEX_ItemShown_ComboBox_Err:
        intErrCode = Err.Number
        strErrMsg = "gMELVEDEX_ItemShown_ComboBox関数=" & Err.Description
        Return False

    End Function

    ' ************************************************************************************************
    ' 機能      : コントロール種類が"03"ラベルの場合、属性をセットする処理
    ' 
    ' 返り値    : True    = 属性セット成功
    '             False   = 属性セット失敗
    ' 
    ' 機能説明  : 
    '
    ' 引数      : コントロール
    '             配列のインデックス
    '             intErrCode    = エラーが発生した時のエラー番号
    '             strErrMsg     = エラーが発生した時のエラーメッセージ
    ' 
    ' 備考      : 
    ' ************************************************************************************************
    Public Function gMELVEDEX_ItemShown_Label(cFindControl As Control, intIndex As Integer,
                                         ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean

        On Error GoTo gMELVEDEX_ItemShown_label_Err

        ' Code 03 must be a Label; for a label only the IME mode is applied, and no length is set.
        If TypeOf cFindControl IsNot Label Then
            intErrCode = -1
            strErrMsg = "AccessDBの設定内容(コントロール種類=03)と画面情報が異なっています。"
            Return False
        End If

        'ラベル初期設定
        DirectCast(cFindControl, Label).ImeMode = CType(ScreenItems(intIndex).intImeMode, System.Windows.Forms.ImeMode)  'IME設定

        Return True

gMELVEDEX_ItemShown_label_Err:
        intErrCode = Err.Number
        strErrMsg = "gMELVEDEX_ItemShown_Label関数=" & Err.Description
        Return False

    End Function

    ' ************************************************************************************************
    ' 機能      : コントロール種類が"04"GrapeCity日付の場合、属性をセットする処理
    ' 
    ' 返り値    : True    = 属性セット成功
    '             False   = 属性セット失敗
    ' 
    ' 機能説明  : 
    '
    ' 引数      : コントロール
    '             配列のインデックス
    '             intErrCode    = エラーが発生した時のエラー番号
    '             strErrMsg     = エラーが発生した時のエラーメッセージ
    ' 
    ' 備考      : ヘッダチェックにGcMask(GrapeCity)が必須
    ' ************************************************************************************************
    Public Function gMELVEDEX_ItemShown_GcDate(cFindControl As Control, intIndex As Integer,
                                          ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean
        'cFindControlの型は利用している部品によって変化させてよい

        On Error GoTo gMELVEDEX_ItemShown_GcDate_Err

        ' Every control passes this check, so no kind mismatch is reported for code 04; only the
        ' IME mode is applied.
        If TypeOf cFindControl IsNot Control Then
            intErrCode = -1
            strErrMsg = "AccessDBの設定内容(コントロール種類=04)と画面情報が異なっています。"
            Return False
        End If

        'GrapeCity日付設定
        cFindControl.ImeMode = CType(ScreenItems(intIndex).intImeMode, System.Windows.Forms.ImeMode)  'IME設定

        Return True

gMELVEDEX_ItemShown_GcDate_Err:
        intErrCode = Err.Number
        strErrMsg = "gMELVEDEX_ItemShown_GcDate関数=" & Err.Description
        Return False

    End Function

    ' ************************************************************************************************
    ' 機能      : コントロール種類が"05"GrapeCityマスクの場合、属性をセットする処理
    ' 
    ' 返り値    : True    = 属性セット成功
    '             False   = 属性セット失敗
    ' 
    ' 機能説明  : 
    '
    ' 引数      : コントロール
    '             配列のインデックス
    '             intErrCode    = エラーが発生した時のエラー番号
    '             strErrMsg     = エラーが発生した時のエラーメッセージ
    ' 
    ' 備考      : ヘッダチェックにGcMask(GrapeCity)が必須
    ' ************************************************************************************************
    Public Function gMELVEDEX_ItemShown_GcMask(cFindControl As Control, intIndex As Integer,
                                          ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean

        On Error GoTo gMELVEDEX_ItemShown_GcMask_Err

        ' Only a GcMask passes, as its Fields are set below.
        If TypeOf cFindControl IsNot GrapeCity.Win.Editors.GcMask Then
            ' Any control other than a GcMask returns False with code -1 before the mask is
            ' touched.
            intErrCode = -1
            strErrMsg = "AccessDBの設定内容(コントロール種類=05)と画面情報が異なっています。"
            Return False
        End If

        'GrapeCityマスク設定
        CObj(cFindControl).ImeMode = ScreenItems(intIndex).intImeMode  'IME設定
        ' The ImeMode and Fields calls above and below go through CObj and are resolved at run
        ' time, and ImeMode gets the stored number without an enum cast. A strFormat of exactly
        ' "80" selects the three-group hyphenated digit mask. Any other value, including an empty
        ' string, gets the postal mask with 3 and 4 digit groups.
        If ScreenItems(intIndex).strFormat = "80" Then
            'マスク　\D{2,4}\-\D{2,4}\-\D{4}
            CObj(cFindControl).Fields.AddRange("\D{2,4}\-\D{2,4}\-\D{4}")
        Else
            '郵便番号マスク　〒\D{3}-\D{4}
            CObj(cFindControl).Fields.AddRange("〒\D{3}-\D{4}")
        End If

        ' Reaching here means the mask pattern was added to the control's Fields without error.
        Return True

gMELVEDEX_ItemShown_GcMask_Err:
        intErrCode = Err.Number
        strErrMsg = "gMELVEDEX_ItemShown_GcMask関数=" & Err.Description
        Return False

    End Function

#End Region

End Module
