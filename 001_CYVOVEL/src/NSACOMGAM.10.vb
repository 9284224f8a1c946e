' Validates values typed into screen fields and reports each result as a Boolean. There are three
' groups: a numeric range check configured per field through ScreenItems, Japanese-era date checks
' that also rewrite the field text into era form, and character-class checks done by regular
' expressions or by Shift_JIS byte counts. Each function stands alone and keeps no state between
' calls; they read only ScreenItems and g_intLosExecChkFlg. Most functions return True for an
' empty string, so whether a field is required has to be checked elsewhere. The era, postal and
' phone checks instead treat one exact mask placeholder as blank. Option Strict Off lets the era
' and numeric checks reach .text on parameters declared as Object through late binding.
Option Strict Off
Option Explicit On

Imports ADODB
Imports System.Globalization
Imports System.Text.RegularExpressions

Partial Module NSACOMGAM
    '↑Optionを追加2003.12.08

    '仕変No.0045 2006.05.30 Add BEGIN
    '仕変No.0045 2006.05.30 Add END

    'iPhone x  Add  START  2013/12/27

    '-------------------------------------------------------------------------------
    '//概要：数値チェック
    '//詳細：
    '//機能: 
    '//引数：戻り値：True  数値が範囲条件を満たす
    '//  ：：False 数値が範囲条件を満たさない
    '//備考：入力チェックマスタの数値範囲チェックに使用する
    '//  ：：
    '//履歴：Create 2013/12/27
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_GcNumber_Value_Check(ByVal gcnNumber As Object, intIndex As Integer) As Boolean
        ' Tests the control's text against up to two range conditions stored in
        ' ScreenItems(intIndex). The result is True when the text is empty, or when it parses as a
        ' Double and meets condition 1 or condition 2. Text that is not empty and does not parse
        ' returns False before any condition is read.
        Dim blnRetVal As Boolean    'リターン値
        Dim strType1 As String      ' 検査文字列
        Dim strType2 As String      ' 検査文字列
        Dim dblValue As Double      '数値
        ' This starting True decides the result when DataCondition1 holds a code that none of the
        ' Case branches handles: no branch changes the value, so the value passes and condition 2
        ' is never tested.
        blnRetVal = True

        ' gcnNumber is read late-bound, so any object with a text property works; an object
        ' without one raises a run-time error, and this function has no handler for it.
        If gcnNumber.text = "" Then
            blnRetVal = True
        Else
            ' Double.TryParse uses the current culture with thousands separators allowed, so under
            ' a Japanese or English culture "1,000" parses as 1000, while "abc" or a lone "-"
            ' fails here.
            If Double.TryParse(gcnNumber.text, dblValue) = False Then
                blnRetVal = False
            Else
                ' The conditions are compared as exact two-character strings. A stored value of
                ' "1" matches no Case, because only "01" through "08" are handled.
                strType1 = CStr(ScreenItems(intIndex).DataCondition1)
                strType2 = CStr(ScreenItems(intIndex).DataCondition2)

                '検体判定（１）--------------------------------------------------
                Select Case strType1
                    ' Both bounds are inclusive. Example: MinValue1 = 10 and MaxValue1 = 20 accept
                    ' 10, 15 and 20, and reject 9.5 and 21.
                    Case "01"       '１：両方数値指定
                        If (ScreenItems(intIndex).MinValue1 <= dblValue) And _
                            (dblValue <= ScreenItems(intIndex).MaxValue1) Then
                            blnRetVal = True
                        Else
                            blnRetVal = False
                        End If
                    ' This is the complement of "01": with bounds 10 and 20, the values 9 and 21
                    ' pass while 10, 15 and 20 fail.
                    Case "02"       '２：両方数値指定(NOT)
                        If (dblValue < ScreenItems(intIndex).MinValue1) Or _
                            (dblValue > ScreenItems(intIndex).MaxValue1) Then
                            blnRetVal = True
                        Else
                            blnRetVal = False
                        End If
                    ' The Double comparison is exact, so 5 passes against MinValue1 = 5 but 5.0001
                    ' does not; MaxValue1 is not read.
                    Case "03"       '３：最小数値指定（最大数値＝＝最小数値）
                        If dblValue = ScreenItems(intIndex).MinValue1 Then
                            blnRetVal = True
                        Else
                            blnRetVal = False
                        End If
                    ' Only MinValue1 is read; every value except that exact one passes.
                    Case "04"       '４：最小数値指定（最大数値＝＝未設定）
                        If dblValue <> ScreenItems(intIndex).MinValue1 Then
                            blnRetVal = True
                        Else
                            blnRetVal = False
                        End If
                    ' Strictly greater: against MinValue1 = 10, the value 10 fails and 10.1
                    ' passes.
                    Case "05"       '５：最小数値指定(NOT)
                        If dblValue > ScreenItems(intIndex).MinValue1 Then
                            blnRetVal = True
                        Else
                            blnRetVal = False
                        End If
                    ' Strictly less than MaxValue1: against a maximum of 20, the value 20 fails
                    ' and 19.9 passes.
                    Case "06"      '６：最大数値指定(NOT)
                        If dblValue < ScreenItems(intIndex).MaxValue1 Then
                            blnRetVal = True
                        Else
                            blnRetVal = False
                        End If
                    ' Inclusive lower bound: against MinValue1 = 10, the value 10 passes and 9.99
                    ' fails.
                    Case "07"      '７：最小数値指定（以上）
                        If dblValue >= ScreenItems(intIndex).MinValue1 Then
                            blnRetVal = True
                        Else
                            blnRetVal = False
                        End If
                    ' Inclusive upper bound: against MaxValue1 = 20, the value 20 passes and 20.01
                    ' fails.
                    Case "08"      '８：最大数値指定（以下）
                        If dblValue <= ScreenItems(intIndex).MaxValue1 Then
                            blnRetVal = True
                        Else
                            blnRetVal = False
                        End If
                End Select

                '検体判定（２）--------------------------------------------------
                If blnRetVal = False Then
                    ' This second block runs only after condition 1 has rejected the value, so the
                    ' final result is condition 1 OR condition 2. Example: condition 1 is "01"
                    ' with bounds 10 and 20, and condition 2 is "07" with MinValue2 = 100. Then 15
                    ' passes on the first test, 150 passes on the second, and 50 fails both. If
                    ' DataCondition2 matches no Case, the False from condition 1 stands.
                    Select Case strType2
                        Case "01"       '１：両方数値指定
                            If (ScreenItems(intIndex).MinValue2 <= dblValue) And _
                                (dblValue <= ScreenItems(intIndex).MaxValue2) Then
                                blnRetVal = True
                            Else
                                blnRetVal = False
                            End If
                        Case "02"       '２：両方数値指定(NOT)
                            If (dblValue < ScreenItems(intIndex).MinValue2) Or _
                                (dblValue > ScreenItems(intIndex).MaxValue2) Then
                                blnRetVal = True
                            Else
                                blnRetVal = False
                            End If
                        Case "03"       '３：最小数値指定（最大数値＝＝最小数値）
                            If dblValue = ScreenItems(intIndex).MinValue2 Then
                                blnRetVal = True
                            Else
                                blnRetVal = False
                            End If
                        Case "04"       '４：最小数値指定（最大数値＝＝未設定）
                            If dblValue <> ScreenItems(intIndex).MinValue2 Then
                                blnRetVal = True
                            Else
                                blnRetVal = False
                            End If
                        Case "05"       '５：最小数値指定(NOT)
                            If dblValue > ScreenItems(intIndex).MinValue2 Then
                                blnRetVal = True
                            Else
                                blnRetVal = False
                            End If
                        Case "06"      '６：最大数値指定(NOT)
                            If dblValue < ScreenItems(intIndex).MaxValue2 Then
                                blnRetVal = True
                            Else
                                blnRetVal = False
                            End If
                        Case "07"      '７：最小数値指定（以上）
                            If dblValue >= ScreenItems(intIndex).MinValue2 Then
                                blnRetVal = True
                            Else
                                blnRetVal = False
                            End If
                        Case "08"      '８：最大数値指定（以下）
                            If dblValue <= ScreenItems(intIndex).MaxValue2 Then
                                blnRetVal = True
                            Else
                                blnRetVal = False
                            End If
                    End Select
                End If
            End If
        End If

        ' Assigning to the function name sets the return value; nothing after this point changes
        ' it.
        gMELVEDEX_GcNumber_Value_Check = blnRetVal
    End Function
    'iPhone x  Add  END  2013/12/27

    '修正 2021/03/18 For 和暦チェック start---------------->
    Public Function gMELVEDEX_Wareki_yyMMdd_Check(ByVal oymDate As Object) As Boolean
        '入力チェック　和暦
        '２文字目を指定する場合
        On Error GoTo LBL_ERR

        ' Takes a full date shown as era name, era year, month and day, checks it, and rewrites it
        ' in place. The exact blank mask returns True without touching the control. The On Error
        ' handler above turns any failure to convert the text into a False result instead of an
        ' exception.
        If oymDate.text = "__ __年__月__日" Then
            gMELVEDEX_Wareki_yyMMdd_Check = True
            Exit Function
        End If
        Dim strSeireki As String
        ' CDate converts the text under the current culture's date rules. Text it cannot read as a
        ' date raises an error and jumps to LBL_ERR, which is how an invalid day such as 31 in a
        ' 30-day month is rejected.
        strSeireki = Format(CDate(oymDate.text), "yyyy/MM/dd")

        ' The date is turned into a fixed yyyy/MM/dd string and parsed again, so the value
        ' formatted below is a plain DateTime with no time part.
        Dim dt As DateTime = DateTime.Parse(strSeireki)
        Dim backCulture As CultureInfo
        ' The second argument True makes the culture honour user overrides. Setting its Calendar
        ' to JapaneseCalendar makes "gg" give the era name and "yy" the two-digit year within that
        ' era.
        backCulture = New CultureInfo("ja-JP", True)
        backCulture.DateTimeFormat.Calendar = New JapaneseCalendar()
        ' The output keeps the layout of the input mask: era name, a space, a zero-padded era year
        ' with 年, then 月 and 日, with each part two digits wide.
        Dim s As String = dt.ToString("gg yy年MM月dd日", backCulture)

        ' The check writes the normalized text back to the caller's control, so a successful call
        ' also reformats the field, for example by padding a one-digit year or month.
        oymDate.text = s

        '正しい
        gMELVEDEX_Wareki_yyMMdd_Check = True

        Exit Function
' Reached for any run-time error after On Error, including a failed CDate; the control text is
' left as it was.
LBL_ERR:
        gMELVEDEX_Wareki_yyMMdd_Check = False

    End Function
    '修正 2021/03/18 For 和暦チェック end<----------------

    '修正 2021/03/18 For 和暦チェック start---------------->
    Public Function gMELVEDEX_Wareki_yyMMnn_Check(ByVal oymDate As Object) As Boolean
        '入力チェック　和暦
        '２文字目を指定する場合
        On Error GoTo LBL_ERR

        ' Handles a year-month field followed by a two-character trailing part, with the layout
        ' era(2), space, yy年MM月, space, nn. Only this exact blank mask counts as empty.
        If oymDate.text = "__ __年__月 __" Then
            gMELVEDEX_Wareki_yyMMnn_Check = True
            Exit Function
        End If

        ' Mid is 1-based, so positions 11 and 12 are the two characters after the space that
        ' follows 月. The code relies on a two-character era name, which puts 月 at position 9 and
        ' the space at 10. If those characters are not numeric, the function returns False before
        ' any date conversion.
        If Not IsNumeric(Mid(CStr(oymDate.text), 11, 2)) Then
            '正しくない
            gMELVEDEX_Wareki_yyMMnn_Check = False
            Exit Function
        End If

        Dim strSeireki As String
        ' The first 9 characters are the era year-month part; "01日" is appended so that CDate
        ' receives a full date. The month is then checked by converting the first of that month.
        strSeireki = Format(CDate(Mid(CStr(oymDate.text), 1, 9) & "01日"), "yyyy/MM/dd")

        Dim dt As DateTime = DateTime.Parse(strSeireki)
        Dim backCulture As CultureInfo
        backCulture = New CultureInfo("ja-JP", True)
        backCulture.DateTimeFormat.Calendar = New JapaneseCalendar()
        Dim s As String = dt.ToString("gg yy年MM月dd日", backCulture)

        ' The first 9 characters of the reformatted era date (era, year, month) are joined to a
        ' space and the original two trailing characters. Those two characters are copied through
        ' as typed and not range-checked, so the day part of the formatted date is dropped.
        s = Mid(s, 1, 9) & " " & Mid(CStr(oymDate.text), 11, 2)
        oymDate.text = s

        '正しい
        gMELVEDEX_Wareki_yyMMnn_Check = True

        Exit Function
LBL_ERR:
        ' Any conversion error ends here with False, and the control keeps its original text.
        gMELVEDEX_Wareki_yyMMnn_Check = False

    End Function
    '修正 2021/03/18 For 和暦チェック end<----------------

    '修正 2021/03/18 For 和暦チェック start---------------->
    Public Function gMELVEDEX_Wareki_yyMM_Check(ByVal oymDate As Object) As Boolean
        '入力チェック　和暦
        '２文字目を指定する場合
        On Error GoTo LBL_ERR

        ' Year-month version of the era check; the exact blank mask returns True without touching
        ' the control.
        If oymDate.text = "__ __年__月" Then
            gMELVEDEX_Wareki_yyMM_Check = True
            Exit Function
        End If

        Dim strSeireki As String
        ' "01日" is appended because CDate needs a day; the month is valid only if the first day of
        ' that month converts.
        strSeireki = Format(CDate(CStr(oymDate.text & "01日")), "yyyy/MM/dd")

        Dim dt As DateTime = DateTime.Parse(strSeireki)
        Dim backCulture As CultureInfo
        backCulture = New CultureInfo("ja-JP", True)
        backCulture.DateTimeFormat.Calendar = New JapaneseCalendar()
        ' The format drops the day, so the control receives only the normalized era, year and
        ' month.
        Dim s As String = dt.ToString("gg yy年MM月", backCulture)

        oymDate.text = s

        '正しい
        gMELVEDEX_Wareki_yyMM_Check = True

        Exit Function
LBL_ERR:
        gMELVEDEX_Wareki_yyMM_Check = False

    End Function
    '修正 2021/03/18 For 和暦チェック end<----------------

    '修正 2021/03/18 For 和暦チェック start---------------->
    Public Function gMELVEDEX_Wareki_yy_Check(ByVal oymDate As Object) As Boolean
        '入力チェック　和暦
        '２文字目を指定する場合
        On Error GoTo LBL_ERR

        ' Fiscal-year version: the field holds an era, a year and 年度. Only this exact mask is
        ' treated as blank.
        If oymDate.text = "__ __年度" Then
            gMELVEDEX_Wareki_yy_Check = True
            Exit Function
        End If

        Dim strSeireki As String
        Dim strHajimeBi As String
        ' Removing 度 leaves text ending in 年, so that month and day can be appended to build a
        ' complete date for CDate.
        strHajimeBi = oymDate.text.ToString().Replace("度", "")

        ' Only the first year of each listed era gets a particular month and day here instead of
        ' 01月01日, so the built date is one the code accepts as lying within that era when CDate
        ' converts it. The comparison is exact, so an unpadded year such as "令和 1年" falls through
        ' to the Else branch.
        If strHajimeBi = "令和 01年" Then
            strHajimeBi = strHajimeBi & "05月01日"
        ElseIf strHajimeBi = "平成 01年" Then
            strHajimeBi = strHajimeBi & "02月01日"
        ElseIf strHajimeBi = "昭和 01年" Then
            strHajimeBi = strHajimeBi & "12月26日"
        ElseIf strHajimeBi = "大正 01年" Then
            strHajimeBi = strHajimeBi & "08月01日"
        ElseIf strHajimeBi = "明治 01年" Then
            strHajimeBi = strHajimeBi & "10月01日"
        Else
            ' Every other year, including later years of the listed eras, is converted from the
            ' first day of the calendar year.
            strHajimeBi = strHajimeBi & "01月01日"
        End If

        ' If the built text cannot be converted, for example because of an unknown era name or a
        ' year beyond what the era allows, CDate raises an error and the function returns False.
        strSeireki = Format(CDate(CStr(strHajimeBi)), "yyyy/MM/dd")

        Dim dt As DateTime = DateTime.Parse(strSeireki)
        Dim backCulture As CultureInfo
        backCulture = New CultureInfo("ja-JP", True)
        backCulture.DateTimeFormat.Calendar = New JapaneseCalendar()
        ' Only the era and the year are written back, with 年度 restored, so the appended month and
        ' day never reach the control.
        Dim s As String = dt.ToString("gg yy年度", backCulture)

        oymDate.text = s

        '正しい
        gMELVEDEX_Wareki_yy_Check = True

        Exit Function
LBL_ERR:
        gMELVEDEX_Wareki_yy_Check = False

    End Function
    '修正 2021/03/18 For 和暦チェック end<----------------

    '-------------------------------------------------------------------------------
    '//概要：半角数字チェック
    '//詳細：引数の文字列が半角数字のみであればTrueを返す。
    '//機能:半角数字を検査する。検査対象は0～9とする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。
    '//  ：必要な場合は別に入力必須チェック等で行うこと。
    '//履歴：Create 2006.02.13
    '  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_HankakuSuji_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex
        Dim Ret_Val As Boolean = False
        Dim m As Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_HankakuSuji_Check = Ret_Val
            Exit Function
        End If

        ' The pattern is anchored at both ends, so every character must be an ASCII digit 0 to 9:
        ' "0123" passes, while "12a", "1 2" and the full-width "１２" fail.
        r = New Regex("^[0-9]+$")                       '全ての文字をチェック

        m = r.Match(strContentName)                     '一致処理実行

        If m.Success = True Then                        '一致した場合
            Ret_Val = True
        Else                                            '一致しない場合
            Ret_Val = False
        End If

        gMELVEDEX_HankakuSuji_Check = Ret_Val

    End Function

    '-------------------------------------------------------------------------------
    '//概要：半角英字チェック
    '//詳細：引数の文字列が半角英字のみであればTrueを返す。
    '//機能:半角英字を検査する。検査対象はＡ～Ｚ（大文字）とする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。
    '//  ：必要な場合は別に入力必須チェック等で行うこと。
    '//履歴：Create 2006.02.13
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_HankakuEiji_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex
        Dim Ret_Val As Boolean = False
        Dim m As Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_HankakuEiji_Check = Ret_Val
            Exit Function
        End If

        ' Only uppercase ASCII letters match: "ABC" passes, while "Abc", "AB1" and the full-width
        ' "ＡＢ" fail.
        r = New Regex("^[A-Z]+$")                       '全ての文字をチェック

        m = r.Match(strContentName)      '一致処理実行

        If m.Success = True Then        '一致した場合
            Ret_Val = True
        Else                            '一致しない場合
            Ret_Val = False
        End If

        gMELVEDEX_HankakuEiji_Check = Ret_Val

    End Function

    '-------------------------------------------------------------------------------
    '//概要：半角英数字チェック
    '//詳細：引数の文字列が半角英数字のみであればTrueを返す。
    '//機能:半角英数字を検査する。検査対象はＡ～Ｚ（大文字）、0～9とする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。
    '//  ：必要な場合は別に入力必須チェック等で行うこと。
    '//履歴：Create 2006.02.13
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_HankakuEisuji_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex
        Dim Ret_Val As Boolean = False
        Dim m As Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_HankakuEisuji_Check = Ret_Val
            Exit Function
        End If

        ' Uppercase ASCII letters and digits in any order and mix: "A1B2" passes, while "a1" and
        ' "A-1" fail.
        r = New Regex("^[A-Z0-9]+$")                    '全ての文字をチェック

        m = r.Match(strContentName)      '一致処理実行

        If m.Success = True Then        '一致した場合
            Ret_Val = True
        Else                            '一致しない場合
            Ret_Val = False
        End If

        gMELVEDEX_HankakuEisuji_Check = Ret_Val

    End Function

    '-------------------------------------------------------------------------------
    '//概要：半角カナチェック
    '//詳細：引数の文字列が半角カナのみであればTrueを返す。
    '//機能:半角カナを検査する。検査対象はｱ～ﾝ、ﾞ、ﾟとする。
    '//  ：その他の記号については考慮しないものとする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text.RegularExpressions.Regex(以外）を宣言しておく必要がある。
    '//  ：例）
    '//  ：Imports System.Text.RegularExpressions
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。
    '//  ：必要な場合は別に入力必須チェック等で行うこと。
    '//  ：スペース（全角、半角共に）は通る。
    '//履歴：Create 2006.02.13
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_HankakuKana_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex
        Dim Ret_Val As Boolean = False
        Dim m As Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_HankakuKana_Check = Ret_Val
            Exit Function
        End If

        ' The class covers the half-width katakana from ｱ (U+FF71) through the voiced mark ﾞ
        ' (U+FF9E), plus the semi-voiced mark ﾟ and an ASCII space. Other half-width signs such as
        ' ｰ, and every full-width character, make the match fail.
        r = New Regex("^[ｱ-ﾞﾟ ]+$")       '全ての文字をチェック

        m = r.Match(strContentName)      '一致処理実行

        If m.Success = True Then        '一致した場合
            Ret_Val = True
        Else                            '一致しない場合
            Ret_Val = False
        End If

        gMELVEDEX_HankakuKana_Check = Ret_Val

    End Function

    '-------------------------------------------------------------------------------
    '//概要：半角文字チェック
    '//詳細：引数の文字列が半角のみであればTrueを返す。（ASCII文字系）
    '//機能:半角文字かを検査する。
    '//  ：漢字・カナが入っていればFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text以外）を宣言しておく必要がある。
    '//  ：例）
    '//  ：Imports System.Text.RegularExpressions
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：ポイントはバイト数を利用する。
    '//  ：文字列の桁数と一致しなければ1文字でも半角系以外の文字が入っているということになる。
    '//  ：
    '//  ：空白もカウントする。
    '//履歴：Create 2006.03.06
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_HankakuMoji_Check(ByVal strContentName As String) As Boolean
        ' Treats a string as single-byte only when its Shift_JIS byte count equals its character
        ' count. The string must also contain no single quote. Any error, such as the Shift_JIS
        ' encoding not being available, returns False through LBL_ERR.
        Dim lngLength As Long
        Dim writer As System.Text.Encoding
        Dim Ret_Val As Boolean

        On Error GoTo LBL_ERR

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_HankakuMoji_Check = Ret_Val
            Exit Function
        End If

        writer = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' In Shift_JIS, ASCII and half-width katakana take one byte each, while kanji, kana and
        ' full-width forms take two.
        lngLength = writer.GetByteCount(strContentName)

        ' Example: "ABｱ" is 3 characters and 3 bytes and passes, while "AＢ" is 2 characters and 3
        ' bytes and fails.
        If Not lngLength = strContentName.Length Then
            Ret_Val = False
            gMELVEDEX_HankakuMoji_Check = Ret_Val
            Exit Function

        End If

        'シングルコーテーションを含んでいるか
        If Not strContentName.IndexOf("'").Equals(-1) Then
            ' A single quote is single-byte and would pass the length test, so it is rejected
            ' separately here.
            Ret_Val = False
            gMELVEDEX_HankakuMoji_Check = Ret_Val
            Exit Function
        End If

        Ret_Val = True
        gMELVEDEX_HankakuMoji_Check = Ret_Val
        Exit Function

' Any run-time error after On Error is reported as False, not raised to the caller.
LBL_ERR:
        Ret_Val = False
        gMELVEDEX_HankakuMoji_Check = Ret_Val
        Exit Function

    End Function

    '-------------------------------------------------------------------------------
    '//概要：全角数字チェック
    '//詳細：引数の文字列が全角数字のみであればTrueを返す。
    '//機能:全角数字を検査する。検査対象は全角で０～９とする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text.RegularExpressions.Regex(以外）を宣言しておく必要がある。
    '//  ：例）
    '//  ：Imports System.Text.RegularExpressions
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。
    '//  ：必要な場合は別に入力必須チェック等で行うこと。
    '//  ：全角数字のみ
    '//履歴：Create 2006.02.13
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_ZenkakuSuji_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex
        Dim Ret_Val As Boolean = False
        Dim m As Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_ZenkakuSuji_Check = Ret_Val
            Exit Function
        End If

        ' Only the full-width digits ０ to ９ (U+FF10 to U+FF19) match, so the ASCII "12" and the
        ' mixed "１2" fail.
        r = New Regex("^[０-９]+$")                     '全ての文字をチェック

        m = r.Match(strContentName)      '一致処理実行

        If m.Success = True Then        '一致した場合
            Ret_Val = True
        Else                            '一致しない場合
            Ret_Val = False
        End If

        gMELVEDEX_ZenkakuSuji_Check = Ret_Val

    End Function

    '-------------------------------------------------------------------------------
    '//概要：全角英字チェック
    '//詳細：引数の文字列が全角英字のみであればTrueを返す。
    '//機能:全角英字を検査する。検査対象は全角でＡ～Ｚとする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text.RegularExpressions.Regex(以外）を宣言しておく必要がある。
    '//  ：例）
    '//  ：Imports System.Text.RegularExpressions
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。
    '//  ：必要な場合は別に入力必須インチェック等で行うこと。
    '//  ：全角英字のみ
    '//履歴：Create 2006.02.13
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_ZenkakuEiji_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex
        Dim Ret_Val As Boolean = False
        Dim m As Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_ZenkakuEiji_Check = Ret_Val
            Exit Function
        End If

        ' Only the full-width uppercase letters Ａ to Ｚ match; full-width lowercase and ASCII
        ' letters fail.
        r = New Regex("^[Ａ-Ｚ]+$")                     '全ての文字をチェック

        m = r.Match(strContentName)      '一致処理実行

        If m.Success = True Then        '一致した場合
            Ret_Val = True
        Else                            '一致しない場合
            Ret_Val = False
        End If

        gMELVEDEX_ZenkakuEiji_Check = Ret_Val

    End Function

    '-------------------------------------------------------------------------------
    '//概要：全角英数字チェック
    '//詳細：引数の文字列が全角英数字のみであればTrueを返す。
    '//機能:全角英数字を検査する。検査対象は全角でＡ～Ｚ、全角の０～９とする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text.RegularExpressions.Regex(以外）を宣言しておく必要がある。
    '//  ：例）
    '//  ：Imports System.Text.RegularExpressions
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。
    '//  ：必要な場合は別に入力必須チェック等で行うこと。
    '//  ：全角数字と全角英字の組合せのみ
    '//履歴：Create 2006.02.13
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_ZenkakuEisuji_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex
        Dim Ret_Val As Boolean = False
        Dim m As Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_ZenkakuEisuji_Check = Ret_Val
            Exit Function
        End If

        ' Full-width uppercase letters and full-width digits in any mix pass, for example "Ａ１Ｂ２".
        r = New Regex("^[Ａ-Ｚ０-９]+$")                '全ての文字をチェック

        m = r.Match(strContentName)      '一致処理実行

        If m.Success = True Then        '一致した場合
            Ret_Val = True
        Else                            '一致しない場合
            Ret_Val = False
        End If

        gMELVEDEX_ZenkakuEisuji_Check = Ret_Val

    End Function

    '-------------------------------------------------------------------------------
    '//概要：全角カナチェック
    '//詳細：引数の文字列が全角カナのみであればTrueを返す。
    '//機能:全角カナを検査する。検査対象は全角カナア～ンとする。
    '//  ：濁音(゛)、半濁音(゜)からはじまるものは認めない。
    '//  ：正規表現における文字クラスの[]内に拡張文字セットは指定できない。
    '//  ：全角カナスペース全角％の時は"[ァ-ヴ渇iカナスペース）\u3000(スペース）％(全角パーセント）]"のパターンを処理。
    '//  ："[ァ-ヴ\u3000]"パターンはtrueを返す。"[ァ-ヴ]"はFalseを返す。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text.RegularExpressions.Regex(以外）を宣言しておく必要がある。
    '//  ：例）
    '//  ：Imports System.Text.RegularExpressions
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。
    '//  ：必要な場合は別に入力必須インチェック等で行うこと。
    '//  ：schemaの設定が入力
    '//履歴：Create 2006.02.13
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_ZenkakuKana_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex
        Dim Ret_Val As Boolean = False
        Dim m As Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_ZenkakuKana_Check = Ret_Val
            Exit Function
        End If

        ' The class spans katakana from ァ (U+30A1) to ヴ (U+30F4) plus the ideographic space
        ' U+3000. An ASCII space, half-width kana and any character outside that code range fail.
        r = New Regex("^[ァ-ヴ　]+$")                    '全ての文字をチェック

        m = r.Match(strContentName)      '一致処理実行

        If m.Success = True Then        '一致した場合
            Ret_Val = True
        Else                            '一致しない場合
            Ret_Val = False
        End If

        gMELVEDEX_ZenkakuKana_Check = Ret_Val

    End Function

    '-------------------------------------------------------------------------------
    '//概要：全角ひらがなチェック
    '//詳細：引数の文字列が全角ひらがなのみであればTrueを返す。
    '//機能:全角ひらがなを検査する。検査対象は全角ひらがなアンとする。
    '//  ：濁音(゛)、半濁音(゜)からはじまるものは認めない。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text.RegularExpressions.Regex(以外）を宣言しておく必要がある。
    '//  ：例）
    '//  ：Imports System.Text.RegularExpressions
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。
    '//  ：必要な場合は別に入力必須インチェック等で行うこと。
    '//  ：全角ひらがなのみ
    '//履歴：Create 2006.02.13
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_ZenkakuHiragana_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex
        Dim Ret_Val As Boolean = False
        Dim m As Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_ZenkakuHiragana_Check = Ret_Val
            Exit Function
        End If

        ' Hiragana from ぁ (U+3041) to ん (U+3093) plus the ideographic space pass; katakana and
        ' ASCII characters fail.
        r = New Regex("^[ぁ-ん\u3000]+$")      '全ての文字をチェック   '仕変No.0025 2006.05.20 Modify 変更

        m = r.Match(strContentName)      '一致処理実行

        If m.Success = True Then        '一致した場合
            Ret_Val = True
        Else                            '一致しない場合
            Ret_Val = False
        End If

        gMELVEDEX_ZenkakuHiragana_Check = Ret_Val

    End Function

    '仕変No.0072 2006.06.15 Modify BEGIN
    '-------------------------------------------------------------------------------
    '//概要：全角文字チェック
    '//詳細：引数の文字列が全角のみであればTrueを返す。（ASCII文字系）
    '//機能:全角文字かを検査する。
    '//  ：漢字・カナで入っていない場合はFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text以外）を宣言しておく必要がある。
    '//  ：例）
    '//  ：Imports System.Text.RegularExpressions
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：ポイントはバイト数を利用する。
    '//  ：文字列の桁数の２倍と一致しなければ1文字でも半角系が入っているということになる。
    '//  ：
    '//　　　空白もカウントする
    '//履歴：Create 2006.03.06
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_ZenkakuMoji_Check(ByVal strContentName As String) As Boolean

        ' Counts the string's Shift_JIS bytes. The string passes only when every character takes
        ' two bytes and the Shift_JIS bytes also decode back to the same text with the process
        ' default encoding. Errors return False.
        Dim l_shtCount As Integer                   '変換した時の文字数(括死の数)
        Dim writer As System.Text.Encoding

        Dim strEncode As String

        Dim Ret_Val As Boolean

        On Error GoTo LBL_ERR

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_ZenkakuMoji_Check = Ret_Val
            Exit Function
        End If

        writer = System.Text.Encoding.GetEncoding("Shift_JIS")
        l_shtCount = writer.GetByteCount(strContentName)

        ' Example: "漢字" is 2 characters and 4 bytes and goes on to the next test, while "漢a" is 2
        ' characters and 3 bytes and returns False.
        If l_shtCount = strContentName.Length * 2 Then

            '２こ目の全角チェック　エンコードする
            Dim sjisEncByte() As Byte = System.Text.Encoding.GetEncoding("Shift_JIS").GetBytes(strContentName)
            ' Encoding.Default is the platform's default encoding, so whether this round trip
            ' reproduces the input depends on the machine the code runs on. A mismatch returns
            ' False.
            strEncode = System.Text.Encoding.Default.GetString(sjisEncByte)


            '全角同士の確認をする。
            If strContentName <> strEncode Then
                '全角同士では無かったらFalseにする
                Ret_Val = False
                gMELVEDEX_ZenkakuMoji_Check = Ret_Val
                Exit Function
            End If
        Else
            ' Any string with at least one single-byte character, in ASCII or half-width kana,
            ' ends here.
            Ret_Val = False
            gMELVEDEX_ZenkakuMoji_Check = Ret_Val
            Exit Function
        End If

        Ret_Val = True
        gMELVEDEX_ZenkakuMoji_Check = Ret_Val
        Exit Function

LBL_ERR:
        Ret_Val = False
        gMELVEDEX_ZenkakuMoji_Check = Ret_Val
        Exit Function


    End Function
    '仕変No.0072 2006.06.15 Modify End

    '仕変No.0045 2006.06.09 Mod 帳票チェックしない場合の為　Start
    '-------------------------------------------------------------------------------
    '//概要：LOS項目コード用検定記号6桁チェック
    '//詳細：引数の文字列が6桁で、かつ上６桁がすべて半角英数字であればTrueを返す。
    '//機能:上6桁を検査する。検査対象は半角英数字とする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text以外）を宣言しておかなければならない。
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。また数字のみの場合も通す
    '//  ：文字列の桁数3桁First
    '//履歴：Create 2008.02.01
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_HankakuKiteiEisuji_Check(ByVal strContentName As String) As Boolean
        Dim gr As System.Text.RegularExpressions.Regex
        Dim Ret_Val As Boolean = False
        Dim gm As System.Text.RegularExpressions.Match
        Dim strTmp As String = String.Empty

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_HankakuKiteiEisuji_Check = Ret_Val
            Exit Function
        End If

        '数字ならEXCEL上TEXT形式で保存されているかを調べる
        If g_intLosExecChkFlg = 1 Then   'LosCheckFlgが１の場合（帳票チェックを行わない）
            ' With the flag set to 1 the pattern accepts two digits, then a digit or an uppercase
            ' letter other than I, O and Q, then one or more digits. The length is at least 4 and
            ' has no upper limit: "12A3" and "123456" pass, while "12I3" and "1A23" fail.
            strTmp = "^[0-9]{2}[0-9A-HJ-NPR-Z][0-9]+$"                   '全ての文字をチェック   '仕変No.0045 2006.06.09 Mod
        Else                             '0の場合（帳票をチェックする）
            ' With any other flag value the third character must be a digit from 1 to 8, so "1253"
            ' passes while "12A3" and "1293" fail.
            strTmp = "^[0-9]{2}[1-8][0-9]+$"                   '全ての文字をチェック   '仕変No.0045 2006.06.09 Mod
        End If

        gr = New System.Text.RegularExpressions.Regex(strTmp)


        gm = gr.Match(strContentName)      '一致処理実行

        If gm.Success = True Then
            '一致した場合
            Ret_Val = True
        Else
            '一致しなかった場合
            Ret_Val = False
        End If

        gMELVEDEX_HankakuKiteiEisuji_Check = Ret_Val
    End Function
    '仕変No.0045 2006.06.09 Mod 帳票チェックしない場合の為　End

    '-------------------------------------------------------------------------------
    '//概要：検定記号6桁チェック
    '//詳細：引数の文字列が6桁で、かつ全てが半角英数字であればTrueを返す。
    '//機能:上6桁を検査する。検査対象は半角英数字とする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の指定は行わない。
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text以外）を宣言しておかなければならない。
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。また数字のみの場合も通す
    '//  ：文字列の桁数6桁
    '//履歴：Create 2008.02.01
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_KiteiEisuji_Check(ByVal strContentName As String) As Boolean
        Dim gr As System.Text.RegularExpressions.Regex
        Dim Ret_Val As Boolean = False
        Dim gm As System.Text.RegularExpressions.Match
        Dim strTmp As String = String.Empty

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_KiteiEisuji_Check = Ret_Val
            Exit Function
        End If

        '半角英数字（大文字）
        strTmp = "^[0-9A-HJ-NPR-Z]+$"                   '全ての文字をチェック
        ' One or more characters, each a digit or an uppercase letter other than I, O and Q. The
        ' pattern fixes no length, so "A" and "0123456789" pass while "AIO1" and "ab" fail.
        gr = New System.Text.RegularExpressions.Regex(strTmp)

        gm = gr.Match(strContentName)      '一致処理実行

        If gm.Success = True Then
            '一致した場合
            Ret_Val = True
        Else
            '一致しなかった場合
            Ret_Val = False
        End If
        gMELVEDEX_KiteiEisuji_Check = Ret_Val


    End Function


    '-------------------------------------------------------------------------------
    '//概要：サービス内容（構成）チェック
    '//機能:後ろ4桁を検査する。検査対象は半角英数字とする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：桁数の5桁を指定。左から2桁は01～09の数字とする
    '//  ：判定を行うとき、この関数を使用する場合には
    '//  ：System.Text以外）を宣言しておかなければならない。
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：○を入力した場合は、そのまま何もチェックを行わない。また数字のみの場合も通す
    '//履歴：Create 2009.06.26
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_ServiceCodeKousei_Check(ByVal strContentName As String) As Boolean
        Dim gr As System.Text.RegularExpressions.Regex
        Dim Ret_Val As Boolean = False
        Dim gm As System.Text.RegularExpressions.Match
        Dim strTmp As String = String.Empty

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_ServiceCodeKousei_Check = Ret_Val
            Exit Function
        End If

        '後ろ4桁　半角英数字（大文字）
        strTmp = "^0[1-9][A-HJ-NPR-Z0-9]{4}$"                   '全ての文字をチェック
        ' Both ends of the text are anchored. The six characters must be 0, a digit from 1
        ' to 9, then four digits or uppercase letters other than I, O and Q. Example: "01AB12"
        ' passes and "00AB12" fails.
        gr = New System.Text.RegularExpressions.Regex(strTmp)

        gm = gr.Match(strContentName)      '一致処理実行

        If gm.Success = True Then
            '一致した場合
            Ret_Val = True
        Else
            '一致しなかった場合
            Ret_Val = False
        End If
        gMELVEDEX_ServiceCodeKousei_Check = Ret_Val


    End Function

    '-------------------------------------------------------------------------------
    '//概要：数値記号無のチェック
    '//詳細：引数の文字列が全角数字のみであればTrueを返す。
    '//機能:全角数字を検査する。検査対象は全角で０～９とする。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：必要な場合は別に入力必須チェック等で行うこと。
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：
    '//  ：数値記号無のみ
    '//履歴：Create 2009.02.10
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_SuuchiFugouNasi_Check(ByVal strContentName As String) As Boolean
        Dim r As Regex              '仕変 0106 2007.01.04 追加
        Dim Ret_Val As Boolean = False
        Dim m As Match
        Dim strTmp As String = String.Empty

        '空欄（全スペース部）はToolkitの制御にお任せ
        If strContentName = "" Then
            Ret_Val = True
            gMELVEDEX_SuuchiFugouNasi_Check = Ret_Val
            Exit Function
        End If

        ''仕変 0106 2007.01.04 追加 数字のみならEXCELのTEXTで受け取っていれば文字列として読まれる
        ''仕変 0106 2007.01.04 追加 一旦TEXTにして桁数をチェックしてから処理する。
        strTmp = "^\d+$"                   '全ての文字をチェック
        ' In .NET, \d matches any Unicode decimal digit, so the full-width "１２３" passes as well as
        ' "123". Signs, decimal points and spaces fail: "-1" and "1.5" return False.
        r = New Regex(strTmp)               '全ての文字をチェック

        m = r.Match(strContentName)      '一致処理実行

        If m.Success = True Then
            '一致した場合
            Ret_Val = True
        Else
            '一致しなかった場合
            Ret_Val = False
        End If

        gMELVEDEX_SuuchiFugouNasi_Check = Ret_Val

    End Function

    '-------------------------------------------------------------------------------
    '//概要：郵便番号のチェック
    '//詳細：引数の文字列が郵便番号であればTrueを返す。
    '//機能:例にならい"〒123-1234"の形式になっていればTrueを返す。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：必要な場合は別に入力必須チェック等で行うこと。
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：郵便番号のみ
    '//履歴：Create 2009.06.09
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_YuubinNo_Check(ByVal strContentName As String) As Boolean
        Dim Ret_Val As Boolean = False
        ' The pattern requires 〒, three digits, a hyphen and four digits; because \d also matches
        ' full-width digits, "〒１２３-４５６７" passes.
        Dim gr As New System.Text.RegularExpressions.Regex("^〒\d{3}\-\d{4}$")
        Dim gm As System.Text.RegularExpressions.Match

        '空欄（全スペース部）はToolkitの制御にお任せ
        '　この場合、改めてMaskチェックでエラーになる。
        If strContentName = "〒___-____" Then
            Ret_Val = True
            gMELVEDEX_YuubinNo_Check = Ret_Val
            Exit Function
        End If

        ' Unlike the character checks above, this function has no empty-string shortcut, so ""
        ' fails the pattern and returns False. Only the exact mask string counts as blank.
        gm = gr.Match(strContentName)      '一致処理実行

        If gm.Success = True Then
            '一致した場合
            Ret_Val = True
        Else
            '一致しなかった場合
            Ret_Val = False
        End If

        gMELVEDEX_YuubinNo_Check = Ret_Val
    End Function

    '-------------------------------------------------------------------------------
    '//概要：電話番号のチェック
    '//詳細：引数の文字列が電話番号であればTrueを返す。
    '//機能:数値が、２～４桁-２～４桁-４桁、になっていればTrueを返す。
    '//  ：一つでも異なれば失敗なのでFalseを返す。
    '//  ：必要な場合は別に入力必須チェック等で行うこと。
    '//引数：ByVal strContentName As String
    '//  ：strContentName  チェック対象文字列
    '//戻り値：True  問題なし
    '//  ：False 問題あり
    '//備考：電話番号のみ
    '//履歴：Create 2009.06.09
    '//  ：
    '-------------------------------------------------------------------------------
    Public Function gMELVEDEX_TelNo_Check(ByVal strContentName As String) As Boolean
        Dim Ret_Val As Boolean = False
        ' The pattern needs three hyphen-separated groups of 2 to 4, 2 to 4 and exactly 4 digits.
        ' "12-3456-7890" passes, while "1234567890" with no hyphens and "1-234-5678" fail.
        Dim gr As New System.Text.RegularExpressions.Regex("^\d{2,4}\-\d{2,4}\-\d{4}$")
        Dim gm As System.Text.RegularExpressions.Match

        ''***空欄（全スペース部）はToolkitの制御にお任せ
        ''***この場合、改めてMaskチェックでエラーになる。
        If strContentName = "__-__-____" Then
            Ret_Val = True
            gMELVEDEX_TelNo_Check = Ret_Val
            Exit Function
        End If

        ' Only the exact mask "__-__-____" counts as blank; a partly filled mask fails the pattern
        ' and returns False.
        gm = gr.Match(strContentName)      '一致処理実行

        If gm.Success = True Then
            '一致した場合
            Ret_Val = True
        Else
            '一致しなかった場合
            Ret_Val = False
        End If

        gMELVEDEX_TelNo_Check = Ret_Val
    End Function


    ''' <summary>
    ''' Returns True whatever the argument, so a field mapped to this check never fails it.
    ''' </summary>
    Public Function gMELVEDEX_Numeric_0_Check(ByVal strContentName As String) As Boolean

        Return True
    End Function

    ''' <summary>
    ''' Returns True for any input, as gMELVEDEX_Numeric_0_Check does.
    ''' </summary>
    Public Function gMELVEDEX_Numeric_1_Check(ByVal strContentName As String) As Boolean

        Return True
    End Function
    ''' <summary>
    ''' Returns True for any input, as gMELVEDEX_Numeric_0_Check does.
    ''' </summary>
    Public Function gMELVEDEX_Numeric_2_Check(ByVal strContentName As String) As Boolean

        Return True
    End Function
    ''' <summary>
    ''' Returns True for any input, as gMELVEDEX_Numeric_0_Check does.
    ''' </summary>
    Public Function gMELVEDEX_Numeric_3_Check(ByVal strContentName As String) As Boolean

        Return True
    End Function
    ''' <summary>
    ''' Returns True for any input, as gMELVEDEX_Numeric_0_Check does.
    ''' </summary>
    Public Function gMELVEDEX_Numeric_4_Check(ByVal strContentName As String) As Boolean

        Return True
    End Function

End Module
