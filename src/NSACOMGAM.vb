' Runs every data-entry screen from its own settings file. gNSA_Gamen_Load reads that file into a
' list of input items and keeps the list per form in g_GamenItems; the shown, exec and clear
' handlers look the list up, so Load must run first, and Closed removes it. The order of the list
' decides which item gets the focus, the order of the checks and the order of the columns in the
' saved record. On exec, each item must pass the shared check for its kind of control and then the
' screen's own NSA_Own_* check. After that come the required-item check and the related-item
' check, and only then is one tab-separated record appended to the data file. The lost-focus
' handlers convert character width and format as the user leaves a field.
Imports System.IO
Imports System.Text
Imports GrapeCity.Win.Editors

''' <summary>
''' The shared screen module. Every screen hands its load, show, exec, clear, end, close, help and
''' lost-focus events here. A screen is named &lt;exe&gt;_&lt;screen ID&gt;; its settings, help files and
''' data file lie in Settings, Help and Data beside the program's assembly.
''' </summary>
Module NSACOMGAM

    '起動時に指定された画面ＩＤ
    Public g_strGamenID As String = ""

    ''' <summary>One input item of a screen, as its settings file lists it.</summary>
    Private Class GamenItem
        Public Control As Control
        Public ItemName As String
        ''' <summary>
        ''' Third settings column. The item is required when this text contains the key that
        ''' NSA_Own_Essential_Select leaves in strEssenSeq; it is a substring match, so "13" with
        ''' key "3" is required.
        ''' </summary>
        Public EssenSeqs As String
        ''' <summary>
        ''' Fourth column split at commas, such as {"1:新規","2:変更","3:終了"}; it is empty when the
        ''' column is empty, and only a non-empty list makes the item be handled as a combo.
        ''' </summary>
        Public Codes As String()
    End Class

    'Load で読んだ画面ごとの入力項目
    Private ReadOnly g_GamenItems As New Dictionary(Of Form, List(Of GamenItem))

    Private Function GamenPath(ByVal strFolder As String, ByVal strGamenEXE As String, ByVal strGamenID As String, ByVal strFile As String) As String
        ' For example, ("Settings", "NSAA1A", "0099", ".txt") gives Settings\NSAA1A_0099.txt under
        ' the program's base folder.
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strFolder, strGamenEXE & "_" & strGamenID & strFile)
    End Function

#Region "起動"
    Public Function gNSA_Main_Proc(ByVal CmdArgs() As String, ByRef intRet As Integer, ByRef strRet As String) As Boolean
        ' Only the first argument is used; with none, the caller gets intRet 1, the message and
        ' False, after the message is shown.
        If CmdArgs Is Nothing OrElse CmdArgs.Length = 0 Then
            intRet = 1
            strRet = "画面ＩＤを指定して起動してください。"
            MessageBox.Show(strRet, g_strGamenExe, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        g_strGamenID = CmdArgs(0)
        intRet = 0
        strRet = ""
        Return True
    End Function
#End Region

#Region "画面ロード・終了"
    Public Sub gNSA_Gamen_Load(ByVal ctlGamen As Form, ByVal strGamenEXE As String, ByVal strGamenID As String)
        Dim strPath As String = GamenPath("Settings", strGamenEXE, strGamenID, ".txt")
        Dim items As New List(Of GamenItem)
        ' Registered before the file check, so a screen without settings still has an empty list
        ' that the later handlers can find.
        g_GamenItems(ctlGamen) = items
        If Not File.Exists(strPath) Then
            MessageBox.Show("画面設定ファイルがありません。" & vbCrLf & strPath, ctlGamen.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Each nonblank line must have at least four tab-separated columns, and its first column
        ' must name a control somewhere in the form (Find searches nested containers and the first
        ' match is taken).
        For Each strLine As String In File.ReadAllLines(strPath, Encoding.UTF8)
            If strLine.Trim() = "" Then Continue For
            Dim strCols() As String = strLine.Split(ControlChars.Tab)
            Dim item As New GamenItem With {
                .Control = ctlGamen.Controls.Find(strCols(0), True)(0),
                .ItemName = strCols(1),
                .EssenSeqs = strCols(2),
                .Codes = If(strCols(3) = "", New String() {}, strCols(3).Split(","c))}
            items.Add(item)
            If item.Codes.Length > 0 Then
                ' Its design-time items are replaced with the full "code:label" strings.
                Dim cmbCombo As ComboBox = CType(item.Control, ComboBox)
                cmbCombo.Items.Clear()
                cmbCombo.Items.AddRange(item.Codes)
            End If
        Next
    End Sub

    Public Sub gNSA_GamenLoad_Shown(ByVal ctlGamen As Form, ByVal strGamenEXE As String, ByVal strGamenID As String)
        Dim items As List(Of GamenItem) = g_GamenItems(ctlGamen)
        ' With no items nothing gets the focus.
        If items.Count > 0 Then SetFocus(items(0).Control)
    End Sub

    Public Sub gNSA_GamenEnd_Click(ByVal ctlGamen As Form, ByVal strGamenEXE As String, ByVal strGamenID As String)
        ctlGamen.Close()
    End Sub

    Public Sub gNSA_GamenClosed_Proc(ByVal ctlGamen As Form, ByVal strGamenEXE As String, ByVal strGamenID As String)
        g_GamenItems.Remove(ctlGamen)
    End Sub

    ''' <summary>Shows the tab page that holds the control, then puts the focus on it.</summary>
    Private Sub SetFocus(ByVal ctlItem As Control)
        Dim ctlParent As Control = ctlItem.Parent
        ' Selects the page in every enclosing TabControl, nested ones too, so the control is on a
        ' shown page when Focus is called.
        Do While ctlParent IsNot Nothing
            If TypeOf ctlParent Is TabPage AndAlso TypeOf ctlParent.Parent Is TabControl Then
                CType(ctlParent.Parent, TabControl).SelectedTab = CType(ctlParent, TabPage)
            End If
            ctlParent = ctlParent.Parent
        Loop
        ctlItem.Focus()
    End Sub
#End Region

#Region "フォーカス喪失時の整形"
    Public Sub gNSA_TextBox_LostFocus(ByVal txtText As TextBox)
        Dim strText As String = txtText.Text
        Select Case txtText.ImeMode
            Case ImeMode.KatakanaHalf
                strText = StrConv(StrConv(strText, VbStrConv.Katakana), VbStrConv.Narrow)
            Case ImeMode.Disable, ImeMode.Off
                strText = StrConv(strText, VbStrConv.Narrow)
            Case ImeMode.Hiragana
                strText = StrConv(strText, VbStrConv.Wide)
        End Select
        ' Trimming comes after the conversion, so a half space that Hiragana mode widened is still
        ' removed; leading and inner spaces stay.
        txtText.Text = strText.TrimEnd(" "c, "　"c)
    End Sub

    Public Sub gNSA_ComboBox_LostFocus(ByVal cmbCombo As ComboBox)
        Dim strText As String = StrConv(cmbCombo.Text, VbStrConv.Narrow)
        cmbCombo.Text = strText
        For intIndex As Integer = 0 To cmbCombo.Items.Count - 1
            ' "３" is narrowed to "3" and picks "3:終了", whose code before the colon matches; text
            ' that matches no code stays as narrowed, and no item is picked.
            If ItemCode(CStr(cmbCombo.Items(intIndex))) = strText Then
                cmbCombo.SelectedIndex = intIndex
                Exit For
            End If
        Next
    End Sub

    Public Sub gNSA_GcMask_LostFocus(ByVal gcmMask As GcMask)
        gcmMask.Text = StrConv(gcmMask.Text, VbStrConv.Narrow)
    End Sub

    Public Sub gNSA_GcDate_LostFocus(ByVal gcdDate As GcDateTime)
        gcdDate.Text = StrConv(gcdDate.Text, VbStrConv.Narrow)
        ' Setting Value to itself makes the field show the value parsed from the narrowed text in
        ' its own format; when no value was parsed, the typed text stays.
        If gcdDate.Value.HasValue Then gcdDate.Value = gcdDate.Value
    End Sub

    Public Sub gNSA_GcNumber_LostFocus(ByVal gcnNumber As GcNumber)
        gcnNumber.Text = StrConv(gcnNumber.Text, VbStrConv.Narrow)
        If gcnNumber.Value.HasValue Then gcnNumber.Value = gcnNumber.Value
    End Sub

    Private Function ItemCode(ByVal strItem As String) As String
        ' "2:変更" gives "2"; a string without a colon comes back whole.
        Return strItem.Split(":"c)(0)
    End Function
#End Region

#Region "実行"
    Public Sub gNSA_GamenExec_Click(ByVal ctlGamen As Form, ByVal strGamenEXE As String, ByVal strGamenID As String)
        Dim items As List(Of GamenItem) = g_GamenItems(ctlGamen)

        '入力検査
        For intIndex As Integer = 0 To items.Count - 1
            If Not InputCheck(items(intIndex), intIndex) Then
                ShowFault(ctlGamen, items(intIndex), "の入力内容に誤りがあります。")
                Exit Sub
            End If
        Next

        '必須検査
        Dim strEssenSeq As String = ""
        ' The key is chosen by the screen's own code, so which items are required can change with
        ' what was entered, such as the change kind.
        NSA_Own_Essential_Select(ctlGamen, strGamenEXE, strGamenID, strEssenSeq)
        For Each item As GamenItem In items
            If item.EssenSeqs.Contains(strEssenSeq) AndAlso ItemValue(item) = "" Then
                ShowFault(ctlGamen, item, "は必須項目です。")
                Exit Sub
            End If
        Next

        '関連項目チェック
        Dim strChkYMD As String = ""
        ' A result of 0 leaves the record's first column empty; otherwise the first column is
        ' whatever NSA_Own_Kanren_Check left in strChkYMD.
        If NSA_Own_Kanren_Check(ctlGamen, strGamenEXE, strGamenID, strChkYMD) = 0 Then strChkYMD = ""

        ' One column for the date plus one per item, joined by tabs: a screen with 207 items
        ' writes 208 columns.
        Dim strRecord As New StringBuilder(strChkYMD)
        For Each item As GamenItem In items
            strRecord.Append(ControlChars.Tab).Append(ItemValue(item))
        Next
        Dim strPath As String = GamenPath("Data", strGamenEXE, strGamenID, ".txt")
        Directory.CreateDirectory(Path.GetDirectoryName(strPath))
        ' Appended as one CRLF-ended line in UTF-8 without a byte-order mark; the folder is
        ' created first so the save works when Data does not exist yet.
        File.AppendAllText(strPath, strRecord.ToString() & vbCrLf, New UTF8Encoding(False))
        MessageBox.Show("登録しました。", ctlGamen.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ShowFault(ByVal ctlGamen As Form, ByVal item As GamenItem, ByVal strMessage As String)
        MessageBox.Show(item.ItemName & strMessage, ctlGamen.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ' Brings up the tab page that holds the faulty item and puts the focus there.
        SetFocus(item.Control)
    End Sub

    ''' <summary>The shared check of an item by its kind, then the screen's own check.</summary>
    Private Function InputCheck(ByVal item As GamenItem, ByVal intIndex As Integer) As Boolean
        Dim ctlItem As Control = item.Control
        If TypeOf ctlItem Is GcDateTime Then
            ' AndAlso skips the screen's own check when the shared one fails. An empty date
            ' passes, and typed text that produced no Value fails.
            Return (ctlItem.Text = "" OrElse CType(ctlItem, GcDateTime).Value.HasValue) AndAlso NSA_Own_Input_GcDate_Check(ctlItem, intIndex)
        ElseIf TypeOf ctlItem Is GcNumber Then
            Dim gcnNumber As GcNumber = CType(ctlItem, GcNumber)
            ' An empty number passes; otherwise it must have parsed and lie between MinValue and
            ' MaxValue inclusive.
            Return (gcnNumber.Text = "" OrElse (gcnNumber.Value.HasValue AndAlso gcnNumber.Value >= gcnNumber.MinValue AndAlso gcnNumber.Value <= gcnNumber.MaxValue)) AndAlso NSA_Own_Input_GcNumber_Check(ctlItem, intIndex)
        ElseIf TypeOf ctlItem Is GcMask Then
            Return IsWidth(ctlItem.Text, True) AndAlso NSA_Own_Input_GcMask_Check(ctlItem, intIndex)
        ElseIf TypeOf ctlItem Is ComboBox Then
            ' The text must equal a whole entry such as "3:終了", which the lost-focus step puts
            ' there on a code match, so a bare "9" fails; a combo without codes accepts any text.
            Return (item.Codes.Length = 0 OrElse ctlItem.Text = "" OrElse Array.IndexOf(item.Codes, ctlItem.Text) >= 0) AndAlso NSA_Own_Input_ComboBox_Check(CType(ctlItem, ComboBox), intIndex)
        Else
            ' Any other kind of control is cast to TextBox, so the settings may list only date,
            ' number, mask, combo and text boxes.
            Dim txtText As TextBox = CType(ctlItem, TextBox)
            Select Case txtText.ImeMode
                ' Half-width modes need every character half-width, and Hiragana needs none; any
                ' other mode goes straight to the screen's check.
                Case ImeMode.KatakanaHalf, ImeMode.Disable, ImeMode.Off
                    If Not IsWidth(txtText.Text, True) Then Return False
                Case ImeMode.Hiragana
                    If Not IsWidth(txtText.Text, False) Then Return False
            End Select
            Return NSA_Own_Input_TextBox_Check(txtText, intIndex)
        End If
    End Function

    ''' <summary>True when every character is half-width (ASCII or half-width katakana), or with
    ''' blnHalf False, when none is.</summary>
    Private Function IsWidth(ByVal strText As String, ByVal blnHalf As Boolean) As Boolean
        For Each chr As Char In strText
            ' Half-width means U+0020 to U+007E or U+FF61 to U+FF9F. An empty string passes for
            ' either blnHalf; "03" is all half-width, and "電話" has no half-width character.
            Dim blnIsHalf As Boolean = (chr >= " "c AndAlso chr <= "~"c) OrElse (chr >= "｡"c AndAlso chr <= "ﾟ"c)
            If blnIsHalf <> blnHalf Then Return False
        Next
        Return True
    End Function

    ''' <summary>What the data file records of an item: a combo's code, a date as yyyyMMdd, else the text.</summary>
    Private Function ItemValue(ByVal item As GamenItem) As String
        If TypeOf item.Control Is GcDateTime Then
            Dim datValue As Date? = CType(item.Control, GcDateTime).Value
            ' 15 December 2024 is saved as "20241215", whatever era format the field shows.
            Return If(datValue.HasValue, datValue.Value.ToString("yyyyMMdd"), "")
        ElseIf TypeOf item.Control Is ComboBox AndAlso item.Codes.Length > 0 Then
            Return ItemCode(item.Control.Text)
        End If
        Return item.Control.Text
    End Function
#End Region

#Region "クリア・ヘルプ"
    Public Sub gNSA_GamenClear_Click(ByVal ctlGamen As Form, ByVal strGamenEXE As String, ByVal strGamenID As String)
        ClearInputs(ctlGamen)
        gNSA_GamenLoad_Shown(ctlGamen, strGamenEXE, strGamenID)
    End Sub

    Private Sub ClearInputs(ByVal ctlParent As Control)
        ' Walks the whole form, not just the listed items; any control that is not an input is
        ' treated as a container and searched. Date and number fields are tested before TextBox so
        ' that their Value is cleared.
        For Each ctlItem As Control In ctlParent.Controls
            If TypeOf ctlItem Is GcDateTime Then
                CType(ctlItem, GcDateTime).Value = Nothing
            ElseIf TypeOf ctlItem Is GcNumber Then
                CType(ctlItem, GcNumber).Value = Nothing
            ElseIf TypeOf ctlItem Is TextBox Then
                ctlItem.Text = ""
            ElseIf TypeOf ctlItem Is ComboBox Then
                CType(ctlItem, ComboBox).SelectedIndex = -1
                ctlItem.Text = ""
            Else
                ClearInputs(ctlItem)
            End If
        Next
    End Sub

    Public Sub gNSA_GamenHelp_Click(ByVal ctlGamen As Form, ByVal strGamenEXE As String, ByVal strGamenID As String, ByVal strHelpFile As String)
        ' For ("NSAA1A", "0020", "txtNothing.txt") this is Help\NSAA1A_0020\txtNothing.txt; the
        ' whole file is shown as the message text.
        Dim strPath As String = Path.Combine(GamenPath("Help", strGamenEXE, strGamenID, ""), strHelpFile)
        If File.Exists(strPath) Then
            MessageBox.Show(File.ReadAllText(strPath, Encoding.UTF8), ctlGamen.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("ヘルプファイルがありません。" & vbCrLf & strPath, ctlGamen.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
#End Region

End Module
