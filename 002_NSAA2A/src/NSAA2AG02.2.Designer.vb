Partial Class NSAA2AG02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。

    Public WithEvents txtJGSNo As TextBox
    Public WithEvents lblSVSCd As Label
    Public WithEvents lblJGSNo As Label
    Public WithEvents lblTittle As Label
    Public WithEvents fraTittle As GroupBox
    Public WithEvents txtJyusyoKjK As TextBox
    Public WithEvents txtJyusyoKnK As TextBox
    Public WithEvents txtShimeiKjK As TextBox
    Public WithEvents txtShimeiKnK As TextBox
    Public WithEvents lblJyusyoKjK As Label
    Public WithEvents lblJyusyoKnK As Label
    Public WithEvents lblPostK As Label
    Public WithEvents lblShimeiKnK As Label
    Public WithEvents lblShimeiKjK As Label
    Public WithEvents fraKanrisya As GroupBox
    Public WithEvents cmbJJKbn As ComboBox
    Public WithEvents cmbTKBCd As ComboBox
    Public WithEvents lblJJKbn As Label
    Public WithEvents lblTKBCd As Label
    Public WithEvents txtJyusyoKjJ As TextBox
    Public WithEvents txtMeisyouKnJ As TextBox
    Public WithEvents txtMeisyouKjJ As TextBox
    Public WithEvents txtJyusyoKnJ As TextBox
    Public WithEvents lblYubinNoJ As Label
    Public WithEvents lblTelNoJ As Label
    Public WithEvents lblJyusyoKjJ As Label
    Public WithEvents lblMeisyouKjJ As Label
    Public WithEvents lblMeisyouKnJ As Label
    Public WithEvents lblFaxNoJ As Label
    Public WithEvents lblJyusyoKnJ As Label
    Public WithEvents fraJigyosya As GroupBox
    Public WithEvents _tabView_TabPage0 As TabPage
    Public WithEvents _tabView_TabPage1 As TabPage
    Public WithEvents _tabView_TabPage2 As TabPage
    Public WithEvents tabView As TabControl
    Public WithEvents lblIdouKBN As Label
    Public WithEvents lblIdouYMD As Label
End Class
