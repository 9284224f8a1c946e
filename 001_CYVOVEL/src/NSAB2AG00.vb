Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Editors
''' <summary>
''' Dialog that stores the chosen screen ID in the shared g_strGamenID and then closes. Exec chooses
''' one of the two NSAB2AP00 constants from the BasicInfoOption check, while End closes and leaves
''' the variable unchanged.
''' </summary>
Friend Class NSAB2AG00

    ''' <summary>
    ''' Restores the normal title-bar buttons. WinForms only shows the help button when both the
    ''' minimize and maximize boxes are off.
    ''' </summary>
    Private Sub mnuOptNormalMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.MinimizeBox = True
        Me.MaximizeBox = True
        Me.HelpButton = False

    End Sub

    ''' <summary>
    ''' Help mode turns off both boxes so that the HelpButton set below can actually appear.
    ''' </summary>
    Private Sub mnuOptHelpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.HelpButton = True

    End Sub

    '****************************************************************
    '処理概要 : 実行ボタンクリック時の処理
    '処理説明 : NSAB2AP00に遷移
    '特記事項 : なし
    '****************************************************************
    Private Sub cmdExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExec.Click
        '画面ID（障害児施設訂正連絡票情報（基本情報））が選択されたら
        If BasicInfoOption.Checked Then
            'データ設定
            g_strGamenID = NSAB2AP00.g_strGamenID_1
        Else
            'データ設定
            g_strGamenID = NSAB2AP00.g_strGamenID_2
        End If

        '終了
        Me.Close()

    End Sub

    '画面中央
    Private Sub NSAB2AG00_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Centres the form on the primary screen. Because Option Strict is Off, the Double
        ' quotient is rounded to even, so (1920-645)/2 = 637.5 becomes 638.
        Me.Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
    End Sub

    '****************************************************************
    '処理概要 : 終了ボタンクリック時の処理
    '処理説明 : アプリケーション終了
    '特記事項 : なし
    '****************************************************************
    Private Sub cmdEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnd.Click

        '終了
        Me.Close()

    End Sub

End Class
