' Holds the process-wide state for the entry program, along with the routines that fill it at
' startup and load screen-item settings. gMELVEDEX_Main_Proc reads the command-line arguments into
' the user, screen, auto-number and mode globals and sets the thread culture. The two connection
' functions open ODBC connections into g_objADOCn and g_objADODtCn, and the matching disconnection
' functions close and release them. gMELVEDEX_GamenTBL_Create needs g_objADOCn to be open: it
' queries S9020_GAMENITEMTBL into the shared g_objADORs and passes each row to
' gMELVEDEX_GamenItemTbl_Set. Failures come back as a False result plus the intErrCode and
' strErrMsg out parameters, not as exceptions.
Imports System.Threading
Imports System.Globalization

Module NSACOMMON
    ''' <summary>
    ''' Used as the title of the message box shown when the program is started with no arguments.
    ''' </summary>
    Public Const MELVEDEX_MSG_ID As String = "障害者総合支援エントリー機能"         'メッセージID

    ''DB関連
    Public g_objADOCn As ADODB.Connection '障害者総合支援エントリー(N_SEntryDB)への接続用
    Public g_objADODtCn As ADODB.Connection   '障害者総合支援エントリー(N_SEntryDtDB)への接続用
    ''' <summary>
    ''' Shared by every caller. gMELVEDEX_GamenTBL_Create replaces it with a new recordset on each
    ''' call and leaves that recordset open when it returns.
    ''' </summary>
    Public g_objADORs As New ADODB.Recordset    'レコードセット
    Public g_strUserID As String            'ID番号
    Public g_strGamenID As String           '画面ID
    ''' <summary>
    ''' Declared as Double, so the third command-line argument is converted from text on assignment.
    ''' A non-numeric value raises an error that sends gMELVEDEX_Main_Proc to its handler.
    ''' </summary>
    Public g_dblAutoNo As Double            'オートNo
    Public g_strUpdKBN As String            '遷移元区分
    Public g_strDBName As String = "N_SEntryDB"  'DB名
    Public g_strDtDBName As String = "N_SEntryDtDB"  'DB名

    '****************************************************************************************************************************************************
    '*   機能概要 : 本システム（描画部品）の初期処理を行う
    '*   パラメタ : CmdArgs
    '*   戻り値   : True    : 初期処理成功
    '*            : False   : 初期処理失敗
    '****************************************************************************************************************************************************
    Public Function gMELVEDEX_Main_Proc(ByVal CmdArgs() As String,
                                   ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean
        ' Any runtime error below jumps to ErrorHandler. Globals already assigned before the error
        ' keep their new values.
        On Error GoTo ErrorHandler

        Dim objCultureInfoJP As CultureInfo '日本用カルチャー情報

        intErrCode = 0
        strErrMsg = vbNullString

        ' UBound is the highest index, so -1 means no arguments at all. End stops the whole
        ' process without returning to the caller.
        If UBound(CmdArgs) = -1 Then
            MsgBox("exe実行時に引数が設定されていません。" & vbCrLf & vbCrLf &
                " 処理を終了します。", MsgBoxStyle.Critical, MELVEDEX_MSG_ID)
            End
        ElseIf UBound(CmdArgs) = 1 Then
            ' Two arguments: only the first is read, and the screen, auto-number and mode values
            ' fall back to their defaults.
            g_strUserID = CmdArgs(0)   'ｻｰﾊﾞｰ名+ID名+暫定パス(app.pathを\$になおす)+PW名
            g_strGamenID = "0000"       '画面ID
            g_dblAutoNo = 0             'オートNo
            g_strUpdKBN = "0"           '0:新規、1:修正、2:削除
        ElseIf UBound(CmdArgs) = 2 Then
            g_strUserID = CmdArgs(0)   'ｻｰﾊﾞｰ名+ID名+暫定パス(app.pathを\$になおす)+PW名
            g_strGamenID = CmdArgs(1)   '画面ID
            ' Three arguments: the mode still defaults to "0". Only a fourth argument (UBound 3)
            ' can set it.
            g_dblAutoNo = CmdArgs(2)    'オートNo
            g_strUpdKBN = "0"           '0:新規、1:修正、2:削除
        ElseIf UBound(CmdArgs) = 3 Then
            g_strUserID = CmdArgs(0)   'ｻｰﾊﾞｰ名+ID名+暫定パス(app.pathを\$になおす)+PW名
            g_strGamenID = CmdArgs(1)   '画面ID
            g_dblAutoNo = CmdArgs(2)    'オートNo
            g_strUpdKBN = CmdArgs(3)    '0:新規、1:修正、2:削除
        Else
            ' Reached for exactly one argument (UBound 0) and for five or more. In both cases only
            ' the first is used and the rest default, the same as the two-argument case.
            g_strUserID = CmdArgs(0)   'ID名
            g_strGamenID = "0000"      '画面ID
            g_dblAutoNo = 0            'オートNo
            g_strUpdKBN = "0"          '0:新規、1:修正、2:削除
        End If

        '歴法を西暦に設定する
        objCultureInfoJP = New CultureInfo("ja-JP", False)
        ' Replacing the calendar keeps Japanese culture formatting but writes years in the Western
        ' calendar instead of Japanese eras. The False argument ignores the user's own regional
        ' overrides.
        objCultureInfoJP.DateTimeFormat.Calendar = New GregorianCalendar()
        ' Only the current thread's formatting culture changes. Other threads and the UI culture
        ' keep their own settings.
        Thread.CurrentThread.CurrentCulture = objCultureInfoJP

        gMELVEDEX_Main_Proc = True '関数値=正常
        ' Exit Function is needed here so the success path does not fall through into ErrorHandler
        ' and return False.
        Exit Function '終了

ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        Return False
    End Function

    '****************************************************************************************************************************************************
    '*   機能概要 : DBへの接続
    '*   パラメタ : strMDBName  - MDB名
    '*   戻り値   : True    : AMDBへの接続成功
    '*            : False   : AMDBへの接続失敗
    '****************************************************************************************************************************************************
    Public Function gMELVEDEX_MDbConnection(ByVal strMdbName As String,
                                       ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean
        On Error GoTo ErrorHandler

        ' The result starts as False, so a path that leaves without an explicit Return reports
        ' failure.
        gMELVEDEX_MDbConnection = False

        'ODBCでMDB接続（処理モード：An）
        g_objADOCn = New ADODB.Connection
        ' The argument is an ODBC data source name, not a file path, so it must match a DSN
        ' configured on the machine.
        g_objADOCn.Open("DSN=" & strMdbName & "")

        ' Recordsets opened through this connection rely on RecordCount in
        ' gMELVEDEX_GamenTBL_Create, so the cursor setting matters there.
        g_objADOCn.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        ' A State of 1 means the connection is open. Both branches return here, so ErrorHandler is
        ' reached only when an error was raised.
        If g_objADOCn.State = 1 Then
            intErrCode = 0
            strErrMsg = vbNullString
            Return True
        Else
            intErrCode = Err.Number
            strErrMsg = Err.Description
            Return False
        End If

ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        Return False
    End Function

    '****************************************************************************************************************************************************
    '*   機能概要 : DBへの接続
    '*   パラメタ : strMDBName  - MDB名
    '*   戻り値   : True    : AMDBへの接続成功
    '*            : False   : AMDBへの接続失敗
    '****************************************************************************************************************************************************
    Public Function gMELVEDEX_MDtDbConnection(ByVal strMdbName As String,
                                         ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean
        ' Works the same way as gMELVEDEX_MDbConnection but stores the connection in g_objADODtCn,
        ' so the two connections can be open at once and are managed separately.
        On Error GoTo ErrorHandler

        gMELVEDEX_MDtDbConnection = False

        'ODBCでMDB接続（処理モード：An）
        g_objADODtCn = New ADODB.Connection
        g_objADODtCn.Open("DSN=" & strMdbName & "")

        g_objADODtCn.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        If g_objADODtCn.State = 1 Then
            intErrCode = 0
            strErrMsg = vbNullString
            Return True
        Else
            intErrCode = Err.Number
            strErrMsg = Err.Description
            Return False
        End If

ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        Return False
    End Function

    '****************************************************************************************************************************************************
    '*   機能概要 : DB(N_SEntryDB)への切断
    '*   パラメタ : 
    '*   戻り値   : True    : N_SEntryDBとの切断成功
    '*            : False   : N_SEntryDBとの切断失敗
    '****************************************************************************************************************************************************
    Public Function gMELVEDEX_MDbDisconnection(ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean
        On Error GoTo ErrorHandler

        ' The out parameters are cleared first so a success leaves no stale error from an earlier
        ' call.
        intErrCode = 0
        strErrMsg = vbNullString

        ' Calling this before a successful connection, or calling it twice, fails here because the
        ' global holds Nothing. ErrorHandler then reports the error.
        g_objADOCn.Close()
        ' Set to Nothing only after Close succeeds. If Close raises, the global still refers to
        ' the connection.
        g_objADOCn = Nothing

        gMELVEDEX_MDbDisconnection = True
        Exit Function

ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        Return False
    End Function

    '****************************************************************************************************************************************************
    '*   機能概要 : DB(N_SEntryDTDB)への切断
    '*   パラメタ : 
    '*   戻り値   : True    : N_SEntryDtDBとの切断成功
    '*            : False   : N_SEntryDtDBとの切断失敗
    '****************************************************************************************************************************************************
    Public Function gMELVEDEX_MDtDbDisconnection(ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean
        On Error GoTo ErrorHandler

        intErrCode = 0
        strErrMsg = vbNullString

        ' Same order as the N_SEntryDB disconnection: close first, then release the reference.
        g_objADODtCn.Close()
        g_objADODtCn = Nothing

        gMELVEDEX_MDtDbDisconnection = True
        Exit Function

ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        Return False
    End Function

    '****************************************************************************************************************************************************
    '*   機能概要 : S9020_GAMENITEMTBLを読み込み、画面アイテムテーブルに設定する
    '*   パラメタ : strGamenEXE  - GAMENEXE
    '             : strGamenID   - GAMENID
    '*   戻り値   : True    : 正常終了
    '*            : False   : エラー
    '****************************************************************************************************************************************************
    Public Function gMELVEDEX_GamenTBL_Create(ByVal strGamenEXE As String, ByVal strGamenID As String,
                                       ByRef intErrCode As Integer, ByRef strErrMsg As String) As Boolean
        On Error GoTo ErrorHandler

        Dim strSQL As String 'SQL文
        Dim strSetHELP As String  'ヘルプファイル設定
        Dim objCmd As ADODB.Command 'SQLコマンド

        intErrCode = 0
        strErrMsg = ""

        ' =====================================
        'S9020_GAMENITEMTBL読込
        ' =====================================
        strSQL = "select * from S9020_GAMENITEMTBL where S9020_GAMENEXE = ? AND S9020_GAMENID = ? "

        ' The query runs on g_objADOCn only, so gMELVEDEX_MDbConnection must succeed before this is
        ' called.
        objCmd = New ADODB.Command
        objCmd.ActiveConnection = g_objADOCn
        objCmd.CommandText = strSQL
        ' Appending "" turns a Nothing argument into an empty string, so the placeholder is always
        ' bound to text. Parameters are bound to the "?" placeholders by position, in the order
        ' they are appended.
        objCmd.Parameters.Append(objCmd.CreateParameter("S9020_GAMENEXE", ADODB.DataTypeEnum.adVarWChar,
                                                        ADODB.ParameterDirectionEnum.adParamInput, 255, strGamenEXE & ""))
        objCmd.Parameters.Append(objCmd.CreateParameter("S9020_GAMENID", ADODB.DataTypeEnum.adVarWChar,
                                                        ADODB.ParameterDirectionEnum.adParamInput, 255, strGamenID & ""))

        'レコードセットの作成
        g_objADORs = New ADODB.Recordset
        ' Passes the command as the source, with cursor type 1 (keyset) and lock type 1
        ' (read-only). The connection's client-side cursor location is what lets RecordCount
        ' return the real row count.
        g_objADORs.Open(objCmd, , 1, 1)

        With g_objADORs
            ' An empty result skips the loop and still returns True, so "no matching items" is not
            ' treated as an error.
            If .RecordCount <> 0 Then
                Dim intCnt As Integer
                ' The loop is driven by RecordCount, not by testing EOF, so each pass must advance
                ' with MoveNext to read the next row.
                For intCnt = 0 To .RecordCount - 1
                    If IsDBNull(.Fields("S9020_SETHELP").Value) Then
                        strSetHELP = ""
                    Else
                        strSetHELP = .Fields("S9020_SETHELP").Value
                    End If
                    ' The 20 columns are passed by position. Reordering either this list or the
                    ' parameters of the called method would silently put values in the wrong
                    ' place.
                    NSACOMGAM.gMELVEDEX_GamenItemTbl_Set(.Fields("S9020_GAMENITEMNM").Value,
                                            .Fields("S9020_SUBGAMENID").Value,
                                            .Fields("S9020_ITEMCONTL").Value,
                                            .Fields("S9020_FORMAT").Value,
                                            .Fields("S9020_ITEMLEN").Value,
                                            .Fields("S9020_ESSENTIALKBN").Value,
                                            .Fields("S9020_ESSENTIAL1").Value,
                                            .Fields("S9020_ESSENTIAL2").Value,
                                            .Fields("S9020_ESSENTIAL3").Value,
                                            .Fields("S9020_ESSENTIAL4").Value,
                                            .Fields("S9020_ESSENTIAL5").Value,
                                            .Fields("S9020_IMEMODE").Value,
                                            .Fields("S9020_NUMBERINF").Value,
                                            .Fields("S9020_DATACOND_1").Value,
                                            .Fields("S9020_MINIVALUE_1").Value,
                                            .Fields("S9020_MAXVALUE_1").Value,
                                            .Fields("S9020_DATACOND_2").Value,
                                            .Fields("S9020_MINIVALUE_2").Value,
                                            .Fields("S9020_MAXVALUE_2").Value,
                                            .Fields("S9020_LISTGRPKBN").Value)

                    ' Without this call, every pass would re-read the first row.
                    .MoveNext()
                Next
            End If
        End With
        '--------------------------------
        'END
        '--------------------------------
        gMELVEDEX_GamenTBL_Create = True

        Exit Function

ErrorHandler:
        intErrCode = Err.Number
        strErrMsg = Err.Description
        Return False
    End Function
End Module

Partial Module NSACOMGAM

    '****************************************************************************************************************************************************
    '*   機能概要 : cmbKFKTSKBNの各項目を先頭１文字にする
    '*   パラメタ : ctlGamen  - 画面
    '*   戻り値   : True    : 正常終了
    '*            : False   : エラー
    '****************************************************************************************************************************************************
    Public Function gMELVEDEX_GamenLoad_Shown_cmbKFKTSKBN(ByVal ctlGamen As Object) As Boolean
        On Error GoTo ErrorHandler

        ' Late-bound access, so this only works when the passed screen object exposes a control
        ' named cmbKFKTSKBN. Any other object raises an error and the function returns False.
        Dim objItems As Object = ctlGamen.cmbKFKTSKBN.Items
        For intCnt As Integer = 0 To objItems.Count - 1
            ' And evaluates both tests. An item that is Nothing raises an error at Equals, and the
            ' function returns False, leaving earlier items already shortened.
            If Not objItems(intCnt).Equals(String.Empty) And objItems(intCnt).ToString().Length > 0 Then
                ' Each item is replaced in place by its first character. For example,
                ' "1:something" becomes "1". An item that is already one character long is
                ' unchanged, so running this again has no further effect.
                objItems(intCnt) = objItems(intCnt).ToString().Substring(0, 1)
            End If
        Next

        Return True

ErrorHandler:
        ' No error details are passed back, unlike the functions in NSACOMMON. The caller only
        ' sees False.
        Return False
    End Function

    '画面アイテムテーブル
    Public Structure gMELVEDEX_COMM_S9020_TBL
        ''' <summary>
        ''' One element holds one row of S9020_GAMENITEMTBL, and the field order follows the
        ''' columns read in gMELVEDEX_GamenTBL_Create.
        ''' </summary>
        Public strGamenItemNM As String 'アイテム名称
        Public strSubGamenID As String 'サブ画面ID
        Public strItemContl As String 'アイテムコントロール
        Public strFormat As String 'アイテムフォーマット
        ''' <summary>
        ''' Holds whole numbers only. S9020_ITEMLEN arrives from the database as a field value and
        ''' is assigned when the row is stored.
        ''' </summary>
        Public intItemLen As Integer 'アイテムの長さ
        Public strEssentialKBN As String '必須特殊区分
        Public strEssential1 As String '必須・特殊コード１
        Public strEssential2 As String '必須・特殊コード２
        Public strEssential3 As String '必須・特殊コード３
        Public strEssential4 As String '必須・特殊コード４
        Public strEssential5 As String '必須・特殊コード５
        Public intImeMode As Integer 'IME制御区分
        Public strNumberInf As String '数値項目説明
        Public DataCondition1 As String '数値データ条件１
        Public MinValue1 As Double '数値データ最小値１
        Public MaxValue1 As Double '数値データ最大値１
        Public DataCondition2 As String '数値データ条件２
        Public MinValue2 As Double '数値データ最小値２
        Public MaxValue2 As Double '数値データ最大値２
        Public intListGrpKBN As Integer 'リストグループ区分
    End Structure

End Module
