Partial Friend Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.TkumBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TkumBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TkumBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TkumBox.Location = New System.Drawing.Point(251, 223)
        Me.TkumBox.Name = "cmbTKUM"
        Me.TkumBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TkumBox.Size = New System.Drawing.Size(158, 21)
        Me.TkumBox.TabIndex = 113
        '
        'TkumLabel
        '
        Me.TkumLabel.AutoSize = True
        Me.TkumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.TkumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TkumLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TkumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TkumLabel.Location = New System.Drawing.Point(44, 227)
        Me.TkumLabel.Name = "lblTKUM"
        Me.TkumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TkumLabel.Size = New System.Drawing.Size(119, 13)
        Me.TkumLabel.TabIndex = 270
        Me.TkumLabel.Text = "単独型加算の有無"
        '
        'cmbMKTSHKUM
        '
        Me.cmbMKTSHKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbMKTSHKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbMKTSHKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbMKTSHKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbMKTSHKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbMKTSHKUM.Location = New System.Drawing.Point(728, 190)
        Me.cmbMKTSHKUM.Name = "cmbMKTSHKUM"
        Me.cmbMKTSHKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbMKTSHKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbMKTSHKUM.TabIndex = 112
        '
        'lblMKTSHKUM
        '
        Me.lblMKTSHKUM.AutoSize = True
        Me.lblMKTSHKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblMKTSHKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMKTSHKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKTSHKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMKTSHKUM.Location = New System.Drawing.Point(530, 187)
        Me.lblMKTSHKUM.Name = "lblMKTSHKUM"
        Me.lblMKTSHKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMKTSHKUM.Size = New System.Drawing.Size(168, 26)
        Me.lblMKTSHKUM.TabIndex = 268
        Me.lblMKTSHKUM.Text = "目標工賃達成指導員配置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無 "
        '
        'cmbSSKKSKUM
        '
        Me.cmbSSKKSKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSKKSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSKKSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSKKSKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSKKSKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSKKSKUM.Location = New System.Drawing.Point(251, 189)
        Me.cmbSSKKSKUM.Name = "cmbSSKKSKUM"
        Me.cmbSSKKSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSKKSKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSSKKSKUM.TabIndex = 111
        '
        'lblSSKKSKUM
        '
        Me.lblSSKKSKUM.AutoSize = True
        Me.lblSSKKSKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSKKSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSKKSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSKKSKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSKKSKUM.Location = New System.Drawing.Point(44, 187)
        Me.lblSSKKSKUM.Name = "lblSSKKSKUM"
        Me.lblSSKKSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSKKSKUM.Size = New System.Drawing.Size(168, 26)
        Me.lblSSKKSKUM.TabIndex = 266
        Me.lblSSKKSKUM.Text = "就労支援関係研修修了" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無 "
        '
        'cmbSISTKUM
        '
        Me.cmbSISTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSISTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSISTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSISTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSISTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSISTKUM.Location = New System.Drawing.Point(251, 156)
        Me.cmbSISTKUM.Name = "cmbSISTKUM"
        Me.cmbSISTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSISTKUM.Size = New System.Drawing.Size(316, 21)
        Me.cmbSISTKUM.TabIndex = 110
        '
        'lblSISTKUM
        '
        Me.lblSISTKUM.AutoSize = True
        Me.lblSISTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSISTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSISTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSISTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSISTKUM.Location = New System.Drawing.Point(44, 152)
        Me.lblSISTKUM.Name = "lblSISTKUM"
        Me.lblSISTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSISTKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSISTKUM.TabIndex = 264
        Me.lblSISTKUM.Text = "就労移行支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              加算区分"
        '
        'cmbTSSKUM
        '
        Me.cmbTSSKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTSSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTSSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTSSKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTSSKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTSSKUM.Location = New System.Drawing.Point(728, 123)
        Me.cmbTSSKUM.Name = "cmbTSSKUM"
        Me.cmbTSSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTSSKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbTSSKUM.TabIndex = 109
        '
        'lblTSSKUM
        '
        Me.lblTSSKUM.AutoSize = True
        Me.lblTSSKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTSSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTSSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTSSKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTSSKUM.Location = New System.Drawing.Point(530, 122)
        Me.lblTSSKUM.Name = "lblTSSKUM"
        Me.lblTSSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTSSKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblTSSKUM.TabIndex = 262
        Me.lblTSSKUM.Text = "通勤者生活支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'cmbSSTJKUM
        '
        Me.cmbSSTJKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSTJKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSTJKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSTJKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSTJKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSTJKUM.Location = New System.Drawing.Point(251, 91)
        Me.cmbSSTJKUM.Name = "cmbSSTJKUM"
        Me.cmbSSTJKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSTJKUM.Size = New System.Drawing.Size(429, 21)
        Me.cmbSSTJKUM.TabIndex = 107
        '
        'lblSSTJKUM
        '
        Me.lblSSTJKUM.AutoSize = True
        Me.lblSSTJKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSTJKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSTJKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSTJKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSTJKUM.Location = New System.Drawing.Point(44, 89)
        Me.lblSSTJKUM.Name = "lblSSTJKUM"
        Me.lblSSTJKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSTJKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSSTJKUM.TabIndex = 260
        Me.lblSSTJKUM.Text = "相談支援機能強化型" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            体制の有無"
        '
        'RTKComboBox
        '
        Me.RTKComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.RTKComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.RTKComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RTKComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RTKComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.RTKComboBox.Location = New System.Drawing.Point(251, 23)
        Me.RTKComboBox.Name = "cmbRTKUM"
        Me.RTKComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RTKComboBox.Size = New System.Drawing.Size(157, 21)
        Me.RTKComboBox.TabIndex = 101
        '
        'HKRKComboBox
        '
        Me.HKRKComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.HKRKComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.HKRKComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HKRKComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HKRKComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.HKRKComboBox.Location = New System.Drawing.Point(251, 56)
        Me.HKRKComboBox.Name = "cmbHKRKUM"
        Me.HKRKComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HKRKComboBox.Size = New System.Drawing.Size(157, 21)
        Me.HKRKComboBox.TabIndex = 104
        '
        'lblFSSHUM
        '
        Me.lblFSSHUM.AutoSize = True
        Me.lblFSSHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblFSSHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFSSHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFSSHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFSSHUM.Location = New System.Drawing.Point(530, 24)
        Me.lblFSSHUM.Name = "lblFSSHUM"
        Me.lblFSSHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFSSHUM.Size = New System.Drawing.Size(161, 26)
        Me.lblFSSHUM.TabIndex = 258
        Me.lblFSSHUM.Text = "福祉専門職員配置等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'RTKLabel
        '
        Me.RTKLabel.AutoSize = True
        Me.RTKLabel.BackColor = System.Drawing.SystemColors.Control
        Me.RTKLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RTKLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RTKLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RTKLabel.Location = New System.Drawing.Point(44, 22)
        Me.RTKLabel.Name = "lblRTKUM"
        Me.RTKLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RTKLabel.Size = New System.Drawing.Size(161, 26)
        Me.RTKLabel.TabIndex = 256
        Me.RTKLabel.Text = "リハビリテーション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'HKRKLabel
        '
        Me.HKRKLabel.AutoSize = True
        Me.HKRKLabel.BackColor = System.Drawing.SystemColors.Control
        Me.HKRKLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HKRKLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HKRKLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HKRKLabel.Location = New System.Drawing.Point(44, 53)
        Me.HKRKLabel.Name = "lblHKRKUM"
        Me.HKRKLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HKRKLabel.Size = New System.Drawing.Size(161, 26)
        Me.HKRKLabel.TabIndex = 255
        Me.HKRKLabel.Text = "地域生活移行個別支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        特別加算の有無"
        '
        'SKKComboBox
        '
        Me.SKKComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.SKKComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.SKKComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SKKComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SKKComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SKKComboBox.Location = New System.Drawing.Point(251, 123)
        Me.SKKComboBox.Name = "cmbSKKUM"
        Me.SKKComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SKKComboBox.Size = New System.Drawing.Size(157, 21)
        Me.SKKComboBox.TabIndex = 108
        '
        'SKKLabel
        '
        Me.SKKLabel.AutoSize = True
        Me.SKKLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SKKLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SKKLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SKKLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SKKLabel.Location = New System.Drawing.Point(44, 126)
        Me.SKKLabel.Name = "lblSKKUM"
        Me.SKKLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SKKLabel.Size = New System.Drawing.Size(147, 13)
        Me.SKKLabel.TabIndex = 219
        Me.SKKLabel.Text = "指導員加配加算の有無"
        '
        'TJKKBNComboBox
        '
        Me.TJKKBNComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.TJKKBNComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.TJKKBNComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TJKKBNComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TJKKBNComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TJKKBNComboBox.Location = New System.Drawing.Point(728, 56)
        Me.TJKKBNComboBox.Name = "cmbTJKKBN"
        Me.TJKKBNComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TJKKBNComboBox.Size = New System.Drawing.Size(157, 21)
        Me.TJKKBNComboBox.TabIndex = 106
        '
        'TJKKBNLabel
        '
        Me.TJKKBNLabel.AutoSize = True
        Me.TJKKBNLabel.BackColor = System.Drawing.SystemColors.Control
        Me.TJKKBNLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TJKKBNLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TJKKBNLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TJKKBNLabel.Location = New System.Drawing.Point(530, 59)
        Me.TJKKBNLabel.Name = "lblTJKKBN"
        Me.TJKKBNLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TJKKBNLabel.Size = New System.Drawing.Size(133, 13)
        Me.TJKKBNLabel.TabIndex = 185
        Me.TJKKBNLabel.Text = "特定事業所加算区分"
        '
        'txtFSSHUM
        '
        Me.txtFSSHUM.AcceptsReturn = True
        Me.txtFSSHUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtFSSHUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFSSHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFSSHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFSSHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFSSHUM.Location = New System.Drawing.Point(728, 30)
        Me.txtFSSHUM.MaxLength = 2
        Me.txtFSSHUM.Name = "txtFSSHUM"
        Me.txtFSSHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFSSHUM.Size = New System.Drawing.Size(157, 20)
        Me.txtFSSHUM.TabIndex = 103
        '
        '_tabView_TabPage4
        '
        Me._tabView_TabPage4.BackColor = System.Drawing.Color.Transparent
        Me._tabView_TabPage4.Controls.Add(Me.KaiJoKpaKbnTextBox)
        Me._tabView_TabPage4.Controls.Add(Me.KaiJoKpaKbnHelpButton)
        Me._tabView_TabPage4.Controls.Add(Me.cmdTakiTeiinKBNHelp)
        Me._tabView_TabPage4.Controls.Add(Me.lblSyokiboGCUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblSinriSKHUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbSyokiboGCUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbSinriSKHUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblSFShisetuSUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblJChitekiSUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbSFShisetuSUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbJChitekiSUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblShokuSidoTUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblYKSienUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbShokuSidoTUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbYKSienUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblSuroTJisekiKB)
        Me._tabView_TabPage4.Controls.Add(Me.EYhaiciUmLabel)
        Me._tabView_TabPage4.Controls.Add(Me.cmbSuroTJisekiKB)
        Me._tabView_TabPage4.Controls.Add(Me.EYhaiciUmComboBox)
        Me._tabView_TabPage4.Controls.Add(Me.lblKinkyuTNTUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbKinkyuTNTUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbShoguTKUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblShoguTKUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblMinasiUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbMinasiUM)
        Me._tabView_TabPage4.Controls.Add(Me.txtSiteiSNo)
        Me._tabView_TabPage4.Controls.Add(Me.lblSiteiSNo)
        Me._tabView_TabPage4.Controls.Add(Me.gcnIkoHoTaniSU)
        Me._tabView_TabPage4.Controls.Add(Me.txtTakiTeiinKBN)
        Me._tabView_TabPage4.Controls.Add(Me.lblIkoUneiＪUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbIkoUneiJUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblIkoHosyoTaniSU)
        Me._tabView_TabPage4.Controls.Add(Me.cmbKaiJoseiKUM)
        Me._tabView_TabPage4.Controls.Add(Me.cmbSyutaruSVSCd)
        Me._tabView_TabPage4.Controls.Add(Me.lblSyutaruSVSCd)
        Me._tabView_TabPage4.Controls.Add(Me.lblKaiJoseiKUM)
        Me._tabView_TabPage4.Controls.Add(Me.lblKaiJoseiKPaKBN)
        Me._tabView_TabPage4.Controls.Add(Me.lblTakiTeiinKBN)
        Me._tabView_TabPage4.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage4.Name = "_tabView_TabPage4"
        Me._tabView_TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage4.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage4.TabIndex = 4
        Me._tabView_TabPage4.Text = "提示事項(4)"
        Me._tabView_TabPage4.UseVisualStyleBackColor = True
        '
        'KaiJoKpaKbnTextBox
        '
        Me.KaiJoKpaKbnTextBox.AcceptsReturn = True
        Me.KaiJoKpaKbnTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.KaiJoKpaKbnTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KaiJoKpaKbnTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaiJoKpaKbnTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KaiJoKpaKbnTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KaiJoKpaKbnTextBox.Location = New System.Drawing.Point(207, 61)
        Me.KaiJoKpaKbnTextBox.MaxLength = 10
        Me.KaiJoKpaKbnTextBox.Name = "txtKaiJoKPaKBN"
        Me.KaiJoKpaKbnTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KaiJoKpaKbnTextBox.Size = New System.Drawing.Size(157, 20)
        Me.KaiJoKpaKbnTextBox.TabIndex = 134
        '
        'KaiJoKpaKbnHelpButton
        '
        Me.KaiJoKpaKbnHelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.KaiJoKpaKbnHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.KaiJoKpaKbnHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KaiJoKpaKbnHelpButton.Location = New System.Drawing.Point(170, 60)
        Me.KaiJoKpaKbnHelpButton.Name = "cmdKaiJoKPaKBNHelp"
        Me.KaiJoKpaKbnHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KaiJoKpaKbnHelpButton.Size = New System.Drawing.Size(32, 20)
        Me.KaiJoKpaKbnHelpButton.TabIndex = 133
        Me.KaiJoKpaKbnHelpButton.Text = "？"
        Me.KaiJoKpaKbnHelpButton.UseVisualStyleBackColor = False
        '
        'cmdTakiTeiinKBNHelp
        '
        Me.cmdTakiTeiinKBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTakiTeiinKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTakiTeiinKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTakiTeiinKBNHelp.Location = New System.Drawing.Point(687, 60)
        Me.cmdTakiTeiinKBNHelp.Name = "cmdTakiTeiinKBNHelp"
        Me.cmdTakiTeiinKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTakiTeiinKBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdTakiTeiinKBNHelp.TabIndex = 135
        Me.cmdTakiTeiinKBNHelp.Text = "？"
        Me.cmdTakiTeiinKBNHelp.UseVisualStyleBackColor = False
        '
        'lblSyokiboGCUM
        '
        Me.lblSyokiboGCUM.AutoSize = True
        Me.lblSyokiboGCUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyokiboGCUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSyokiboGCUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokiboGCUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSyokiboGCUM.Location = New System.Drawing.Point(7, 390)
        Me.lblSyokiboGCUM.Name = "lblSyokiboGCUM"
        Me.lblSyokiboGCUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyokiboGCUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSyokiboGCUM.TabIndex = 344
        Me.lblSyokiboGCUM.Text = "小規模グループケア" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　加算の有無"
        '
        'lblSinriSKHUM
        '
        Me.lblSinriSKHUM.AutoSize = True
        Me.lblSinriSKHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSinriSKHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSinriSKHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSinriSKHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSinriSKHUM.Location = New System.Drawing.Point(7, 350)
        Me.lblSinriSKHUM.Name = "lblSinriSKHUM"
        Me.lblSinriSKHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSinriSKHUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSinriSKHUM.TabIndex = 343
        Me.lblSinriSKHUM.Text = "心理担当職員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        配置加算の有無"
        '
        'cmbSyokiboGCUM
        '
        Me.cmbSyokiboGCUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyokiboGCUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyokiboGCUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyokiboGCUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyokiboGCUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyokiboGCUM.Location = New System.Drawing.Point(207, 394)
        Me.cmbSyokiboGCUM.Name = "cmbSyokiboGCUM"
        Me.cmbSyokiboGCUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyokiboGCUM.Size = New System.Drawing.Size(227, 21)
        Me.cmbSyokiboGCUM.TabIndex = 150
        '
        'cmbSinriSKHUM
        '
        Me.cmbSinriSKHUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSinriSKHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSinriSKHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSinriSKHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSinriSKHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSinriSKHUM.Location = New System.Drawing.Point(205, 352)
        Me.cmbSinriSKHUM.Name = "cmbSinriSKHUM"
        Me.cmbSinriSKHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSinriSKHUM.Size = New System.Drawing.Size(287, 21)
        Me.cmbSinriSKHUM.TabIndex = 149
        '
        'lblSFShisetuSUM
        '
        Me.lblSFShisetuSUM.AutoSize = True
        Me.lblSFShisetuSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSFShisetuSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSFShisetuSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSFShisetuSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSFShisetuSUM.Location = New System.Drawing.Point(7, 306)
        Me.lblSFShisetuSUM.Name = "lblSFShisetuSUM"
        Me.lblSFShisetuSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSFShisetuSUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSFShisetuSUM.TabIndex = 341
        Me.lblSFShisetuSUM.Text = "肢体不自由児施設" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　重度病棟設置の有無"
        '
        'lblJChitekiSUM
        '
        Me.lblJChitekiSUM.AutoSize = True
        Me.lblJChitekiSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJChitekiSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJChitekiSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJChitekiSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJChitekiSUM.Location = New System.Drawing.Point(501, 277)
        Me.lblJChitekiSUM.Name = "lblJChitekiSUM"
        Me.lblJChitekiSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJChitekiSUM.Size = New System.Drawing.Size(119, 26)
        Me.lblJChitekiSUM.TabIndex = 339
        Me.lblJChitekiSUM.Text = "重度知的障害児" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "収容棟設置の有無"
        '
        'cmbSFShisetuSUM
        '
        Me.cmbSFShisetuSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSFShisetuSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSFShisetuSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSFShisetuSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSFShisetuSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSFShisetuSUM.Location = New System.Drawing.Point(207, 313)
        Me.cmbSFShisetuSUM.Name = "cmbSFShisetuSUM"
        Me.cmbSFShisetuSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSFShisetuSUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSFShisetuSUM.TabIndex = 148
        '
        'cmbJChitekiSUM
        '
        Me.cmbJChitekiSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJChitekiSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJChitekiSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJChitekiSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJChitekiSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJChitekiSUM.Location = New System.Drawing.Point(724, 280)
        Me.cmbJChitekiSUM.Name = "cmbJChitekiSUM"
        Me.cmbJChitekiSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJChitekiSUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJChitekiSUM.TabIndex = 147
        '
        'lblShokuSidoTUM
        '
        Me.lblShokuSidoTUM.AutoSize = True
        Me.lblShokuSidoTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblShokuSidoTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShokuSidoTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokuSidoTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShokuSidoTUM.Location = New System.Drawing.Point(7, 277)
        Me.lblShokuSidoTUM.Name = "lblShokuSidoTUM"
        Me.lblShokuSidoTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShokuSidoTUM.Size = New System.Drawing.Size(147, 13)
        Me.lblShokuSidoTUM.TabIndex = 337
        Me.lblShokuSidoTUM.Text = "職業指導員体制の有無"
        '
        'lblYKSienUM
        '
        Me.lblYKSienUM.AutoSize = True
        Me.lblYKSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYKSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYKSienUM.Location = New System.Drawing.Point(501, 206)
        Me.lblYKSienUM.Name = "lblYKSienUM"
        Me.lblYKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYKSienUM.Size = New System.Drawing.Size(203, 26)
        Me.lblYKSienUM.TabIndex = 335
        Me.lblYKSienUM.Text = "宿泊型自立訓練夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援体制加算(Ⅰ)の有無"
        '
        'cmbShokuSidoTUM
        '
        Me.cmbShokuSidoTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShokuSidoTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShokuSidoTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShokuSidoTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShokuSidoTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShokuSidoTUM.Location = New System.Drawing.Point(207, 275)
        Me.cmbShokuSidoTUM.Name = "cmbShokuSidoTUM"
        Me.cmbShokuSidoTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShokuSidoTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbShokuSidoTUM.TabIndex = 146
        '
        'cmbYKSienUM
        '
        Me.cmbYKSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYKSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYKSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYKSienUM.Location = New System.Drawing.Point(724, 209)
        Me.cmbYKSienUM.Name = "cmbYKSienUM"
        Me.cmbYKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYKSienUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbYKSienUM.TabIndex = 144
        '
        'lblSuroTJisekiKB
        '
        Me.lblSuroTJisekiKB.AutoSize = True
        Me.lblSuroTJisekiKB.BackColor = System.Drawing.SystemColors.Control
        Me.lblSuroTJisekiKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSuroTJisekiKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuroTJisekiKB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSuroTJisekiKB.Location = New System.Drawing.Point(7, 240)
        Me.lblSuroTJisekiKB.Name = "lblSuroTJisekiKB"
        Me.lblSuroTJisekiKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSuroTJisekiKB.Size = New System.Drawing.Size(161, 13)
        Me.lblSuroTJisekiKB.TabIndex = 333
        Me.lblSuroTJisekiKB.Text = "就労移行・定着実績区分"
        '
        'EYhaiciUmLabel
        '
        Me.EYhaiciUmLabel.AutoSize = True
        Me.EYhaiciUmLabel.BackColor = System.Drawing.SystemColors.Control
        Me.EYhaiciUmLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.EYhaiciUmLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EYhaiciUmLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EYhaiciUmLabel.Location = New System.Drawing.Point(7, 206)
        Me.EYhaiciUmLabel.Name = "lblEYhaiciUM"
        Me.EYhaiciUmLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EYhaiciUmLabel.Size = New System.Drawing.Size(147, 13)
        Me.EYhaiciUmLabel.TabIndex = 331
        Me.EYhaiciUmLabel.Text = "栄養士配置減算の有無"
        '
        'cmbSuroTJisekiKB
        '
        Me.cmbSuroTJisekiKB.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSuroTJisekiKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSuroTJisekiKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSuroTJisekiKB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSuroTJisekiKB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSuroTJisekiKB.Location = New System.Drawing.Point(207, 240)
        Me.cmbSuroTJisekiKB.Name = "cmbSuroTJisekiKB"
        Me.cmbSuroTJisekiKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSuroTJisekiKB.Size = New System.Drawing.Size(365, 21)
        Me.cmbSuroTJisekiKB.TabIndex = 145
        '
        'EYhaiciUmComboBox
        '
        Me.EYhaiciUmComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.EYhaiciUmComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.EYhaiciUmComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EYhaiciUmComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EYhaiciUmComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EYhaiciUmComboBox.Location = New System.Drawing.Point(207, 206)
        Me.EYhaiciUmComboBox.Name = "cmbEYhaiciUM"
        Me.EYhaiciUmComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EYhaiciUmComboBox.Size = New System.Drawing.Size(157, 21)
        Me.EYhaiciUmComboBox.TabIndex = 143
        '
        'lblKinkyuTNTUM
        '
        Me.lblKinkyuTNTUM.AutoSize = True
        Me.lblKinkyuTNTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKinkyuTNTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKinkyuTNTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinkyuTNTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKinkyuTNTUM.Location = New System.Drawing.Point(501, 161)
        Me.lblKinkyuTNTUM.Name = "lblKinkyuTNTUM"
        Me.lblKinkyuTNTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKinkyuTNTUM.Size = New System.Drawing.Size(203, 26)
        Me.lblKinkyuTNTUM.TabIndex = 328
        Me.lblKinkyuTNTUM.Text = "緊急短期入所体制確保" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　      　　加算の有無"
        '
        'cmbKinkyuTNTUM
        '
        Me.cmbKinkyuTNTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKinkyuTNTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKinkyuTNTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKinkyuTNTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKinkyuTNTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKinkyuTNTUM.Location = New System.Drawing.Point(724, 163)
        Me.cmbKinkyuTNTUM.Name = "cmbKinkyuTNTUM"
        Me.cmbKinkyuTNTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKinkyuTNTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKinkyuTNTUM.TabIndex = 142
        '
        'cmbShoguTKUM
        '
        Me.cmbShoguTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShoguTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShoguTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShoguTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShoguTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShoguTKUM.Location = New System.Drawing.Point(207, 168)
        Me.cmbShoguTKUM.Name = "cmbShoguTKUM"
        Me.cmbShoguTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShoguTKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbShoguTKUM.TabIndex = 141
        '
        'lblShoguTKUM
        '
        Me.lblShoguTKUM.AutoSize = True
        Me.lblShoguTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblShoguTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShoguTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoguTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShoguTKUM.Location = New System.Drawing.Point(7, 161)
        Me.lblShoguTKUM.Name = "lblShoguTKUM"
        Me.lblShoguTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShoguTKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblShoguTKUM.TabIndex = 326
        Me.lblShoguTKUM.Text = "福祉・介護職員処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  　  　特別加算の有無"
        '
        'lblMinasiUM
        '
        Me.lblMinasiUM.AutoSize = True
        Me.lblMinasiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblMinasiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMinasiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinasiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMinasiUM.Location = New System.Drawing.Point(501, 132)
        Me.lblMinasiUM.Name = "lblMinasiUM"
        Me.lblMinasiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinasiUM.Size = New System.Drawing.Size(119, 13)
        Me.lblMinasiUM.TabIndex = 324
        Me.lblMinasiUM.Text = "みなし指定の有無"
        '
        'cmbMinasiUM
        '
        Me.cmbMinasiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbMinasiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbMinasiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbMinasiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbMinasiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbMinasiUM.Location = New System.Drawing.Point(724, 132)
        Me.cmbMinasiUM.Name = "cmbMinasiUM"
        Me.cmbMinasiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbMinasiUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbMinasiUM.TabIndex = 140
        '
        'txtSiteiSNo
        '
        Me.txtSiteiSNo.AcceptsReturn = True
        Me.txtSiteiSNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteiSNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteiSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiteiSNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteiSNo.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSiteiSNo.Location = New System.Drawing.Point(207, 135)
        Me.txtSiteiSNo.MaxLength = 25
        Me.txtSiteiSNo.Name = "txtSiteiSNo"
        Me.txtSiteiSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteiSNo.Size = New System.Drawing.Size(157, 20)
        Me.txtSiteiSNo.TabIndex = 139
        '
        'lblSiteiSNo
        '
        Me.lblSiteiSNo.AutoSize = True
        Me.lblSiteiSNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiSNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiSNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSiteiSNo.Location = New System.Drawing.Point(7, 135)
        Me.lblSiteiSNo.Name = "lblSiteiSNo"
        Me.lblSiteiSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiSNo.Size = New System.Drawing.Size(105, 13)
        Me.lblSiteiSNo.TabIndex = 322
        Me.lblSiteiSNo.Text = "指定市町村番号"
        '
        'gcnIkoHoTaniSU
        '
        Me.gcnIkoHoTaniSU.Fields.IntegerPart.MinDigits = 1
        Me.gcnIkoHoTaniSU.Location = New System.Drawing.Point(724, 96)
        Me.gcnIkoHoTaniSU.Name = "gcnIkoHoTaniSU"
        Me.gcnIkoHoTaniSU.NegativeColor = System.Drawing.Color.Black
        Me.gcnIkoHoTaniSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton61})
        Me.gcnIkoHoTaniSU.Size = New System.Drawing.Size(157, 20)
        Me.gcnIkoHoTaniSU.TabIndex = 138
        '
        'DropDownButton61
        '
        Me.DropDownButton61.Name = "DropDownButton61"
        '
        'txtTakiTeiinKBN
        '
        Me.txtTakiTeiinKBN.AcceptsReturn = True
        Me.txtTakiTeiinKBN.BackColor = System.Drawing.SystemColors.Window
        Me.txtTakiTeiinKBN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTakiTeiinKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTakiTeiinKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTakiTeiinKBN.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtTakiTeiinKBN.Location = New System.Drawing.Point(724, 60)
        Me.txtTakiTeiinKBN.MaxLength = 25
        Me.txtTakiTeiinKBN.Name = "txtTakiTeiinKBN"
        Me.txtTakiTeiinKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTakiTeiinKBN.Size = New System.Drawing.Size(157, 20)
        Me.txtTakiTeiinKBN.TabIndex = 136
        '
        'lblIkoUneiＪUM
        '
        Me.lblIkoUneiＪUM.AutoSize = True
        Me.lblIkoUneiＪUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblIkoUneiＪUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIkoUneiＪUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIkoUneiＪUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIkoUneiＪUM.Location = New System.Drawing.Point(7, 90)
        Me.lblIkoUneiＪUM.Name = "lblIkoUneiＪUM"
        Me.lblIkoUneiＪUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIkoUneiＪUM.Size = New System.Drawing.Size(161, 26)
        Me.lblIkoUneiＪUM.TabIndex = 270
        Me.lblIkoUneiＪUM.Text = "移行時運営安定化事業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      による助成の有無"
        '
        'cmbIkoUneiJUM
        '
        Me.cmbIkoUneiJUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIkoUneiJUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIkoUneiJUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIkoUneiJUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIkoUneiJUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIkoUneiJUM.Location = New System.Drawing.Point(207, 94)
        Me.cmbIkoUneiJUM.Name = "cmbIkoUneiJUM"
        Me.cmbIkoUneiJUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIkoUneiJUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbIkoUneiJUM.TabIndex = 137
        '
        'lblIkoHosyoTaniSU
        '
        Me.lblIkoHosyoTaniSU.AutoSize = True
        Me.lblIkoHosyoTaniSU.BackColor = System.Drawing.SystemColors.Control
        Me.lblIkoHosyoTaniSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIkoHosyoTaniSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIkoHosyoTaniSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIkoHosyoTaniSU.Location = New System.Drawing.Point(501, 90)
        Me.lblIkoHosyoTaniSU.Name = "lblIkoHosyoTaniSU"
        Me.lblIkoHosyoTaniSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIkoHosyoTaniSU.Size = New System.Drawing.Size(161, 26)
        Me.lblIkoHosyoTaniSU.TabIndex = 269
        Me.lblIkoHosyoTaniSU.Text = "保障単位数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（移行時運営安定化）"
        '
        'cmbKaiJoseiKUM
        '
        Me.cmbKaiJoseiKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKaiJoseiKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKaiJoseiKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKaiJoseiKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKaiJoseiKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKaiJoseiKUM.Location = New System.Drawing.Point(207, 26)
        Me.cmbKaiJoseiKUM.Name = "cmbKaiJoseiKUM"
        Me.cmbKaiJoseiKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKaiJoseiKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKaiJoseiKUM.TabIndex = 131
        '
        'cmbSyutaruSVSCd
        '
        Me.cmbSyutaruSVSCd.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyutaruSVSCd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyutaruSVSCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyutaruSVSCd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyutaruSVSCd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyutaruSVSCd.Location = New System.Drawing.Point(724, 26)
        Me.cmbSyutaruSVSCd.Name = "cmbSyutaruSVSCd"
        Me.cmbSyutaruSVSCd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyutaruSVSCd.Size = New System.Drawing.Size(254, 21)
        Me.cmbSyutaruSVSCd.TabIndex = 132
        '
        'lblSyutaruSVSCd
        '
        Me.lblSyutaruSVSCd.AutoSize = True
        Me.lblSyutaruSVSCd.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyutaruSVSCd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSyutaruSVSCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyutaruSVSCd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSyutaruSVSCd.Location = New System.Drawing.Point(501, 22)
        Me.lblSyutaruSVSCd.Name = "lblSyutaruSVSCd"
        Me.lblSyutaruSVSCd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyutaruSVSCd.Size = New System.Drawing.Size(175, 26)
        Me.lblSyutaruSVSCd.TabIndex = 266
        Me.lblSyutaruSVSCd.Text = "主たる事業所サービス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            種類コード１"
        '
        'lblKaiJoseiKUM
        '
        Me.lblKaiJoseiKUM.AutoSize = True
        Me.lblKaiJoseiKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaiJoseiKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKaiJoseiKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaiJoseiKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKaiJoseiKUM.Location = New System.Drawing.Point(7, 22)
        Me.lblKaiJoseiKUM.Name = "lblKaiJoseiKUM"
        Me.lblKaiJoseiKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaiJoseiKUM.Size = New System.Drawing.Size(161, 26)
        Me.lblKaiJoseiKUM.TabIndex = 265
        Me.lblKaiJoseiKUM.Text = "福祉・介護職員処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    　　　　加算の有無"
        '
        'lblKaiJoseiKPaKBN
        '
        Me.lblKaiJoseiKPaKBN.AutoSize = True
        Me.lblKaiJoseiKPaKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaiJoseiKPaKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKaiJoseiKPaKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaiJoseiKPaKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKaiJoseiKPaKBN.Location = New System.Drawing.Point(7, 55)
        Me.lblKaiJoseiKPaKBN.Name = "lblKaiJoseiKPaKBN"
        Me.lblKaiJoseiKPaKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaiJoseiKPaKBN.Size = New System.Drawing.Size(161, 26)
        Me.lblKaiJoseiKPaKBN.TabIndex = 264
        Me.lblKaiJoseiKPaKBN.Text = "福祉・介護職員処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  加算キャリアパス区分"
        '
        'lblTakiTeiinKBN
        '
        Me.lblTakiTeiinKBN.AutoSize = True
        Me.lblTakiTeiinKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblTakiTeiinKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTakiTeiinKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTakiTeiinKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTakiTeiinKBN.Location = New System.Drawing.Point(501, 55)
        Me.lblTakiTeiinKBN.Name = "lblTakiTeiinKBN"
        Me.lblTakiTeiinKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTakiTeiinKBN.Size = New System.Drawing.Size(161, 26)
        Me.lblTakiTeiinKBN.TabIndex = 263
        Me.lblTakiTeiinKBN.Text = "多機能型等定員区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　（加算）"
        '
        '_tabView_TabPage5
        '
        Me._tabView_TabPage5.Controls.Add(Me.cmbShogaiSisetKB)
        Me._tabView_TabPage5.Controls.Add(Me.lblSougeiJudoUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbSougeiJudoUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblJDHatSKSUM)
        Me._tabView_TabPage5.Controls.Add(Me.cmbJDHatSKSUM)
        Me._tabView_TabPage5.Controls.Add(Me.lblShogaiSisetKB)
        Me._tabView_TabPage5.Controls.Add(Me.gcdKTesiShuYMD)
        Me._tabView_TabPage5.Controls.Add(Me.KTesiKaiDateTime)
        Me._tabView_TabPage5.Controls.Add(Me.lblKTesiKaiYMD)
        Me._tabView_TabPage5.Controls.Add(Me.lblKTesiShuYMD)
        Me._tabView_TabPage5.Controls.Add(Me.cmbSiteiKoshinKB)
        Me._tabView_TabPage5.Controls.Add(Me.lblSiteiKoshinKB)
        Me._tabView_TabPage5.Controls.Add(Me.gcdSiteiShuYMD)
        Me._tabView_TabPage5.Controls.Add(Me.SiteiKaiDateTime)
        Me._tabView_TabPage5.Controls.Add(Me.lblSiteiKaiYMD)
        Me._tabView_TabPage5.Controls.Add(Me.lblSiteiShuYMD)
        Me._tabView_TabPage5.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage5.Name = "_tabView_TabPage5"
        Me._tabView_TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage5.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage5.TabIndex = 5
        Me._tabView_TabPage5.Text = "提示事項(5)"
        Me._tabView_TabPage5.UseVisualStyleBackColor = True
        '
        'cmbShogaiSisetKB
        '
        Me.cmbShogaiSisetKB.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShogaiSisetKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShogaiSisetKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShogaiSisetKB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShogaiSisetKB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShogaiSisetKB.Location = New System.Drawing.Point(698, 27)
        Me.cmbShogaiSisetKB.Name = "cmbShogaiSisetKB"
        Me.cmbShogaiSisetKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShogaiSisetKB.Size = New System.Drawing.Size(157, 21)
        Me.cmbShogaiSisetKB.TabIndex = 162
        '
        'lblSougeiJudoUM
        '
        Me.lblSougeiJudoUM.AutoSize = True
        Me.lblSougeiJudoUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSougeiJudoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSougeiJudoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSougeiJudoUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSougeiJudoUM.Location = New System.Drawing.Point(30, 72)
        Me.lblSougeiJudoUM.Name = "lblSougeiJudoUM"
        Me.lblSougeiJudoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSougeiJudoUM.Size = New System.Drawing.Size(161, 13)
        Me.lblSougeiJudoUM.TabIndex = 356
        Me.lblSougeiJudoUM.Text = "送迎加算（重度）の有無"
        '
        'cmbSougeiJudoUM
        '
        Me.cmbSougeiJudoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSougeiJudoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSougeiJudoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSougeiJudoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSougeiJudoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSougeiJudoUM.Location = New System.Drawing.Point(195, 67)
        Me.cmbSougeiJudoUM.Name = "cmbSougeiJudoUM"
        Me.cmbSougeiJudoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSougeiJudoUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSougeiJudoUM.TabIndex = 163
        '
        'lblJDHatSKSUM
        '
        Me.lblJDHatSKSUM.AutoSize = True
        Me.lblJDHatSKSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJDHatSKSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJDHatSKSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJDHatSKSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJDHatSKSUM.Location = New System.Drawing.Point(30, 30)
        Me.lblJDHatSKSUM.Name = "lblJDHatSKSUM"
        Me.lblJDHatSKSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJDHatSKSUM.Size = New System.Drawing.Size(147, 26)
        Me.lblJDHatSKSUM.TabIndex = 354
        Me.lblJDHatSKSUM.Text = "児童発達支援管理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "責任者専任加算の有無"
        '
        'cmbJDHatSKSUM
        '
        Me.cmbJDHatSKSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJDHatSKSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJDHatSKSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJDHatSKSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJDHatSKSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJDHatSKSUM.Location = New System.Drawing.Point(195, 27)
        Me.cmbJDHatSKSUM.Name = "cmbJDHatSKSUM"
        Me.cmbJDHatSKSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJDHatSKSUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJDHatSKSUM.TabIndex = 161
        '
        'lblShogaiSisetKB
        '
        Me.lblShogaiSisetKB.AutoSize = True
        Me.lblShogaiSisetKB.BackColor = System.Drawing.SystemColors.Control
        Me.lblShogaiSisetKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShogaiSisetKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShogaiSisetKB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShogaiSisetKB.Location = New System.Drawing.Point(520, 32)
        Me.lblShogaiSisetKB.Name = "lblShogaiSisetKB"
        Me.lblShogaiSisetKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShogaiSisetKB.Size = New System.Drawing.Size(105, 13)
        Me.lblShogaiSisetKB.TabIndex = 351
        Me.lblShogaiSisetKB.Text = "障害児施設区分"
        '
        'gcdKTesiShuYMD
        '
        Me.gcdKTesiShuYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTesiShuYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
    End Sub
End Class
