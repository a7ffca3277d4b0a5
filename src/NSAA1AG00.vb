''' <summary>
''' Menu form that opens the basic-information screen or the data-entry screen as a modal dialog,
''' and closes itself through the shared screen module.
''' </summary>
Friend Class NSAA1AG00
    Private Sub NSAA1AG00_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '起動時の位置をプライマリモニタの中央に設定
        Me.Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
    End Sub

    Private Sub cmdKihon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKihon.Click
        Using frmKihon As New OfficeChangeBasicInfoForm
            frmKihon.ShowDialog()
        End Using
    End Sub

    Private Sub cmdService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdService.Click
        Using frmService As New DataEntryForm
            frmService.ShowDialog()
        End Using
    End Sub

    Private Sub cmdEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnd.Click
        Call gNSA_GamenEnd_Click(Me, g_strGamenExe, g_strGamenID_0)
    End Sub
End Class
