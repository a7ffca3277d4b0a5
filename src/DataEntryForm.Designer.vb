Partial Friend Class DataEntryForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Public WithEvents txtJGSNo As TextBox
    Public WithEvents lblJgsno As Label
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
    Public WithEvents txtJyusyoKjJ As TextBox
    Public WithEvents txtMeisyouKnJ As TextBox
    Public WithEvents txtMeisyouKjJ As TextBox
    Public WithEvents txtJyusyoKnJ As TextBox
    Public WithEvents lblPostJ As Label
    Public WithEvents lblTELNo As Label
    Public WithEvents lblJyusyoKjJ As Label
    Public WithEvents lblMeisyouKjJ As Label
    Public WithEvents lblMeisyouKnJ As Label
    Public WithEvents lblFaxNo As Label
    Public WithEvents lblJyusyoKnJ As Label
    Public WithEvents fraJigyosya As GroupBox
    Public WithEvents _tabView_TabPage0 As TabPage
    Public WithEvents _tabView_TabPage1 As TabPage
    Public WithEvents cmbTTGKanwaUM As ComboBox
    Public WithEvents cmbRNTTodokeUM As ComboBox
    Public WithEvents lblYobi10 As Label
    Public WithEvents lblYobi2 As Label
    Public WithEvents lblYobi1 As Label
    Public WithEvents _tabView_TabPage2 As TabPage
    Public WithEvents tabView As TabControl
    Public WithEvents lblIdouKBN As Label
    Public WithEvents lblIdouYMD As Label
    Friend WithEvents DropDownButton29 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents DropDownButton30 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents DropDownButton31 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents DropDownButton32 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents DropDownButton33 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents DropDownButton34 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents GcDate7 As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents GcDate8 As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents GcDate9 As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents GcDate10 As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents GcDate11 As GrapeCity.Win.Editors.GcDateTime
    Friend WithEvents GcNumber3 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents mnuOpt As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuOptNormalMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptHelpMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
