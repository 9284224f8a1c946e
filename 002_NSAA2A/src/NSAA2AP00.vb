''' <summary>
''' This module holds the program name, the two screen IDs and the entry point of NSAA2A. The
''' per-program checks are those of NSAB2AP00.
''' </summary>
Module NSAA2AP00
    '---------------------------------------------------------------------------
    '   機能: アプリケーション名、画面ID
    '---------------------------------------------------------------------------
    Public g_strGamenExe As String = "NSAA2A" 'アプリケーション名
    Public g_strGamenID_1 As String = "0010"       '画面ID参照
    Public g_strGamenID_2 As String = "0020"       '画面ID参照

    '---------------------------------------------------------------------------
    ' 機能: メイン処理
    ' 引数: CmdArgs() As String - コマンドライン配列
    '---------------------------------------------------------------------------
    Public Sub Main(ByVal CmdArgs() As String)

        Dim intMsgNO As Int32   'Msg No. Work
        Dim strMsgData As String = ""  'Msg Kind Work

        Dim blnResult As Boolean = gMELVEDEX_Main_Proc(CmdArgs, intMsgNO, strMsgData)

        If g_strGamenID = g_strGamenID_1 Then
            NSAA2AG01.ShowDialog()
        End If

        If g_strGamenID = g_strGamenID_2 Then
            NSAA2AG02.ShowDialog()
        End If
    End Sub

End Module
