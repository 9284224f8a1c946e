' Checks values between related screen items. Each function resolves a named item through
' gMELVEDEX_AryS9020_GamenItemNm_Serch and the ScreenItems table, finds its control anywhere under
' ctlGamen, and reads its value according to the item's control-type code. That value is then
' compared with an expected string. Kanren_32 rejects a single item that holds a given value.
' Kanren_41 and Kanren_42 use the first item as a condition and only then require the second item
' to equal (41) or to differ from (42) its value. A failure paints the controls involved magenta
' with black text, records the first failing control in g_objErrItemNM while g_intErrSW is still
' 0, and returns False.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports GrapeCity.Win.Editors
Partial Module NSACOMGAM

    ''' <summary>
    ''' Returns False when the item named by strChkItemNM_1 currently holds strChkItemDT_1, so that
    ''' value is rejected for that field. An empty or unfilled field always passes. strChkItemNM_2,
    ''' strChkItemDT_2 and the other trailing parameters are not read here.
    ''' </summary>
    Public Function gMELVEDEX_GamenExec_Kanren_32_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, ByVal strChkItemNM_1 As String, ByVal strChkItemDT_1 As String, ByVal strChkItemNM_2 As String, ByVal strChkItemDT_2 As String, ByVal intListGrpKbn As Integer) As Boolean

        Dim intGamenNo As Integer
        Dim blnAryE As Boolean
        Dim strItemContl As String
        Dim strMojiItem As String = ""
        Dim ctlItem As Control = Nothing
        Dim ctlChk As Object = Nothing

        ' Any runtime error jumps to PROC_EXIT and returns False without colouring anything.
        ' Examples are a failed cast, a CDbl on non-numeric text, or indexing (0) when no control
        ' matches the name.
        On Error GoTo PROC_EXIT

        blnAryE = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intGamenNo)

        ' Find with True also searches nested containers. Taking element (0) uses the first match,
        ' and an empty result raises an error that ends in PROC_EXIT.
        ctlItem = ctlGamen.Controls.Find(ScreenItems(intGamenNo).strGamenItemNM, True)(0)
        strItemContl = ScreenItems(intGamenNo).strItemContl

        ' strItemContl picks how the value is read. 01 is TextBox text, 02 is the leading part of
        ' ComboBox text, 04 is a date through the AD converter, 05 is a postal-style code through
        ' the number converter, and 06 is a numeric comparison.
        Select Case strItemContl
            Case "01"
                ctlChk = CType(ctlItem, TextBox)

                ' A blank field has nothing to reject, so it passes.
                If Len(CType(ctlChk, TextBox).Text) = 0 Then
                    Return True
                End If

                If strChkItemDT_1 = CType(ctlChk, TextBox).Text Then
                    CType(ctlChk, TextBox).ForeColor = Color.Black
                    CType(ctlChk, TextBox).BackColor = Color.Magenta

                    ' Only the first error since g_intErrSW was last 0 is recorded, so later
                    ' failing checks colour their control but leave g_objErrItemNM pointing at the
                    ' earlier one.
                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChk
                    End If
                    Return False
                End If

            Case "02"
                ctlChk = CType(ctlItem, ComboBox)

                If Len(CType(ctlChk, ComboBox).Text) = 0 Then
                    Return True
                End If

                ' Only the first intItemLen characters of the combo text are compared. For
                ' example, with intItemLen 2 the text "01 North" yields "01", which matches
                ' strChkItemDT_1 "01".
                strMojiItem = Mid(CType(ctlChk, ComboBox).Text, 1, ScreenItems(intGamenNo).intItemLen)

                If strChkItemDT_1 = strMojiItem Then
                    CType(ctlChk, ComboBox).ForeColor = Color.Black
                    CType(ctlChk, ComboBox).BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlChk
                    End If
                    Return False
                End If

            ' Code 03 has no branch body, so it falls out of the Select and passes.
            Case "03"
                '日付時フォーマット
            Case "04"
                ' These mask patterns are what the control shows when nothing has been entered, so
                ' they are treated as empty.
                If ctlItem.Text = "__ __年__月__日" Or ctlItem.Text = "__ __年__月" Or ctlItem.Text = "__ __年__月 __" Then
                    Return True
                End If

                ' The converter writes the date value into strMojiItem, and that converted form,
                ' not the displayed text, is compared with strChkItemDT_1.
                blnAryE = gMELVEDEX_GcDate_AD_Convert(ctlItem, strMojiItem)

                If strChkItemDT_1 = strMojiItem Then
                    ctlItem.ForeColor = Color.Black
                    ctlItem.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem
                    End If
                    Return False
                End If
            Case "05"
                '郵便番号フォーマット
                If ctlItem.Text = "__-__-____" Or ctlItem.Text = "〒___-____" Then
                    Return True
                End If

                ' The number converter fills strMojiItem from the masked control, and that value
                ' is compared with strChkItemDT_1.
                blnAryE = gMELVEDEX_GcDate_Number_Convert(ctlItem, strMojiItem)
                If strChkItemDT_1 = strMojiItem Then
                    ctlItem.ForeColor = Color.Black
                    ctlItem.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem
                    End If
                    Return False
                End If
            Case "06"
                If Len(ctlItem.Text) = 0 Then
                    Return True
                End If

                ' The comparison is numeric, so "1.0" and "1" are equal. Text that cannot convert
                ' raises an error, which leads to PROC_EXIT and False.
                If CDbl(strChkItemDT_1) = CDbl(ctlItem.Text) Then
                    ctlItem.ForeColor = Color.Black
                    ctlItem.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem
                    End If
                    Return False
                End If
            ' Unlisted control codes perform no check and pass.
            Case Else
        End Select

        Return True

' Reached only through On Error, so a False from here means the check could not run, not that a
' value was rejected.
PROC_EXIT:

        Return False

    End Function
    ''' <summary>
    ''' First item as condition, second as requirement. When the item named strChkItemNM_1 equals
    ''' strChkItemDT_1, the item named strChkItemNM_2 must equal strChkItemDT_2, otherwise both are
    ''' highlighted and False is returned. If the first item is empty or differs, the function
    ''' returns True without looking at the second item.
    ''' </summary>
    Public Function gMELVEDEX_GamenExec_Kanren_41_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, ByVal strChkItemNM_1 As String, ByVal strChkItemDT_1 As String, ByVal strChkItemNM_2 As String, ByVal strChkItemDT_2 As String, ByVal intListGrpKbn As Integer) As Boolean
        Dim intGamenNo As Integer
        Dim blnAryE As Boolean
        Dim strItemContl As String
        Dim strMojiItem As String = ""
        Dim ctlItem_1 As Control = Nothing
        Dim ctlItem_2 As Control = Nothing
        Dim ctlChk As Object = Nothing

        On Error GoTo PROC_EXIT

        blnAryE = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intGamenNo)

        ctlItem_1 = ctlGamen.Controls.Find(ScreenItems(intGamenNo).strGamenItemNM, True)(0)
        strItemContl = ScreenItems(intGamenNo).strItemContl

        Select Case strItemContl
            Case "01"
                ctlChk = CType(ctlItem_1, TextBox)

                If Len(CType(ctlChk, TextBox).Text) = 0 Then
                    Return True
                End If

                ' A match leaves the empty Then branch and falls through to the second-item check.
                ' A mismatch means the condition does not apply, so the result is True.
                If strChkItemDT_1 = CType(ctlChk, TextBox).Text Then
                Else
                    Return True
                End If

            Case "02"
                ctlChk = CType(ctlItem_1, ComboBox)

                If Len(CType(ctlChk, ComboBox).Text) = 0 Then
                    Return True
                End If

                strMojiItem = Mid(CType(ctlChk, ComboBox).Text, 1, ScreenItems(intGamenNo).intItemLen)

                If strChkItemDT_1 = strMojiItem Then
                Else
                    Return True
                End If

            ' A first item with code 03 performs no test and falls through. The second-item check
            ' then runs as though the condition held.
            Case "03"
                '日付時フォーマット
            Case "04"
                If ctlItem_1.Text = "__ __年__月__日" Or ctlItem_1.Text = "__ __年__月" Or ctlItem_1.Text = "__ __年__月 __" Then
                    Return True
                End If

                blnAryE = gMELVEDEX_GcDate_AD_Convert(ctlItem_1, strMojiItem)

                If strChkItemDT_1 = strMojiItem Then
                Else
                    Return True
                End If
            Case "05"
                '郵便番号フォーマット
                If ctlItem_1.Text = "__-__-____" Or ctlItem_1.Text = "〒___-____" Then
                    Return True
                End If

                blnAryE = gMELVEDEX_GcDate_Number_Convert(ctlItem_1, strMojiItem)
                If strChkItemDT_1 = strMojiItem Then
                Else
                    Return True
                End If
            Case "06"
                If Len(ctlItem_1.Text) = 0 Then
                    Return True
                End If

                If CDbl(strChkItemDT_1) = CDbl(ctlItem_1.Text) Then
                Else
                    Return True
                End If
            ' Unlisted codes also fall through, so the second item is checked unconditionally.
            Case Else
        End Select

        ' intGamenNo and strMojiItem are reused, so ScreenItems must be re-read for the second
        ' item before its control, code and intItemLen are used.
        blnAryE = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, intGamenNo)

        ctlItem_2 = ctlGamen.Controls.Find(ScreenItems(intGamenNo).strGamenItemNM, True)(0)
        strItemContl = ScreenItems(intGamenNo).strItemContl

        Select Case strItemContl
            Case "01"
                ctlChk = CType(ctlItem_2, TextBox)

                ' The second item has no blank check and no mask check, so its text is compared as
                ' it stands.
                If strChkItemDT_2 = CType(ctlChk, TextBox).Text Then
                Else
                    ' Both controls are coloured so the user sees the pair that conflicts. The
                    ' second item is the one recorded as the error control.
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If

            Case "02"
                ctlChk = CType(ctlItem_2, ComboBox)

                ' The same leading-character rule as the first item applies, using intItemLen from
                ' the second item's ScreenItems row.
                strMojiItem = Mid(CType(ctlChk, ComboBox).Text, 1, ScreenItems(intGamenNo).intItemLen)

                If strChkItemDT_2 = strMojiItem Then
                Else
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If

            Case "03"
                '日付時フォーマット
            Case "04"
                ' An unfilled date mask on the second item still goes through the converter, and
                ' the converter's result decides the comparison.
                blnAryE = gMELVEDEX_GcDate_AD_Convert(ctlItem_2, strMojiItem)

                If strChkItemDT_2 = strMojiItem Then
                Else
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If
            Case "05"
                '郵便番号フォーマット
                blnAryE = gMELVEDEX_GcDate_Number_Convert(ctlItem_2, strMojiItem)
                If strChkItemDT_2 = strMojiItem Then
                Else
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If
            Case "06"
                ' If the second item's text is blank or not numeric, CDbl raises an error and the
                ' function returns False through PROC_EXIT, without highlighting either control.
                If CDbl(strChkItemDT_2) = CDbl(ctlItem_2.Text) Then
                Else
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If
            Case Else
        End Select

        ' Reached when the condition and requirement both held, or when one item's code performs
        ' no check.
        Return True

' Reached only through On Error.
PROC_EXIT:

        Return False

    End Function
    ''' <summary>
    ''' Inverse of the Kanren_41 requirement. When the item named strChkItemNM_1 equals
    ''' strChkItemDT_1, the item named strChkItemNM_2 must not equal strChkItemDT_2. The first stage
    ''' is identical, so an empty or differing first item returns True.
    ''' </summary>
    Public Function gMELVEDEX_GamenExec_Kanren_42_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, ByVal strChkItemNM_1 As String, ByVal strChkItemDT_1 As String, ByVal strChkItemNM_2 As String, ByVal strChkItemDT_2 As String, ByVal intListGrpKbn As Integer) As Boolean

        Dim intGamenNo As Integer
        Dim blnAryE As Boolean
        Dim strItemContl As String
        Dim strMojiItem As String = ""
        Dim ctlItem_1 As Control = Nothing
        Dim ctlItem_2 As Control = Nothing
        Dim ctlChk As Object = Nothing

        On Error GoTo PROC_EXIT

        blnAryE = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_1, intGamenNo)

        ctlItem_1 = ctlGamen.Controls.Find(ScreenItems(intGamenNo).strGamenItemNM, True)(0)
        strItemContl = ScreenItems(intGamenNo).strItemContl

        Select Case strItemContl
            Case "01"
                ctlChk = CType(ctlItem_1, TextBox)

                If Len(CType(ctlChk, TextBox).Text) = 0 Then
                    Return True
                End If

                If strChkItemDT_1 = CType(ctlChk, TextBox).Text Then
                Else
                    Return True
                End If

            Case "02"
                ctlChk = CType(ctlItem_1, ComboBox)

                If Len(CType(ctlChk, ComboBox).Text) = 0 Then
                    Return True
                End If

                strMojiItem = Mid(CType(ctlChk, ComboBox).Text, 1, ScreenItems(intGamenNo).intItemLen)

                If strChkItemDT_1 = strMojiItem Then
                Else
                    Return True
                End If

            ' As in Kanren_41, code 03 on the first item falls through to the second-item test.
            Case "03"
                '日付時フォーマット
            Case "04"
                If ctlItem_1.Text = "__ __年__月__日" Or ctlItem_1.Text = "__ __年__月" Or ctlItem_1.Text = "__ __年__月 __" Then
                    Return True
                End If

                blnAryE = gMELVEDEX_GcDate_AD_Convert(ctlItem_1, strMojiItem)

                If strChkItemDT_1 = strMojiItem Then
                Else
                    Return True
                End If
            Case "05"
                '郵便番号フォーマット
                If ctlItem_1.Text = "__-__-____" Or ctlItem_1.Text = "〒___-____" Then
                    Return True
                End If

                blnAryE = gMELVEDEX_GcDate_Number_Convert(ctlItem_1, strMojiItem)
                If strChkItemDT_1 = strMojiItem Then
                Else
                    Return True
                End If
            Case "06"
                If Len(ctlItem_1.Text) = 0 Then
                    Return True
                End If

                If CDbl(strChkItemDT_1) = CDbl(ctlItem_1.Text) Then
                Else
                    Return True
                End If
            Case Else
        End Select

        ' Second lookup, which overwrites intGamenNo before the second control is resolved.
        blnAryE = gMELVEDEX_AryS9020_GamenItemNm_Serch(strChkItemNM_2, intGamenNo)

        ctlItem_2 = ctlGamen.Controls.Find(ScreenItems(intGamenNo).strGamenItemNM, True)(0)
        strItemContl = ScreenItems(intGamenNo).strItemContl

        Select Case strItemContl
            Case "01"
                ctlChk = CType(ctlItem_2, TextBox)

                ' Here equality is the error: a matching second value highlights both controls and
                ' returns False, while a differing value passes.
                If strChkItemDT_2 = CType(ctlChk, TextBox).Text Then
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If

            Case "02"
                ctlChk = CType(ctlItem_2, ComboBox)

                ' The combo value is truncated to the second item's intItemLen before the equality
                ' test. For example, "05 Other" with length 2 is compared as "05".
                strMojiItem = Mid(CType(ctlChk, ComboBox).Text, 1, ScreenItems(intGamenNo).intItemLen)

                If strChkItemDT_2 = strMojiItem Then
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If

            Case "03"
                '日付時フォーマット
            Case "04"
                ' The converted date of the second item is compared, so two displays that convert
                ' to the same value count as equal.
                blnAryE = gMELVEDEX_GcDate_AD_Convert(ctlItem_2, strMojiItem)

                If strChkItemDT_2 = strMojiItem Then
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If
            Case "05"
                '郵便番号フォーマット
                blnAryE = gMELVEDEX_GcDate_Number_Convert(ctlItem_2, strMojiItem)
                ' The postal-style value from the number converter is compared. A match with
                ' strChkItemDT_2 is rejected.
                If strChkItemDT_2 = strMojiItem Then
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If
            Case "06"
                ' Numeric equality rejects the pair, so "2.50" against "2.5" is an error. Blank or
                ' non-numeric text returns False through PROC_EXIT without colouring.
                If CDbl(strChkItemDT_2) = CDbl(ctlItem_2.Text) Then
                    ctlItem_1.ForeColor = Color.Black
                    ctlItem_1.BackColor = Color.Magenta
                    ctlItem_2.ForeColor = Color.Black
                    ctlItem_2.BackColor = Color.Magenta

                    If g_intErrSW = 0 Then
                        g_intErrSW = 1
                        g_objErrItemNM = ctlItem_2
                    End If
                    Return False
                End If
            Case Else
        End Select

        ' Reached when the condition did not trigger, the second value differed, or a code
        ' performs no check.
        Return True

' Reached only through On Error.
PROC_EXIT:

        Return False

    End Function


End Module
