' The rules the entry jobs rest on: the start arguments, the item checks run on 実行, and each
' kind of relation check of S9030, on the seeded screens.
Public Class RuleTests

    ''' <summary>
    ''' Combo boxes are set by exact item text; a text that matches no item gives index -1, which
    ''' leaves nothing selected.
    ''' </summary>
    Private Shared Sub SetValue(ByVal frm As Form, ByVal strName As String, ByVal strValue As String)
        Dim ctlItem As Control = Ctl(frm, strName)
        If TypeOf ctlItem Is ComboBox Then
            CType(ctlItem, ComboBox).SelectedIndex = CType(ctlItem, ComboBox).FindStringExact(strValue)
        Else
            ctlItem.Text = strValue
        End If
    End Sub

    ' Each mistake (item=value pairs) is set on a valid record and must fail the relation check
    ' alone; the record is made valid again after each.
    Private Shared Sub AssertEachMistakeFails(ByVal frm As Form, ByVal strExe As String, ByVal strId As String,
                                             ByVal aryValid(,) As String, ParamArray aryMistakes()() As String)
        For i As Integer = 0 To aryValid.GetUpperBound(0)
            SetValue(frm, aryValid(i, 0), aryValid(i, 1))
        Next
        ' The valid record must pass first, so that each failure below comes from its mistake
        ' alone.
        Assert.True(gMELVEDEX_GamenExec_Kanren_Check(frm, strExe, strId))
        For Each aryMistake As String() In aryMistakes
            ' Mistakes come as name and value pairs, hence the step of 2.
            For i As Integer = 0 To aryMistake.Length - 1 Step 2
                SetValue(frm, aryMistake(i), aryMistake(i + 1))
            Next
            ' The joined pairs name the mistake that wrongly passed.
            Assert.False(gMELVEDEX_GamenExec_Kanren_Check(frm, strExe, strId), String.Join(" ", aryMistake))
            ' Mistake items may lie outside the valid set, for example cmbTseiKBN, so they are
            ' emptied before the valid values are set again.
            For i As Integer = 0 To aryMistake.Length - 1 Step 2
                SetValue(frm, aryMistake(i), "")
            Next
            For i As Integer = 0 To aryValid.GetUpperBound(0)
                SetValue(frm, aryValid(i, 0), aryValid(i, 1))
            Next
            ' Passing again proves the mistake was undone before the next one is tried.
            Assert.True(gMELVEDEX_GamenExec_Kanren_Check(frm, strExe, strId), String.Join(" ", aryMistake))
        Next
    End Sub

    <Fact>
    Public Sub StartArgumentsChooseScreenRecordAndMode()
        ' With only a user ID, the screen ID becomes "0000" and the mode "0".
        Assert.True(gMELVEDEX_Main_Proc({"U0001"}, 0, ""))
        Assert.Equal({"U0001", "0000", "0"}, {g_strUserID, g_strGamenID, g_strUpdKBN})
        ' With three arguments the third is read as the record number, 7 here, and the mode still
        ' defaults to "0".
        Assert.True(gMELVEDEX_Main_Proc({"U0002", "0020", "7"}, 0, ""))
        Assert.Equal({"U0002", "0020", "0"}, {g_strUserID, g_strGamenID, g_strUpdKBN})
        Assert.Equal(7.0, g_dblAutoNo)
        ' A fourth argument sets the mode, here "1" for update.
        Assert.True(gMELVEDEX_Main_Proc({"U0003", "0010", "8", "1"}, 0, ""))
        Assert.Equal({"0010", "1"}, {g_strGamenID, g_strUpdKBN})
        Dim intErr As Integer
        ' A record number that is not numeric makes the start fail and sets the error number
        ' passed in.
        Assert.False(gMELVEDEX_Main_Proc({"U0004", "0010", "x"}, intErr, ""))
        Assert.NotEqual(0, intErr)
    End Sub

    <Fact>
    Public Sub ExecCheckFindsMissingAndMalformedItems()
        StartAs("U0001", "0010", "0", "0")
        Dim frm As New NSAB2AG01
        ShowForm(frm)
        ' Each case sets one item wrong: a five-digit office number, an empty date, a three-digit
        ' postal code or no 異動区分.
        For Each aryCase As String() In New String()() {({"txtJGSNo", "12345"}), ({"gcdIdouYMD", ""}), ({"gcmYubinNoS", "123"}), ({"cmbIdouKBN", ""})}
            ' The valid values are set again on every pass, because the previous case left its
            ' item wrong.
            SetValue(frm, "txtJGSNo", "1234567890")
            SetValue(frm, "cmbIdouKBN", "1:新規")
            SetValue(frm, "gcdIdouYMD", "2023/04/01")
            SetValue(frm, "gcmYubinNoS", "1234567")
            Assert.True(gMELVEDEX_GamenExec_Check(frm, "CYVOVEL", "0010"))
            SetValue(frm, aryCase(0), aryCase(1))
            Assert.False(gMELVEDEX_GamenExec_Check(frm, "CYVOVEL", "0010"), aryCase(0))
            ' The failing item is recorded in g_objErrItemNM and coloured magenta.
            Assert.Same(Ctl(frm, aryCase(0)), g_objErrItemNM)
            Assert.Equal(Drawing.Color.Magenta, Ctl(frm, aryCase(0)).BackColor)
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub BasicInfoRelationChecks()
        StartAs("U0001", "0010", "0", "0")
        ' A rule of kind 41 on a date: if 異動区分 is 2 then 訂正年月日 is in April 2023.
        Sql("N_SEntryDB", "insert into S9030_KANRENCHKTBL values ('CYVOVEL','0010','20000101','99991231','41','cmbIdouKBN','2','gcdTeiseiYMD','202304',0)")
        ' StartAs rebuilds the databases only once per run, so the added rule is deleted in
        ' Finally to keep it away from later tests.
        Try
            Dim frm As New NSAB2AG01
            ShowForm(frm)
            ' The last mistake sets 異動区分 to 2 with a 訂正年月日 in May 2023, which breaks the added
            ' kind 41 rule.
            AssertEachMistakeFails(frm, "CYVOVEL", "0010",
                {{"txtJGSNo", "1234567890"}, {"cmbIdouKBN", "1:新規"}, {"gcdIdouYMD", "2023/04/01"}, {"txtMeisyoKjS", "あおば園"}},
                {"txtMeisyoKjS", ""},
                {"cmbTseiKBN", "1:訂正"},
                {"cmbTseiKBN", "1:訂正", "gcdTeiseiYMD", "2023/03/31"},
                {"cmbTseiKBN", "3:削除"},
                {"cmbIdouKBN", "2:変更", "gcdTeiseiYMD", "2023/05/01"})
            ' The same 異動区分 with a date in April 2023 satisfies rule 41, so the relation check
            ' passes.
            SetValue(frm, "cmbIdouKBN", "2:変更")
            SetValue(frm, "gcdTeiseiYMD", "2023/04/15")
            Assert.True(gMELVEDEX_GamenExec_Kanren_Check(frm, "CYVOVEL", "0010"))
            frm.Close()
        Finally
            Sql("N_SEntryDB", "delete from S9030_KANRENCHKTBL where S9030_CHKJOUKEN='41' and S9030_GAMENID='0010'")
        End Try
    End Sub

    <Fact>
    Public Sub ServiceInfoRelationChecks()
        StartAs("U0001", "0020", "0", "0")
        Dim frm As New NSAB2AG02
        ShowForm(frm)
        ' The valid service record uses service 63; each mistake below must fail the relation
        ' check on its own.
        AssertEachMistakeFails(frm, "CYVOVEL", "0020",
            {{"txtJGSNo", "1234567890"}, {"cmbIdouKBN", "1:新規"}, {"gcdIdouYMD", "2023/04/01"}, {"cmbSVSCd", "63:放課後等デイサービス"}},
            {"cmbSVSCd", ""},
            {"cmbSVSCd", "24:生活介護"},
            {"gcnKyuhou", "5"},
            {"cmbIdouKBN", "3:終了"},
            {"gcdJHaiYMD", "2024/01/01"},
            {"gcdSiteiKaiYMD", "2023/04/01", "gcdSiteiShuYMD", "2023/03/31"},
            {"gcdKTesiKaiYMD", "2024/01/01", "gcdKTesiShuYMD", "2023/01/01"},
            {"cmbIdouKBN", "2:変更", "gcdJHaiYMD", "2022/01/01", "gcdJKaiYMD", "2023/01/01"},
            {"gcdKTorokuStYMD", "2024/01/01", "gcdKTorokuEdYMD", "2023/01/01"},
            {"txtSVTanniNo", "02"},
            {"cmbTKBCd", "9:旧区分"},
            {"cmbKaiJoseiKUM", "1:あり"},
            {"cmbJidouSDUM", "2:なし", "cmbJidouNiSDUM", "1:あり"},
            {"txtTeiinKBN", "99"},
            {"cmbSVSCd", "62:医療型児童発達支援"},
            {"cmbSVSCd", "64:保育所等訪問支援", "cmbSougeiJudoUM", "1:あり"})
        ' A number that is not one fails the item checks of 実行.
        SetValue(frm, "gcnKyuhou", "abc")
        Assert.False(gMELVEDEX_GamenExec_Check(frm, "CYVOVEL", "0020"))
        ' The item check names gcnKyuhou as the item in error.
        Assert.Same(Ctl(frm, "gcnKyuhou"), g_objErrItemNM)
        frm.Close()
    End Sub
End Class
