''' <summary>
''' Holds the executable name and three screen IDs, and the entry point that shows one of three
''' forms. It also holds the per-screen check hooks: the input checks, the required-field selector,
''' and the related-date check called by shared code outside this module.
''' </summary>
Module ScreenConstants

#Region "CS用変数群"


    '画面ＥＸＥ名 
    Public g_strGamenExe As String = "NSAA1A"
    '画面ＩＤ（ヘルパークラスにも設定が必要）
    Public g_strGamenID_0 As String = "0000"
    Public g_strGamenID_1 As String = "0010"
    ''' <summary>
    ''' Screen ID 2 selects DataEntryForm in Main and is also the ID passed by that form's help
    ''' buttons.
    ''' </summary>
    Public g_strGamenID_2 As String = "0020"

#End Region


#Region "Main"
    <STAThread>
    Public Sub Main(ByVal CmdArgs() As String)

        Dim intRet As Integer
        Dim strRet As String = ""
        Dim blnReturn As Boolean


        ''初期処理

        blnReturn = gNSA_Main_Proc(CmdArgs, intRet, strRet)

        ' The three IDs differ, so at most one form is shown. If g_strGamenID matches none of
        ' them, Main returns without showing a form.
        If g_strGamenID = g_strGamenID_0 Then
            NSAA1AG00.ShowDialog()
            NSAA1AG00.Dispose()
        End If
        If g_strGamenID = g_strGamenID_1 Then
            OfficeChangeBasicInfoForm.ShowDialog()
            OfficeChangeBasicInfoForm.Dispose()
        End If
        If g_strGamenID = g_strGamenID_2 Then
            DataEntryForm.ShowDialog()
            DataEntryForm.Dispose()
        End If
    End Sub
#End Region

#Region "入力検査(個別)"
    Public Function NSA_Own_Input_TextBox_Check(ByVal txtText As System.Windows.Forms.TextBox, ByVal intIndex As Integer) As Boolean
        ' Each input check returns True whatever it receives, so these hooks reject nothing.
        Return True
    End Function

    Public Function NSA_Own_Input_ComboBox_Check(ByVal cmbCombo As System.Windows.Forms.ComboBox, ByVal intIndex As Integer) As Boolean
        Return True
    End Function

    Public Function NSA_Own_Input_GcDate_Check(ByVal gcdDate As Object, ByVal intIndex As Integer) As Boolean
        Return True
    End Function

    Public Function NSA_Own_Input_GcMask_Check(ByVal gcmMask As Object, ByVal intIndex As Integer) As Boolean
        Return True
    End Function

    Public Function NSA_Own_Input_GcNumber_Check(ByVal gcmNumber As Object, ByVal intIndex As Integer) As Boolean
        Return True
    End Function

#End Region

#Region "必須制御(個別)"
    Public Function NSA_Own_Essential_Select(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, ByRef strEssenSeq As String) As Boolean

        ' Late-bound access: ctlGamen must have a cmbIdouKBN member, or a runtime error occurs.
        ' Only the first character is used, so "2…" gives "2".
        Select Case Mid(ctlGamen.cmbIdouKBN.text, 1, 1)
            Case "1"
                strEssenSeq = "1"
            Case "2"
                strEssenSeq = "2"
            Case "3"
                strEssenSeq = "3"
            Case Else
                ' Empty text or any other first character falls back to "1".
                strEssenSeq = "1"
        End Select


        Return True
    End Function
#End Region

#Region "関連項目チェック(個別)"
    Public Function NSA_Own_Kanren_Check(ByVal ctlGamen As Object, ByVal strGamenEXE As String, ByVal strGamenID As String, ByRef strChkYMD As String) As Long

        Dim strDateWK As String

        Select Case strGamenID
            Case g_strGamenID_1, g_strGamenID_2

                ' Searches all nested controls. If none is named gcdIdouYMD, indexing the empty
                ' result throws.
                strDateWK = ctlGamen.Controls.Find("gcdIdouYMD", True)(0).text
                strDateWK = Mid(strDateWK, 1, 9) + "01日"
                ' Keeps the first nine characters and appends "01日" for the month's first day.
                ' CDate throws if the result cannot be parsed.
                strChkYMD = Format(CDate(strDateWK), "yyyyMMdd")

                Return 1

            Case Else

                Return 0

        End Select
    End Function
#End Region
End Module
