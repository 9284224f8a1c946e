' Jobs 5 and 6: NSAA2A's two entry screens, as its NSAA2AP00.Main joins them with NSACOMGAM.
Public Class NSAA2ATests

    <Fact>
    Public Sub BasicInfoIsSavedReloadedAndUpdated()
        ' Screen ID 1 with record number "0" and mode "0" opens the basic-info screen empty, so 実行
        ' inserts a new row.
        StartAs("U0001", NSAA2A.NSAA2AP00.g_strGamenID_1, "0", "0")
        Dim intAutoNo As Integer = SaveBasicRecord(New NSAA2A.NSAA2AG01, "2222222222")
        ' sqlite3 joins the two columns with "|", so the new row must be stored under program
        ' NSAA2A and screen 0010.
        Assert.Equal({"NSAA2A|0010"}, Sql("N_SEntryDtDB", "select S1000_GAMENEXE, S1000_GAMENID from S1000_DBDATATBL where S1000_AUTONO=" & intAutoNo))
        Assert.Equal("2222222222", Field(intAutoNo, "NSAA2A", "0010", "txtJGSNo"))

        ' Passing the saved record number with mode "1" reopens that record for update instead of
        ' starting a new entry.
        StartAs("U0001", "0010", CStr(intAutoNo), "1")
        Dim frm As New NSAA2A.NSAA2AG01
        ShowForm(frm)
        ' SaveBasicRecord typed 2023/04/01, and the reloaded date comes back in Japanese era form;
        ' the postal code 1234567 it typed returns as 〒123-4567.
        Assert.Equal("令和 05年04月 01", frm.gcdIdouYMD.Text)
        Assert.Equal("〒123-4567", frm.gcmYubinNoS.Text)
        frm.txtMeisyoKjS.Text = "ひかり作業所"
        frm.cmdExec.PerformClick()
        ' A successful 実行 disposes the form, and the changed name must land in the same record
        ' rather than a new one.
        Assert.True(frm.IsDisposed)
        Assert.Equal("ひかり作業所", Field(intAutoNo, "NSAA2A", "0010", "txtMeisyoKjS"))
    End Sub

    <Fact>
    Public Sub ServiceInfoIsSavedReloadedAndHelpOpens()
        StartAs("U0001", NSAA2A.NSAA2AP00.g_strGamenID_2, "0", "0")
        Dim frm As New NSAA2A.NSAA2AG02
        ShowForm(frm)
        frm.txtJGSNo.Text = "3333333333"
        frm.cmbIdouKBN.SelectedIndex = 1
        ' The date is entered in era shorthand and, after reloading, reads as 平成 31年04月 01.
        frm.gcdIdouYMD.Text = "H31/04/01"
        frm.cmbSVSCd.Text = "24:生活介護"
        ' Index 0 is stored as the text "1:あり", as the check after saving shows.
        frm.cmbJSSK1KUM.SelectedIndex = 0
        ' The help button sits on a tab page, which is made the selected tab before the button is
        ' clicked.
        frm.tabView.SelectedTab = frm.cmdTeiinKBNHelp.Parent
        frm.cmdTeiinKBNHelp.PerformClick()
        ' The help file name is built from program, screen and item: NSAA2A, 0020 and txtTeiinKBN.
        AssertViewerOpened("NSAA2A_0020_txtTeiinKBN.txt")
        frm.cmdExec.PerformClick()
        Assert.True(frm.IsDisposed)
        ' The form does not hand back the new record number, so the highest AutoNo is taken.
        Dim intAutoNo As Integer = LastAutoNo()
        Assert.Equal("1:あり", Field(intAutoNo, "NSAA2A", "0020", "cmbJSSK1KUM"))

        StartAs("U0001", "0020", CStr(intAutoNo), "1")
        frm = New NSAA2A.NSAA2AG02
        ShowForm(frm)
        Assert.Equal("平成 31年04月 01", frm.gcdIdouYMD.Text)
        Assert.Equal("24:生活介護", frm.cmbSVSCd.Text)
        frm.cmbSVSCd.Text = "46:就労継続支援Ｂ型"
        frm.cmdExec.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal("46:就労継続支援Ｂ型", Field(intAutoNo, "NSAA2A", "0020", "cmbSVSCd"))
    End Sub
End Class
