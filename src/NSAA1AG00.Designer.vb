<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NSAA1AG00
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdKihon As System.Windows.Forms.Button
    Public WithEvents cmdService As System.Windows.Forms.Button
    Public WithEvents cmdEnd As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdKihon = New System.Windows.Forms.Button()
        Me.cmdService = New System.Windows.Forms.Button()
        Me.cmdEnd = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdKihon
        '
        Me.cmdKihon.Location = New System.Drawing.Point(24, 24)
        Me.cmdKihon.Name = "cmdKihon"
        Me.cmdKihon.Size = New System.Drawing.Size(160, 30)
        Me.cmdKihon.TabIndex = 0
        Me.cmdKihon.Text = "基本情報"
        '
        'cmdService
        '
        Me.cmdService.Location = New System.Drawing.Point(24, 64)
        Me.cmdService.Name = "cmdService"
        Me.cmdService.Size = New System.Drawing.Size(160, 30)
        Me.cmdService.TabIndex = 1
        Me.cmdService.Text = "サービス情報"
        '
        'cmdEnd
        '
        Me.cmdEnd.Location = New System.Drawing.Point(96, 114)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(88, 30)
        Me.cmdEnd.TabIndex = 2
        Me.cmdEnd.Text = "終了(&X)"
        '
        'NSAA1AG00
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(208, 160)
        Me.Controls.Add(Me.cmdKihon)
        Me.Controls.Add(Me.cmdService)
        Me.Controls.Add(Me.cmdEnd)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "NSAA1AG00"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "事業所異動連絡票情報(NSAA1AG00）"
        Me.ResumeLayout(False)
    End Sub
End Class
