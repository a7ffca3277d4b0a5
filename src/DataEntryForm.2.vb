' Forwards focus-loss and help-button events on this data-entry form to shared routines in
' NSACOMGAM, so this part of the class holds no per-control logic or state of its own. Each
' LostFocus handler passes its own control to the routine for that control's kind:
' gNSA_ComboBox_LostFocus, gNSA_TextBox_LostFocus, gNSA_GcDate_LostFocus, gNSA_GcMask_LostFocus or
' gNSA_GcNumber_LostFocus. The five help-button handlers all call gNSA_GamenHelp_Click with the
' form, the globals g_strGamenExe and g_strGamenID_2, and a fixed help-file name. No handler reads
' sender or e, and none depends on another, so they can fire in whatever order the user moves
' focus or clicks.
Option Strict Off
Option Explicit On

Imports CASTCommon
Imports ADODB 'UPGRADE_WARNING: Microsoft Jet 4.0 Object Library を参照する 'ADODB' へのプロジェクト参照が必要です。
Partial Friend Class DataEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause binds this handler, not its name. It runs for TjkKbnHelpButton even
    ''' though the method is called cmdTJKKBNHelp_Click, so renaming the button means editing the
    ''' clause. The button must be a WithEvents field of this form, or the clause does not compile.
    ''' </summary>
    Private Sub cmdTJKKBNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TjkKbnHelpButton.Click
        ' Only the last argument changes between help handlers. The screen values come from
        ' g_strGamenExe and g_strGamenID_2 as they stand at click time, so changing either global
        ' changes the help lookup for all five buttons at once.
        NSACOMGAM.gNSA_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtTJKKBN.txt")
    End Sub

    ''' <summary>
    ''' Same shape as above. The help literal txtKaiJoKPaKBN.txt uses the txt spelling of the
    ''' handler name, while the control actually handled for focus loss further down is the field
    ''' KaiJoKpaKbnTextBox.
    ''' </summary>
    Private Sub cmdKaiJoKPaKBNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaiJoKpaKbnHelpButton.Click
        ' The literal, not any control name, selects the help text. Renaming the text box leaves
        ' this lookup unchanged, and changing the string is the only way to point the button at
        ' different help.
        NSACOMGAM.gNSA_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtKaiJoKPaKBN.txt")
    End Sub

    ''' <summary>
    ''' Here the handler and button share the name cmdYakanSKRiSUHelp. The literal
    ''' txtYakanSKRiSU.txt lines up with the txtYakanSKRiSU text box, whose focus handler comes near
    ''' the end of this class.
    ''' </summary>
    Private Sub cmdYakanSKRiSUHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYakanSKRiSUHelp.Click
        NSACOMGAM.gNSA_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtYakanSKRiSU.txt")
    End Sub

    ''' <summary>
    ''' sender is ignored and SKKComboBox is passed by field. Adding a second control to this
    ''' Handles clause would still process only SKKComboBox, so each control needs its own handler.
    ''' </summary>
    Private Sub cmbSKKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SKKComboBox.LostFocus
        ' The routine gets the live control, so any change it makes to the control's value or look
        ' applies at the moment focus leaves it. Nothing here catches exceptions, so a throw from
        ' the routine escapes the event handler.
        NSACOMGAM.gNSA_ComboBox_LostFocus(SKKComboBox)
    End Sub

    ''' <summary>
    ''' For most cmb controls the handler name repeats the control name. Some, such as SKKComboBox
    ''' above and RTKComboBox below, do not, so trace a control by searching Handles clauses rather
    ''' than method names.
    ''' </summary>
    Private Sub cmbMKTSHKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMKTSHKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbMKTSHKUM)
    End Sub

    ''' <summary>
    ''' Text boxes go to gNSA_TextBox_LostFocus instead of the combo routine. When adding a control,
    ''' pick the routine that matches its kind, as every handler in this class does.
    ''' </summary>
    Private Sub txtMokuUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMokuUM.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtMokuUM)
    End Sub

    Private Sub cmbRNTTodokeUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRNTTodokeUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbRNTTodokeUM)
    End Sub

    ''' <summary>
    ''' RTKComboBox is reached through a handler named cmbRTKUM_LostFocus. The WithEvents field
    ''' rewires this handler whenever a new control instance is assigned to it, so replacing the
    ''' control keeps the binding.
    ''' </summary>
    Private Sub cmbRTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTKComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(RTKComboBox)
    End Sub

    ''' <summary>
    ''' ScgHelpButton opens txtSCGUM.txt, and the txtSCGUM text box gets its own focus handler on
    ''' the next method. A help button and a focus handler are separate events on separate controls,
    ''' so either can change without touching the other.
    ''' </summary>
    Private Sub cmdSCGUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScgHelpButton.Click
        NSACOMGAM.gNSA_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "txtSCGUM.txt")
    End Sub

    Private Sub txtSCGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSCGUM.LostFocus
        ' Same text-box routine as txtMokuUM. The routine chosen depends only on the control's
        ' kind, never on which screen field it is.
        NSACOMGAM.gNSA_TextBox_LostFocus(txtSCGUM)
    End Sub

    Private Sub cmbShinkeiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShinkeiUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbShinkeiUM)
    End Sub

    Private Sub cmbSikaSSenHUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSikaSSenHUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSikaSSenHUM)
    End Sub

    ''' <summary>
    ''' cmbSISTKUM and cmbSISUM above differ by two letters. Each is its own field with its own
    ''' handler, so a typo in a Handles clause would silently attach the wrong control rather than
    ''' fail.
    ''' </summary>
    Private Sub cmbSISTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSISTKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSISTKUM)
    End Sub

    Private Sub cmbSISUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSISUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSISUM)
    End Sub

    ''' <summary>
    ''' TJKKBNComboBox is the control spelled closest to the txtTJKKBN.txt help at the top, yet the
    ''' help handler and this focus handler have no link in code. Each event is wired independently.
    ''' </summary>
    Private Sub cmbTJKKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TJKKBNComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(TJKKBNComboBox)
    End Sub

    Private Sub cmbSKiboUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSKiboUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSKiboUM)
    End Sub

    ''' <summary>
    ''' KseystkumBox uses the combo routine despite a Box suffix rather than ComboBox. The routine
    ''' was chosen for this control directly, so do not infer a control's kind from its suffix
    ''' alone.
    ''' </summary>
    Private Sub cmbKSEYSTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KseystkumBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(KseystkumBox)
    End Sub

    Private Sub cmbSougeiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSougeiUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSougeiUM)
    End Sub

    Private Sub cmbSroFtanGUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSroFtanGUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSroFtanGUM)
    End Sub

    Private Sub cmbSSKKSKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSKKSKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSSKKSKUM)
    End Sub

    Private Sub cmbSSTJKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSTJKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSSTJKUM)
    End Sub

    Private Sub cmbSSTSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSTSUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSSTSUM)
    End Sub

    Private Sub cmbSTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSTKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSTKUM)
    End Sub

    ''' <summary>
    ''' SvscdBox is handled by cmbSVSCd_LostFocus. The old cmb name survives only in the method
    ''' name, while the Handles clause carries the real field.
    ''' </summary>
    Private Sub cmbSVSCd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SvscdBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(SvscdBox)
    End Sub

    Private Sub cmbSyokuinUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyokuinUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSyokuinUM)
    End Sub

    Private Sub cmbTankiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTankiUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbTankiUM)
    End Sub

    Private Sub cmbCIkoTKKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCIkoTKKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbCIkoTKKUM)
    End Sub

    ''' <summary>
    ''' Like every handler here, this one is Private, so other forms cannot raise it. Code elsewhere
    ''' that needs the same effect must call gNSA_ComboBox_LostFocus with the control itself.
    ''' </summary>
    Private Sub cmbSJSisetuKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSJSisetuKBN.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSJSisetuKBN)
    End Sub

    Private Sub cmbJSSK1JUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJSSK1JUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJSSK1JUM)
    End Sub

    Private Sub cmbDaikiboUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDaikiboUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbDaikiboUM)
    End Sub

    Private Sub cmbEiyoKJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEiyoKJ.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbEiyoKJ)
    End Sub

    ''' <summary>
    ''' txtFSSHUM is a text box even though many UM-suffixed fields in this class are combos. Check
    ''' the field's declared type before reusing a handler as a template.
    ''' </summary>
    Private Sub txtFSSHUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFSSHUM.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtFSSHUM)
    End Sub

    Private Sub cmbHKRKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HKRKComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(HKRKComboBox)
    End Sub

    Private Sub cmbHoumonUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHoumonUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbHoumonUM)
    End Sub

    Private Sub cmbIdouKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIdouKBN.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbIdouKBN)
    End Sub

    ''' <summary>
    ''' cmbJikatuUM1 and cmbJikatuUM2 are two distinct controls. The numeric suffix only tells them
    ''' apart, and each still needs a separate handler, because one handler passes exactly one
    ''' control.
    ''' </summary>
    Private Sub cmbJikatuUM1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJikatuUM1.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJikatuUM1)
    End Sub

    Private Sub cmbJikatuUM2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJikatuUM2.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJikatuUM2)
    End Sub

    ''' <summary>
    ''' JinHaiHelpButton opens cmbJinHaiTKUM.txt, a cmb-prefixed file name, while the other help
    ''' files here start with txt. The prefix is just part of the literal and must match the help
    ''' file's name exactly.
    ''' </summary>
    Private Sub cmdJinHaiTKUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JinHaiHelpButton.Click
        NSACOMGAM.gNSA_GamenHelp_Click(Me, g_strGamenExe, g_strGamenID_2, "cmbJinHaiTKUM.txt")
    End Sub

    ''' <summary>
    ''' JinHaiTkumBox is the control behind the cmbJinHaiTKUM name used in both the help literal
    ''' above and this handler's name.
    ''' </summary>
    Private Sub cmbJinHaiTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles JinHaiTkumBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(JinHaiTkumBox)
    End Sub

    Private Sub cmbJirituUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJirituUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJirituUM)
    End Sub

    Private Sub cmbKyodoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKyodoUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKyodoUM)
    End Sub

    Private Sub cmbJJSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJJSUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJJSUM)
    End Sub

    Private Sub cmbKSEYSTRSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKSEYSTRSU.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKSEYSTRSU)
    End Sub

    Private Sub cmbJSSK1KUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJSSK1KUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJSSK1KUM)
    End Sub

    Private Sub cmbJSSK2UM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJSSK2UM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJSSK2UM)
    End Sub

    Private Sub cmbJSSKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJSSKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJSSKUM)
    End Sub

    ''' <summary>
    ''' JstkumBox is handled under the name cmbJSTKUM_LostFocus, another case where method and field
    ''' names disagree. Only the Handles clause decides.
    ''' </summary>
    Private Sub cmbJSTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles JstkumBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(JstkumBox)
    End Sub

    Private Sub cmbJyoukinUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJyoukinUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJyoukinUM)
    End Sub

    Private Sub txtKangosiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKangosiUM.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtKangosiUM)
    End Sub

    Private Sub cmbKCyoukaUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KCyoukaComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(KCyoukaComboBox)
    End Sub

    Private Sub cmbKeikaUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKeikaUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKeikaUM)
    End Sub

    Private Sub cmbKJuryoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKJuryoUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKJuryoUM)
    End Sub

    ''' <summary>
    ''' TkbCdCombo and JjKbnCombo below use a Combo suffix and the combo routine. This class mixes
    ''' Box, Combo, ComboBox and cmb naming for the same control kind.
    ''' </summary>
    Private Sub cmbTKBCd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TkbCdCombo.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(TkbCdCombo)
    End Sub

    Private Sub cmbJJKbn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles JjKbnCombo.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(JjKbnCombo)
    End Sub

    ''' <summary>
    ''' txtJyusyoKjK here and txtJyusyoKjJ further down form a J/K pair of separate text boxes. Each
    ''' side must be wired on its own, and changing one handler does nothing for the other.
    ''' </summary>
    Private Sub txtJyusyoKjK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJyusyoKjK.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtJyusyoKjK)
    End Sub

    ''' <summary>
    ''' Date controls go to gNSA_GcDate_LostFocus. gcdSroFtanStYMD here and gcdSroFtanEdYMD below
    ''' are handled one at a time, with no comparison between start and end in these handlers.
    ''' </summary>
    Private Sub gcdSroFtanStYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSroFtanStYMD.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(gcdSroFtanStYMD)
    End Sub

    ''' <summary>
    ''' gcmYubinNoJ and gcmYubinNoK on the next method are the only controls in this class sent to
    ''' gNSA_GcMask_LostFocus. A new masked field should follow this pair, not the text-box
    ''' handlers.
    ''' </summary>
    Private Sub gcmYubinNoJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcmYubinNoJ.LostFocus
        NSACOMGAM.gNSA_GcMask_LostFocus(gcmYubinNoJ)
    End Sub

    Private Sub gcmYubinNoK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcmYubinNoK.LostFocus
        NSACOMGAM.gNSA_GcMask_LostFocus(gcmYubinNoK)
    End Sub

    ''' <summary>
    ''' Numeric controls go to gNSA_GcNumber_LostFocus. The five gcn fields here, gcnHosyoTanniSU
    ''' through gcnTeiin, are the only callers of that routine in this class.
    ''' </summary>
    Private Sub gcnHosyoTanniSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnHosyoTanniSU.LostFocus
        NSACOMGAM.gNSA_GcNumber_LostFocus(gcnHosyoTanniSU)
    End Sub

    Private Sub gcnIkoHoTaniSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnIkoHoTaniSU.LostFocus
        NSACOMGAM.gNSA_GcNumber_LostFocus(gcnIkoHoTaniSU)
    End Sub

    Private Sub gcnKyuhou_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnKyuhou.LostFocus
        NSACOMGAM.gNSA_GcNumber_LostFocus(gcnKyuhou)
    End Sub

    Private Sub gcnSroFtanGGaku_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnSroFtanGGaku.LostFocus
        NSACOMGAM.gNSA_GcNumber_LostFocus(gcnSroFtanGGaku)
    End Sub

    Private Sub gcnTeiin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcnTeiin.LostFocus
        NSACOMGAM.gNSA_GcNumber_LostFocus(gcnTeiin)
    End Sub

    ''' <summary>
    ''' FaxNoTextBox is reached through txtFaxNoJ_LostFocus, so the J in the method name is not part
    ''' of the field name.
    ''' </summary>
    Private Sub txtFaxNoJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FaxNoTextBox.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(FaxNoTextBox)
    End Sub

    Private Sub txtHaitiKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHaitiKBN.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtHaitiKBN)
    End Sub

    Private Sub cmbTCyoukaUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCyoukaComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(TCyoukaComboBox)
    End Sub

    Private Sub txtJyusyoKjJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJyusyoKjJ.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtJyusyoKjJ)
    End Sub

    ''' <summary>
    ''' RntTaiSt3Date is one of four start dates, RntTaiSt1Date to RntTaiSt4Date, each with its own
    ''' handler, scattered rather than grouped in this class. Adding a fifth start/end pair means
    ''' two more handlers.
    ''' </summary>
    Private Sub gcdRNTTaiSt3YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RntTaiSt3Date.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(RntTaiSt3Date)
    End Sub

    Private Sub txtJyusyoKnJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJyusyoKnJ.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtJyusyoKnJ)
    End Sub

    Private Sub txtJyusyoKnK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJyusyoKnK.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtJyusyoKnK)
    End Sub

    ''' <summary>
    ''' txtMeisyouKjJ and txtMeisyouKnJ on the next method are separate Kj and Kn text boxes. Both
    ''' use the same text-box routine, but each must pass its own field.
    ''' </summary>
    Private Sub txtMeisyouKjJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMeisyouKjJ.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtMeisyouKjJ)
    End Sub

    Private Sub txtMeisyouKnJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMeisyouKnJ.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtMeisyouKnJ)
    End Sub

    Private Sub txtShimeiKjK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShimeiKjK.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtShimeiKjK)
    End Sub

    Private Sub txtShimeiKnK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShimeiKnK.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtShimeiKnK)
    End Sub

    Private Sub txtShisetuKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShisetuKBN.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtShisetuKBN)
    End Sub

    Private Sub txtSVTanniNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSVTanniNo.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtSVTanniNo)
    End Sub

    Private Sub txtTeiinKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTeiinKBN.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtTeiinKBN)
    End Sub

    Private Sub txtTelNoJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTelNoJ.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtTelNoJ)
    End Sub

    Private Sub txtJGSNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJGSNo.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtJGSNo)
    End Sub

    Private Sub txtTakiTeiinKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTakiTeiinKBN.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtTakiTeiinKBN)
    End Sub

    ''' <summary>
    ''' JKyuDate is a date control whose handler keeps the older gcdJkyuYMD name. JKaiDate, JSaiDate
    ''' and JHaiDate further down follow the same renaming pattern.
    ''' </summary>
    Private Sub gcdJkyuYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles JKyuDate.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(JKyuDate)
    End Sub

    Private Sub cmbTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TkumBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(TkumBox)
    End Sub

    Private Sub cmbTSSKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTSSKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbTSSKUM)
    End Sub

    Private Sub cmbTSyokuUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTSyokuUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbTSyokuUM)
    End Sub

    Private Sub cmbTTGKanwaUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTTGKanwaUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbTTGKanwaUM)
    End Sub

    ''' <summary>
    ''' YakanIriCombo and YakanSriCombo below are distinct combos behind handlers named
    ''' cmbYakanIRiSU and cmbYakanSRiSU. Keep the two apart when editing, since the names differ by
    ''' one letter.
    ''' </summary>
    Private Sub cmbYakanIRiSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YakanIriCombo.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(YakanIriCombo)
    End Sub

    ''' <summary>
    ''' cmbYakanIUM is a different control from YakanIumComboBox, handled later by
    ''' cmbYakanIUM2_LostFocus. Method names must stay unique across every part of this partial
    ''' class, hence the 2 suffix on the later one.
    ''' </summary>
    Private Sub cmbYakanIUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakanIUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbYakanIUM)
    End Sub

    Private Sub cmbYakanSRiSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YakanSriCombo.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(YakanSriCombo)
    End Sub

    Private Sub cmbYakanSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakanSUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbYakanSUM)
    End Sub

    Private Sub cmbYakHaiTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakHaiTKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbYakHaiTKUM)
    End Sub

    Private Sub cmbKaiJoseiKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKaiJoseiKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKaiJoseiKUM)
    End Sub

    Private Sub cmbSyutaruSVSCd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyutaruSVSCd.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSyutaruSVSCd)
    End Sub

    ''' <summary>
    ''' KaiJoKpaKbnTextBox is the text box whose help file txtKaiJoKPaKBN.txt is opened by the
    ''' handler near the top of the class.
    ''' </summary>
    Private Sub txtKaiJoKPaKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KaiJoKpaKbnTextBox.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(KaiJoKpaKbnTextBox)
    End Sub

    Private Sub cmbIkoUneiJUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIkoUneiJUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbIkoUneiJUM)
    End Sub

    Private Sub gcdIdouYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdIdouYMD.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(gcdIdouYMD)
    End Sub

    ''' <summary>
    ''' gcdSroFtanEdYMD closes the pair that starts with gcdSroFtanStYMD. Since each handler only
    ''' forwards its own control, any start-before-end rule would have to live outside these
    ''' handlers.
    ''' </summary>
    Private Sub gcdSroFtanEdYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSroFtanEdYMD.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(gcdSroFtanEdYMD)
    End Sub

    Private Sub gcdJKaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles JKaiDate.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(JKaiDate)
    End Sub

    Private Sub gcdRNTTaiSt4YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RntTaiSt4Date.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(RntTaiSt4Date)
    End Sub

    Private Sub gcdJSaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles JSaiDate.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(JSaiDate)
    End Sub

    Private Sub gcdKTorokuEdYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdKTorokuEdYMD.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(gcdKTorokuEdYMD)
    End Sub

    Private Sub gcdKTorokuStYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdKTorokuStYMD.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(gcdKTorokuStYMD)
    End Sub

    ''' <summary>
    ''' RntTaiEd1Date to RntTaiEd4Date mirror the four start dates. Each end date is processed on
    ''' its own focus loss, regardless of whether its start date has been entered.
    ''' </summary>
    Private Sub gcdRNTTaiEd1YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RntTaiEd1Date.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(RntTaiEd1Date)
    End Sub

    Private Sub gcdRNTTaiEd2YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RntTaiEd2Date.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(RntTaiEd2Date)
    End Sub

    Private Sub gcdRNTTaiEd3YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RntTaiEd3Date.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(RntTaiEd3Date)
    End Sub

    Private Sub gcdRNTTaiEd4YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RntTaiEd4Date.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(RntTaiEd4Date)
    End Sub

    Private Sub gcdRNTTaiSt1YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RntTaiSt1Date.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(RntTaiSt1Date)
    End Sub

    Private Sub gcdRNTTaiSt2YM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RntTaiSt2Date.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(RntTaiSt2Date)
    End Sub

    Private Sub txtTSNoK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTSNoK.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtTSNoK)
    End Sub

    Private Sub gcdJHaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles JHaiDate.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(JHaiDate)
    End Sub

    Private Sub txtSiteiSNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSiteiSNo.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtSiteiSNo)
    End Sub

    Private Sub cmbMinasiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMinasiUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbMinasiUM)
    End Sub

    Private Sub cmbShoguTKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShoguTKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbShoguTKUM)
    End Sub

    ''' <summary>
    ''' The handler name spells out cmbKinkyuTNTaiseiUM while the field is the shorter
    ''' cmbKinkyuTNTUM. The next several handlers follow the same pattern, long method names over
    ''' abbreviated fields.
    ''' </summary>
    Private Sub cmbKinkyuTNTaiseiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKinkyuTNTUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKinkyuTNTUM)
    End Sub

    Private Sub cmbEYhaiciUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EYhaiciUmComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(EYhaiciUmComboBox)
    End Sub

    Private Sub cmbSuroTJisekiKB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSuroTJisekiKB.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSuroTJisekiKB)
    End Sub

    Private Sub cmbYKSienUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYKSienUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbYKSienUM)
    End Sub

    Private Sub cmbShokuinSidoTaiseiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShokuSidoTUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbShokuSidoTUM)
    End Sub

    Private Sub cmbJudoChitekiSechiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJChitekiSUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJChitekiSUM)
    End Sub

    Private Sub cmbSFShisetuSechiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSFShisetuSUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSFShisetuSUM)
    End Sub

    Private Sub cmbSinriSKHaichiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSinriSKHUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSinriSKHUM)
    End Sub

    Private Sub cmbSyokiboGCUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyokiboGCUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSyokiboGCUM)
    End Sub

    Private Sub cmbJDHatatuSienKSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJDHatSKSUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJDHatSKSUM)
    End Sub

    Private Sub cmbShogaiSisetuKB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShogaiSisetKB.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbShogaiSisetKB)
    End Sub

    Private Sub cmbSougeiJudoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSougeiJudoUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSougeiJudoUM)
    End Sub

    ''' <summary>
    ''' SiteiKaiDateTime pairs with gcdSiteiShuYMD in the handler after next. Only one side has been
    ''' renamed, so search for both spellings when changing this pair.
    ''' </summary>
    Private Sub gcdSiteiKaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SiteiKaiDateTime.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(SiteiKaiDateTime)
    End Sub

    Private Sub gcdSiteiShuYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSiteiShuYMD.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(gcdSiteiShuYMD)
    End Sub

    Private Sub cmbSiteiKoshinKB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSiteiKoshinKB.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSiteiKoshinKB)
    End Sub

    ''' <summary>
    ''' KTesiKaiDateTime and gcdKTesiShuYMD follow the same half-renamed pattern as the Sitei date
    ''' pair above.
    ''' </summary>
    Private Sub gcdKTesiKaiYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KTesiKaiDateTime.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(KTesiKaiDateTime)
    End Sub

    Private Sub gcdKTesiShuYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdKTesiShuYMD.LostFocus
        NSACOMGAM.gNSA_GcDate_LostFocus(gcdKTesiShuYMD)
    End Sub

    ''' <summary>
    ''' cmbSyutaruSVSCd2 is a separate combo from cmbSyutaruSVSCd handled earlier. Its handler takes
    ''' the 2 suffix because the two method names may not collide.
    ''' </summary>
    Private Sub cmbSyutaruSVSCd2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyutaruSVSCd2.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSyutaruSVSCd2)
    End Sub

    Private Sub cmbEntyoIUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEntyoIUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbEntyoIUM)
    End Sub

    ''' <summary>
    ''' IkouUmComboBox and IkouUmComboBox2 are separate controls, handled by cmbIkouIUM_LostFocus
    ''' and cmbIkouIUM2_LostFocus respectively.
    ''' </summary>
    Private Sub cmbIkouIUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IkouUmComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(IkouUmComboBox)
    End Sub

    Private Sub cmbIkouIUM2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IkouUmComboBox2.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(IkouUmComboBox2)
    End Sub

    Private Sub cmbYakanIUM2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YakanIumComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(YakanIumComboBox)
    End Sub

    Private Sub cmbYKSienUM2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYKSienUM2.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbYKSienUM2)
    End Sub

    Private Sub cmbKSEYSTKUM2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KseYstkUm2ComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(KseYstkUm2ComboBox)
    End Sub

    Private Sub cmbYakanSKKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YakanSkKbnComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(YakanSkKbnComboBox)
    End Sub

    ''' <summary>
    ''' txtYakanSKRiSU is the text box named in the cmdYakanSKRiSUHelp help literal near the top of
    ''' the class. Its focus handling still goes only through the text-box routine.
    ''' </summary>
    Private Sub txtYakanSKRiSU_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYakanSKRiSU.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtYakanSKRiSU)
    End Sub

    Private Sub cmbSyutaruJGSKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSyutaruJGSKBN.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSyutaruJGSKBN)
    End Sub

    Private Sub cmbHaichiIUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHaichiIUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbHaichiIUM)
    End Sub

    Private Sub cmbIryoRKUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIryoRKUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbIryoRKUM)
    End Sub

    Private Sub cmbKaishoTGenUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKaishoTGenUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKaishoTGenUM)
    End Sub

    Private Sub cmbKaishoTGenKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKaishoTGenKBN.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKaishoTGenKBN)
    End Sub

    Private Sub cmbJSTKKyodoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJSTKKyodoUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbJSTKKyodoUM)
    End Sub

    ''' <summary>
    ''' Period0612Combo, Period1224Combo and Period2436Combo are three separate combos with matching
    ''' handlers whose names keep the cmbSISTKKBN prefix plus the same digits. Keep the digit groups
    ''' matched when adding another.
    ''' </summary>
    Private Sub cmbSISTKKBN0612_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Period0612Combo.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(Period0612Combo)
    End Sub

    Private Sub cmbSISTKKBN1224_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Period1224Combo.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(Period1224Combo)
    End Sub

    Private Sub cmbSISTKKBN2436_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Period2436Combo.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(Period2436Combo)
    End Sub

    ''' <summary>
    ''' RegularWorkerTextBox is handled under the name txtJyoukinKSKHUM_LostFocus, so searching for
    ''' the old name will find only this method, not the field.
    ''' </summary>
    Private Sub txtJyoukinKSKHUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegularWorkerTextBox.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(RegularWorkerTextBox)
    End Sub

    Private Sub cmbShiteikanrKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShiteikanrKBN.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbShiteikanrKBN)
    End Sub

    Private Sub txtShisyoCD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShisyoCD.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtShisyoCD)
    End Sub

    Private Sub txtSuroTRKB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuroTRKB.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtSuroTRKB)
    End Sub

    Private Sub cmbTecyakuJiseki_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TecyakuJisekiComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(TecyakuJisekiComboBox)
    End Sub

    Private Sub cmbKSSabisuKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKSSabisuKBN.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKSSabisuKBN)
    End Sub

    ''' <summary>
    ''' The handler name says txtSabisuHaichiUM, but the field is txtSabisuHaichUM without the i.
    ''' The Handles clause must use the field's exact spelling or it will not compile.
    ''' </summary>
    Private Sub txtSabisuHaichiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSabisuHaichUM.LostFocus
        NSACOMGAM.gNSA_TextBox_LostFocus(txtSabisuHaichUM)
    End Sub

    ''' <summary>
    ''' cmbTanjikanRiyoUM_LostFocus handles cmbTanjikanRiyUM, another short field behind a longer
    ''' method name.
    ''' </summary>
    Private Sub cmbTanjikanRiyoUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTanjikanRiyUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbTanjikanRiyUM)
    End Sub

    Private Sub cmbDaikiboKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDaikiboKBN.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbDaikiboKBN)
    End Sub

    ''' <summary>
    ''' SsChiikiUmComboBox is handled by cmbSSChiikiUM_LostFocus. As elsewhere, only the Handles
    ''' clause links the two.
    ''' </summary>
    Private Sub cmbSSChiikiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsChiikiUmComboBox.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(SsChiikiUmComboBox)
    End Sub

    Private Sub cmbYakinSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYakinSUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbYakinSUM)
    End Sub

    Private Sub cmbKKKunrenUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKKKunrenUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbKKKunrenUM)
    End Sub

    Private Sub cmbCKSidoinUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCKSidoinUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbCKSidoinUM)
    End Sub

    Private Sub cmbHRodoJKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHRodoJKBN.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbHRodoJKBN)
    End Sub

    Private Sub cmbIryoKTSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIryoKTSUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbIryoKTSUM)
    End Sub

    Private Sub cmbHKochiGKBN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHKochiGKBN.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbHKochiGKBN)
    End Sub

    Private Sub cmbISyougaiUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbISyougaiUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbISyougaiUM)
    End Sub

    Private Sub cmbYIryouJUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYIryouJUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbYIryouJUM)
    End Sub

    ''' <summary>
    ''' Last combo handler of the class, following the same rule as all the others: one control, one
    ''' handler, one NSACOMGAM call matched to the control's kind.
    ''' </summary>
    Private Sub cmbSSUM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSSUM.LostFocus
        NSACOMGAM.gNSA_ComboBox_LostFocus(cmbSSUM)
    End Sub
End Class
