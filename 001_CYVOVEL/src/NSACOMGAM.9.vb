' Validates entries on form controls against a per-item settings table, ScreenItems, selected by
' intIndex, and converts control text for storage. Each check reads one part of the item's
' settings: strFormat picks which character, date, mask or numeric checker runs; strEssential1 to
' strEssential5, chosen by the sequence code strEssenSeq, decide whether an empty control fails
' the required check; DataCondition, MinValue and MaxValue drive the length check. Every check
' returns True for pass and False for fail, and a failed sub-check ends its function with the
' Boolean default False. Option Strict Off is what lets the Gc functions read .Text from
' parameters typed Object through late binding.
Option Strict Off
Option Explicit On
Imports ADODB
Partial Module NSACOMGAM

     '------------------------------------------------------------------------------------------------------------------
     'テキストボックスチェック
     'txtText    : input textbox
     'intIndex   : g_ary**のインデックス
     'return     : True = ＯＫ
     '            False = NG
     '------------------------------------------------------------------------------------------------------------------
     Public Function gMELVEDEX_TextBox_Check(ByVal txtText As System.Windows.Forms.TextBox, ByVal intIndex As Integer) As Boolean
        '書式チェック
        Select Case CStr(ScreenItems(intIndex).strFormat)        '書式1
            ' Each case calls a checker for one character class. On failure, Exit Function leaves
            ' the return value at its default False, so success is reported only by reaching the
            ' Return True at the end.
            Case "01"        '半角数字
                If gMELVEDEX_HankakuSuji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "02"        '半角英字
                If gMELVEDEX_HankakuEiji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "03"        '半角英数字
                If gMELVEDEX_HankakuEisuji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "04"        '半角カナ
                If gMELVEDEX_HankakuKana_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "09"        '半角文字
                If gMELVEDEX_HankakuMoji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "11"        '全角数字
                If gMELVEDEX_ZenkakuSuji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "12"        '全角英字
                If gMELVEDEX_ZenkakuEiji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "13"        '全角英数
                If gMELVEDEX_ZenkakuEisuji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "14"        '全角カナ
                If gMELVEDEX_ZenkakuKana_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "15"        '全角ひらがな
                If gMELVEDEX_ZenkakuHiragana_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "19"        '全角文字
                If gMELVEDEX_ZenkakuMoji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "90"        '規定の半角英数字
                If gMELVEDEX_HankakuKiteiEisuji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "91"        '規定の英数字
                If gMELVEDEX_KiteiEisuji_Check(txtText.Text) = False Then
                Exit Function
            End If

            Case "92"        'サービスコード構成文字チェック
                If gMELVEDEX_ServiceCodeKousei_Check(txtText.Text) = False Then
                Exit Function
            End If

        End Select


		' Reached when the format check passed or no case matched. A format code not listed above,
		' such as a date, mask or number code, returns True without looking at the text.
		Return True
    End Function


	'------------------------------------------------------------------------------------------------------------------
	'テキストボックス必須チェック
	'txtText    : input textbox
	'intIndex   : g_ary**のインデックス
	'strEssenSeq: 必須 = ＯＫ
	'            必須 = NG
	'------------------------------------------------------------------------------------------------------------------
	Public Function gMELVEDEX_TextBox_Essential_Check(ByVal txtText As System.Windows.Forms.TextBox, ByVal intIndex As Integer, ByVal strEssenSeq As String) As Boolean
		' The function result is assigned only at the end, from b. Every Exit Function path
		' therefore returns the default False, whatever b holds at that moment.
		Dim b As Boolean
		b = False
		' Sequence n looks at strEssentialn. For example, strEssenSeq "2" with strEssential2 "1"
		' and an empty box returns False, while a filled box, or strEssential2 "0", returns True.
		' Sequence 5 compares with "5", and codes outside "0" to "5" require nothing.
		Select Case strEssenSeq
			Case "0"        'データ無しあり
				b = True
			Case "1"        '選択1：必須
				If ScreenItems(intIndex).strEssential1 = "1" Then
					' Len counts characters, so a box holding only spaces counts as filled: Len("
					' ") is 3.
					If Len(txtText.Text) = 0 Then
						'必須
						b = False
						Exit Function
					End If
				End If

			Case "2"        '選択2：必須
				If ScreenItems(intIndex).strEssential2 = "1" Then
					If Len(txtText.Text) = 0 Then
						'必須
						b = False
						Exit Function
					End If
				End If

			Case "3"        '選択3：必須
				If ScreenItems(intIndex).strEssential3 = "1" Then
					If Len(txtText.Text) = 0 Then
						'必須
						b = False
						Exit Function
					End If
				End If

			Case "4"        '選択4：必須
				If ScreenItems(intIndex).strEssential4 = "1" Then
					If Len(txtText.Text) = 0 Then
						'必須
						b = False
						Exit Function
					End If
				End If

			Case "5"        '選択5：必須
				If ScreenItems(intIndex).strEssential5 = "5" Then
					If Len(txtText.Text) = 0 Then
						'必須
						b = False
						Exit Function
					End If
				End If
		End Select

		' Any path that gets here passes, so the value set in the "0" case does not change the
		' result.
		b = True

		gMELVEDEX_TextBox_Essential_Check = b
	End Function

	'------------------------------------------------------------------------------------------------------------------
	'テキストボックス桁数チェック
	'txtText    : input textbox
	'intIndex   : g_ary**のインデックス
	'return     : True = ＯＫ
	'            False = NG
	'------------------------------------------------------------------------------------------------------------------
	Public Function gMELVEDEX_TextBox_Length_Check(ByVal txtText As System.Windows.Forms.TextBox, ByVal intIndex As Integer) As Boolean
		' blnCheck starts True, so an unlisted DataCondition1 code (Case Else) passes, and the
		' second condition is then never looked at.
		Dim blnCheck As Boolean

		Dim strDataCond_1 As String
		Dim strDataCond_2 As String
		blnCheck = True

		' The two conditions are joined by OR. Condition 2 is tested only when condition 1 fails,
		' so the text passes if either one holds.
		strDataCond_1 = ScreenItems(intIndex).DataCondition1
		strDataCond_2 = ScreenItems(intIndex).DataCondition2

		Select Case strDataCond_1
			Case "01"        '〜と〜の間(1)
				' The range is inclusive. With MinValue1 2 and MaxValue1 5, lengths 2 through 5
				' pass and length 6 fails.
				If ScreenItems(intIndex).MinValue1 <= Len(txtText.Text) And Len(txtText.Text) <= ScreenItems(intIndex).MaxValue1 Then
					blnCheck = True
				Else
					blnCheck = False
				End If


			Case "02"        '〜と〜の間(2)
				' Code "02" passes lengths outside the range. With the same 2 and 5, lengths 1 and
				' 6 pass and length 3 fails.
				If Len(txtText.Text) < ScreenItems(intIndex).MinValue1 Or Len(txtText.Text) > ScreenItems(intIndex).MaxValue1 Then
					blnCheck = True
				Else
					blnCheck = False
				End If


			Case "03"        '〜と同じ
				' Codes "03", "04", "05" and "07" compare with MinValue1 only, and "06" and "08"
				' compare with MaxValue1 only.
				If Len(txtText.Text) = ScreenItems(intIndex).MinValue1 Then
					blnCheck = True
				Else
					blnCheck = False
				End If


			Case "04"        '〜と異なっている
				If Len(txtText.Text) <> ScreenItems(intIndex).MinValue1 Then
					blnCheck = True
				Else
					blnCheck = False
				End If


			Case "05"        '〜より多い
				If Len(txtText.Text) > ScreenItems(intIndex).MinValue1 Then
					blnCheck = True
				Else
					blnCheck = False
				End If


			Case "06"        '〜より少ない
				If Len(txtText.Text) < ScreenItems(intIndex).MaxValue1 Then
					blnCheck = True
				Else
					blnCheck = False
				End If


			Case "07"        '〜以上
				If Len(txtText.Text) >= ScreenItems(intIndex).MinValue1 Then
					blnCheck = True
				Else
					blnCheck = False
				End If

			Case "08"        '〜以下
				If Len(txtText.Text) <= ScreenItems(intIndex).MaxValue1 Then
					blnCheck = True
				Else
					blnCheck = False
				End If

			Case Else

		End Select

		' Example: DataCondition1 "03" with MinValue1 7, and DataCondition2 "03" with MinValue2
		' 10. A length of 10 fails the first test and passes the second, so the result is True. A
		' length of 8 fails both. If DataCondition2 is an unlisted code, blnCheck stays False.
		If blnCheck = False Then
			Select Case strDataCond_2
				Case "01"        '〜と〜の間(1)
					If ScreenItems(intIndex).MinValue2 <= Len(txtText.Text) And Len(txtText.Text) <= ScreenItems(intIndex).MaxValue2 Then
						blnCheck = True
					Else
						blnCheck = False
					End If

				Case "02"        '〜と〜の間(2)
					If Len(txtText.Text) < ScreenItems(intIndex).MinValue2 Or Len(txtText.Text) > ScreenItems(intIndex).MaxValue2 Then
						blnCheck = True
					Else
						blnCheck = False
					End If

				Case "03"        '〜と同じ
					If Len(txtText.Text) = ScreenItems(intIndex).MinValue2 Then
						blnCheck = True
					Else
						blnCheck = False
					End If


				Case "04"        '〜と異なっている
					If Len(txtText.Text) <> ScreenItems(intIndex).MinValue2 Then
						blnCheck = True
					Else
						blnCheck = False
					End If


				Case "05"        '〜より多い
					If Len(txtText.Text) > ScreenItems(intIndex).MinValue2 Then
						blnCheck = True
					Else
						blnCheck = False
					End If


				Case "06"        '〜より少ない
					If Len(txtText.Text) < ScreenItems(intIndex).MaxValue2 Then
						blnCheck = True
					Else
						blnCheck = False
					End If


				Case "07"        '〜以上
					If Len(txtText.Text) >= ScreenItems(intIndex).MinValue2 Then
						blnCheck = True
					Else
						blnCheck = False
					End If

				Case "08"        '〜以下
					If Len(txtText.Text) <= ScreenItems(intIndex).MaxValue2 Then
						blnCheck = True
					Else
						blnCheck = False
					End If

			End Select

		End If

		If blnCheck = False Then
			gMELVEDEX_TextBox_Length_Check = False
			Exit Function
		End If

		gMELVEDEX_TextBox_Length_Check = True

	End Function


	'-------------------------------------------------------------------------------
	'名称：コンボボックスリスト表示
	'機能：コンボボックスリスト表示
	'引数：
	'   １：cmbCombobox：コンボボックス
	'   ２：intIndex：配列番号
	'戻値：True = ＯＫ、False = 該当なし
	'備考：なし
	'-------------------------------------------------------------------------------
	Public Function gMELVEDEX_ComboBox_ListDisp(ByVal cmbCombo As System.Windows.Forms.ComboBox, ByVal intIndex As Integer) As Boolean

		' Items are expected as "code:name" strings. The function replaces whatever the user typed
		' with the full list item whose code matches.
		Dim strCode As String
		Dim i As Integer
		Dim strCombo(0) As String

		' Empty text counts as success, and the list and the text are left untouched.
		If cmbCombo.Text.Length.Equals(0) = True Then
			gMELVEDEX_ComboBox_ListDisp = True
			Exit Function
		End If

		' Only the part before the first colon is kept as the code, so "12" and "12:xyz" both
		' search for "12". Text without a colon becomes element 0 whole.
		strCombo = Split(cmbCombo.Text, ":")

		strCode = strCombo(0)

		' The first item whose code part equals strCode wins. Its full string replaces the typed
		' text, so typing "12" shows the complete "12:..." item.
		For i = 0 To cmbCombo.Items.Count - 1

			strCombo = Split(CStr(cmbCombo.Items(i)), ":")

			If strCombo(0) = strCode Then

				cmbCombo.Text = CStr(cmbCombo.Items(i))

				gMELVEDEX_ComboBox_ListDisp = True
				Exit Function

			End If

		Next i

		' No item matched. The typed text is left as it was and False is returned.
		gMELVEDEX_ComboBox_ListDisp = False

	End Function

	'----------------------------------------------------------------------------------------
	'名称：コンボボックス必須チェック
	'機能：コンボボックス必須チェック
	'引数：
	'   １：cmbCombobox：コンボボックス
	'   ２：必須 = ＯＫ      　　    　戻値 True
	'            必須 = NG Or なし　　　戻値 False
	'戻値：なし
	'備考：なし
	'----------------------------------------------------------------------------------------
	Public Function gMELVEDEX_ComboBox_Essential_Check(ByVal cmbCombo As System.Windows.Forms.ComboBox, ByVal intIndex As Integer, ByVal strEssenSeq As String) As Boolean

		' This follows the same sequence rule as the text box required check, but assigns the
		' result on each path. Sequence "0" returns True at once, and unlisted codes fall through
		' to True.
		Select Case strEssenSeq
			Case "0"        '必須無し
				gMELVEDEX_ComboBox_Essential_Check = True
				Exit Function
			Case "1"        '選択1：必須
				If ScreenItems(intIndex).strEssential1 = "1" Then
					If Len(cmbCombo.Text) = 0 Then
						gMELVEDEX_ComboBox_Essential_Check = False
						Exit Function
					End If
				End If

			Case "2"        '選択2：必須
				If ScreenItems(intIndex).strEssential2 = "1" Then
					If Len(cmbCombo.Text) = 0 Then
						gMELVEDEX_ComboBox_Essential_Check = False
						Exit Function
					End If
				End If

			Case "3"        '選択3：必須
				If ScreenItems(intIndex).strEssential3 = "1" Then
					If Len(cmbCombo.Text) = 0 Then
						gMELVEDEX_ComboBox_Essential_Check = False
						Exit Function
					End If
				End If

			Case "4"        '選択4：必須
				If ScreenItems(intIndex).strEssential4 = "1" Then
					If Len(cmbCombo.Text) = 0 Then
						gMELVEDEX_ComboBox_Essential_Check = False
						Exit Function
					End If
				End If

			Case "5"        '選択5：必須
				If ScreenItems(intIndex).strEssential5 = "5" Then
					If Len(cmbCombo.Text) = 0 Then
						gMELVEDEX_ComboBox_Essential_Check = False
						Exit Function
					End If
				End If
		End Select

		gMELVEDEX_ComboBox_Essential_Check = True


	End Function

	'------------------------------------------------------------------------------------------------------------------
	'GcDateチェック
	'gcdDate    : 元号日付
	'intIndex   : g_ary**のインデックス
	'return     : True = ＯＫ
	'            False = NG
	'------------------------------------------------------------------------------------------------------------------
	Public Function gMELVEDEX_GcDate_Check(ByVal gcdDate As Object, ByVal intIndex As Integer) As Boolean
		'書式チェック
		Select Case CStr(ScreenItems(intIndex).strFormat)        '書式1	'年月日
			' Each failed checker exits with the default False. Codes "42", "43" and "49" have no
			' check and pass, as do unlisted codes.
			Case "40"        '年月日
				If gMELVEDEX_Wareki_yyMMdd_Check(gcdDate) = False Then
					Exit Function
				End If

			Case "41"        '年月
				If gMELVEDEX_Wareki_yyMM_Check(gcdDate) = False Then
					Exit Function
				End If

			Case "42"        '年度:未使用

			Case "43"        '和暦月

			Case "48"        '和暦月
				If gMELVEDEX_Wareki_yyMMnn_Check(gcdDate) = False Then
					Exit Function
				End If

			Case "49"

			Case "50"        '年

				If gMELVEDEX_Wareki_yy_Check(gcdDate) = False Then
					Exit Function
				End If

		End Select

		gMELVEDEX_GcDate_Check = True

	End Function


	'------------------------------------------------------------------------------------------------------------------
	'GcDate・GcMask・GcNumber必須チェック
	'gcd        : 日付・マスク・数値コントロール
	'intIndex   : g_ary**のインデックス
	'strEssenSeq: 必須チェックシーケンス
	'return     : True = ＯＫ
	'            False = NG
	'------------------------------------------------------------------------------------------------------------------
	Public Function gMELVEDEX_GcDate_Essential_Check(ByVal gcd As Object, ByVal intIndex As Integer, ByVal strEssenSeq As String) As Boolean
		' An empty date reads as its blank, e.g. "__ __年__月__日": it holds no digit.
		Return gMELVEDEX_GcEssential_Check(Not (gcd.Text Like "*#*"), intIndex, strEssenSeq)
	End Function

	''' <summary>
	''' A mask is tested for emptiness the same way as a date, by looking for any digit, because an
	''' empty mask still shows its literal characters.
	''' </summary>
	Public Function gMELVEDEX_GcMask_Essential_Check(ByVal gcd As Object, ByVal intIndex As Integer, ByVal strEssenSeq As String) As Boolean
		' An empty mask reads as its blank, e.g. "〒___-____": it holds no digit.
		Return gMELVEDEX_GcEssential_Check(Not (gcd.Text Like "*#*"), intIndex, strEssenSeq)
	End Function

	''' <summary>
	''' A number control counts as empty only when its Text has zero length. This differs from the
	''' date and mask checks, which look for a digit instead.
	''' </summary>
	Public Function gMELVEDEX_GcNumber_Essential_Check(ByVal gcd As Object, ByVal intIndex As Integer, ByVal strEssenSeq As String) As Boolean
		Return gMELVEDEX_GcEssential_Check(Len(gcd.Text) = 0, intIndex, strEssenSeq)
	End Function

	' Same rule as the text box and combo box checks: sequence n requires the item when
	' ESSENTIALn is "1" (ESSENTIAL5 compares with "5"); "0" and unlisted codes require nothing.
	Private Function gMELVEDEX_GcEssential_Check(ByVal blnEmpty As Boolean, ByVal intIndex As Integer, ByVal strEssenSeq As String) As Boolean
		Select Case strEssenSeq
			' Returns False only when the control is empty and the item is required. For example,
			' blnEmpty True with strEssential1 "1" gives Not (True And True), which is False.
			Case "1" : Return Not (blnEmpty And ScreenItems(intIndex).strEssential1 = "1")
			Case "2" : Return Not (blnEmpty And ScreenItems(intIndex).strEssential2 = "1")
			Case "3" : Return Not (blnEmpty And ScreenItems(intIndex).strEssential3 = "1")
			Case "4" : Return Not (blnEmpty And ScreenItems(intIndex).strEssential4 = "1")
			Case "5" : Return Not (blnEmpty And ScreenItems(intIndex).strEssential5 = "5")
		End Select
		Return True
	End Function

	'------------------------------------------------------------------------------------------------------------------
	'GcMaskチェック
	'gcmMask    : マスク
	'intIndex   : g_ary**のインデックス
	'return     : True = ＯＫ
	'            False = NG
	'------------------------------------------------------------------------------------------------------------------
	Public Function gMELVEDEX_GcMask_Check(ByVal gcmMask As Object, ByVal intIndex As Integer) As Boolean
		' The raw Text, mask literals included, goes to the checker. Format codes other than "80"
		' and "81" pass unchecked.
		Select Case CStr(ScreenItems(intIndex).strFormat)
			Case "80"        '電話番号
				Return gMELVEDEX_TelNo_Check(gcmMask.Text)
			Case "81"        '郵便番号
				Return gMELVEDEX_YuubinNo_Check(gcmMask.Text)
		End Select
		Return True
	End Function

	'------------------------------------------------------------------------------------------------------------------
	'GcNumberチェック
	'gcmNumber  : 数値
	'intIndex   : g_ary**のインデックス
	'return     : True = ＯＫ
	'            False = NG
	'------------------------------------------------------------------------------------------------------------------
	Public Function gMELVEDEX_GcNumber_Check(ByVal gcmNumber As Object, ByVal intIndex As Integer) As Boolean
		' Blank input passes; the required check is done elsewhere.
		If gcmNumber.Text = "" Then Return True
		' IsNumeric rejects non-numeric text before the decimal-place checks run, so those
		' checkers only ever receive numeric strings. An unlisted format code passes any number.
		If Not IsNumeric(gcmNumber.Text) Then Return False
		Select Case CStr(ScreenItems(intIndex).strFormat)
			Case "20"        '整数
				Return gMELVEDEX_Numeric_0_Check(gcmNumber.Text)
			Case "21"        '小数1桁
				Return gMELVEDEX_Numeric_1_Check(gcmNumber.Text)
			Case "22"        '小数2桁
				Return gMELVEDEX_Numeric_2_Check(gcmNumber.Text)
			Case "23"        '小数3桁
				Return gMELVEDEX_Numeric_3_Check(gcmNumber.Text)
			Case "24"        '小数4桁
				Return gMELVEDEX_Numeric_4_Check(gcmNumber.Text)
		End Select
		Return True
	End Function

	'------------------------------------------------------------------------------------------------------------------
	'GcDate西暦変換
	'ctl        : 元号日付
	'strOut     : 西暦 yyyyMMdd（年月のみの書式は yyyyMM）
	'return     : True = ＯＫ
	'            False = NG
	'------------------------------------------------------------------------------------------------------------------
	Public Function gMELVEDEX_GcDate_AD_Convert(ByVal ctl As Control, ByRef strOut As String) As Boolean
		' strOut is cleared first. Any error, such as CDate failing on text that is not a date,
		' jumps to LBL_ERR and returns False with strOut still "".
		On Error GoTo LBL_ERR
		strOut = ""
		' Text containing "日" is taken as a full date and formatted as eight digits. Otherwise the
		' year and month are completed with "01日" so CDate can parse them, and only the six yyyyMM
		' digits are kept. For example, "令和 05年04月" becomes "令和 05年04月01日" before parsing.
		If InStr(ctl.Text, "日") > 0 Then
			strOut = Format(CDate(ctl.Text), "yyyyMMdd")
		Else
			' "令和 05年04月" and "令和 05年04月 12": the era, year and month are the first nine
			' characters.
			strOut = Format(CDate(Mid(ctl.Text, 1, 9) & "01日"), "yyyyMM")
		End If
		' Return True comes before the label, so the success path never reaches the error return.
		Return True
LBL_ERR:
		Return False
	End Function

	'------------------------------------------------------------------------------------------------------------------
	'GcMask数字変換
	'ctl        : マスク（郵便番号・電話番号）
	'strOut     : 数字のみ（"〒123-4567" は "1234567"）
	'return     : True = ＯＫ
	'------------------------------------------------------------------------------------------------------------------
	Public Function gMELVEDEX_GcDate_Number_Convert(ByVal ctl As Control, ByRef strOut As String) As Boolean
		' In Like, "#" matches one digit 0–9, so hyphens, spaces, the postal mark and blank
		' placeholders are all dropped. An unfilled mask gives an empty strOut, and the function
		' still returns True.
		strOut = ""
		For Each chrOne As Char In ctl.Text
			If chrOne Like "#" Then strOut &= chrOne
		Next
		Return True
	End Function

End Module
