' Configures GrapeCity GcNumber input controls from per-item screen definitions, and builds those
' definitions. gMELVEDEX_GamenItemTbl_Set packs one item's settings into a
' gMELVEDEX_COMM_S9020_TBL record and appends it to the shared ScreenItems list.
' gMELVEDEX_ItemShown_GcNumber later reads a record back by its position and applies IME mode,
' side buttons, display pattern and integer digit limit to a control. Records therefore have to be
' added before a control is configured with their index, and the configuring function reports
' errors through its ByRef code and message pair rather than throwing.
Partial Module NSACOMGAM
    '========================================================================================
    '   機能:      画面属性に対する「数値項目の設定」関数
    '========================================================================================
    Public Function gMELVEDEX_ItemShown_GcNumber(ByVal cFindControl As Control,
                                            ByVal intIndex As Integer,
                                            ByRef intErrCode As Integer,
                                            ByRef strErrMsg As String) As Boolean
        ' Any runtime failure below, including an intIndex outside ScreenItems or a late-bound
        ' member missing on the control, jumps to Err_Renamed, which returns False with the VB
        ' error number and description.
        On Error GoTo Err_Renamed

        '*** Controlオブジェクトの数値項目一括設定関数 ***

        If TypeOf cFindControl Is GrapeCity.Win.Editors.GcNumber = False Then
            intErrCode = -1
            strErrMsg = "AccessDBの設定内容(コントロール種類=06)と画面情報が異なっています。"
            gMELVEDEX_ItemShown_GcNumber = False
            Exit Function
        End If

        'ime設定
        CType(cFindControl, Object).ImeMode = ScreenItems(intIndex).intImeMode

        Dim strFormat As String
        strFormat = ScreenItems(intIndex).strFormat

        Dim sidebutton As GrapeCity.Win.Editors.SideButtonBase
        ' strNumberInf selects two independent options: values 1 and 3 remove the drop-down side
        ' button, and values 3 and 4 use patterns with a '-' in the trailing comma-separated
        ' section. Value 2 keeps the button and uses the plain pattern. Any other value changes
        ' neither the button nor the pattern.
        If ScreenItems(intIndex).strNumberInf = "1" Then

            ' Only the first side button whose runtime type name is exactly DropDownButton is
            ' removed.
            For Each sidebutton In CType(cFindControl, Object).SideButtons
                If sidebutton.GetType().Name = "DropDownButton" Then
                    CType(cFindControl, Object).SideButtons.Remove(sidebutton)
                    ' Leaving the loop right after Remove stops the enumeration from continuing
                    ' over a collection that has just changed.
                    Exit For
                End If
            Next

            ' Format codes 20 to 24 give 0 to 4 decimal places, for example 22 yields ##0.00. Any
            ' other code leaves the control's existing fields pattern in place.
            Select Case strFormat
                Case "20"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,###,,,,")
                Case "21"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.0,,,,")
                Case "22"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.00,,,,")
                Case "23"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.000,,,,")
                Case "24"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.0000,,,,")
            End Select

        ElseIf ScreenItems(intIndex).strNumberInf = "2" Then

            Select Case strFormat
                Case "20"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,###,,,,")
                Case "21"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.0,,,,")
                Case "22"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.00,,,,")
                Case "23"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.000,,,,")
                Case "24"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.0000,,,,")
            End Select

        ElseIf ScreenItems(intIndex).strNumberInf = "3" Then

            For Each sidebutton In CType(cFindControl, Object).SideButtons
                If sidebutton.GetType().Name = "DropDownButton" Then
                    CType(cFindControl, Object).SideButtons.Remove(sidebutton)
                    Exit For
                End If
            Next

            Select Case strFormat
                Case "20"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,###,,,-,")
                Case "21"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.0,,,-,")
                Case "22"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.00,,,-,")
                Case "23"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.000,,,-,")
                Case "24"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.0000,,,-,")
            End Select

        ElseIf ScreenItems(intIndex).strNumberInf = "4" Then

            Select Case strFormat
                Case "20"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,###,,,-,")
                Case "21"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.0,,,-,")
                Case "22"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.00,,,-,")
                Case "23"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.000,,,-,")
                Case "24"
                    CType(cFindControl, Object).Fields.SetFields("###,###,###,##0.0000,,,-,")
            End Select
        End If

        ' This runs after every strNumberInf branch, including values that matched none. Whenever
        ' configuration reaches this point, the integer digit limit comes from intItemLen.
        CType(cFindControl, Object).Fields.IntegerPart.MaxDigits = ScreenItems(intIndex).intItemLen

        gMELVEDEX_ItemShown_GcNumber = True
        Exit Function
Err_Renamed:
        intErrCode = Err.Number
        strErrMsg = "gMELVEDEX_ItemShown_GcNumber関数=" & Err.Description
        gMELVEDEX_ItemShown_GcNumber = False
    End Function
    '========================================================================================
    '   機能:      業務項目定義内のデータをＴＢＬに書込む
    '========================================================================================
    Function gMELVEDEX_GamenItemTbl_Set(ByVal strGamenItemNM As String,
                                   ByVal strSubGamenID As String,
                                   ByVal strItemContl As String,
                                   ByVal strFormat As String,
                                   ByVal intItemLen As Integer,
                                   ByVal strEssentialKBN As String,
                                   ByVal strEssential1 As String,
                                   ByVal strEssential2 As String,
                                   ByVal strEssential3 As String,
                                   ByVal strEssential4 As String,
                                   ByVal strEssential5 As String,
                                   ByVal intImeMode As String,
                                   ByVal strNumberInf As String,
                                   ByVal strDataCond_1 As String,
                                   ByVal dblMiniValue_1 As Double,
                                   ByVal dblMaxValue_1 As Double,
                                   ByVal strDataCond_2 As String,
                                   ByVal dblMiniValue_2 As Double,
                                   ByVal dblMaxValue_2 As Double,
                                   ByVal intListGrpKBN As Integer) As Boolean
        ' A fresh record is created on each call, so repeated calls with the same item name append
        ' separate entries; duplicates are not detected.
        Dim dTbl As New gMELVEDEX_COMM_S9020_TBL

        dTbl.strGamenItemNM = strGamenItemNM
        dTbl.strSubGamenID = strSubGamenID
        dTbl.strItemContl = strItemContl
        dTbl.strFormat = strFormat
        dTbl.intItemLen = intItemLen
        dTbl.strEssentialKBN = strEssentialKBN
        dTbl.strEssential1 = strEssential1
        dTbl.strEssential2 = strEssential2
        dTbl.strEssential3 = strEssential3
        dTbl.strEssential4 = strEssential4
        dTbl.strEssential5 = strEssential5
        ' intImeMode arrives as a String and is converted here. Non-numeric text makes CInt throw,
        ' and because this function has no error handler, that exception reaches the caller
        ' instead of a False return.
        dTbl.intImeMode = CInt(intImeMode)
        dTbl.strNumberInf = strNumberInf
        dTbl.DataCondition1 = strDataCond_1
        dTbl.MinValue1 = dblMiniValue_1
        dTbl.MaxValue1 = dblMaxValue_1
        dTbl.DataCondition2 = strDataCond_2
        dTbl.MinValue2 = dblMiniValue_2
        dTbl.MaxValue2 = dblMaxValue_2
        dTbl.intListGrpKBN = intListGrpKBN

        ' ScreenItems must already be created. Entries are appended in call order, and that order
        ' is the intIndex read by gMELVEDEX_ItemShown_GcNumber.
        ScreenItems.Add(dTbl)
        ' True is the only value this function returns; failures surface as exceptions.
        gMELVEDEX_GamenItemTbl_Set = True
    End Function
End Module
