Option Strict Off
Option Explicit On

Imports ADODB
Imports GrapeCity.Win.Editors

Partial Module NSACOMGAM
	
	''' <summary>
	''' Passes (True) when the value of the field named by strChkItemNM_1 is one of the
	''' S9010_CODEDATA values under code group intListGrpKbn. Otherwise it highlights the field and
	''' returns False. Only strChkItemNM_1 and intListGrpKbn affect the result.
	''' </summary>
	Public Function gMELVEDEX_GamenExec_Kanren_51_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, ByVal strChkItemNM_1 As String, ByVal strChkItemDT_1 As String, ByVal strChkItemNM_2 As String, ByVal strChkItemDT_2 As String, ByVal intListGrpKbn As Integer) As Boolean
		'***[ﾌﾟﾛﾄｺﾙ]*****************************************************************
		' [関数名]
		'   gMELVEDEX_GamenExec_Kanren_51_Check(ctlGamen,strGamenEXE , strGamenID,strChkItemNM_1,strChkItemDT_1,strChkItemNM_2,strChkItemDT_2,intListGrpKbn)
		' [機能]
		'   画面項目の値がS9010_CODETBLに存在するかチェックする
		' [引数]
		'   ctlGamen        ： 画面
		'   strGamenEXE     ： 画面EXE名（画面のName）
		'   strGamenID      ： 画面ID
		'   strChkItemNM_1  ： 画面項目名_1
		'   strChkItemDT_1  :   変更監視データ_1
		'   strChkItemNM_2  ： 画面項目名_2
		'   strChkItemDT_2  :   変更監視データ_2
		'   intListGrpKbn   ： S9010のコード区分
		'
		' [戻り値]
		'   True    ： スルー
		'   False   ： チェック失敗
		' [機能説明]
		'   1.画面項目名_1のコントロールの値がS9010_CODETBL（コード区分＝intListGrpKbn）に存在すればTrue
		'   2.存在しなければコントロールをエラー表示してFalse
		'**********************************************************************
		
		Dim i, intGamenItemLinknum, j As Integer
		Dim intRtn As Boolean
		Dim strItmeContl, strPercentDatR_1_Check As String
		Dim strGamenItemChkDataR As String = ""
		Dim cmdSQL1 As String
		Dim rcdSet1 As ADODB.Recordset
		Dim objWk1 As System.Windows.Forms.Control = Nothing
		Dim object_Renamed As Object = Nothing
		
		On Error GoTo gMELVEDEX_GamenExec_Kanren_51_Check_ERR
		
		'****[指定配列内の指定項目のｲﾝﾃﾞｯｸｽを取得する]*************************** 2006/5/16　追加
		intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, i)
		
		'    　∨指定コントロールにより画面データ取得する
		'UPGRADE_WARNING: オブジェクト ctlGamen.Controls の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		objWk1 = ctlGamen.Controls.Find(ScreenItems(i).strGamenItemNM, True)(0)
		
		'    2 　項目内容 ： "01" =キーインの場合 2007/11/1 追加
		strItmeContl = ScreenItems(i).strItemContl
		' strGamenItemChkDataR starts as "", so for "03" and for unknown control types the empty
		' string is the value looked up in the table.
		Select Case strItmeContl
			Case "01" 'テキストボックスの場合
				'        ∨ データ項目(コントロール)格納データ抽出
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = CType(objWk1, System.Windows.Forms.TextBox).Text
			' Only the first intItemLen characters are used. With intItemLen 2, a combo text "01
			' Sales" is looked up as "01", so the combo text has to begin with the code.
			Case "02" 'コンボボックスの場合
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = Mid(CType(objWk1, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(i).intItemLen)
			Case "03" 'チェックボタンの場合
				
			Case "04" 'テキストボックス(日付)の場合
				
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				'日付を半角西暦８桁に変換格納
				intRtn = gMELVEDEX_GcDate_AD_Convert(objWk1, strGamenItemChkDataR)
			Case "05" '郵便番号の場合
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				intRtn = gMELVEDEX_GcDate_Number_Convert(objWk1, strGamenItemChkDataR)
			Case "06" 'テキストボックス数値項目の場合 2012/01/30
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = objWk1.Text
			Case Else
				'未定義コントロールは、処理をスルーする
		End Select
		
		'***[S9010_CODETBLの該当コードを全て読み込み，格納データとなっている場合にチェックOK判定]
		cmdSQL1 = "select * from S9010_CODETBL where S9010_CODEKBN = " & intListGrpKbn & ";"
		
		rcdSet1 = New Recordset
		' A keyset cursor reports the real row count, which the loop below relies on. A
		' forward-only cursor reports -1, and the loop would then not run at all.
		rcdSet1.Open(cmdSQL1, g_objADOCn, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
		
		'∧ 3.レコードセットのレコード数分繰り返す
		If rcdSet1.RecordCount <> 0 Then
			' Rows of the code group are compared in turn, and the first exact match decides. No
			' trimming is done on either side, so a code stored with padding does not equal
			' unpadded input.
			For j = 0 To rcdSet1.RecordCount - 1
				'        ∨ 引数で指定された値と一致するデータが存在するか？
				If strGamenItemChkDataR = rcdSet1.Fields("S9010_CODEDATA").Value Then
					'            ∨ YESの場合
					'               一致コードが存在することを復元値に設定
					rcdSet1.Close()
					' Closed here because Exit Function skips the close after the loop.
					rcdSet1 = Nothing
					gMELVEDEX_GamenExec_Kanren_51_Check = True
					
					Exit Function
				End If
				'        ∧ 引数で指定された値と一致するデータが存在するか？
				'　   　　次レコードへ
				rcdSet1.MoveNext()
			Next 
		End If
		'∧ 3.レコードセットのレコード数分繰り返す
		
		rcdSet1.Close()
		rcdSet1 = Nothing
		
		'***[一致データがなければ]****************************************************
		objWk1.ForeColor = System.Drawing.Color.Black
		' Nothing in these checks restores the colours, so a field stays magenta after correction
		' until something else resets it.
		objWk1.BackColor = System.Drawing.Color.Magenta 'コントロールの背景色をマゼンタにする
		' Only the first failure is recorded. When g_intErrSW is already 1, this control is
		' highlighted but not remembered.
		If g_intErrSW = 0 Then '2005/11/30
			g_intErrSW = 1 '2005/11/30
			g_objErrItemNM = objWk1 '2005/11/30
		End If '2005/11/30
		
		gMELVEDEX_GamenExec_Kanren_51_Check = False
		' Needed so execution does not run on into the error label below.
		Exit Function
		
gMELVEDEX_GamenExec_Kanren_51_Check_ERR: 
		' Any runtime error ends here with False, with no control highlighted and g_objErrItemNM
		' not set. A name that Controls.Find cannot match fails this way, since indexing its empty
		' result at 0 raises an error.
		gMELVEDEX_GamenExec_Kanren_51_Check = False
	End Function
	
	''' <summary>
	''' The reverse of the _51 check: a value found in the code group fails. A value not found,
	''' including when the code group has no rows, passes.
	''' </summary>
	Public Function gMELVEDEX_GamenExec_Kanren_52_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, ByVal strChkItemNM_1 As String, ByVal strChkItemDT_1 As String, ByVal strChkItemNM_2 As String, ByVal strChkItemDT_2 As String, ByVal intListGrpKbn As Integer) As Boolean
		'***[ﾌﾟﾛﾄｺﾙ]*****************************************************************
		' [関数名]
		'   gMELVEDEX_GamenExec_Kanren_52_Check(ctlGamen,strGamenEXE , strGamenID,strChkItemNM_1,strChkItemDT_1,strChkItemNM_2,strChkItemDT_2,intListGrpKbn)
		' [機能]
		'   画面項目の値がS9010_CODETBLに存在しないかチェックする
		' [引数]
		'   ctlGamen        ： 画面
		'   strGamenEXE     ： 画面EXE名（画面のName）
		'   strGamenID      ： 画面ID
		'   strChkItemNM_1  ： 画面項目名_1
		'   strChkItemDT_1  :   変更監視データ_1
		'   strChkItemNM_2  ： 画面項目名_2
		'   strChkItemDT_2  :   変更監視データ_2
		'   intListGrpKbn   ： S9010のコード区分
		'
		' [戻り値]
		'   True    ： スルー
		'   False   ： チェック失敗
		' [機能説明]
		'   1.画面項目名_1のコントロールの値がS9010_CODETBL（コード区分＝intListGrpKbn）に存在すれば
		'     コントロールをエラー表示してFalse
		'   2.存在しなければTrue
		'**********************************************************************
		
		Dim i, intGamenItemLinknum, j As Integer
		Dim intRtn As Boolean
		Dim strItmeContl, strPercentDatR_1_Check As String
		Dim strGamenItemChkDataR As String = ""
		Dim cmdSQL1 As String
		Dim rcdSet1 As ADODB.Recordset
		Dim objWk1 As System.Windows.Forms.Control = Nothing
		Dim object_Renamed As Object = Nothing
		
		On Error GoTo gMELVEDEX_GamenExec_Kanren_52_Check_ERR
		
		'    　∨指定コントロールにより画面データ取得する
		'UPGRADE_WARNING: オブジェクト ctlGamen.Controls の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		'****[指定配列内の指定項目のｲﾝﾃﾞｯｸｽを取得する]*************************** 2006/5/16　追加
		intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, i)
		
		objWk1 = ctlGamen.Controls.Find(ScreenItems(i).strGamenItemNM, True)(0)
		
		'    2 　項目内容 ： "01" =キーインの場合 2007/11/1 追加
		strItmeContl = ScreenItems(i).strItemContl
		Select Case strItmeContl
			Case "01" 'テキストボックスの場合
				'        ∨ データ項目(コントロール)格納データ抽出
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = CType(objWk1, System.Windows.Forms.TextBox).Text
			Case "02" 'コンボボックスの場合
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = Mid(CType(objWk1, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(i).intItemLen)
			Case "03" 'チェックボタンの場合
				
			Case "04" 'テキストボックス(日付)の場合
				
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				'日付を半角西暦８桁に変換格納
				intRtn = gMELVEDEX_GcDate_AD_Convert(objWk1, strGamenItemChkDataR)
			Case "05" '郵便番号の場合
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				intRtn = gMELVEDEX_GcDate_Number_Convert(objWk1, strGamenItemChkDataR)
			Case "06" 'テキストボックス数値項目の場合 2012/01/30
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = objWk1.Text
			Case Else
				'未定義コントロールは、処理をスルーする
		End Select
		
		'***[S9010_CODETBLの該当コードを全て読み込み，格納データとなっている場合にチェックNG判定]
		cmdSQL1 = "select * from S9010_CODETBL where S9010_CODEKBN = " & intListGrpKbn & ";"
		
		rcdSet1 = New Recordset
		rcdSet1.Open(cmdSQL1, g_objADOCn, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
		
		'∧ 3.レコードセットのレコード数分繰り返す
		If rcdSet1.RecordCount <> 0 Then
			For j = 0 To rcdSet1.RecordCount - 1
				'        ∨ 引数で指定された値と一致するデータが存在するか？
				If strGamenItemChkDataR = rcdSet1.Fields("S9010_CODEDATA").Value Then
					'            ∨ YESの場合
					rcdSet1.Close()
					rcdSet1 = Nothing
					
					objWk1.ForeColor = System.Drawing.Color.Black
					objWk1.BackColor = System.Drawing.Color.Magenta 'コントロールの背景色をマゼンタにする
					If g_intErrSW = 0 Then '2005/11/30
						g_intErrSW = 1 '2005/11/30
						g_objErrItemNM = objWk1 '2005/11/30
					End If '2005/11/30
					
					' A match means failure here. The recordset is already closed above, because
					' Exit Function skips the later close.
					gMELVEDEX_GamenExec_Kanren_52_Check = False
					
					Exit Function
				End If
				'        ∧ 引数で指定された値と一致するデータが存在するか？
				'　   　　次レコードへ
				rcdSet1.MoveNext()
			Next 
		End If
		'∧ 3.レコードセットのレコード数分繰り返す
		
		rcdSet1.Close()
		rcdSet1 = Nothing
		
		'***[一致データがなければ]****************************************************
		
		gMELVEDEX_GamenExec_Kanren_52_Check = True
		' Keeps the True from being overwritten by the error label below.
		Exit Function
		
gMELVEDEX_GamenExec_Kanren_52_Check_ERR: 
		gMELVEDEX_GamenExec_Kanren_52_Check = False
	End Function
	
	''' <summary>
	''' Field 1 acts as a condition: field 2 is looked up only when field 1 holds the same value as
	''' strChkItemDT_1. An empty field 1, or any other value, passes without reading the table.
	''' </summary>
	Public Function gMELVEDEX_GamenExec_Kanren_61_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, ByVal strChkItemNM_1 As String, ByVal strChkItemDT_1 As String, ByVal strChkItemNM_2 As String, ByVal strChkItemDT_2 As String, ByVal intListGrpKbn As Integer) As Boolean
		'***[ﾌﾟﾛﾄｺﾙ]*****************************************************************
		' [関数名]
		'   gMELVEDEX_GamenExec_Kanren_61_Check(ctlGamen,strGamenEXE , strGamenID,strChkItemNM_1,strChkItemDT_1,strChkItemNM_2,strChkItemDT_2,intListGrpKbn)
		' [機能]
		'   画面項目_1の値により画面項目_2の値がS9010_CODETBLに存在するかチェックする
		' [引数]
		'   ctlGamen        ： 画面
		'   strGamenEXE     ： 画面EXE名（画面のName）
		'   strGamenID      ： 画面ID
		'   strChkItemNM_1  ： 画面項目名_1
		'   strChkItemDT_1  :   変更監視データ_1
		'   strChkItemNM_2  ： 画面項目名_2
		'   strChkItemDT_2  :   変更監視データ_2
		'   intListGrpKbn   ： S9010のコード区分
		'
		' [戻り値]
		'   True    ： スルー
		'   False   ： チェック失敗
		' [機能説明]
		'   1.画面項目名_1のコントロールが未入力、または値が変更監視データ_1と異なればTrue
		'   2.同じ場合、画面項目名_2のコントロールの値がS9010_CODETBL（コード区分＝intListGrpKbn）に存在すればTrue
		'   3.存在しなければ両コントロールをエラー表示してFalse
		'**********************************************************************
		
		Dim i, intGamenItemLinknum, j As Integer
		Dim intRtn As Boolean
		Dim strItmeContl, strPercentDatR_1_Check As String
		Dim strGamenItemChkDataR As String = ""
		Dim cmdSQL1 As String
		Dim rcdSet1 As ADODB.Recordset
		Dim objWk1 As System.Windows.Forms.Control = Nothing
		Dim objWk2 As System.Windows.Forms.Control = Nothing
		Dim object_Renamed As Object = Nothing
		
		On Error GoTo gMELVEDEX_GamenExec_Kanren_61_Check_ERR
		
		'    　∨指定コントロールにより画面データ取得する
		'UPGRADE_WARNING: オブジェクト ctlGamen.Controls の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		'****[指定配列内の指定項目のｲﾝﾃﾞｯｸｽを取得する]*************************** 2006/5/16　追加
		intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, i)
		
		' i comes from the lookup of strChkItemNM_1. The same variable is reused for field 2 after
		' the second lookup.
		objWk1 = ctlGamen.Controls.Find(ScreenItems(i).strGamenItemNM, True)(0)
		
		strItmeContl = ScreenItems(i).strItemContl
		Select Case strItmeContl
			Case "01" 'テキストボックスの場合
				'        ∨ データ項目(コントロール)格納データ抽出
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If Len(CType(objWk1, System.Windows.Forms.TextBox).Text) = 0 Then
					' An empty field 1 means the condition does not apply, so the check passes.
					gMELVEDEX_GamenExec_Kanren_61_Check = True
					Exit Function
				Else
					'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
					If strChkItemDT_1 <> CType(objWk1, System.Windows.Forms.TextBox).Text Then
						'        　　∨ YESの場合
						'           チェック対象外としてTrueを返す
						gMELVEDEX_GamenExec_Kanren_61_Check = True
						'           Trueを返す
						Exit Function
					End If
				End If
			Case "02" 'コンボボックスの場合
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If Len(CType(objWk1, System.Windows.Forms.ComboBox).Text) = 0 Then
					gMELVEDEX_GamenExec_Kanren_61_Check = True
					Exit Function
				Else
					'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
					'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
					strGamenItemChkDataR = Mid(CType(objWk1, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(i).intItemLen)
					' Field 1 is compared after being cut to intItemLen characters, so
					' strChkItemDT_1 must be the bare code, not the full combo text.
					If strChkItemDT_1 <> strGamenItemChkDataR Then
						'           ∨ YESの場合
						'           チェック対象外としてTrueを返す
						gMELVEDEX_GamenExec_Kanren_61_Check = True
						Exit Function
					End If
				End If
			' A checkbox field 1 never passes early, so field 2 is always looked up.
			Case "03" 'チェックボタンの場合
				
			Case "04" 'テキストボックス(日付)の場合
				
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If (objWk1.Text = "__ __年__月__日") Or (objWk1.Text = "__ __年__月") Or (objWk1.Text = "__ __年__月 __") Then
					' These exact texts count as an empty date entry and pass without a lookup.
					gMELVEDEX_GamenExec_Kanren_61_Check = True
					Exit Function
				End If
				'日付を半角西暦８桁に変換格納
				intRtn = gMELVEDEX_GcDate_AD_Convert(objWk1, strGamenItemChkDataR)
				' strChkItemDT_1 must be in the form produced by gMELVEDEX_GcDate_AD_Convert, not the
				' text shown on screen.
				If strChkItemDT_1 <> strGamenItemChkDataR Then '2004/03/19
					'           ∨ YESの場合
					'           チェック対象外としてTrueを返す
					gMELVEDEX_GamenExec_Kanren_61_Check = True
					Exit Function
				End If
			Case "05" '郵便番号の場合
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If (objWk1.Text = "__-__-____") Or (objWk1.Text = "〒___-____") Then
					' These exact texts count as an empty postal code and pass without a lookup.
					gMELVEDEX_GamenExec_Kanren_61_Check = True
					Exit Function
				End If
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				intRtn = gMELVEDEX_GcDate_Number_Convert(objWk1, strGamenItemChkDataR)
				' strChkItemDT_1 must be in the form produced by gMELVEDEX_GcDate_Number_Convert for
				' this comparison to match.
				If strChkItemDT_1 <> strGamenItemChkDataR Then
					'           ∨ YESの場合
					'           チェック対象外としてTrueを返す
					gMELVEDEX_GamenExec_Kanren_61_Check = True
					Exit Function
				End If
			' Numeric fields compare as Double, so "1.50" and "1.5" count as equal. If
			' strChkItemDT_1 or the field text is not numeric, CDbl raises and the error handler
			' returns False without highlighting.
			Case "06" 'テキストボックス数値項目の場合 2012/01/30
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If Len(objWk1.Text) = 0 Then
					gMELVEDEX_GamenExec_Kanren_61_Check = True
					Exit Function
				Else
					'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
					If CDbl(strChkItemDT_1) = CDbl(objWk1.Text) Then
						' OKの場合
					Else
						'           ∨ YESの場合
						'           チェック対象外としてTrueを返す
						gMELVEDEX_GamenExec_Kanren_61_Check = True
						Exit Function
						
					End If
				End If
			Case Else
				'未定義コントロールは、処理をスルーする
		End Select
		'****[指定配列内の指定項目のｲﾝﾃﾞｯｸｽを取得する]*************************** 2006/5/16　追加
		intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, i)
		
		'    　∨指定コントロールにより画面データ取得する
		'UPGRADE_WARNING: オブジェクト ctlGamen.Controls の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		objWk2 = ctlGamen.Controls.Find(ScreenItems(i).strGamenItemNM, True)(0)
		
		'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		strItmeContl = ScreenItems(i).strItemContl
		' Field 2 is extracted as in the single-field checks, with no empty test, so an empty
		' field 2 is looked up as "".
		Select Case strItmeContl
			Case "01" 'テキストボックスの場合
				'        ∨ データ項目(コントロール)格納データ抽出
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = CType(objWk2, System.Windows.Forms.TextBox).Text
			Case "02" 'コンボボックスの場合
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = Mid(CType(objWk2, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(i).intItemLen)
			Case "03" 'チェックボタンの場合
				
			Case "04" 'テキストボックス(日付)の場合
				
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				'日付を半角西暦８桁に変換格納
				intRtn = gMELVEDEX_GcDate_AD_Convert(objWk2, strGamenItemChkDataR)
			Case "05" '郵便番号の場合
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				intRtn = gMELVEDEX_GcDate_Number_Convert(objWk2, strGamenItemChkDataR)
			Case "06" 'テキストボックス数値項目の場合 2012/01/30
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = objWk2.Text
			Case Else
				'未定義コントロールは、処理をスルーする
		End Select
		
		'***[S9010_CODETBLの該当コードを全て読み込み，格納データとなっている場合にチェックOK判定]
		cmdSQL1 = "select * from S9010_CODETBL where S9010_CODEKBN = " & intListGrpKbn & ";"
		
		rcdSet1 = New Recordset
		rcdSet1.Open(cmdSQL1, g_objADOCn, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
		
		'∧ 3.レコードセットのレコード数分繰り返す
		If rcdSet1.RecordCount <> 0 Then
			For j = 0 To rcdSet1.RecordCount - 1
				'        ∨ 引数で指定された値と一致するデータが存在するか？
				If strGamenItemChkDataR = rcdSet1.Fields("S9010_CODEDATA").Value Then
					'            ∨ YESの場合
					'               一致コードが存在することを復元値に設定
					rcdSet1.Close()
					rcdSet1 = Nothing
					
					gMELVEDEX_GamenExec_Kanren_61_Check = True
					
					Exit Function
				End If
				'        ∧ 引数で指定された値と一致するデータが存在するか？
				'　   　　次レコードへ
				rcdSet1.MoveNext()
			Next 
		End If
		'∧ 3.レコードセットのレコード数分繰り返す
		
		rcdSet1.Close()
		rcdSet1 = Nothing
		
		'***[一致データがなければ]****************************************************
		objWk1.ForeColor = System.Drawing.Color.Black
		objWk1.BackColor = System.Drawing.Color.Magenta 'コントロールの背景色をマゼンタにする
		objWk2.ForeColor = System.Drawing.Color.Black
		objWk2.BackColor = System.Drawing.Color.Magenta 'コントロールの背景色をマゼンタにする
		' Both fields are highlighted, but the control remembered as the first error is field 2,
		' the one looked up in the table.
		If g_intErrSW = 0 Then '2005/11/30
			g_intErrSW = 1 '2005/11/30
			g_objErrItemNM = objWk2 '2005/11/30
		End If '2005/11/30
		
		gMELVEDEX_GamenExec_Kanren_61_Check = False
		
		Exit Function
		
gMELVEDEX_GamenExec_Kanren_61_Check_ERR: 
		gMELVEDEX_GamenExec_Kanren_61_Check = False
	End Function
	
	''' <summary>
	''' Same condition on field 1 as the _61 check, but here field 2 fails when its value is found
	''' in the code group.
	''' </summary>
	Public Function gMELVEDEX_GamenExec_Kanren_62_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, ByVal strChkItemNM_1 As String, ByVal strChkItemDT_1 As String, ByVal strChkItemNM_2 As String, ByVal strChkItemDT_2 As String, ByVal intListGrpKbn As Integer) As Boolean
		'***[ﾌﾟﾛﾄｺﾙ]*****************************************************************
		' [関数名]
		'   gMELVEDEX_GamenExec_Kanren_62_Check(ctlGamen,strGamenEXE , strGamenID,strChkItemNM_1,strChkItemDT_1,strChkItemNM_2,strChkItemDT_2,intListGrpKbn)
		' [機能]
		'   画面項目_1の値により画面項目_2の値がS9010_CODETBLに存在しないかチェックする
		' [引数]
		'   ctlGamen        ： 画面
		'   strGamenEXE     ： 画面EXE名（画面のName）
		'   strGamenID      ： 画面ID
		'   strChkItemNM_1  ： 画面項目名_1
		'   strChkItemDT_1  :   変更監視データ_1
		'   strChkItemNM_2  ： 画面項目名_2
		'   strChkItemDT_2  :   変更監視データ_2
		'   intListGrpKbn   ： S9010のコード区分
		'
		' [戻り値]
		'   True    ： スルー
		'   False   ： チェック失敗
		' [機能説明]
		'   1.画面項目名_1のコントロールが未入力、または値が変更監視データ_1と異なればTrue
		'   2.同じ場合、画面項目名_2のコントロールの値がS9010_CODETBL（コード区分＝intListGrpKbn）に存在すれば
		'     両コントロールをエラー表示してFalse
		'   3.存在しなければTrue
		'**********************************************************************
		
		Dim i, intGamenItemLinknum, j As Integer
		Dim intRtn As Boolean
		Dim strItmeContl, strPercentDatR_1_Check As String
		Dim strGamenItemChkDataR As String = ""
		Dim cmdSQL1 As String
		Dim rcdSet1 As ADODB.Recordset
		Dim objWk1 As System.Windows.Forms.Control = Nothing
		Dim objWk2 As System.Windows.Forms.Control = Nothing
		Dim object_Renamed As Object = Nothing
		
		On Error GoTo gMELVEDEX_GamenExec_Kanren_62_Check_ERR
		
		'****[指定配列内の指定項目のｲﾝﾃﾞｯｸｽを取得する]*************************** 2006/5/16　追加
		intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, i)
		
		'    　∨指定コントロールにより画面データ取得する
		'UPGRADE_WARNING: オブジェクト ctlGamen.Controls の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		objWk1 = ctlGamen.Controls.Find(ScreenItems(i).strGamenItemNM, True)(0)
		
		strItmeContl = ScreenItems(i).strItemContl
		' The same rules as in the _61 check decide whether field 1 lets the lookup of field 2 go
		' ahead.
		Select Case strItmeContl
			Case "01" 'テキストボックスの場合
				'        ∨ データ項目(コントロール)格納データ抽出
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If Len(CType(objWk1, System.Windows.Forms.TextBox).Text) = 0 Then
					gMELVEDEX_GamenExec_Kanren_62_Check = True
					Exit Function
				Else
					'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
					If strChkItemDT_1 <> CType(objWk1, System.Windows.Forms.TextBox).Text Then
						'        　　∨ YESの場合
						'           チェック対象外としてTrueを返す
						gMELVEDEX_GamenExec_Kanren_62_Check = True
						'           Trueを返す
						Exit Function
					End If
				End If
			Case "02" 'コンボボックスの場合
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If Len(CType(objWk1, System.Windows.Forms.ComboBox).Text) = 0 Then
					gMELVEDEX_GamenExec_Kanren_62_Check = True
					Exit Function
				Else
					'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
					'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
					strGamenItemChkDataR = Mid(CType(objWk1, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(i).intItemLen)
					If strChkItemDT_1 <> strGamenItemChkDataR Then
						'           ∨ YESの場合
						'           チェック対象外としてTrueを返す
						gMELVEDEX_GamenExec_Kanren_62_Check = True
						'           Trueを返す
						Exit Function
					End If
				End If
			Case "03" 'チェックボタンの場合
				
			Case "04" 'テキストボックス(日付)の場合
				
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If (objWk1.Text = "__ __年__月__日") Or (objWk1.Text = "__ __年__月") Or (objWk1.Text = "__ __年__月 __") Then
					gMELVEDEX_GamenExec_Kanren_62_Check = True
					Exit Function
				End If
				'日付を半角西暦８桁に変換格納
				intRtn = gMELVEDEX_GcDate_AD_Convert(objWk1, strGamenItemChkDataR)
				If strChkItemDT_1 <> strGamenItemChkDataR Then '2004/03/19
					'           ∨ YESの場合
					'           チェック対象外としてTrueを返す
					gMELVEDEX_GamenExec_Kanren_62_Check = True
					Exit Function
				End If
			Case "05" '郵便番号の場合
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If (objWk1.Text = "__-__-____") Or (objWk1.Text = "〒___-____") Then
					gMELVEDEX_GamenExec_Kanren_62_Check = True
					Exit Function
				End If
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				intRtn = gMELVEDEX_GcDate_Number_Convert(objWk1, strGamenItemChkDataR)
				If strChkItemDT_1 <> strGamenItemChkDataR Then
					'           ∨ YESの場合
					'           チェック対象外としてTrueを返す
					gMELVEDEX_GamenExec_Kanren_62_Check = True
					Exit Function
				End If
			' Same Double comparison as in the _61 check. Non-numeric input ends in the error
			' handler and returns False.
			Case "06" 'テキストボックス数値項目の場合 2012/01/30
				'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				If Len(objWk1.Text) = 0 Then
					gMELVEDEX_GamenExec_Kanren_62_Check = True
					Exit Function
				Else
					'UPGRADE_WARNING: オブジェクト objWk1 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
					If CDbl(strChkItemDT_1) = CDbl(objWk1.Text) Then
						' OKの場合
					Else
						'           ∨ YESの場合
						'           チェック対象外としてTrueを返す
						gMELVEDEX_GamenExec_Kanren_62_Check = True
						Exit Function
						
					End If
				End If
			Case Else
				'未定義コントロールは、処理をスルーする
		End Select
		'****[指定配列内の指定項目のｲﾝﾃﾞｯｸｽを取得する]*************************** 2006/5/16　追加
		intRtn = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, i)
		
		'    　∨指定コントロールにより画面データ取得する
		'UPGRADE_WARNING: オブジェクト ctlGamen.Controls の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		objWk2 = ctlGamen.Controls.Find(ScreenItems(i).strGamenItemNM, True)(0)
		
		'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		strItmeContl = ScreenItems(i).strItemContl
		Select Case strItmeContl
			Case "01" 'テキストボックスの場合
				'        ∨ データ項目(コントロール)格納データ抽出
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = CType(objWk2, System.Windows.Forms.TextBox).Text
			Case "02" 'コンボボックスの場合
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				'UPGRADE_WARNING: オブジェクト ScreenItems() の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = Mid(CType(objWk2, System.Windows.Forms.ComboBox).Text, 1, ScreenItems(i).intItemLen)
			Case "03" 'チェックボタンの場合
				
			Case "04" 'テキストボックス(日付)の場合
				
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				'日付を半角西暦８桁に変換格納
				intRtn = gMELVEDEX_GcDate_AD_Convert(objWk2, strGamenItemChkDataR)
			Case "05" '郵便番号の場合
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				intRtn = gMELVEDEX_GcDate_Number_Convert(objWk2, strGamenItemChkDataR)
			Case "06" 'テキストボックス数値項目の場合 2012/01/30
				'UPGRADE_WARNING: オブジェクト objWk2 の既定のプロパティは、Windows Forms エディタで設定された値に解決されます。 詳細は 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
				strGamenItemChkDataR = objWk2.Text
			Case Else
				'未定義コントロールは、処理をスルーする
		End Select
		
		'***[S9010_CODETBLの該当コードを全て読み込み，格納データとなっている場合にチェックNG判定]
		cmdSQL1 = "select * from S9010_CODETBL where S9010_CODEKBN = " & intListGrpKbn & ";"
		
		rcdSet1 = New Recordset
		rcdSet1.Open(cmdSQL1, g_objADOCn, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
		
		'∧ 3.レコードセットのレコード数分繰り返す
		If rcdSet1.RecordCount <> 0 Then
			For j = 0 To rcdSet1.RecordCount - 1
				'        ∨ 引数で指定された値と一致するデータが存在するか？
				If strGamenItemChkDataR = rcdSet1.Fields("S9010_CODEDATA").Value Then
					'            ∨ YESの場合
					rcdSet1.Close()
					rcdSet1 = Nothing
					
					objWk1.ForeColor = System.Drawing.Color.Black
					objWk1.BackColor = System.Drawing.Color.Magenta 'コントロールの背景色をマゼンタにする
					objWk2.ForeColor = System.Drawing.Color.Black
					objWk2.BackColor = System.Drawing.Color.Magenta 'コントロールの背景色をマゼンタにする
					' As in the _61 check, both fields are highlighted and field 2 is the control
					' remembered.
					If g_intErrSW = 0 Then '2005/11/30
						g_intErrSW = 1 '2005/11/30
						g_objErrItemNM = objWk2 '2005/11/30
					End If '2005/11/30
					
					gMELVEDEX_GamenExec_Kanren_62_Check = False
					
					Exit Function
				End If
				'        ∧ 引数で指定された値と一致するデータが存在するか？
				'　   　　次レコードへ
				rcdSet1.MoveNext()
			Next 
		End If
		'∧ 3.レコードセットのレコード数分繰り返す
		
		rcdSet1.Close()
		rcdSet1 = Nothing
		
		'***[一致データがなければ]****************************************************
		gMELVEDEX_GamenExec_Kanren_62_Check = True
		' Keeps the True from being overwritten by the error label below.
		Exit Function
		
gMELVEDEX_GamenExec_Kanren_62_Check_ERR: 
		gMELVEDEX_GamenExec_Kanren_62_Check = False
	End Function
	
	Public Function gMELVEDEX_GamenExec_SetTabFocus(ByVal objErrItemNM As Object, ByRef objSetTabNM As Object) As Boolean
		'***[ﾌﾟﾛﾄｺﾙ]*****************************************************************
		' [機能]
		'   データチェック時にエラーが発生した項目を含むタブ(_tabView_)を取得する
		' [戻り値]
		'   True    ： 正常
		'   False   ： 異常
		' [機能説明]
		'   1.引数で渡された項目から_tabView_の付く項目(タブコントロール)まで上位へ移行する
		'*************************************
		
		On Error GoTo gMELVEDEX_GamenExec_SetTabFocus_ERR
		
		' The walk starts at the error control itself, so a control whose own name begins with
		' "_tabView_" is returned unchanged.
		objSetTabNM = objErrItemNM
		
		' "_tabView_" is nine characters long, so the first nine characters of the name are
		' compared. Any control whose name starts with that prefix counts as the tab, e.g.
		' "_tabView_2".
		While Mid(CType(objSetTabNM, System.Windows.Forms.Control).Name, 1, 9) <> "_tabView_"
			'∨２．数ループ
			'　　∨１．引数の値が_tabView_でない　場合
			objSetTabNM = objSetTabNM.Parent
			' Reaching the top of the parent chain without a match leaves objSetTabNM as Nothing,
			' yet the function still returns True. Callers must test for Nothing as well as the
			' result.
			If objSetTabNM Is Nothing Then
				Exit While
			End If
			'　　∧１．引数の値が_tabView_でない　場合
			'∧２．数ループ
		End While
		
		' True only means no runtime error occurred; it does not mean a tab was found.
		gMELVEDEX_GamenExec_SetTabFocus = True
		
		Exit Function
gMELVEDEX_GamenExec_SetTabFocus_ERR: 
		' Reached, for example, when objErrItemNM is Nothing or is not a Control, because reading
		' Name then fails.
		gMELVEDEX_GamenExec_SetTabFocus = False
	End Function
End Module
