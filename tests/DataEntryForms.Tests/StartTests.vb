''' <summary>Jobs 1, 2 and 7: starting the program on a screen, screen 0000, and closing a screen.</summary>
Public Class StartTests

    <Fact>
    Public Sub Main_OpensTheScreenOfEachId()
        Dim opened As New List(Of String)
        For Each id As String In {"0000", "0010", "0020"}
            ' Ui.Run gives each id a fresh thread, and the step records the first open form's name
            ' before Run closes it.
            Ui.Run(Sub() ScreenConstants.Main({id}),
                   Sub() opened.Add(Application.OpenForms(0).Name))
        Next
        Assert.Equal({"NSAA1AG00", "NSAA1AG01", "DataEntryForm"}, opened)
    End Sub

    <Fact>
    Public Sub Main_WithoutId_ShowsAMessageAndNoScreen()
        Dim message As String = Nothing
        ' With no argument, the only step reads and closes the message box; Run fails if no box
        ' appears.
        Ui.Run(Sub() ScreenConstants.Main(New String() {}),
               Sub() message = Ui.Message())
        Assert.Contains("画面ＩＤ", message)
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub Main_WithAnUnknownId_OpensNoScreen()
        ' Called directly, outside Ui.Run: an unknown id shows nothing modal, so Main returns at
        ' once, yet still stores the id.
        ScreenConstants.Main({"0030"})
        Assert.Equal("0030", NSACOMGAM.g_strGamenID)
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub Screen0000_OpensEachPartAndEnds()
        Dim closing As Boolean = False
        Ui.Run(Sub() ScreenConstants.Main({"0000"}),
               Sub() Ui.Screen(Of NSAA1AG00)().cmdKihon.PerformClick(),
               Sub() Ui.Screen(Of OfficeChangeBasicInfoForm)().cmdEnd.PerformClick(),
               Sub() Ui.Screen(Of NSAA1AG00)().cmdService.PerformClick(),
               Sub() Ui.Screen(Of DataEntryForm)().cmdEnd.PerformClick(),
               Sub()
                   ' Both sub-screens have closed, leaving only the menu.
                   Assert.Equal(1, Application.OpenForms.Count)
                   Dim menu As NSAA1AG00 = Ui.Screen(Of NSAA1AG00)()
                   ' Attached before the click, since the click closes the menu and ends Main.
                   AddHandler menu.FormClosing, Sub() closing = True
                   menu.cmdEnd.PerformClick()
               End Sub)
        Assert.True(closing)
    End Sub

    <Fact>
    Public Sub End_ClosesTheScreen()
        Dim closed As Boolean = False
        Dim disposedWhenMainReturns As Boolean = False
        Dim screen As DataEntryForm = Nothing
        Ui.Run(Sub()
                   ScreenConstants.Main({"0020"})
                   ' Ui disposes shown forms only after start returns, so true here means Main
                   ' itself disposed the screen.
                   disposedWhenMainReturns = screen.IsDisposed
               End Sub,
               Sub()
                   ' Kept so the start action, on the same thread, can inspect it after Main
                   ' returns.
                   screen = Ui.Screen(Of DataEntryForm)()
                   AddHandler screen.FormClosing, Sub() closed = True
                   screen.cmdEnd.PerformClick()
               End Sub)
        Assert.True(closed)
        Assert.True(disposedWhenMainReturns)
    End Sub

End Class
