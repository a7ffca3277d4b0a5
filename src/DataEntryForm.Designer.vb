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
End Class
