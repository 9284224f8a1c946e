' Shared routines for data-entry forms: start-up (two database connections, the item table, then
' combo, property and tooltip setup and loading an existing record), handlers for the help,
' execute, clear and end buttons, close-time cleanup, and per-control validation for text boxes
' and combo boxes. A form's life runs through gMELVEDEX_Gamen_Load and gMELVEDEX_GamenLoad_Shown,
' then the LostFocus validators while the user edits, then gMELVEDEX_GamenExec_Click to check,
' write and close, and gMELVEDEX_GamenClosed_Proc to release the exclusive flag and disconnect.
' The module-level ScreenItems list is the shared table: validators find an entry by control name,
' and the clear handler walks every entry. The text box and combo Exec_Check functions record the
' first failing control in g_intErrSW and g_objErrItemNM; gMELVEDEX_GamenExec_Click clears these
' before its checks and colors that control afterwards. Option Strict Off lets ScreenItems
' entries, ctlGamen and g_objErrItemNM be used late bound.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Editors
Imports System.IO

Partial Module NSACOMGAM

    '最後にエラーとなったブロック数（主にエラー表示で使用）
    Public g_intErrSW As Integer

    'エラーとなったコントロール名（主にエラー表示で使用）
    Public g_objErrItemNM As Object

    '画面項目テーブル（メモリ配列）
    Public ScreenItems As New ArrayList

    '-- 2023/02/09 特定処理（名寄せキーKEY桁数桁数チェック）中に画面上の他の「.LostFocusイベント」は実行しない --
    Public g_intLosExecChkFlg As Integer

    ' 概要： 初期処理（メニューから起動）
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： 初期処理（メニューから起動）
    ' 引数： ctlGamen   ：フォームコントローラ(I/O)
    '        strGamenEXE：画面EXE名(I)
    '        strGamenID ：画面ID(I)
    ' 戻値： True  ：初期処理成功
    '      ：False ：初期処理失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_Gamen_Load(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String) As Boolean

        ' Opens the main database, then the received-data database, then builds the item table, in
        ' that order. Any failure shows a message and End stops the whole process, so this
        ' function never returns False for those failures. It returns False only when a runtime
        ' error is trapped by the handler below.
        On Error GoTo Err_Renamed

        Dim intCode As Integer
        Dim strReason As String

        ' One code and reason pair is shared by all three calls, and each message prints whatever
        ' values the pair holds after the call that failed.
        intCode = 0
        strReason = ""

        'データベースを開く
        If gMELVEDEX_MDbConnection("N_SEntryDB;pwd=" & ConfigurationManager.AppSettings("DBPassword"), intCode, strReason) = False Then
            ' The connection argument is the database name plus ";pwd=" and the value of the
            ' DBPassword key in the application settings. End runs after the user closes the
            ' message, so no caller code runs after this failure.
            MsgBox("DB(N_SEntryDB）接続エラーが発生しました。" & vbCrLf & _
                   " Code=" & intCode & vbCrLf & _
                   " Reason=" & strReason & vbCrLf & vbCrLf & _
                   "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
            End
        End If

        'データベースを開く（受信データテーブル）
        If gMELVEDEX_MDtDbConnection("N_SEntryDtDB;pwd=" & ConfigurationManager.AppSettings("DBPassword"), intCode, strReason) = False Then
            ' Same pattern for the second database. If this connection fails, the first connection
            ' is not closed before End.
            MsgBox("DB(N_SEntryDtDB）接続エラーが発生しました。" & vbCrLf & _
                   " Code=" & intCode & vbCrLf & _
                   " Reason=" & strReason & vbCrLf & vbCrLf & _
                   "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
            End
        End If

        '画面項目テーブルをメモリ配列に格納する
        If gMELVEDEX_GamenTBL_Create(strGamenEXE, strGamenID, intCode, strReason) = False Then
            MsgBox("画面項目テーブルをメモリ配列に格納する処理でエラーが発生しました。" & vbCrLf & _
                   " Code=" & intCode & vbCrLf & _
                   " Reason=" & strReason & vbCrLf & vbCrLf & _
                   "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
            ' This third failure path calls gMELVEDEX_GamenClosed_Proc before End, which
            ' disconnects both databases opened above.
            Call gMELVEDEX_GamenClosed_Proc(ctlGamen, strGamenEXE, strGamenID)
            End
        End If

        ' Reached only when both connections and the item table build all succeeded.
        gMELVEDEX_Gamen_Load = True

        Exit Function

        '***************************
        '  エラー時の処理
        '***************************
Err_Renamed:

        ' Only the On Error jump leads here. No message is shown, so the caller learns of the
        ' failure only through the False result.
        gMELVEDEX_Gamen_Load = False

    End Function


    ' 概要： 初期処理（メニューから起動）
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： 初期処理（メニューから起動）
    ' 引数： ctlGamen   ：フォームコントローラ(I/O)
    '        strGamenEXE：画面EXE名(I)
    '        strGamenID ：画面ID(I)
    ' 戻値： True  ：初期処理成功
    '      ：False ：初期処理失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_GamenLoad_Shown(ByVal ctlGamen As Object, _
                                         ByVal strGamenEXE As String, ByVal strGamenID As String) As Boolean

        ' Four setup steps run in a fixed order: combo items, text box properties, tooltips, and
        ' then, for non-new entries, the stored record. Each failure shows its own message, runs
        ' gMELVEDEX_GamenClosed_Proc to disconnect, and ends the process.
        On Error GoTo Err_Renamed

        Dim intCode As Integer
        Dim strReason As String

        ' The same code and reason pair is reused for every step, so each message reports the
        ' values left after the step that failed.
        intCode = 0
        strReason = ""

        'コンボボックスのアイテムをメモリ配列に格納する
        If gMELVEDEX_ComboShown(ctlGamen, strGamenEXE, strGamenID, intCode, strReason) = False Then
            ' This runs first, so the combo lists are filled before the later steps touch the
            ' controls.
            MsgBox("画面の初期処理時にコンボボックスに情報を設定できません。" & vbCrLf & vbCrLf & _
                   " Code=" & intCode & vbCrLf & _
                   " Reason=" & strReason & vbCrLf & _
                   "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
            Call gMELVEDEX_GamenClosed_Proc(ctlGamen, strGamenEXE, strGamenID)
            End
        End If

        'テキストボックスのIME情報、入力可能桁数等をメモリ配列に格納する
        If gMELVEDEX_ItemShown(ctlGamen, strGamenEXE, strGamenID, intCode, strReason) = False Then
            MsgBox("画面の初期処理時に画面プロパティ項目へのIME情報、入力可能桁数等を設定できません。" & vbCrLf & vbCrLf & _
                   " Code=" & intCode & vbCrLf & _
                   " Reason=" & strReason & vbCrLf & _
                   "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
            Call gMELVEDEX_GamenClosed_Proc(ctlGamen, strGamenEXE, strGamenID)
            End
        End If

        'テキストボックスのポップアップ情報（HELP情報）をメモリ配列に格納する
        If gMELVEDEX_toolTipShown(ctlGamen, strGamenEXE, strGamenID, intCode, strReason) = False Then
            MsgBox("画面の初期処理時にポップアップ情報（HELP情報）を設定できません。" & vbCrLf & vbCrLf & _
                   " Code=" & intCode & vbCrLf & _
                   " Reason=" & strReason & vbCrLf & _
                   "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
            Call gMELVEDEX_GamenClosed_Proc(ctlGamen, strGamenEXE, strGamenID)
            End
        End If

        ' Per the comment, "0" means new registration, and any other value loads an existing
        ' record. The value "1" is also the one gMELVEDEX_GamenClosed_Proc checks when it releases
        ' the exclusive flag. The record load runs last, after all combo, property and tooltip
        ' setup has succeeded.
        If g_strUpdKBN <> "0" Then    '新規登録以外のとき

            '修正対象となったデータを対象データベース内テーブルから取り出す
            If gMELVEDEX_UpdGamenSet(ctlGamen, strGamenEXE, strGamenID, intCode, strReason) = False Then
                MsgBox("画面の初期処理時に修正対象のデータを呼び出せませんでした。" & vbCrLf & vbCrLf & _
                       " Code=" & intCode & vbCrLf & _
                       " Reason=" & strReason & vbCrLf & _
                       "処理を終了します。", MsgBoxStyle.Critical, "障害者総合支援エントリー機能")
                Call gMELVEDEX_GamenClosed_Proc(ctlGamen, strGamenEXE, strGamenID)
                End
            End If

        End If

        ' True means every step ran, including the record load when g_strUpdKBN is not "0".
        gMELVEDEX_GamenLoad_Shown = True

        Exit Function

        '***************************
        '  エラー時の処理
        '***************************
Err_Renamed:

        ' Reached only through On Error, with no message shown.
        gMELVEDEX_GamenLoad_Shown = False

    End Function


    ' 概要： ヘルプボタン押下判定
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： ヘルプボタン押下判定
    ' 引数： ctlGamen   ：コントローラ(I)
    '        strGamenEXE：画面EXE名(I)
    '        strGamenID ：画面ID(I)
    '        strItemNM  ：項目名(I)
    ' 戻値： True  ：成功
    '      ：False ：失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_GamenHelp_Click(ByVal ctlGamen As Object, _
                                         ByVal strGamenEXE As String, ByVal strGamenID As String, _
                                         ByVal strItemNM As String) As Boolean

        ' Opens a plain-text help file for one screen item in Notepad, or warns when the file does
        ' not exist.
        On Error GoTo Err_Renamed

        Dim strHelpPath As String
        Dim strHelpFileNM As String

        ' My.Application.Info.DirectoryPath is the folder of the running executable, so help files
        ' must sit under its System\ItemHelp subfolder.
        strHelpPath = My.Application.Info.DirectoryPath & "\System\ItemHelp\"
        ' Example: strGamenEXE "A", strGamenID "B" and strItemNM "C" give the file name "A_B_C".
        ' No extension is added, so the file on disk must have exactly this name.
        strHelpFileNM = strGamenEXE & "_" & strGamenID & "_" & strItemNM

        If File.Exists(strHelpPath & strHelpFileNM) Then
            ' The path is wrapped in quotes so folders with spaces still work. Wait is False, so
            ' Shell returns at once and the form stays usable while Notepad is open.
            Shell("notepad.exe """ & strHelpPath & strHelpFileNM & """", AppWinStyle.NormalFocus, False)
        Else
            ' A missing file only shows a warning and returns False. Despite the wording of the
            ' message, nothing here closes the form or the application.
            MsgBox("以下のヘルプファイルが見つかりません。" & vbCr & _
                   "ファイル：" & strHelpFileNM & vbCr & _
                   "終了します。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "障害者総合支援エントリー機能")
            gMELVEDEX_GamenHelp_Click = False
            Exit Function
        End If

        gMELVEDEX_GamenHelp_Click = True

        Exit Function

        '***************************
        '  エラー時の処理
        '***************************
Err_Renamed:

        Dim strMsg As String

        ' Errors such as Shell failing to start Notepad are shown with this function's name in
        ' front of the error description, and the function then returns False.
        strMsg = "gMELVEDEX_GamenHelp_Click関数=" & Err.Description
        MsgBox(strMsg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "障害者総合支援エントリー機能")

        gMELVEDEX_GamenHelp_Click = False

    End Function

    ' 概要： 実行ボタン押下判定
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： 実行ボタン押下判定
    ' 引数： ctlGamen：コントローラ(I)
    '        strGamenID ：画面ID(I)
    ' 戻値： True  ：成功
    '      ：False ：失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_GamenExec_Click(ByVal ctlGamen As Object, _
                                         ByVal strGamenEXE As String, ByVal strGamenID As String) As Boolean

        ' Runs the required check, the related check and the database write in that order. The
        ' first failure stops the sequence, highlights a control where one applies, and returns
        ' False. Only full success closes the form.
        On Error GoTo Err_Renamed

        Dim intCode As Integer
        Dim strReason As String

        intCode = 0
        strReason = ""

        'エラー状況初期化（クリア）
        g_intErrSW = 0
        ' The error state is cleared so the Exec_Check functions called during this click record
        ' the first control that fails in this click, not one left over from an earlier click.
        g_objErrItemNM = Nothing

        ' The wait cursor stays on until the form closes or an error is trapped.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        '実行ボタン押下時のチェック処理
        '必須チェック
        If gMELVEDEX_GamenExec_Check(ctlGamen, strGamenEXE, strGamenID) = False Then
            ' After the message, the control saved in g_objErrItemNM (the first failing one) is
            ' colored late bound, in the same black-on-magenta style the validators use.
            MsgBox("必須項目が未入力です。または、入力した値に誤りがあります。" & vbCrLf & _
            "入力内容をご確認ください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "障害者総合支援エントリー機能")
            'エラーコントロールを強調表示
            g_objErrItemNM.ForeColor = System.Drawing.Color.Black
            g_objErrItemNM.BackColor = System.Drawing.Color.Magenta
            gMELVEDEX_GamenExec_Click = False
            Exit Function
        End If

        '関連項目チェック
        If gMELVEDEX_GamenExec_Kanren_Check(ctlGamen, strGamenEXE, strGamenID) = False Then
            ' The related check reuses the same error state, so the control it records is
            ' highlighted the same way.
            MsgBox("関連チェック処理で入力した値に誤りがあります。" & vbCrLf & _
            "入力内容をご確認ください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "障害者総合支援エントリー機能")
            'エラーコントロールを強調表示
            g_objErrItemNM.ForeColor = System.Drawing.Color.Black
            g_objErrItemNM.BackColor = System.Drawing.Color.Magenta
            gMELVEDEX_GamenExec_Click = False
            Exit Function
        End If

        'データベースにデータが既にあるか否かにより保存処理を分岐
        If gMELVEDEX_DBDataTbl_Create(ctlGamen, strGamenEXE, strGamenID, intCode, strReason) = False Then
            ' The code and reason returned by the write are shown in the message. The form stays
            ' open, so the user can retry.
            MsgBox("入力データテーブルへの書き込みでエラーが発生しました。" & vbCrLf & " Code=" & intCode & _
                     "  Reason=" & strReason, _
                     MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "障害者総合支援エントリー機能")
            gMELVEDEX_GamenExec_Click = False
            Exit Function
        End If

        ' The form is closed late bound, and only after the write has succeeded.
        ctlGamen.Close()

        ' The cursor is restored after Close, once the write and the close have both run.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        gMELVEDEX_GamenExec_Click = True

        Exit Function

        '***************************
        '  エラー時の処理
        '***************************
Err_Renamed:

        ' A trapped error restores the cursor and returns False. No message is shown from here.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        intCode = Err.Number

        strReason = "gMELVEDEX_GamenExec_Click関数=" & Err.Description

        gMELVEDEX_GamenExec_Click = False

    End Function

    ' 概要： クリアボタン押下判定
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： クリアボタン押下判定
    ' 引数： ctlGamen：コントローラ(I)
    '        strGamenId ：画面ID(I)
    ' 戻値： True  ：成功
    '      ：False ：失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_GamenClear_Click(ByVal ctlGamen As Object, _
                                          ByVal strGamenEXE As String, ByVal strGamenID As String) As Boolean

        ' Resets every control listed in ScreenItems to its empty state and to the normal
        ' black-on-white colors, according to each entry's control type code and format code.
        Dim intCode As Integer
        Dim strReason As String
        Dim ctlItem As System.Windows.Forms.Control
        Dim intIndex As Integer
        Dim strItemContl As String

        ' ctlItem is typed as Control, so the casts below are needed for text box and combo
        ' members, while the other cases use the common Text and color properties.
        ctlItem = Nothing

        On Error GoTo Err_Renamed

        intCode = 0
        strReason = ""

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' An empty table clears nothing and still returns True. For each entry, Controls.Find with
        ' searchAllChildren True also searches nested containers, and (0) takes the first match. A
        ' name with no match raises an error, which jumps to the handler, skips all remaining
        ' entries and returns False.
        If ScreenItems.Count <> 0 Then

            '画面のクリア処理
            For intIndex = 0 To ScreenItems.Count - 1 Step 1

                'コントロールを取得
                ctlItem = ctlGamen.Controls.Find(ScreenItems.Item(intIndex).strGamenItemNM, True)(0)

                'コントロール種別を取得
                strItemContl = ScreenItems.Item(intIndex).strItemContl

                ' The type code picks the reset rule. A code not listed here matches no case, so
                ' that control keeps its text and colors.
                Select Case strItemContl

                    '名称テキストボックスの場合
                    Case "01"

                        ' Text box: the text is emptied, and the colors are reset, which removes
                        ' any magenta left by a failed check.
                        CType(ctlItem, System.Windows.Forms.TextBox).Text = String.Empty
                        CType(ctlItem, System.Windows.Forms.TextBox).ForeColor = System.Drawing.Color.Black
                        CType(ctlItem, System.Windows.Forms.TextBox).BackColor = System.Drawing.Color.White

                        '名称コンボボックスの場合
                    Case "02"

                        ' The selection is cleared first, then Text is emptied so any typed text
                        ' that matches no list item is also removed.
                        CType(ctlItem, System.Windows.Forms.ComboBox).SelectedIndex = -1
                        CType(ctlItem, System.Windows.Forms.ComboBox).Text = String.Empty
                        CType(ctlItem, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
                        CType(ctlItem, System.Windows.Forms.ComboBox).BackColor = System.Drawing.Color.White

                        'ラベルの場合
                    Case "03"

                        '日付時間テキストボックスの場合
                    Case "04"

                        ' Labels ("03") are left unchanged. Date fields get a placeholder pattern
                        ' chosen by strformat; for example, strformat "41" gives "__ __年__月". Any
                        ' other format keeps its current text, but its colors are still reset.
                        If ScreenItems.Item(intIndex).strformat = "40" Then
                            ctlItem.Text = "__ __年__月__日"
                        ElseIf ScreenItems.Item(intIndex).strformat = "41" Then
                            ctlItem.Text = "__ __年__月"
                        ElseIf ScreenItems.Item(intIndex).strformat = "48" Then
                            ctlItem.Text = "__ __年__月 __"
                        ElseIf ScreenItems.Item(intIndex).strformat = "50" Then
                            ctlItem.Text = "__ __年度"
                        End If
                        ctlItem.ForeColor = System.Drawing.Color.Black
                        ctlItem.BackColor = System.Drawing.Color.White

                        '数値テキストボックスの場合
                    Case "05"
                        ' Numeric fields: only formats "80" and "81" get a placeholder. Other
                        ' formats keep their current text, though their colors are still reset.
                        If ScreenItems.Item(intIndex).strformat = "80" Then
                            ctlItem.Text = "__-__-____"
                        ElseIf ScreenItems.Item(intIndex).strformat = "81" Then
                            ctlItem.Text = "〒___-____"
                        End If
                        ctlItem.ForeColor = System.Drawing.Color.Black
                        ctlItem.BackColor = System.Drawing.Color.White

                        '英数＆数字テキストボックスの場合
                    Case "06"
                        ' "20" empties the field, and "21" to "24" set zero with one to four
                        ' decimal places; for example, "22" gives "0.00".
                        If ScreenItems.Item(intIndex).strformat = "20" Then
                            ctlItem.Text = ""
                        ElseIf ScreenItems.Item(intIndex).strformat = "21" Then
                            ctlItem.Text = "0.0"
                        ElseIf ScreenItems.Item(intIndex).strformat = "22" Then
                            ctlItem.Text = "0.00"
                        ElseIf ScreenItems.Item(intIndex).strformat = "23" Then
                            ctlItem.Text = "0.000"
                        ElseIf ScreenItems.Item(intIndex).strformat = "24" Then
                            ctlItem.Text = "0.0000"
                        End If
                        ctlItem.ForeColor = System.Drawing.Color.Black
                        ctlItem.BackColor = System.Drawing.Color.White

                End Select

            Next

        End If

        ' The cursor is restored only after every entry has been processed.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        gMELVEDEX_GamenClear_Click = True

        Exit Function

        '***************************
        '  エラー時の処理
        '***************************
Err_Renamed:

        ' An error from Find, a cast or a late-bound member ends the loop at that entry and
        ' returns False, without showing a message.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        intCode = Err.Number
        strReason = "gMELVEDEX_GamenClear_Click関数=" & Err.Description

        gMELVEDEX_GamenClear_Click = False

    End Function


    ' 概要： 終了ボタン押下判定
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： 終了ボタン押下判定
    ' 引数： ctlGamen：コントローラ(I)
    '        strGamenID ：画面ID(I)
    ' 戻値： True  ：成功
    '      ：False ：失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_GamenEnd_Click(ByVal ctlGamen As Object, _
                                        ByVal strGamenEXE As String, ByVal strGamenID As String) As Boolean

        ' Closes the form and reports success. If Close raises an error, the function returns
        ' False instead.
        On Error GoTo Err_Renamed

        Dim intCode As Integer
        Dim strReason As String

        intCode = 0
        strReason = ""

        ' This only closes the form; database disconnection is done in gMELVEDEX_GamenClosed_Proc.
        ctlGamen.Close()

        ' True only means Close was called without a trapped error.
        gMELVEDEX_GamenEnd_Click = True

        Exit Function

        '***************************
        '  エラー時の処理
        '***************************
Err_Renamed:

        ' The error number and description are kept only in local variables, and no message is
        ' shown.
        intCode = Err.Number
        strReason = "gMELVEDEX_GamenEnd_Click関数=" & Err.Description

        gMELVEDEX_GamenEnd_Click = False

    End Function

    ' 概要： フォーム終了処理
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： フォーム終了処理
    ' 引数： ctlGamen：    コントローラ(I)
    '        strGamenID ：画面ID(I)
    ' 戻値： True  ：成功
    '      ：False ：失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_GamenClosed_Proc(ByVal ctlGamen As Object, _
                                          ByVal strGamenEXE As String, ByVal strGamenID As String) As Boolean

        ' Cleanup run before a form goes away: the exclusive flag is released first, then both
        ' database connections are closed.
        On Error GoTo Err_Renamed

        Dim intCode As Integer
        Dim strReason As String

        intCode = 0
        strReason = ""

        ' The flag update runs only when g_strUpdKBN is exactly "1", for record g_dblAutoNo. If
        ' the update fails, only a warning is shown and the disconnects still run.
        If g_strUpdKBN = "1" Then
            If gMELVEDEX_DBDataTbl_Haita_Update(g_dblAutoNo, intCode, strReason) = False Then
                MsgBox("入力データテーブルへ排他フラグの更新処理でエラーが発生しました。" & vbCrLf & vbCrLf & _
                       " Code=" & intCode & vbCrLf & _
                       " Reason=" & strReason & vbCrLf & _
                       "", MsgBoxStyle.Exclamation, "障害者総合支援エントリー機能")
            End If
        End If

        'データベースを閉じる
        Call gMELVEDEX_MDbDisconnection(intCode, strReason)

        'データベースを閉じる
        Call gMELVEDEX_MDtDbDisconnection(intCode, strReason)

        ' The results of both disconnect calls are not checked, so True is returned even when the
        ' flag update or a disconnect reported failure.
        gMELVEDEX_GamenClosed_Proc = True

        Exit Function

        '***************************
        '  エラー時の処理
        '***************************
Err_Renamed:

        ' Reached only when a runtime error is trapped. Any disconnect not yet reached at that
        ' point is skipped.
        intCode = Err.Number

        strReason = "gMELVEDEX_GamenClosed_Proc関数=" & Err.Description

        gMELVEDEX_GamenClosed_Proc = False

    End Function

    ' 概要： テキストボックスのVALIDATED判定
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： テキストボックスのVALIDATED判定
    ' 引数： txtText：テキストボックス(I)
    ' 戻値： True  ：成功
    '      ：False ：失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_TextBox_LostFocus(ByVal txtText As System.Windows.Forms.TextBox) As Boolean

        ' Validates one text box when it loses focus. The text is trimmed, then four checks run in
        ' order: required, digits, length, and the screen-specific check. The first check that
        ' fails paints the box magenta and leaves the Boolean result at its default False. There
        ' is no error handler, so exceptions reach the caller.
        Dim strGamenItemNm As String
        Dim intIndex As Integer
        Dim strEssenSeq As String

        strGamenItemNm = txtText.Name
        ' The ScreenItems entry is found by the control's name, and the intIndex it returns is
        ' passed to every check below.
        Call gMELVEDEX_AryS9020_GamenItemNm_Serch(strGamenItemNm, intIndex)

        ' VB Trim removes leading and trailing spaces, and the trimmed text is written back to the
        ' box, so both the checks and any later reads see it.
        txtText.Text = Trim(txtText.Text)

        ' Note the inversion: an item flagged "0" (required) is passed on as strEssenSeq "1", and
        ' one flagged "1" (optional) as "0". Callers of the Exec_Check functions share
        ' gMELVEDEX_TextBox_Essential_Check with this code, so they must pass the converted value, not
        ' the raw flag.
        If ScreenItems.Item(intIndex).strEssentialKBN = "0" Then   '0:必須入力 1:任意入力
            ' Example: an entry with strEssentialKBN "0" passes strEssenSeq "1" to the required
            ' check.
            strEssenSeq = "1"
        Else
            strEssenSeq = "0"
        End If

        '必須チェック
        If gMELVEDEX_TextBox_Essential_Check(txtText, intIndex, strEssenSeq) = False Then
            '必須エラーの場合色を変える（赤色）
            txtText.ForeColor = System.Drawing.Color.Black
            ' A required-check failure exits before g_intLosExecChkFlg is set, so the flag stays
            ' unchanged on this path.
            txtText.BackColor = System.Drawing.Color.Magenta

            Exit Function

        End If

        '-- 2023/02/09 特定処理（テキスト数桁数チェック）中に，画面上の他の「.LostFocusイベント」は実行しない --
        g_intLosExecChkFlg = 1

        '桁数チェック
        If gMELVEDEX_TextBox_Check(txtText, intIndex) = False Then
            '桁数エラーの場合色を変える（赤色）
            txtText.ForeColor = System.Drawing.Color.Black
            ' The flag is reset on this failure path as well, so it is 1 only while
            ' gMELVEDEX_TextBox_Check runs.
            txtText.BackColor = System.Drawing.Color.Magenta

            '-- 2023/02/09 特定処理（テキスト数桁数チェック）中に，画面上の他の「.LostFocusイベント」は実行しない --
            g_intLosExecChkFlg = 0

            ' Return stays at its default False.
            Exit Function

        End If

        '-- 2023/02/09 特定処理（テキスト数桁数チェック）中に，画面上の他の「.LostFocusイベント」は実行しない --
        g_intLosExecChkFlg = 0

        'テキスト長さチェック
        If gMELVEDEX_TextBox_Length_Check(txtText, intIndex) = False Then
            '長さエラーの場合色を変える（赤色）
            txtText.ForeColor = System.Drawing.Color.Black
            ' The length check runs only after the flag has been reset to 0.
            txtText.BackColor = System.Drawing.Color.Magenta

            Exit Function

        End If

        '個別チェック
        If MELVEDEX_Own_Input_TextBox_Check(txtText, intIndex) = False Then
            '個別チェックエラーの場合色を変える（赤色）
            txtText.ForeColor = System.Drawing.Color.Black
            ' The screen-specific check runs last, so it only sees text that passed the required,
            ' digit and length checks.
            txtText.BackColor = System.Drawing.Color.Magenta

            Exit Function

        End If

        ' When all checks pass, the box is restored to black on white, which clears any magenta
        ' from an earlier failure.
        txtText.ForeColor = System.Drawing.Color.Black
        txtText.BackColor = System.Drawing.Color.White

        gMELVEDEX_TextBox_LostFocus = True

    End Function

    ' 概要： 実行ボタン押下判定  テキストボックス
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： 実行ボタン押下判定  テキストボックス
    ' 引数： txtText：テキストボックス(I)
    '        intIndex：Index値(I)
    '        strEssenSeq：必須入力KBN(I)
    ' 戻値： True  ：成功
    '      ：False ：失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_TextBox_Exec_Check(ByVal txtText As System.Windows.Forms.TextBox, _
                                            ByVal intIndex As Integer, _
                                            ByVal strEssenSeq As String) As Boolean

        '必須チェック
        If gMELVEDEX_TextBox_Essential_Check(txtText, intIndex, strEssenSeq) = False Then
            '必須エラーの場合色を変える（赤色）
            txtText.ForeColor = System.Drawing.Color.Black
            ' These are the same checks as gMELVEDEX_TextBox_LostFocus, but the caller supplies
            ' intIndex and strEssenSeq, the text is not trimmed and g_intLosExecChkFlg is not set.
            txtText.BackColor = System.Drawing.Color.Magenta
            ' False marks a failure for the caller, and the text box keeps its magenta color until
            ' it passes a later check or the form is cleared.
            gMELVEDEX_TextBox_Exec_Check = False
            ' Only the first failing control is kept. g_intErrSW stays 1 until
            ' gMELVEDEX_GamenExec_Click resets it, so later failures still turn magenta but do not
            ' replace g_objErrItemNM.
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                ' The control object itself is stored, not its name, and gMELVEDEX_GamenExec_Click
                ' colors it late bound.
                g_objErrItemNM = txtText
            End If
            Exit Function

        End If

        '桁数チェック
        If gMELVEDEX_TextBox_Check(txtText, intIndex) = False Then
            '桁数エラーの場合色を変える（赤色）
            txtText.ForeColor = System.Drawing.Color.Black
            txtText.BackColor = System.Drawing.Color.Magenta
            ' The same recording rule applies here: only the first failure of the run fills
            ' g_objErrItemNM.
            gMELVEDEX_TextBox_Exec_Check = False
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = txtText
            End If
            Exit Function

        End If

        'テキスト長さチェック
        If gMELVEDEX_TextBox_Length_Check(txtText, intIndex) = False Then
            '長さエラーの場合色を変える（赤色）
            txtText.ForeColor = System.Drawing.Color.Black
            txtText.BackColor = System.Drawing.Color.Magenta
            ' Length failures are recorded in the same way.
            gMELVEDEX_TextBox_Exec_Check = False
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = txtText
            End If

            Exit Function

        End If

        '個別チェック
        If MELVEDEX_Own_Input_TextBox_Check(txtText, intIndex) = False Then
            '個別チェックエラーの場合色を変える（赤色）
            txtText.ForeColor = System.Drawing.Color.Black
            txtText.BackColor = System.Drawing.Color.Magenta
            ' Screen-specific failures are recorded in the same way.
            gMELVEDEX_TextBox_Exec_Check = False
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = txtText
            End If
            Exit Function

        End If

        ' When all checks pass, the box is reset to normal colors, and g_intErrSW and
        ' g_objErrItemNM are left unchanged.
        txtText.ForeColor = System.Drawing.Color.Black
        txtText.BackColor = System.Drawing.Color.White

        gMELVEDEX_TextBox_Exec_Check = True

    End Function

    ' 概要： コンボボックスのVALIDATED判定
    '------------------------------------------------------------------------------------------------------------------------------------------------
    ' 機能： コンボボックスのVALIDATED判定
    ' 引数： cmbCombo ：コンボボックス(I)
    ' 戻値： True  ：成功
    '      ：False ：失敗
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_ComboBox_LostFocus(ByVal cmbCombo As System.Windows.Forms.ComboBox) As Boolean

        ' Combo version: the required check, then the combo item check in gMELVEDEX_ComboBox_ListDisp,
        ' then the screen-specific check. Nothing is trimmed here.
        Dim strGamenItemNm As String
        Dim intIndex As Integer
        Dim strEssenSeq As String

        strGamenItemNm = cmbCombo.Name
        ' The entry is found by the combo's name, in the same way as for text boxes.
        Call gMELVEDEX_AryS9020_GamenItemNm_Serch(strGamenItemNm, intIndex)

        If ScreenItems.Item(intIndex).strEssentialKBN = "0" Then   '0:必須入力 1:任意入力
            ' The same inversion as in the text box validator: a required flag of "0" becomes
            ' strEssenSeq "1".
            strEssenSeq = "1"
        Else
            strEssenSeq = "0"
        End If

        '必須チェック
        If gMELVEDEX_ComboBox_Essential_Check(cmbCombo, intIndex, strEssenSeq) = False Then
            '必須エラーの場合色を変える（赤色）
            cmbCombo.ForeColor = System.Drawing.Color.Black
            ' Each failure paints the combo magenta and exits, leaving the result at its default
            ' False.
            cmbCombo.BackColor = System.Drawing.Color.Magenta

            Exit Function

        End If

        'コンボ項目チェック
        If gMELVEDEX_ComboBox_ListDisp(cmbCombo, intIndex) = False Then
            ' The combo item check runs only after the required check has passed.
            cmbCombo.ForeColor = System.Drawing.Color.Black
            cmbCombo.BackColor = System.Drawing.Color.Magenta

            Exit Function

        End If

        '個別チェック
        If MELVEDEX_Own_Input_ComboBox_Check(cmbCombo, intIndex) = False Then
            '個別チェックエラーの場合色を変える（赤色）
            cmbCombo.ForeColor = System.Drawing.Color.Black
            cmbCombo.BackColor = System.Drawing.Color.Magenta

            Exit Function

        End If

        ' When all three checks pass, the combo is restored to black on white.
        cmbCombo.ForeColor = System.Drawing.Color.Black
        cmbCombo.BackColor = System.Drawing.Color.White

        gMELVEDEX_ComboBox_LostFocus = True

    End Function

    ' 概要： 実行ボタン押下判定   コンボボックス
    '-------------------------------------------------------------------------------------------------------------------------------
    ' 機能： 実行ボタン押下判定  コンボボックス
    ' 引数： cmbCombo   ：コンボボックス(I)
    '        intIndex   ：Index値(I)
    '        strEssenSeq：必須入力KBN(I)
    ' 戻値： True  ：成功
    '      ：False ：失敗
    '-------------------------------------------------------------------------------------------------------------------------------
    Public Function gMELVEDEX_ComboBox_Exec_Check(ByVal cmbCombo As System.Windows.Forms.ComboBox, _
                                         ByVal intIndex As Integer, _
                                         ByVal strEssenSeq As String) As Boolean

        '必須チェック
        If gMELVEDEX_ComboBox_Essential_Check(cmbCombo, intIndex, strEssenSeq) = False Then
            '必須エラーの場合色を変える（赤色）
            cmbCombo.ForeColor = System.Drawing.Color.Black
            ' These are the same checks as gMELVEDEX_ComboBox_LostFocus, with caller-supplied intIndex
            ' and strEssenSeq. Failures are recorded the same way as in the text box version.
            cmbCombo.BackColor = System.Drawing.Color.Magenta
            ' The first failure in the run is stored in g_objErrItemNM with g_intErrSW set to 1,
            ' and later failures only change their own colors.
            gMELVEDEX_ComboBox_Exec_Check = False
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = cmbCombo
            End If
            Exit Function

        End If

        'コンボ項目チェック
        If gMELVEDEX_ComboBox_ListDisp(cmbCombo, intIndex) = False Then
            'コンボ項目エラーの場合色を変える（赤色）
            cmbCombo.ForeColor = System.Drawing.Color.Black
            cmbCombo.BackColor = System.Drawing.Color.Magenta
            ' A failed combo item check is recorded the same way.
            gMELVEDEX_ComboBox_Exec_Check = False
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = cmbCombo
            End If
            Exit Function

        End If


        '個別チェック
        If MELVEDEX_Own_Input_ComboBox_Check(cmbCombo, intIndex) = False Then
            '個別チェックエラーの場合色を変える（赤色）
            cmbCombo.ForeColor = System.Drawing.Color.Black
            cmbCombo.BackColor = System.Drawing.Color.Magenta
            gMELVEDEX_ComboBox_Exec_Check = False
            If g_intErrSW = 0 Then
                g_intErrSW = 1
                g_objErrItemNM = cmbCombo
            End If
            Exit Function

        End If

        ' When all checks pass, the colors are reset and True is returned. The error state is left
        ' as it was.
        cmbCombo.ForeColor = System.Drawing.Color.Black
        cmbCombo.BackColor = System.Drawing.Color.White

        gMELVEDEX_ComboBox_Exec_Check = True

    End Function

End Module
