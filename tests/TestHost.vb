Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Test helpers: fresh seeded databases (db/make-db.sh) served through ODBCINI, the notepad
' stand-in on PATH, and the forms driven as their programs' Main shows them.
Module TestHost
    Public ReadOnly RepoDir As String = FindRepoDir()
    Public ReadOnly DbDir As String = Path.Combine(Path.GetTempPath(), "nsa-tests-" & Process.GetCurrentProcess().Id)

    Private Function FindRepoDir() As String
        Dim strDir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(strDir, "db", "make-db.sh"))
            strDir = Path.GetDirectoryName(strDir.TrimEnd("/"c))
        Loop
        Return strDir
    End Function

    Public Function RunProcess(ByVal strFile As String, ByVal strArgs As String, ByVal strWorkDir As String) As Integer
        Dim psi As New ProcessStartInfo(strFile, strArgs) With {.UseShellExecute = False, .WorkingDirectory = strWorkDir}
        Using p As Process = Process.Start(psi)
            p.WaitForExit()
            Return p.ExitCode
        End Using
    End Function

    ' Makes both databases anew and points the DSNs, and Shell's PATH, at this machine's copies.
    Public Sub ResetDatabases()
        Assert.Equal(0, RunProcess("bash", """" & Path.Combine(RepoDir, "db", "make-db.sh") & """ """ & DbDir & """", RepoDir))
        Environment.SetEnvironmentVariable("ODBCINI", Path.Combine(DbDir, "odbc.ini"))
        Dim strNotepad As String = Path.Combine(RepoDir, "stubs", "Notepad", "bin", "Debug", "net48")
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(strNotepad) Then
            Environment.SetEnvironmentVariable("PATH", strNotepad & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
    End Sub

    ' One text viewer was started on the help file; it is closed again.
    Public Sub AssertViewerOpened(ByVal strHelpFile As String)
        Threading.Thread.Sleep(1500)
        Dim aryViewers As Process() = Viewers(strHelpFile)
        Assert.Single(aryViewers)
        aryViewers(0).Kill()
    End Sub

    ' The text viewers (notepad stand-in under mono) started on the given help file.
    Private Function Viewers(ByVal strHelpFile As String) As Process()
        Return (From strDir In Directory.GetDirectories("/proc")
                Where IsNumeric(Path.GetFileName(strDir)) AndAlso File.Exists(Path.Combine(strDir, "cmdline"))
                Let strCmd = ReadCmdLine(strDir)
                Where strCmd.Contains("notepad.exe") AndAlso strCmd.Contains(strHelpFile)
                Select Process.GetProcessById(CInt(Path.GetFileName(strDir)))).ToArray()
    End Function

    Private Function ReadCmdLine(ByVal strDir As String) As String
        Try
            Return File.ReadAllText(Path.Combine(strDir, "cmdline"))
        Catch ex As IOException
            Return ""
        End Try
    End Function

    ' Starts as the program's Main does, in a fresh process: the screen items of an earlier
    ' form are gone, the arguments are read and the culture set.
    Public Sub StartAs(ParamArray aryArgs() As String)
        If Not blnReset Then ResetDatabases()
        blnReset = True
        ScreenItems.Clear()
        Assert.True(gMELVEDEX_Main_Proc(aryArgs, 0, ""))
    End Sub
    Private blnReset As Boolean

    ' Runs SQL on a database file with the sqlite3 CLI and returns its output lines.
    Public Function Sql(ByVal strDb As String, ByVal strSql As String) As String()
        Dim psi As New ProcessStartInfo("sqlite3", """" & Path.Combine(DbDir, strDb & ".mdb") & """ """ & strSql & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(psi)
            Dim strOut As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return strOut.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    ' Fills the items a basic-info record can't do without and saves it with 実行.
    Public Function SaveBasicRecord(ByVal frm As Form, ByVal strJGSNo As String) As Integer
        ShowForm(frm)
        Ctl(frm, "txtJGSNo").Text = strJGSNo
        CType(Ctl(frm, "cmbIdouKBN"), ComboBox).SelectedIndex = 0
        Ctl(frm, "gcdIdouYMD").Text = "2023/04/01"
        ' The kanji name is typed with its box focused, when the IME gives its kana box a reading.
        Ctl(frm, "txtMeisyoKjS").Focus()
        DoEvents()
        Ctl(frm, "txtMeisyoKjS").Text = "福祉会"
        Ctl(frm, "gcmYubinNoS").Text = "1234567"
        CType(Ctl(frm, "cmdExec"), Button).PerformClick()
        DoEvents()
        Assert.True(frm.IsDisposed)
        Return LastAutoNo()
    End Function

    Public Function Field(ByVal intAutoNo As Integer, ByVal strExe As String, ByVal strId As String, ByVal strItem As String) As String
        Dim intSeq As Integer = Sql("N_SEntryDB", "select S9110_OUTSEQ from S9110_CSVOUTSEQTBL where S9110_GAMENEXE='" & strExe &
                                    "' and S9110_GAMENID='" & strId & "' and S9110_GAMENITEMNM='" & strItem & "'")(0)
        Dim strData As String = String.Join(vbLf, Sql("N_SEntryDtDB", "select S1000_DBDATA from S1000_DBDATATBL where S1000_AUTONO=" & intAutoNo))
        Return strData.Split(vbTab)(intSeq - 1)
    End Function

    ' The number of the record saved last.
    Public Function LastAutoNo() As Integer
        Return CInt(Sql("N_SEntryDtDB", "select max(S1000_AUTONO) from S1000_DBDATATBL")(0))
    End Function

    ' Shows a form as Main does, letting its Load and Shown handlers run.
    Public Sub ShowForm(ByVal frm As Form)
        frm.Show()
        DoEvents()
    End Sub

    Public Function Ctl(ByVal frm As Form, ByVal strName As String) As Control
        Return frm.Controls.Find(strName, True)(0)
    End Function

    Public Sub DoEvents()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ' Moves the focus into a control and out again, as a person leaving the field does.
    Public Sub Leave(ByVal ctl As Control, ByVal ctlNext As Control)
        ctl.Focus()
        DoEvents()
        ctlNext.Focus()
        DoEvents()
    End Sub
End Module
