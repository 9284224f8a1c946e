Imports System.IO

' Jobs 1-4 of CYVOVEL, through its forms and NSACOMGAM as its Main joins them.
Public Class CYVOVELTests

    <Fact>
    Public Sub MenuChoiceOpensThatScreen()
        StartAs("U0001", "MENU")
        ' A MENU start puts the menu screen's ID, 0000, in g_strGamenID before any form is shown.
        Assert.Equal("0000", g_strGamenID)
        Dim frm As New NSAB2AG00
        ShowForm(frm)
        frm.ServiceInfoOption.Checked = True
        ' Running with the service option checked closes the menu and leaves the service screen's
        ' ID in g_strGamenID.
        frm.cmdExec.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal(NSAB2AP00.g_strGamenID_2, g_strGamenID)
    End Sub

    <Fact>
    Public Sub BasicInfoNewRecordIsSavedInOutputOrder()
        StartAs("U0001", "0010", "0", "0")
        Dim frm As New NSAB2AG01
        Dim intAutoNo As Integer = SaveBasicRecord(frm, "1234567890")
        Assert.Equal("1234567890", Field(intAutoNo, "CYVOVEL", "0010", "txtJGSNo"))
        ' The saved value is the date control's shown text; screen 0010's date layout puts a space
        ' before the day, where the dates on screen 0020 show 日.
        Assert.Equal("令和 05年04月 01", Field(intAutoNo, "CYVOVEL", "0010", "gcdIdouYMD"))
        Assert.Equal("〒123-4567", Field(intAutoNo, "CYVOVEL", "0010", "gcmYubinNoS"))
        ' A new save adds one S1000_DBDATATBL row holding the user, the program, the screen ID and
        ' a lock flag of 0.
        Assert.Equal({"U0001|CYVOVEL|0010|0"}, Sql("N_SEntryDtDB", "select S1000_USERID, S1000_GAMENEXE, S1000_GAMENID, S1000_HAITAFLG from S1000_DBDATATBL where S1000_AUTONO=" & intAutoNo))
    End Sub

    <Fact>
    Public Sub StoredRecordIsReloadedUpdatedAndUnlocked()
        StartAs("U0001", "0010", "0", "0")
        Dim intAutoNo As Integer = SaveBasicRecord(New NSAB2AG01, "1111111111")
        ' The lock flag is set to 1 so that the 終了 step below can show that leaving without a
        ' change resets it to 0.
        Sql("N_SEntryDtDB", "update S1000_DBDATATBL set S1000_HAITAFLG='1' where S1000_AUTONO=" & intAutoNo)

        ' 終了 without a change releases the lock.
        StartAs("U0001", "0010", CStr(intAutoNo), "1")
        Dim frm As New NSAB2AG01
        ShowForm(frm)
        Assert.Equal("1111111111", frm.txtJGSNo.Text)
        Assert.Equal("令和 05年04月 01", frm.gcdIdouYMD.Text)
        Assert.Equal("福祉会", frm.txtMeisyoKjS.Text)
        frm.cmdEnd.PerformClick()
        Assert.Equal({"0"}, Sql("N_SEntryDtDB", "select S1000_HAITAFLG from S1000_DBDATATBL where S1000_AUTONO=" & intAutoNo))

        ' 実行 writes the change into the same row.
        StartAs("U0001", "0010", CStr(intAutoNo), "1")
        frm = New NSAB2AG01
        ShowForm(frm)
        frm.txtMeisyoKjS.Text = "みどり園"
        frm.cmdExec.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal("みどり園", Field(intAutoNo, "CYVOVEL", "0010", "txtMeisyoKjS"))
        Assert.Equal("1111111111", Field(intAutoNo, "CYVOVEL", "0010", "txtJGSNo"))
        ' Only one row contains the number, so the save rewrote the loaded row instead of adding
        ' another record.
        Assert.Equal({"1"}, Sql("N_SEntryDtDB", "select count(*) from S1000_DBDATATBL where S1000_DBDATA like '%1111111111%'"))
    End Sub

    <Fact>
    Public Sub ServiceInfoRecordIsSavedAndAnErrorShowsItsTab()
        StartAs("U0001", "0020", "0", "0")
        Dim frm As New NSAB2AG02
        ShowForm(frm)
        Assert.NotEmpty(frm.cmbSVSCd.Items)
        frm.txtJGSNo.Text = "1234567890"
        frm.cmbIdouKBN.SelectedIndex = 0
        ' A Western date typed here is read by the date control and shown again in its era layout.
        frm.gcdIdouYMD.Text = "2023/04/01"
        frm.cmbSVSCd.Text = "63:放課後等デイサービス"
        ' 指定有効期間 (on a later tab) ends before it starts: rule 21 fails and its tab is shown.
        frm.gcdSiteiKaiYMD.Text = "2023/04/01"
        frm.gcdSiteiShuYMD.Text = "2022/04/01"
        ' The cross-item check fails on the reversed period and records the failing control in
        ' g_objErrItemNM.
        Assert.False(gMELVEDEX_GamenExec_Kanren_Check(frm, "CYVOVEL", "0020"))
        Assert.Same(frm.gcdSiteiShuYMD, g_objErrItemNM)
        Assert.True(frm.tabView.SelectedTab.Contains(frm.gcdSiteiShuYMD))

        frm.gcdSiteiShuYMD.Text = "2029/03/31"
        frm.cmdExec.PerformClick()
        Assert.True(frm.IsDisposed)
        Dim intAutoNo As Integer = LastAutoNo()
        ' 2029/03/31 is shown as 令和 11 because the first year of Reiwa is 2019.
        Assert.Equal("令和 11年03月31日", Field(intAutoNo, "CYVOVEL", "0020", "gcdSiteiShuYMD"))
        Assert.Equal("63:放課後等デイサービス", Field(intAutoNo, "CYVOVEL", "0020", "cmbSVSCd"))

        StartAs("U0001", "0020", CStr(intAutoNo), "1")
        frm = New NSAB2AG02
        ShowForm(frm)
        Assert.Equal("令和 11年03月31日", frm.gcdSiteiShuYMD.Text)
        Assert.Equal("63:放課後等デイサービス", frm.cmbSVSCd.Text)
        frm.cmdEnd.PerformClick()
    End Sub

    <Fact>
    Public Sub LeavingAMistakenFieldTurnsItMagenta()
        StartAs("U0001", "0010", "0", "0")
        Dim frm As New NSAB2AG01
        ShowForm(frm)
        ' Letters in this number are a mistake, so leaving the box turns it magenta.
        frm.txtJGSNo.Text = "12AB"
        Leave(frm.txtJGSNo, frm.txtMeisyoKjS)
        Assert.Equal(Drawing.Color.Magenta, frm.txtJGSNo.BackColor)
        ' February 30 does not exist, so the date cannot be read: the text stays as typed and the
        ' field is marked.
        frm.gcdIdouYMD.Text = "R05/02/30"
        Leave(frm.gcdIdouYMD, frm.txtMeisyoKjS)
        Assert.Equal(Drawing.Color.Magenta, frm.gcdIdouYMD.BackColor)
        frm.gcdIdouYMD.Text = "R05/02/03"
        Leave(frm.gcdIdouYMD, frm.txtMeisyoKjS)
        ' A real date is shown again in the control's layout and the mark goes back to white.
        Assert.Equal("令和 05年02月 03", frm.gcdIdouYMD.Text)
        Assert.Equal(Drawing.Color.White, frm.gcdIdouYMD.BackColor)
        frm.Close()
    End Sub

    <Fact>
    Public Sub HelpButtonOpensTheItemHelpInTheViewer()
        StartAs("U0001", "0020", "0", "0")
        Dim frm As New NSAB2AG02
        ShowForm(frm)
        ' Button.PerformClick raises Click only when the button can be selected, so its tab is
        ' shown first.
        frm.tabView.SelectedTab = frm.KksktsHelpButton.Parent
        frm.KksktsHelpButton.PerformClick()
        ' The help file's name joins the program, the screen ID and the name of the control the
        ' button belongs to.
        AssertViewerOpened("CYVOVEL_0020_cmbKksktsUM.txt")
        frm.Close()
    End Sub
End Class
