' Declares the controls of a data-entry form and routes its events to shared gNSA_ routines. Each
' gNSA_ call passes the form itself along with ScreenConstants.g_strGamenExe and
' ScreenConstants.g_strGamenID_2. WinForms raises Load, then Shown, then FormClosed, so those
' three routines run in that order over one form's life, while Exec, Clear, End and the help
' buttons run theirs on each click. Two menu items switch the caption bar between the
' minimize/maximize boxes and the help button.
Option Strict Off
Option Explicit On

Partial Friend Class DataEntryForm
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' These fields are declared WithEvents so that Handles clauses in this class can bind handlers
    ''' to their events.
    ''' </summary>
    Public WithEvents cmbEiyoKaizenUM As System.Windows.Forms.ComboBox
    Public WithEvents InformationLabel As System.Windows.Forms.Label
    Public WithEvents InformationCombo As System.Windows.Forms.ComboBox
    Public WithEvents txtKojinoTUM As System.Windows.Forms.TextBox
    Public WithEvents lblKojinoTUM As System.Windows.Forms.Label
    Public WithEvents txtSKosokuGUM As System.Windows.Forms.TextBox
    Public WithEvents KosokuLabel As System.Windows.Forms.Label
    Public WithEvents GyakutaiLabel As System.Windows.Forms.Label
    Public WithEvents GyakutaiCombo As System.Windows.Forms.ComboBox
    Public WithEvents lblCSKyotenTUM As System.Windows.Forms.Label
    Public WithEvents cmbCSKyotenTUM As System.Windows.Forms.ComboBox
    Public WithEvents lblIkoSienJS3UM As System.Windows.Forms.Label
    Public WithEvents cmbIkoSienJS3UM As System.Windows.Forms.ComboBox
    Public WithEvents ChukakuLabel As System.Windows.Forms.Label
    Public WithEvents ChukakuCombo As System.Windows.Forms.ComboBox
    Public WithEvents lblSienKoGUM As System.Windows.Forms.Label
    Public WithEvents cmbSienKoGUM As System.Windows.Forms.ComboBox
    Public WithEvents lblMokuKochiTUM As System.Windows.Forms.Label
    Public WithEvents cmbMokuKochiTUM As System.Windows.Forms.ComboBox
    Public WithEvents lblNyuyokuSienUM As System.Windows.Forms.Label
    Public WithEvents cmbNyuyokuSienUM As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each GrapeCity GcNumber editor here is declared together with a DropDownButton field and a
    ''' Label field.
    ''' </summary>
    Friend WithEvents JyoukinNumber As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents DropDownButton69 As GrapeCity.Win.Editors.DropDownButton
    Public WithEvents JyoukinLabel As System.Windows.Forms.Label
    Friend WithEvents gcnYakanKangoSU As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents DropDownButton68 As GrapeCity.Win.Editors.DropDownButton
    Public WithEvents lblYakanKangoSU As System.Windows.Forms.Label
    Friend WithEvents gcnCIkoSienGSU As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents DropDownButton67 As GrapeCity.Win.Editors.DropDownButton
    Public WithEvents lblCIkoSienGSU As System.Windows.Forms.Label
    Public WithEvents lblCIkoSienUM As System.Windows.Forms.Label
    Public WithEvents cmbCIkoSienUM As System.Windows.Forms.ComboBox
    Public WithEvents lblTokuJKSKBN As System.Windows.Forms.Label
    Public WithEvents TokuCombo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These help buttons are declared here, but no handler for them appears in this class.
    ''' </summary>
    Public WithEvents cmdKojinoTUMHelp As System.Windows.Forms.Button
    Public WithEvents cmdSKosokuGUMHelp As System.Windows.Forms.Button
    Public WithEvents JinHaiHelpButton As System.Windows.Forms.Button
    Public WithEvents JyoukinHelpButton As System.Windows.Forms.Button
    Public WithEvents cmdYakanKangoSUHelp As System.Windows.Forms.Button
    Public WithEvents FksKaiKs5HelpButton As System.Windows.Forms.Button
    Public WithEvents FksKaiKsHelpButton As System.Windows.Forms.Button
    Public WithEvents Label271 As System.Windows.Forms.Label
    Public WithEvents FksKaiKs5Combo As System.Windows.Forms.ComboBox
    Public WithEvents Label258 As System.Windows.Forms.Label
    Public WithEvents FksKaiKsCombo As System.Windows.Forms.ComboBox
#End Region

#Region "イベント定義"
    ''' <summary>
    ''' Restores the minimize and maximize boxes and hides the caption help button, which undoes the
    ''' help menu item below.
    ''' </summary>
    Private Sub mnuOptNormalMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles mnuOptNormalMenuItem.Click
        Me.MinimizeBox = True
        Me.MaximizeBox = True
        Me.HelpButton = False
    End Sub

    ''' <summary>
    ''' WinForms draws the caption help button only when MinimizeBox and MaximizeBox are both False,
    ''' so both must be turned off for HelpButton = True to have any visible effect.
    ''' </summary>
    Private Sub mnuOptHelpMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles mnuOptHelpMenuItem.Click
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.HelpButton = True
    End Sub

    ''' <summary>
    ''' The Handles MyBase.Load clause binds this handler whatever its name is, so the name does not
    ''' need to match the class.
    ''' </summary>
    Private Sub NSAA1AG02_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This centres the form on the primary screen, not on the screen the form opens on. The
        ' division gives a Double, and Option Strict Off lets it convert implicitly to Integer
        ' with banker's rounding. For example, a width of 1921 minus 1000 gives 921, and 921 / 2 =
        ' 460.5, which becomes 460.
        Me.Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2

        ' This runs after the position is set, so the routine receives an already centred form.
        gNSA_Gamen_Load(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2)
    End Sub


    ''' <summary>
    ''' Shown is raised after Load, the first time the form becomes visible.
    ''' </summary>
    Private Sub NSAA1AG02_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        gNSA_GamenLoad_Shown(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2)

    End Sub


    ''' <summary>
    ''' FormClosed is raised after the form has closed, so the routine cannot cancel the close.
    ''' </summary>
    Private Sub NSAA1AG02_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        gNSA_GamenClosed_Proc(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2)

    End Sub


    ''' <summary>
    ''' Each of the three command buttons passes the same form and constants to its own gNSA_
    ''' routine.
    ''' </summary>
    Private Sub cmdExec_Click(sender As System.Object, e As System.EventArgs) Handles cmdExec.Click
        gNSA_GamenExec_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2)
    End Sub

    Private Sub cmdClear_Click(sender As System.Object, e As System.EventArgs) Handles cmdClear.Click

        gNSA_GamenClear_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2)

    End Sub

    Private Sub cmdEnd_Click(sender As System.Object, e As System.EventArgs) Handles cmdEnd.Click

        gNSA_GamenEnd_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2)

    End Sub

    ''' <summary>
    ''' Help handlers differ only in the text file name passed as the fourth argument.
    ''' </summary>
    Private Sub cmdShisetuKBNHelp_Click(sender As System.Object, e As System.EventArgs) Handles cmdShisetuKBNHelp.Click

        gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtShisetuKBN.txt")

    End Sub
    Private Sub cmdHaitiKBNHelp_Click(sender As System.Object, e As System.EventArgs) Handles cmdHaitiKBNHelp.Click

        gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtHaitiKBN.txt")

    End Sub
    ''' <summary>
    ''' The handler name says cmdTeiinKBNHelp but it is wired to TeiinKbnHelpButton; renaming either
    ''' one requires updating the Handles clause.
    ''' </summary>
    Private Sub cmdTeiinKBNHelp_Click(sender As System.Object, e As System.EventArgs) Handles TeiinKbnHelpButton.Click

        gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtTeiinKBN.txt")

    End Sub
    Private Sub cmdDaikiboUMHelp_Click(sender As System.Object, e As System.EventArgs) Handles cmdDaikiboUMHelp.Click

        gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtDaikiboUM.txt")

    End Sub
    Private Sub cmdTakiTeiinKBNHelp_Click(sender As System.Object, e As System.EventArgs) Handles cmdTakiTeiinKBNHelp.Click

        gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtTakiTeiinKBN.txt")

    End Sub
    Private Sub cmdSougeiUMHelp_Click(sender As System.Object, e As System.EventArgs) Handles cmdSougeiUMHelp.Click

        gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtSougeiUM.txt")

    End Sub
    ''' <summary>
    ''' The same applies here, where the handler is bound to MokuUmHelpButton.
    ''' </summary>
    Private Sub cmdMokuUMHelp_Click(sender As System.Object, e As System.EventArgs) Handles MokuUmHelpButton.Click

        gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtMokuUM.txt")

    End Sub
    ''' <summary>
    ''' Passes "txtFSSHUM.txt", following the same pattern as the help handlers above.
    ''' </summary>
    Private Sub cmdFSSHUMHelp_Click(sender As System.Object, e As System.EventArgs) Handles cmdFSSHUMHelp.Click

        gNSA_GamenHelp_Click(Me, ScreenConstants.g_strGamenExe, ScreenConstants.g_strGamenID_2, "txtFSSHUM.txt")

    End Sub

#End Region


End Class
