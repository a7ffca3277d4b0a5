''' <summary>Job 5: 実行 checks the input, the required items and the check date, then writes one record.</summary>
Public Class ExecTests

    ''' <summary>
    ''' Name-and-text pairs for Ui.Fill; screen items left out stay empty and give the empty columns
    ''' in the expected record.
    ''' </summary>
    Private Shared ReadOnly BasicInfo As String() = {
        "txtJGSNo", "1234567890", "gcdIdouYMD", "20241215", "cmbIdouKBN", "1", "txtMeisyoKjS", "東西商事",
        "gcmYubinNoS", "100-0001", "txtJyusyoKjS", "東京都千代田区", "txtShimeiKjD", "山田太郎", "txtSyokumeiD", "代表取締役",
        "gcmYubinNoD", "100-0002", "txtJyusyoKjD", "東京都港区", "txtJGSName", "東西ケアセンター", "cmbHoujinSb", "01",
        "cmbJigyousyoKBN", "1"}

    <Fact>
    Public Sub Exec_OnBasicInfo_AppendsOneRecord()
        Dim data As String = Ui.DataFile("0010")
        Dim message As String = Nothing
        Ui.Run(Sub() ScreenConstants.Main({"0010"}),
               Sub()
                   Dim screen As OfficeChangeBasicInfoForm = Ui.Screen(Of OfficeChangeBasicInfoForm)()
                   Ui.Fill(screen, BasicInfo)
                   screen.cmdExec.PerformClick()
               End Sub,
               Sub() message = Ui.Message())
        Assert.Equal("登録しました。", message)
        ' The first column comes from the related-item check, and after it there is one column per
        ' settings item in file order; combos save only their code, the date saves as yyyyMMdd,
        ' and unfilled items give "".
        Assert.Equal({String.Join(vbTab, "20241201", "1234567890", "20241215", "1", "", "東西商事", "100-0001", "", "", "",
                                  "東京都千代田区", "", "山田太郎", "代表取締役", "100-0002", "", "東京都港区", "東西ケアセンター", "01", "1")},
                     Ui.Records(data))
    End Sub

    <Fact>
    Public Sub Exec_OnServiceInfo_AsksOnlyTheItemsOfItsChangeKind()
        Dim data As String = Ui.DataFile("0020")
        Dim message As String = Nothing
        Ui.Run(Sub() ScreenConstants.Main({"0020"}),
               Sub()
                   Dim screen As DataEntryForm = Ui.Screen(Of DataEntryForm)()
                   ' Only four items are filled with change kind 2 and the save still succeeds, so
                   ' the required key chosen for this kind leaves the other items optional.
                   Ui.Fill(screen, "txtJGSNo", "1234567890", "gcdIdouYMD", "20250301", "cmbIdouKBN", "2", "gcnTeiin", "20")
                   screen.cmdExec.PerformClick()
               End Sub,
               Sub() message = Ui.Message())
        Assert.Equal("登録しました。", message)
        Dim record As String() = Ui.Records(data).Single().Split(ControlChars.Tab)
        ' 208 columns is the check date plus the 207 items of screen 0020; record(32) holds the
        ' 32nd item, gcnTeiin.
        Assert.Equal(208, record.Length)
        Assert.Equal({"20250301", "1234567890", "20250301", "2"}, record.Take(4))
        Assert.Equal("20", record(32))
    End Sub

    <Fact>
    Public Sub Exec_WithoutARequiredItem_NamesItShowsItsPageAndWritesNothing()
        Dim data As String = Ui.DataFile("0020")
        Dim messages As New List(Of String)
        Dim screen As DataEntryForm = Nothing
        Ui.Run(Sub() ScreenConstants.Main({"0020"}),
               Sub()
                   screen = Ui.Screen(Of DataEntryForm)()
                   ' Everything but the change date and the business start date is filled; the
                   ' first click stops on the change date, and once it is typed the next click
                   ' stops on the start date on tab page 1.
                   Ui.Fill(screen, "txtJGSNo", "1234567890", "cmbIdouKBN", "1", "txtShimeiKjK", "山田花子", "gcmYubinNoK", "100-0001",
                           "txtJyusyoKjK", "東京都", "txtMeisyouKjJ", "東西ホーム", "gcmYubinNoJ", "100-0002", "txtTelNoJ", "03-0000-0000",
                           "txtJyusyoKjJ", "東京都港区", "SvscdBox", "11", "txtSVTanniNo", "1", "JjKbnCombo", "1", "TkbCdCombo", "1")
                   screen.cmdExec.PerformClick()
               End Sub,
               Sub() messages.Add(Ui.Message()),
               Sub()
                   ' ShowFault put the focus on the missing item.
                   Assert.True(screen.gcdIdouYMD.Focused)
                   Ui.Type(screen.gcdIdouYMD, "20241215")
                   screen.cmdExec.PerformClick()
               End Sub,
               Sub() messages.Add(Ui.Message()),
               Sub()
                   ' SetFocus selected the page holding JKaiDate before focusing it.
                   Assert.Same(screen._tabView_TabPage1, screen.tabView.SelectedTab)
                   Assert.True(screen.JKaiDate.Focused)
               End Sub)
        Assert.Equal({"異動年月日は必須項目です。", "事業開始年月日は必須項目です。"}, messages)
        Assert.Empty(Ui.Records(data))
    End Sub

    <Fact>
    Public Sub Exec_WithABadItem_NamesTheFirstInItsOrderAndWritesNothing()
        Dim data As String = Ui.DataFile("0020")
        Dim messages As New List(Of String)
        Dim screen As DataEntryForm = Nothing
        Dim readMessage As Action = Sub() messages.Add(Ui.Message())
        Dim fixAndExec As Action(Of String, String) =
            Sub(name, text)
                Ui.Fill(screen, name, text)
                screen.cmdExec.PerformClick()
            End Sub
        Ui.Run(Sub() ScreenConstants.Main({"0020"}),
               Sub()
                   screen = Ui.Screen(Of DataEntryForm)()
                   ' Four items that fail a check, in settings order: a change kind with no
                   ' matching code, a phone box holding "電話", a date that does not parse and a
                   ' number the checks reject. Each click names only the first one still failing,
                   ' and the next step corrects it.
                   Ui.Fill(screen, "txtJGSNo", "1234567890", "gcdIdouYMD", "20241215", "cmbIdouKBN", "9", "txtTelNoJ", "電話",
                           "JKaiDate", "2024135", "gcnYakanKangoSU", "1000")
                   screen.cmdExec.PerformClick()
               End Sub,
               readMessage, Sub() fixAndExec("cmbIdouKBN", "3"),
               readMessage, Sub() fixAndExec("txtTelNoJ", "03"),
               readMessage, Sub() fixAndExec("JKaiDate", ""),
               readMessage,
               Sub()
                   ' The emptied JKaiDate passed, because an empty date is allowed and is not
                   ' required for change kind 3, so the last fault is the number on page 9.
                   Assert.Same(screen._tabView_TabPage9, screen.tabView.SelectedTab)
                   Assert.True(screen.gcnYakanKangoSU.Focused)
               End Sub)
        Assert.Equal({"異動区分コードの入力内容に誤りがあります。", "電話番号の入力内容に誤りがあります。",
                      "事業開始年月日の入力内容に誤りがあります。", "夜間看護体制（看護職員配置数）の入力内容に誤りがあります。"}, messages)
        ' No click got past the checks, so the data file gets no record.
        Assert.Empty(Ui.Records(data))
    End Sub

End Class
