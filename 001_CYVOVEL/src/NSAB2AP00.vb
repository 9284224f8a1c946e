''' <summary>
''' This module holds the program name, the three screen IDs, the entry point, and the per-program
''' check procedures.
''' </summary>
Module NSAB2AP00
    '---------------------------------------------------------------------------
    '   機能: アプリケーション名、画面ID
    '   引数: なし
    '   戻値: なし
    '
    '   機能説明: 使用しない場合はコメント化する
    '   備考:
    '---------------------------------------------------------------------------
    Public g_strGamenExe As String = "CYVOVEL" 'アプリケーション名(Ver.厚生版)
    ''' <summary>
    ''' Screen IDs are matched as exact strings, so "0010" and "10" count as different IDs.
    ''' </summary>
    Public g_strGamenID_0 As String = "0000"       '画面ID参照
    Public g_strGamenID_1 As String = "0010"       '画面ID参照
    Public g_strGamenID_2 As String = "0020"       '画面ID参照

    '---------------------------------------------------------------------------
    ' 機能: メイン処理
    ' 引数: CmdArgs() As String - コマンドライン配列
    ' 戻値: なし
    '
    ' 機能説明:
    ' 備考: 追記する場合は、それぞれのモジュール毎にプロシージャー化して記述する
    '---------------------------------------------------------------------------
    Public Sub Main(ByVal CmdArgs() As String)

        Dim intMsgNO As Int32   'Msg No. Work
        Dim strMsgData As String = ""  'Msg Kind Work

        'Basic文Common No.1
        Dim blnResult As Boolean = gMELVEDEX_Main_Proc(CmdArgs, intMsgNO, strMsgData)

        ' Only a screen ID equal to one of the three constants opens a form. Any other value opens
        ' none, and Main ends at once. Each ShowDialog blocks until its form is closed.
        If g_strGamenID = g_strGamenID_0 Then
            NSAB2AG00.ShowDialog()
        End If

        If g_strGamenID = g_strGamenID_1 Then
            NSAB2AG01.ShowDialog()
        End If

        If g_strGamenID = g_strGamenID_2 Then
            NSAB2AG02.ShowDialog()
        End If
    End Sub

    '---------------------------------------------------------------------------
    ' 機能: 『TextBox』入力チェック(Add by 2016.06.08)
    ' 引数: ByVal txtText As System.Windows.Forms.TextBox - チェック対象テキスト
    '       ByVal intIndex As Integer  - チェック項目のINDEX値
    ' 戻値: True - 終了, False - エラー
    '
    ' 機能説明: このプロシージャーを追記する場合は、NSACOMGAM.basにも追記する
    ' 備考:
    '---------------------------------------------------------------------------
    Public Function MELVEDEX_Own_Input_TextBox_Check(ByVal txtText As System.Windows.Forms.TextBox, _
                                                ByVal intIndex As Integer) As Boolean

        Return True
    End Function

    '---------------------------------------------------------------------------
    ' 機能: 『ComboBox』入力チェック(Add by 2016.06.08)
    ' 引数: ByVal cmbCombo As System.Windows.Forms.ComboBox - チェック対象コンボボックス
    '       ByVal intIndex As Integer  - チェック項目のINDEX値
    ' 戻値: True - 終了, False - エラー
    '
    ' 機能説明: このプロシージャーを追記する場合は、NSACOMGAM.basにも追記する
    ' 備考:
    '---------------------------------------------------------------------------
    Public Function MELVEDEX_Own_Input_ComboBox_Check(ByVal cmbCombo As System.Windows.Forms.ComboBox, _
                                                 ByVal intIndex As Integer) As Boolean

        Return True
    End Function

    '---------------------------------------------------------------------------
    ' 機能: 『GcDate』入力チェック(Add by 2016.06.08)
    ' 引数: ByVal gcdDate As Object - チェック対象日付
    '       ByVal intIndex As Integer  - チェック項目のINDEX値
    ' 戻値: True - 終了, False - エラー
    '
    ' 機能説明: このプロシージャーを追記する場合は、NSACOMGAM.basにも追記する
    ' 備考: 戻り値の設定は、通常 True
    '---------------------------------------------------------------------------
    Public Function MELVEDEX_Own_Input_GcDate_Check(ByVal gcdDate As Object, _
                                                 ByVal intIndex As Integer) As Boolean

        Return True
    End Function

    '---------------------------------------------------------------------------
    ' 機能: 『GcMask』入力チェック(Add by 2016.06.08)
    ' 引数: ByVal gcmMask As Object - チェック対象マスク
    '       ByVal intIndex As Integer  - チェック項目のINDEX値
    ' 戻値: True - 終了, False - エラー
    '
    ' 機能説明: このプロシージャーを追記する場合は、NSACOMGAM.basにも追記する
    ' 備考: 戻り値の設定は、通常 True
    '---------------------------------------------------------------------------
    Public Function MELVEDEX_Own_Input_GcMask_Check(ByVal gcmMask As Object, _
                                                 ByVal intIndex As Integer) As Boolean

        Return True
    End Function

    '---------------------------------------------------------------------------
    ' 機能: 『GcNumber』入力チェック
    ' 引数: ByVal gcmNumber As Object - チェック対象ナンバー
    '       ByVal intIndex As Integer  - チェック項目のINDEX値
    ' 戻値: True - 終了, False - エラー
    '
    ' 機能説明: このプロシージャーを追記する場合は、NSACOMGAM.basにも追記する
    ' 備考: 戻り値の設定は、通常 True
    '---------------------------------------------------------------------------
    Public Function MELVEDEX_Own_Input_GcNumber_Check(ByVal gcmNumber As Object, _
                                                 ByVal intIndex As Integer) As Boolean

        Return True
    End Function


    '---------------------------------------------------------------------------
    ' 機能: 行政コード選択
    ' 引数: ByVal ctlGamen As Object  - チェック対象画面
    '       ByVal strGamenEXE As String - EXE名
    '       ByVal strGamenID As String - 画面ID
    '       ByRef strEssenSeq As String - 処理コード
    ' 戻値: True - 正常
    '
    ' 機能説明: 行政コードを選択する
    ' 備考:
    '---------------------------------------------------------------------------
    Public Function MELVEDEX_Own_Essential_Select(ByVal ctlGamen As Object, _
                                             ByVal strGamenEXE As String, _
                                             ByVal strGamenID As String, _
                                             ByRef strEssenSeq As String) As Boolean

        Dim strEssenKBN As String   'Add 2017/01/06

        ' ctlGamen is late bound, so the form passed in must have a cmbIdouKBN member with a text
        ' property, or this line fails at run time. Only the first character of the text decides
        ' the sequence.
        strEssenKBN = Mid(ctlGamen.cmbIdouKBN.text, 1, 1)  'Add 2017/01/06
        If strEssenKBN = "1" Then
            strEssenSeq = "1"
        ElseIf strEssenKBN = "2" Then
            strEssenSeq = "2"
        ElseIf strEssenKBN = "3" Then
            strEssenSeq = "3"
        Else
            ' Empty text, or any first character other than 1, 2 or 3, falls back to sequence "1".
            ' For example, text starting with "2" gives "2", and text starting with "9" gives "1".
            strEssenSeq = "1"
        End If

        Return True
    End Function

    '---------------------------------------------------------------------------
    '   機能: 入力された項目の関連チェック
    '   引数: ctlGamen As Object   - チェック処理を行う画面
    '         strGamenEXE:String - EXE名
    '         strGamenID:String - 処理画面名
    ' 　      strChkYMD:String - チェック日付 取得
    '   戻値: 相関チェック処理取消し:0
    '         相関チェック処理実行:1
    '   機能説明:
    Public Function MELVEDEX_Own_Kanren_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, _
                                         ByRef strChkYMD As String) As Long

        Dim strWorkYMD As String
        Dim strTseiKBN As String

        ' The cases are compared at run time against the ID variables, not literals. A return of 1
        ' runs the correlation check, and 0 cancels it.
        Select Case strGamenID
            Case g_strGamenID_1
                '一覧に戻った後、末日異動届出年月日変更不可 eStar 2019/02/12
                strWorkYMD = ctlGamen.Controls.Find("gcdIdouYMD", True)(0).text
                ' This keeps the first nine characters of the displayed date as its year-and-month
                ' part and appends "01日". The check date is therefore always the first of that
                ' month, whatever day was entered. Controls.Find searches nested containers, and
                ' the (0) index throws if no control named gcdIdouYMD exists.
                strWorkYMD = Mid(strWorkYMD, 1, 9) & "01日"
                ' CDate parses under the current culture and throws if the built text is not a
                ' valid date. The format gives eight digits; for example, the first of February
                ' 2019 becomes "20190201".
                strChkYMD = Format(CDate(strWorkYMD), "yyyyMMdd")
                '一覧に戻った後、末日異動届出年月日変更不可 eEnd 2019/02/12
                Return 1

            Case g_strGamenID_2
                strTseiKBN = ctlGamen.Controls.Find("cmbTseiKBN", True)(0).text
                ' When the category text starts with "3", the check is cancelled and strChkYMD is
                ' left as the caller passed it.
                If Mid(strTseiKBN, 1, 1) = "3" Then
                    Return 0
                End If
                ' The check date is built the same way as for screen 1: the first of the entered
                ' month.
                strWorkYMD = ctlGamen.Controls.Find("gcdIdouYMD", True)(0).text
                strWorkYMD = Mid(strWorkYMD, 1, 9) & "01日"
                strChkYMD = Format(CDate(strWorkYMD), "yyyyMMdd")
                Return 1

            Case Else

        End Select

        ' Screen 0 and any unknown ID cancel the check and leave strChkYMD unchanged.
        Return 0
    End Function

End Module
