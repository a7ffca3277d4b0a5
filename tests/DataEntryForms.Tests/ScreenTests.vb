''' <summary>Jobs 3, 4, 6, 8 and 9: opening a screen, tidying fields, clear, help, display mode.</summary>
Public Class ScreenTests

    <Fact>
    Public Sub Open_CentresFillsTheCombosAndFocusesTheFirstItem()
        Ui.Run(Sub() ScreenConstants.Main({"0020"}),
               Sub()
                   Dim screen As DataEntryForm = Ui.Screen(Of DataEntryForm)()
                   Dim bounds As Rectangle = System.Windows.Forms.Screen.PrimaryScreen.Bounds
                   ' The bounds are ±1 because the form centres with / and rounds, while this uses
                   ' integer division.
                   Assert.InRange(screen.Left, (bounds.Width - screen.Width) \ 2 - 1, (bounds.Width - screen.Width) \ 2 + 1)
                   Assert.InRange(screen.Top, (bounds.Height - screen.Height) \ 2 - 1, (bounds.Height - screen.Height) \ 2 + 1)
                   ' The combo items are the fourth settings column as written; a combo without
                   ' codes, like SvscdBox, keeps its design-time items, which are empty here.
                   Assert.Equal({"1:新規", "2:変更", "3:終了"}, screen.cmbIdouKBN.Items.Cast(Of String)())
                   Assert.Equal({"1:なし", "2:あり"}, screen.cmbSougeiUM.Items.Cast(Of String)())
                   Assert.Empty(screen.SvscdBox.Items)
                   ' The first settings item gets the focus when the screen is shown.
                   Assert.True(screen.txtJGSNo.Focused)
               End Sub)
    End Sub

    <Fact>
    Public Sub Open_WithoutItsSettingsFile_NamesThePath()
        Dim message As String = Nothing
        ' A bare form with an ID that has no settings file gets the error naming
        ' Settings\NSAA1A_0099.txt, and an empty item list stays registered.
        Ui.Run(Sub() NSACOMGAM.gNSA_Gamen_Load(New Form(), "NSAA1A", "0099"),
               Sub() message = Ui.Message())
        Assert.Contains(IO.Path.Combine("Settings", "NSAA1A_0099.txt"), message)
    End Sub

    <Fact>
    Public Sub LeavingATextBox_ConvertsByItsImeModeAndTrims()
        Ui.Run(Sub() ScreenConstants.Main({"0010"}),
               Sub()
                   Dim screen As OfficeChangeBasicInfoForm = Ui.Screen(Of OfficeChangeBasicInfoForm)()
                   ' Each box converts by its IME mode: hiragana becomes half-width katakana and
                   ' the full-width space is trimmed, full-width digits are narrowed and the
                   ' trailing space trimmed, "ABC商事 1" is widened including its inner space, and
                   ' half-width "ﾔﾏﾀﾞ" stays as it is.
                   Ui.Fill(screen, "txtMeisyoKnS", "かぶしきガイシャ　", "txtJGSNo", "１２３ａ ", "txtMeisyoKjS", "ABC商事 1", "txtShimeiKnD", "ﾔﾏﾀﾞ")
                   Assert.Equal("ｶﾌﾞｼｷｶﾞｲｼｬ", screen.txtMeisyoKnS.Text)
                   Assert.Equal("123a", screen.txtJGSNo.Text)
                   Assert.Equal("ＡＢＣ商事　１", screen.txtMeisyoKjS.Text)
                   Assert.Equal("ﾔﾏﾀﾞ", screen.txtShimeiKnD.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LeavingACombo_PicksTheItemOfATypedCode()
        Ui.Run(Sub() ScreenConstants.Main({"0010"}),
               Sub()
                   Dim screen As OfficeChangeBasicInfoForm = Ui.Screen(Of OfficeChangeBasicInfoForm)()
                   ' "３" narrows to "3" and picks "3:終了" at index 2; "０１" narrows to "01" and
                   ' stays that way as the text.
                   Ui.Fill(screen, "cmbIdouKBN", "３", "cmbHoujinSb", "０１")
                   Assert.Equal(2, screen.cmbIdouKBN.SelectedIndex)
                   Assert.Equal("3:終了", screen.cmbIdouKBN.Text)
                   Assert.Equal("01", screen.cmbHoujinSb.Text)
                   ' "9" matches no code, so the narrowed text stays and no item is picked.
                   Ui.Type(screen.cmbIdouKBN, "9")
                   Assert.Equal("9", screen.cmbIdouKBN.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LeavingADateNumberOrMask_ShowsItInTheFieldsFormat()
        Ui.Run(Sub() ScreenConstants.Main({"0020"}),
               Sub()
                   Dim screen As DataEntryForm = Ui.Screen(Of DataEntryForm)()
                   ' Full-width digits are narrowed before parsing; RntTaiSt1Date has no day
                   ' field, so "201904" parses as yyyyMM, and "2024135" has seven digits and gives
                   ' no Value.
                   Ui.Fill(screen, "gcdIdouYMD", "２０２４１２１５", "gcmYubinNoK", "１２３－４５６７", "RntTaiSt1Date", "201904", "gcnTeiin", "０２０", "JKaiDate", "2024135")
                   ' 2024 is Reiwa 6, and April 2019 is Heisei 31, because the Reiwa era began in
                   ' May 2019.
                   Assert.Equal("令和 06年12月15日", screen.gcdIdouYMD.Text)
                   Assert.Equal(New Date(2024, 12, 15), screen.gcdIdouYMD.Value.Value)
                   Assert.Equal("123-4567", screen.gcmYubinNoK.Text)
                   Assert.Equal("平成 31年04月", screen.RntTaiSt1Date.Text)
                   ' "０２０" narrows to "020", parses as 20 and is shown again as "20".
                   Assert.Equal("20", screen.gcnTeiin.Text)
                   Assert.Equal(20D, screen.gcnTeiin.Value.Value)
                   Assert.Equal("2024135", screen.JKaiDate.Text)
                   Assert.Null(screen.JKaiDate.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub Clear_EmptiesEveryInputAndFocusesTheFirstItem()
        Ui.Run(Sub() ScreenConstants.Main({"0020"}),
               Sub()
                   Dim screen As DataEntryForm = Ui.Screen(Of DataEntryForm)()
                   Ui.Fill(screen, "txtJGSNo", "1234567890", "cmbIdouKBN", "1", "gcdIdouYMD", "20241215", "gcnYakanKangoSU", "12", "txtKojinoTUM", "1")
                   ' Clear empties every input, including items on other tab pages, then refocuses
                   ' the first item.
                   screen.cmdClear.PerformClick()
                   Assert.Equal("", screen.txtJGSNo.Text)
                   Assert.Equal(-1, screen.cmbIdouKBN.SelectedIndex)
                   Assert.Equal("", screen.cmbIdouKBN.Text)
                   Assert.Null(screen.gcdIdouYMD.Value)
                   Assert.Null(screen.gcnYakanKangoSU.Value)
                   Assert.Equal("", screen.txtKojinoTUM.Text)
                   Assert.True(screen.txtJGSNo.Focused)
               End Sub)
    End Sub

    <Fact>
    Public Sub Help_ShowsTheFieldsHelpFile()
        Dim message As String = Nothing
        Ui.Run(Sub() ScreenConstants.Main({"0020"}),
               Sub()
                   Dim screen As DataEntryForm = Ui.Screen(Of DataEntryForm)()
                   ' The button's page is shown first, since PerformClick raises Click only on a
                   ' button that can be selected.
                   Ui.ShowPageOf(screen.TjkKbnHelpButton)
                   screen.TjkKbnHelpButton.PerformClick()
               End Sub,
               Sub() message = Ui.Message())
        ' The message is the text of the help file for that field.
        Assert.Contains("特定事業所加算区分", message)
    End Sub

    <Fact>
    Public Sub Help_WithAMissingFile_NamesIt()
        Dim message As String = Nothing
        Ui.Run(Sub() NSACOMGAM.gNSA_GamenHelp_Click(New Form(), "NSAA1A", "0020", "txtNothing.txt"),
               Sub() message = Ui.Message())
        ' The help path is Help, then the exe_ID folder, then the file name.
        Assert.Contains(IO.Path.Combine("NSAA1A_0020", "txtNothing.txt"), message)
    End Sub

    <Fact>
    Public Sub DisplayMode_OnBasicInfo_SwitchesTheBoxes()
        Using screen As New OfficeChangeBasicInfoForm()
            AssertDisplayModes(screen, screen.mnuOpt, screen.mnuOptNormalMenuItem, screen.mnuOptHelpMenuItem)
        End Using
    End Sub

    <Fact>
    Public Sub DisplayMode_OnServiceInfo_SwitchesTheBoxes()
        Using screen As New DataEntryForm()
            AssertDisplayModes(screen, screen.mnuOpt, screen.mnuOptNormalMenuItem, screen.mnuOptHelpMenuItem)
        End Using
    End Sub

    ''' <summary>
    ''' The help-button menu item hides the minimise and maximise boxes and shows the help button;
    ''' the normal item undoes this, and the menu must be the form's own context menu.
    ''' </summary>
    Private Shared Sub AssertDisplayModes(ByVal screen As Form, ByVal menu As ContextMenuStrip, ByVal normal As ToolStripMenuItem, ByVal check As ToolStripMenuItem)
        Assert.Same(menu, screen.ContextMenuStrip)
        check.PerformClick()
        Assert.Equal({False, False, True}, {screen.MinimizeBox, screen.MaximizeBox, screen.HelpButton})
        normal.PerformClick()
        Assert.Equal({True, True, False}, {screen.MinimizeBox, screen.MaximizeBox, screen.HelpButton})
    End Sub

End Class
