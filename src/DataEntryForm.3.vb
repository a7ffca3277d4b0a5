' Connects this form's editors and help buttons to shared routines. Each LostFocus handler passes
' its own control to a routine picked by the control's kind: gNSA_ComboBox_LostFocus for combo
' boxes, gNSA_GcDate_LostFocus for date editors, gNSA_GcNumber_LostFocus for number editors and
' gNSA_TextBox_LostFocus for text boxes. Each Click handler calls gNSA_GamenHelp_Click with the
' form, the executable name and screen ID 2 from ScreenConstants, and a literal help file name. No
' handler keeps state or reads its sender or event arguments. The Handles clause alone ties a
' handler to a control, so method names need not match the controls.
Imports GrapeCity.Win.Editors
Partial Friend Class DataEntryForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで必要です。"
#End Region

#Region "ComboBox用Setface"
    ''' <summary>
    ''' Passes the field named in the Handles clause rather than sender, so the routine always gets
    ''' the combo this handler is bound to. If the Handles target changes, the argument must change
    ''' with it, or another control will be processed.
    ''' </summary>
    Private Sub cmbCTKKSienUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCTKKSienUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbCTKKSienUM)
    End Sub

    Private Sub cmbSSSienUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSSSienUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbSSSienUM)
    End Sub

    Private Sub cmbSTAssUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSTAssUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbSTAssUM)
    End Sub

    Private Sub cmbJJidoinUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJJidoinUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbJJidoinUM)
    End Sub


#End Region

#Region "日付型用"
    ''' <summary>
    ''' The method name does not match the control; wiring comes only from Handles AbsenceStartDate.
    ''' Renaming the method changes nothing, but renaming the control means updating both the
    ''' Handles clause and the argument.
    ''' </summary>
    Private Sub gcdSKetujyoStYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AbsenceStartDate.LostFocus
        Call gNSA_GcDate_LostFocus(AbsenceStartDate)
    End Sub

    ''' <summary>
    ''' This region mixes combo and date handlers, so the routine is chosen by control type, not by
    ''' which region the handler sits in.
    ''' </summary>
    Private Sub cmbSKSLackUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSKSLackUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbSKSLackUM)
    End Sub


    ''' <summary>
    ''' Bound to gcdSKSLackStYMD through Handles, even though the method name starts with grd.
    ''' </summary>
    Private Sub grdSKSLackStYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcdSKSLackStYMD.LostFocus
        Call gNSA_GcDate_LostFocus(gcdSKSLackStYMD)
    End Sub

    Private Sub cmbSTSRNUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSTSRNUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbSTSRNUM)
    End Sub

    Private Sub cmbCSSKyoutenUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCSSKyoutenUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbCSSKyoutenUM)
    End Sub
#End Region

#Region "テキストボックス処理"
    '************************************
    'Helpeボタン(txtSuroTRKB)
    '************************************
    Private Sub txtSuroTRKBHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSuroTRKBHelp.Click
        ' Every help button here passes g_strGamenID_2. ScreenConstants.Main shows this form only
        ' when the current screen ID equals that value, so the two must stay in step. The file
        ' name is a fixed string and is not derived from the control.
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtSuroTRKB.txt")

    End Sub
    '************************************
    'Helpeボタン(RegularWorkerTextBox)
    '************************************
    Private Sub txtJyoukinKSKHUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegularWorkerHelpButton.Click
        ' The help file name is a literal that does not follow the control name in the banner
        ' above. Renaming the text box leaves this file name unchanged.
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtJyoukinKSKHUM.txt")

    End Sub
    '************************************
    'Helpeボタン(txtKangosiUM)
    '************************************
    Private Sub txtKangosiUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKangosiUMHelp.Click
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtKangosiUM.txt")

    End Sub
    '************************************
    'Helpeボタン(txtSabisuHaichiUM)
    '************************************
    Private Sub txtSabisuHaichiUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSabisuHaichiUMHelp.Click
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtSabisuHaichiUM.txt")

    End Sub

    ''' <summary>
    ''' The UM and KBN combos below each get their own handler, even though the bodies are
    ''' identical, because each Handles clause binds a single control.
    ''' </summary>
    Private Sub cmbFKKaizenKsUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFKKaizenKsUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbFKKaizenKsUM)
    End Sub

    Private Sub cmbFKKaizenKsKBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFKKaizenKsKBN.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbFKKaizenKsKBN)
    End Sub

    ''' <summary>
    ''' Bound to BusinessChangeDatePicker, not a control named like the method, so it is a date
    ''' editor and uses the GcDate routine.
    ''' </summary>
    Private Sub gcdJigyoHenkoYMD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BusinessChangeDatePicker.LostFocus
        Call gNSA_GcDate_LostFocus(BusinessChangeDatePicker)
    End Sub

    ''' <summary>
    ''' Number editors go to gNSA_GcNumber_LostFocus. Sending one to the combo or text routine would
    ''' hand the wrong control type to that routine.
    ''' </summary>
    Private Sub gcnKSEYSTRiSU_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KseNumberBox.LostFocus
        Call gNSA_GcNumber_LostFocus(KseNumberBox)
    End Sub

    Private Sub cmbYSTK1KSTUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbYSTK1KSTUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbYSTK1KSTUM)
    End Sub

    Private Sub cmbHyokatenKBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHyokatenKBN.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbHyokatenKBN)
    End Sub

    ''' <summary>
    ''' One of several handlers whose method keeps a cmb-style name while Handles points at a
    ''' renamed control, here JhkCombo.
    ''' </summary>
    Private Sub cmbJHKMUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JhkCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(JhkCombo)
    End Sub

    Private Sub gcnSroISTTeickSU_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcnSroISTTeickSU.LostFocus
        Call gNSA_GcNumber_LostFocus(gcnSroISTTeickSU)
    End Sub

    Private Sub cmbSWHUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSWHUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbSWHUM)
    End Sub


    ''' <summary>
    ''' Bound to KektCombo; search by the Handles target, not the method name, when tracing which
    ''' control triggers this.
    ''' </summary>
    Private Sub cmbKEKTUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KektCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(KektCombo)
    End Sub


    Private Sub cmbNKSienUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNKSienUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbNKSienUM)
    End Sub

    Private Sub cmbShuSSienSHUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShuSSienSHUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbShuSSienSHUM)
    End Sub

    Private Sub cmbKSRTKBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KsrtKbnCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(KsrtKbnCombo)
    End Sub

    Private Sub cmbPTUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPTUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbPTUM)
    End Sub

    Private Sub cmbKyodoKSTRUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKyodoKSTRUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbKyodoKSTRUM)
    End Sub

    ''' <summary>
    ''' Bound to BuuCombo. The call argument must be the same field as the Handles target.
    ''' </summary>
    Private Sub cmbBUUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuuCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(BuuCombo)
    End Sub

    Private Sub cmbTokuJKSKBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TokuCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(TokuCombo)
    End Sub


    ''' <summary>
    ''' Last combo handler in this region. New combos added to the form get no LostFocus processing
    ''' until a handler like this is written for them.
    ''' </summary>
    Private Sub cmbCIkoSienUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCIkoSienUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbCIkoSienUM)
    End Sub

#End Region

#Region "数値型処理"
    ''' <summary>
    ''' Number editors in this region follow the same pattern as above: the bound field is passed to
    ''' the number routine.
    ''' </summary>
    Private Sub gcnCIkoSienGSU_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcnCIkoSienGSU.LostFocus
        Call gNSA_GcNumber_LostFocus(gcnCIkoSienGSU)
    End Sub

    '************************************
    'Helpeボタン(gcnYakanKangoSU)
    '************************************
    Private Sub cmdYakanKangoSUHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYakanKangoSUHelp.Click
        ' This help button and the handler below serve the same field. The help file is named
        ' after gcnYakanKangoSU, which here is also the control name.
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "gcnYakanKangoSU.txt")
    End Sub
    Private Sub gcnYakanKangoSU_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcnYakanKangoSU.LostFocus
        Call gNSA_GcNumber_LostFocus(gcnYakanKangoSU)
    End Sub
    '************************************
    'Helpeボタン(JyoukinNumber)
    '************************************
    Private Sub cmdJyoukinKSHSUHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JyoukinHelpButton.Click
        ' The help file keeps the name gcnJyoukinKSHSU.txt while the number editor is
        ' JyoukinNumber, so the file name cannot be built from the control's name.
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "gcnJyoukinKSHSU.txt")
    End Sub
    Private Sub gcnJyoukinKSHSU_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JyoukinNumber.LostFocus
        ' Bound to JyoukinNumber even though the method name refers to gcnJyoukinKSHSU.
        Call gNSA_GcNumber_LostFocus(JyoukinNumber)
    End Sub

#End Region

#Region "ComboBox用Setface"
    ''' <summary>
    ''' A second region with the same title holds more combo handlers. Region names carry no meaning
    ''' to the compiler.
    ''' </summary>
    Private Sub cmbNyuyokuSienUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNyuyokuSienUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbNyuyokuSienUM)
    End Sub

    Private Sub cmbMokuKochiTUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMokuKochiTUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbMokuKochiTUM)
    End Sub

    Private Sub cmbSienKoGUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSienKoGUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbSienKoGUM)
    End Sub

    ''' <summary>
    ''' Bound to ChukakuCombo.
    ''' </summary>
    Private Sub cmbChukakuJZTUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChukakuCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(ChukakuCombo)
    End Sub

    Private Sub cmbIkoSienJS3UM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIkoSienJS3UM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbIkoSienJS3UM)
    End Sub

    Private Sub cmbCSKyotenTUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCSKyotenTUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbCSKyotenTUM)
    End Sub


    ''' <summary>
    ''' Bound to GyakutaiCombo.
    ''' </summary>
    Private Sub cmbGyakutaiGUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GyakutaiCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(GyakutaiCombo)
    End Sub

    '************************************
    'Helpeボタン(txtSKosokuGUM)
    '************************************
    Private Sub cmdSKosokuGUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSKosokuGUMHelp.Click
        ' Help text for the text box handled just below.
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtSKosokuGUM.txt")
    End Sub
    Private Sub txtSKosokuGUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSKosokuGUM.LostFocus
        ' One of only two text boxes in this file, so one of only two callers of
        ' gNSA_TextBox_LostFocus here.
        Call gNSA_TextBox_LostFocus(txtSKosokuGUM)
    End Sub
    '************************************
    'Helpeボタン(txtKojinoTUM)
    '************************************
    Private Sub cmdKojinoTUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKojinoTUMHelp.Click
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtKojinoTUM.txt")
    End Sub
    Private Sub txtKojinoTUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKojinoTUM.LostFocus
        ' Same text routine for the second text box, which is paired with its own help button
        ' above.
        Call gNSA_TextBox_LostFocus(txtKojinoTUM)
    End Sub

    Private Sub cmbJohoMGUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(InformationCombo)
    End Sub

    Private Sub cmbEiyoKaizenUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEiyoKaizenUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbEiyoKaizenUM)
    End Sub

    ''' <summary>
    ''' Bound to CIkoCombo.
    ''' </summary>
    Private Sub cmbCIkoIkoGUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CIkoCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(CIkoCombo)
    End Sub

    Private Sub cmbGKeizokuGUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GKeizokuCombo.LostFocus
        Call gNSA_ComboBox_LostFocus(GKeizokuCombo)
    End Sub

    Private Sub cmbSSSKansenTUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSSSKansenTUM.LostFocus
        Call gNSA_ComboBox_LostFocus(cmbSSSKansenTUM)
    End Sub

    '類似サービス
    Private Sub cmbFKSyKaiKsUM_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FksKaiKsCombo.LostFocus
        ' For each of the two combos in this group, the LostFocus handler is followed by its help
        ' button.
        Call gNSA_ComboBox_LostFocus(FksKaiKsCombo)
    End Sub
    Private Sub cmdFKSyKaiKsUMHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FksKaiKsHelpButton.Click
        ' This help file name uses the cmb-prefixed name, not FksKaiKsCombo.
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "cmbFKSyKaiKsUM.txt")
    End Sub
    Private Sub cmbFKSyKaiKs5KBN_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FksKaiKs5Combo.LostFocus
        Call gNSA_ComboBox_LostFocus(FksKaiKs5Combo)
    End Sub
    Private Sub cmdFKSyKaiKs5KBNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FksKaiKs5HelpButton.Click
        ' The last help button, whose file name matches its method's cmb-prefixed name rather than
        ' FksKaiKs5Combo.
        Call gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "cmbFKSyKaiKs5KBN.txt")
    End Sub

#End Region
End Class
