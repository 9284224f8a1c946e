Imports System.IO

' Job 7: NUTSUB115 run as its users run it, a process on the N_SEntryDtDB of the DSN.
Public Class NUTSUB115Tests
    ''' <summary>
    ''' NUTSUB115.exe is run from the test output directory, and its log is looked for in the same
    ''' place.
    ''' </summary>
    Private ReadOnly strExeDir As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly strLog As String = Path.Combine(strExeDir, "NUTSUB115.log")

    ''' <summary>
    ''' Builds 50 tab-separated fields f0 to f49 plus a closing tab, with field intCut replaced;
    ''' Record(42, "1:あり") holds "1:あり" where f42 would be.
    ''' </summary>
    Private Shared Function Record(ByVal intCut As Integer, ByVal strValue As String) As String
        Return String.Join(vbTab, Enumerable.Range(0, 50).Select(Function(i) If(i = intCut, strValue, "f" & i))) & vbTab
    End Function

    ''' <summary>
    ''' Runs the tool under mono in its own directory, waits for it to end and returns its exit
    ''' code.
    ''' </summary>
    Private Function RunTool() As Integer
        Return RunProcess("mono", "NUTSUB115.exe", strExeDir)
    End Function

    <Fact>
    Public Sub CutsTheModeFieldOfScreen0020AndBacksUpOnce()
        ResetDatabases()
        ' The four rows differ in program, screen and field position; only NSAA2A field 42 and
        ' NSAA1A field 40 on screen 0020 are expected to be cut.
        Sql("N_SEntryDtDB", "insert into S1000_DBDATATBL (S1000_GAMENEXE, S1000_GAMENID, S1000_DBDATA) values " &
            "('NSAA2A','0020','" & Record(42, "1:あり") & "'), ('NSAA1A','0020','" & Record(40, "2:なし") & "'), " &
            "('NSAA2A','0010','" & Record(42, "1:あり") & "'), ('CYVOVEL','0020','" & Record(42, "1:あり") & "')")
        Assert.Equal(0, RunTool())
        ' A run with no error leaves no log file behind.
        Assert.False(File.Exists(strLog))
        Assert.True(File.Exists(Path.Combine(DbDir, "N_SEntryDtDB_Ver5.3.0.mdb")))
        ' The cut keeps only the code before the colon, so "1:あり" becomes "1"; line feeds are
        ' stripped before comparing.
        Assert.Equal({Record(42, "1"), Record(40, "2"), Record(42, "1:あり"), Record(42, "1:あり")},
                     Sql("N_SEntryDtDB", "select replace(S1000_DBDATA, char(10), '') from S1000_DBDATATBL order by S1000_AUTONO"))
        ' Exactly the two rows that were cut get an update date.
        Assert.Equal({"2"}, Sql("N_SEntryDtDB", "select count(*) from S1000_DBDATATBL where S1000_SYSUPDDATE is not null"))
        ' The first backup stays: it still holds the uncut record.
        Assert.Equal(0, RunTool())
        Assert.Contains("1:あり", File.ReadAllText(Path.Combine(DbDir, "N_SEntryDtDB_Ver5.3.0.mdb")))
    End Sub

    <Fact>
    Public Sub AnErrorLeavesItsCauseInTheLog()
        ResetDatabases()
        Sql("N_SEntryDtDB", "drop table S1000_DBDATATBL")
        ' The exit code stays 0 even when the table is missing, so the failure shows only in the
        ' log.
        Assert.Equal(0, RunTool())
        Assert.Contains("S1000_DBDATATBL", File.ReadAllText(strLog))
        ' The log is removed and the tables rebuilt, so the no-log check of the other test still
        ' holds.
        File.Delete(strLog)
        ResetDatabases()
    End Sub
End Class
