''' <summary>
''' Sets up the window behind this form and forwards its lifecycle events, buttons and input
''' controls to shared routines. On load it centres the form on the primary monitor and then calls a
''' shared load routine. Load, Shown, FormClosed and the three buttons each pass the form itself
''' plus the globals g_strGamenExe and g_strGamenID_1 to a matching shared routine. Each input
''' control's LostFocus is sent to a routine chosen by the control's type. Two menu items switch the
''' title-bar buttons between a normal layout and a help-button layout.
''' </summary>
Friend Class OfficeChangeBasicInfoForm
    '****************************************
    '* メニューオプション　表示モード設定処理
    '****************************************
    Private Sub mnuOptNormalMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptNormalMenuItem.Click
        ' Normal mode sets the exact opposite of the three values set by the help-mode handler
        ' below, so the two handlers must be kept as mirror images.
        MinimizeBox = True
        MaximizeBox = True
        HelpButton = False
    End Sub
    '****************************************
    '* メニューオプション　入力チェックモード設定処理
    '****************************************
    Private Sub mnuOptHelpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptHelpMenuItem.Click
        ' WinForms shows the help button only when both MinimizeBox and MaximizeBox are False, so
        ' clearing them is what makes HelpButton = True visible.
        MinimizeBox = False
        MaximizeBox = False
        HelpButton = True
    End Sub

    Private Sub OfficeChangeBasicInfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '起動時の位置をプライマリモニタの中央に設定 
        Me.Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2

        ' Centring happens first, so it uses the form's size from before this shared load routine
        ' runs.
        Call gNSA_Gamen_Load(Me, g_strGamenExe, g_strGamenID_1)
    End Sub

    Private Sub OfficeChangeBasicInfoForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Shown is raised after Load, when the form is first displayed, so this routine runs after
        ' the load routine above.
        Call gNSA_GamenLoad_Shown(Me, g_strGamenExe, g_strGamenID_1)
    End Sub

    Private Sub OfficeChangeBasicInfoForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosed is raised after the close has already happened, so this routine cannot cancel
        ' it.
        Call gNSA_GamenClosed_Proc(Me, g_strGamenExe, g_strGamenID_1)
    End Sub

    Private Sub cmdExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExec.Click
        ' Exec, Clear and End each hand the form and the same two globals to their own shared
        ' routine.
        Call gNSA_GamenExec_Click(Me, g_strGamenExe, g_strGamenID_1)
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Call gNSA_GamenClear_Click(Me, g_strGamenExe, g_strGamenID_1)
    End Sub

    Private Sub cmdEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnd.Click
        Call gNSA_GamenEnd_Click(Me, g_strGamenExe, g_strGamenID_1)
    End Sub

    Private Sub txtShimeiKnD_LostFocus(sender As Object, e As EventArgs) Handles txtShimeiKnD.LostFocus
        ' Each control's LostFocus goes to the routine matching its type: TextBox, ComboBox,
        ' GcMask or GcDate. A new input control needs its own handler paired with the right
        ' routine.
        Call gNSA_TextBox_LostFocus(txtShimeiKnD)
    End Sub

    Private Sub cmbIdouKBN_LostFocus(sender As Object, e As EventArgs) Handles cmbIdouKBN.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbIdouKBN)
    End Sub

    Private Sub txtJGSNo_LostFocus(sender As Object, e As EventArgs) Handles txtJGSNo.LostFocus
        Call gNSA_TextBox_LostFocus(txtJGSNo)
    End Sub

    Private Sub txtMeisyoKnS_LostFocus(sender As Object, e As EventArgs) Handles txtMeisyoKnS.LostFocus
        Call gNSA_TextBox_LostFocus(txtMeisyoKnS)
    End Sub

    Private Sub txtMeisyoKjS_LostFocus(sender As Object, e As EventArgs) Handles txtMeisyoKjS.LostFocus
        Call gNSA_TextBox_LostFocus(txtMeisyoKjS)
    End Sub

    Private Sub gcmYubinNoS_LostFocus(sender As Object, e As EventArgs) Handles gcmYubinNoS.LostFocus
        ' Both postal-code mask fields, gcmYubinNoS and gcmYubinNoD, use the GcMask routine rather
        ' than the TextBox one.
        Call gNSA_GcMask_LostFocus(gcmYubinNoS)
    End Sub

    Private Sub txtJyusyoKnS_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKnS.LostFocus
        Call gNSA_TextBox_LostFocus(txtJyusyoKnS)
    End Sub

    Private Sub txtJyusyoKjS_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKjS.LostFocus
        Call gNSA_TextBox_LostFocus(txtJyusyoKjS)
    End Sub

    Private Sub gcdIdouYMD_LostFocus(sender As Object, e As EventArgs) Handles gcdIdouYMD.LostFocus
        ' gcdIdouYMD is the only date control, so it is the only caller of the GcDate routine in
        ' this form.
        Call gNSA_GcDate_LostFocus(gcdIdouYMD)
    End Sub

    Private Sub txtFaxNoS_LostFocus(sender As Object, e As EventArgs) Handles txtFaxNoS.LostFocus
        Call gNSA_TextBox_LostFocus(txtFaxNoS)
    End Sub

    Private Sub cmbJigyousyoKBN_LostFocus(sender As Object, e As EventArgs) Handles cmbJigyousyoKBN.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbJigyousyoKBN)
    End Sub

    Private Sub txtShimeiKjD_LostFocus(sender As Object, e As EventArgs) Handles txtShimeiKjD.LostFocus
        Call gNSA_TextBox_LostFocus(txtShimeiKjD)

    End Sub

    Private Sub txtSyokumeiD_LostFocus(sender As Object, e As EventArgs) Handles txtSyokumeiD.LostFocus
        Call gNSA_TextBox_LostFocus(txtSyokumeiD)

    End Sub

    Private Sub gcmYubinNoD_LostFocus(sender As Object, e As EventArgs) Handles gcmYubinNoD.LostFocus
        Call gNSA_GcMask_LostFocus(gcmYubinNoD)

    End Sub

    Private Sub txtJyusyoKnD_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKnD.LostFocus
        Call gNSA_TextBox_LostFocus(txtJyusyoKnD)

    End Sub

    Private Sub txtJyusyoKjD_LostFocus(sender As Object, e As EventArgs) Handles txtJyusyoKjD.LostFocus
        Call gNSA_TextBox_LostFocus(txtJyusyoKjD)

    End Sub

    Private Sub txtJGSName_LostFocus(sender As Object, e As EventArgs) Handles txtJGSName.LostFocus
        Call gNSA_TextBox_LostFocus(txtJGSName)

    End Sub

    Private Sub cmbHoujinSb_LostFocus(sender As Object, e As EventArgs) Handles cmbHoujinSb.LostFocus
        ' The three combo boxes, cmbIdouKBN, cmbJigyousyoKBN and cmbHoujinSb, all share the
        ' ComboBox routine.
        Call gNSA_ComboBox_LostFocus(cmbHoujinSb)

    End Sub

    Private Sub txtTelNoS_LostFocus(sender As Object, e As EventArgs) Handles txtTelNoS.LostFocus
        ' This is the last control forwarded here; a control with no LostFocus handler gets no
        ' shared handling when it loses focus.
        Call gNSA_TextBox_LostFocus(txtTelNoS)

    End Sub
End Class
