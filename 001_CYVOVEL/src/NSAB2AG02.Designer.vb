<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NSAB2AG02
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GcIme As GrapeCity.Win.Editors.GcIme
    Friend WithEvents gcdTeiseiYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents gcmYubinNoK As GrapeCity.Win.Editors.GcMask
    Friend WithEvents gcdJSaiYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton3 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdJkyuYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdJHaiYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdJKaiYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton8 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcmYubinNoJ As GrapeCity.Win.Editors.GcMask
    Friend WithEvents KyuhouNumber As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents DropDownButton6 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcnNSin As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents DropDownButton4 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdIdouYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents gcdKTesiKaiYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton13 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdKTesiShuYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton14 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdSiteiKaiYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton11 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdSiteiShuYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton12 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdKTorokuStYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton9 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdKTorokuEdYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton10 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents _tabView_TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents gcdJiSKSLackYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton16 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents gcdSKetujyoStYMD As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton15 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents BusinessChangeDate As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents DropDownButton64 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents _tabView_TabPage5 As System.Windows.Forms.TabPage
End Class
