Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで必要です"
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DateEraField15 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField4 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField4 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField16 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField5 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField5 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField5 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField17 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField6 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField6 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField6 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField13 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField18 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField7 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField15 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField7 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField16 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField7 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField17 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.lblMeisyouKjJ.ForeColor = System.Drawing.Color.Blue
        Me.lblMeisyouKjJ.Location = New System.Drawing.Point(34, 41)
        Me.lblMeisyouKjJ.Name = "lblMeisyouKjJ"
        Me.lblMeisyouKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMeisyouKjJ.Size = New System.Drawing.Size(91, 13)
        Me.lblMeisyouKjJ.TabIndex = 148
        Me.lblMeisyouKjJ.Text = "名称（漢字）"
        '
        'lblMeisyouKnJ
        '
        Me.lblMeisyouKnJ.AutoSize = True
        Me.lblMeisyouKnJ.BackColor = System.Drawing.SystemColors.Control
        Me.lblMeisyouKnJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMeisyouKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisyouKnJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMeisyouKnJ.Location = New System.Drawing.Point(34, 17)
        Me.lblMeisyouKnJ.Name = "lblMeisyouKnJ"
        Me.lblMeisyouKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMeisyouKnJ.Size = New System.Drawing.Size(91, 13)
        Me.lblMeisyouKnJ.TabIndex = 147
        Me.lblMeisyouKnJ.Text = "名称（カナ）"
        '
        'lblFaxNo
        '
        Me.lblFaxNo.AutoSize = True
        Me.lblFaxNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblFaxNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFaxNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFaxNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFaxNo.Location = New System.Drawing.Point(665, 66)
        Me.lblFaxNo.Name = "lblFaxNo"
        Me.lblFaxNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFaxNo.Size = New System.Drawing.Size(77, 13)
        Me.lblFaxNo.TabIndex = 146
        Me.lblFaxNo.Text = "ＦＡＸ番号"
        '
        'lblJyusyoKnJ
        '
        Me.lblJyusyoKnJ.AutoSize = True
        Me.lblJyusyoKnJ.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyusyoKnJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyusyoKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyoKnJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJyusyoKnJ.Location = New System.Drawing.Point(34, 87)
        Me.lblJyusyoKnJ.Name = "lblJyusyoKnJ"
        Me.lblJyusyoKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyusyoKnJ.Size = New System.Drawing.Size(91, 13)
        Me.lblJyusyoKnJ.TabIndex = 145
        Me.lblJyusyoKnJ.Text = "住所（カナ）"
        '
        'fraService
        '
        Me.fraService.BackColor = System.Drawing.SystemColors.Control
        Me.fraService.Controls.Add(Me.SvscdBox)
        Me.fraService.Controls.Add(Me.Label3)
        Me.fraService.Controls.Add(Me.TkbCdLabel)
        Me.fraService.Controls.Add(Me.JjKbnLabel)
        Me.fraService.Controls.Add(Me.JjKbnCombo)
        Me.fraService.Controls.Add(Me.txtSVTanniNo)
        Me.fraService.Controls.Add(Me.TkbCdCombo)
        Me.fraService.Controls.Add(Me.SvsCodeLabel)
        Me.fraService.Location = New System.Drawing.Point(10, 277)
        Me.fraService.Name = "fraService"
        Me.fraService.Size = New System.Drawing.Size(948, 68)
        Me.fraService.TabIndex = 132
        Me.fraService.TabStop = False
        '
        'SvscdBox
        '
        Me.SvscdBox.BackColor = System.Drawing.SystemColors.Window
        Me.SvscdBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.SvscdBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SvscdBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SvscdBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SvscdBox.Location = New System.Drawing.Point(147, 11)
        Me.SvscdBox.Name = "SvscdBox"
        Me.SvscdBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SvscdBox.Size = New System.Drawing.Size(254, 21)
        Me.SvscdBox.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(489, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(119, 26)
        Me.Label3.TabIndex = 151
        Me.Label3.Text = "サービス提供" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　単位番号"
        '
        'TkbCdLabel
        '
        Me.TkbCdLabel.AutoSize = True
        Me.TkbCdLabel.BackColor = System.Drawing.Color.Transparent
        Me.TkbCdLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TkbCdLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TkbCdLabel.ForeColor = System.Drawing.Color.Blue
        Me.TkbCdLabel.Location = New System.Drawing.Point(489, 44)
        Me.TkbCdLabel.Name = "TkbCdLabel"
        Me.TkbCdLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TkbCdLabel.Size = New System.Drawing.Size(105, 13)
        Me.TkbCdLabel.TabIndex = 137
        Me.TkbCdLabel.Text = "地域区分コード"
        '
        'JjKbnLabel
        '
        Me.JjKbnLabel.AutoSize = True
        Me.JjKbnLabel.BackColor = System.Drawing.Color.Transparent
        Me.JjKbnLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JjKbnLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JjKbnLabel.ForeColor = System.Drawing.Color.Blue
        Me.JjKbnLabel.Location = New System.Drawing.Point(34, 44)
        Me.JjKbnLabel.Name = "JjKbnLabel"
        Me.JjKbnLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JjKbnLabel.Size = New System.Drawing.Size(91, 13)
        Me.JjKbnLabel.TabIndex = 140
        Me.JjKbnLabel.Text = "事業実施区分"
        '
        'JjKbnCombo
        '
        Me.JjKbnCombo.BackColor = System.Drawing.SystemColors.Window
        Me.JjKbnCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.JjKbnCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JjKbnCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JjKbnCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.JjKbnCombo.Location = New System.Drawing.Point(146, 41)
        Me.JjKbnCombo.Name = "JjKbnCombo"
        Me.JjKbnCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JjKbnCombo.Size = New System.Drawing.Size(147, 21)
        Me.JjKbnCombo.TabIndex = 19
        '
        'txtSVTanniNo
        '
        Me.txtSVTanniNo.AcceptsReturn = True
        Me.txtSVTanniNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtSVTanniNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSVTanniNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSVTanniNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSVTanniNo.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSVTanniNo.Location = New System.Drawing.Point(614, 10)
        Me.txtSVTanniNo.MaxLength = 25
        Me.txtSVTanniNo.Name = "txtSVTanniNo"
        Me.txtSVTanniNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSVTanniNo.Size = New System.Drawing.Size(147, 20)
        Me.txtSVTanniNo.TabIndex = 18
        '
        'TkbCdCombo
        '
        Me.TkbCdCombo.BackColor = System.Drawing.SystemColors.Window
        Me.TkbCdCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.TkbCdCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TkbCdCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TkbCdCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TkbCdCombo.Location = New System.Drawing.Point(614, 41)
        Me.TkbCdCombo.Name = "TkbCdCombo"
        Me.TkbCdCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TkbCdCombo.Size = New System.Drawing.Size(323, 21)
        Me.TkbCdCombo.TabIndex = 20
        '
        'SvsCodeLabel
        '
        Me.SvsCodeLabel.AutoSize = True
        Me.SvsCodeLabel.BackColor = System.Drawing.Color.Transparent
        Me.SvsCodeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SvsCodeLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SvsCodeLabel.ForeColor = System.Drawing.Color.Blue
        Me.SvsCodeLabel.Location = New System.Drawing.Point(34, 13)
        Me.SvsCodeLabel.Name = "SvsCodeLabel"
        Me.SvsCodeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SvsCodeLabel.Size = New System.Drawing.Size(105, 26)
        Me.SvsCodeLabel.TabIndex = 152
        Me.SvsCodeLabel.Text = "サービス種類" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        コード"
        '
        '_tabView_TabPage1
        '
        Me._tabView_TabPage1.Controls.Add(Me.ScgHelpButton)
        Me._tabView_TabPage1.Controls.Add(Me.txtSCGUM)
        Me._tabView_TabPage1.Controls.Add(Me.txtKangosiUMHelp)
        Me._tabView_TabPage1.Controls.Add(Me.txtKangosiUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblKangosiUM)
        Me._tabView_TabPage1.Controls.Add(Me.MokuUmHelpButton)
        Me._tabView_TabPage1.Controls.Add(Me.cmdSougeiUMHelp)
        Me._tabView_TabPage1.Controls.Add(Me.TeiinKbnHelpButton)
        Me._tabView_TabPage1.Controls.Add(Me.cmdHaitiKBNHelp)
        Me._tabView_TabPage1.Controls.Add(Me.cmdShisetuKBNHelp)
        Me._tabView_TabPage1.Controls.Add(Me.cmbYakanSUM)
        Me._tabView_TabPage1.Controls.Add(Me.YakanRisuLabel)
        Me._tabView_TabPage1.Controls.Add(Me.JjsumLabel)
        Me._tabView_TabPage1.Controls.Add(Me.JikatuumLabel1)
        Me._tabView_TabPage1.Controls.Add(Me.lblYakanSUM)
        Me._tabView_TabPage1.Controls.Add(Me.YakanSrisuLabel)
        Me._tabView_TabPage1.Controls.Add(Me.lblSSTSUM)
        Me._tabView_TabPage1.Controls.Add(Me.YakanumLabel)
        Me._tabView_TabPage1.Controls.Add(Me.Jssk2umLabel)
        Me._tabView_TabPage1.Controls.Add(Me.JsskumLabel)
        Me._tabView_TabPage1.Controls.Add(Me.JsskkumLabel1)
        Me._tabView_TabPage1.Controls.Add(Me.JSaiDate)
        Me._tabView_TabPage1.Controls.Add(Me.JKyuDate)
        Me._tabView_TabPage1.Controls.Add(Me.JHaiDate)
        Me._tabView_TabPage1.Controls.Add(Me.JKaiDate)
        Me._tabView_TabPage1.Controls.Add(Me.JSaiLabel)
        Me._tabView_TabPage1.Controls.Add(Me.JKaiLabel)
        Me._tabView_TabPage1.Controls.Add(Me.JHaiLabel)
        Me._tabView_TabPage1.Controls.Add(Me.JKyuLabel)
        Me._tabView_TabPage1.Controls.Add(Me.txtTeiinKBN)
        Me._tabView_TabPage1.Controls.Add(Me.txtHaitiKBN)
        Me._tabView_TabPage1.Controls.Add(Me.txtShisetuKBN)
        Me._tabView_TabPage1.Controls.Add(Me.YakanSriCombo)
        Me._tabView_TabPage1.Controls.Add(Me.YakanIriCombo)
        Me._tabView_TabPage1.Controls.Add(Me.Label13)
        Me._tabView_TabPage1.Controls.Add(Me.cmbJJSUM)
        Me._tabView_TabPage1.Controls.Add(Me.gcnKyuhou)
        Me._tabView_TabPage1.Controls.Add(Me.gcnTeiin)
        Me._tabView_TabPage1.Controls.Add(Me.cmbJSSK1KUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbSISUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbJirituUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbTankiUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbJSSK2UM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbSKiboUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbJyoukinUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbTSyokuUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbHoumonUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbShinkeiUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbSSTSUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbYakanIUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbJikatuUM2)
        Me._tabView_TabPage1.Controls.Add(Me.cmbEiyoKJ)
        Me._tabView_TabPage1.Controls.Add(Me.cmbKyodoUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbSJSisetuKBN)
        Me._tabView_TabPage1.Controls.Add(Me.cmbJSSKUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbJSSK1JUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbJikatuUM1)
        Me._tabView_TabPage1.Controls.Add(Me.cmbKeikaUM)
        Me._tabView_TabPage1.Controls.Add(Me.cmbSougeiUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblJyoukinUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblHoumonUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblSKiboUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblTSyokuUM1)
        Me._tabView_TabPage1.Controls.Add(Me.lblJirituUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblTankiUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblShinkeiUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblMokuUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblSinJigISisetuKBN)
        Me._tabView_TabPage1.Controls.Add(Me.lblJikatuUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblEiyoKJ)
        Me._tabView_TabPage1.Controls.Add(Me.lblSISUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblKeikaUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblSCGUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblJSSKJUM1)
        Me._tabView_TabPage1.Controls.Add(Me.lblTeiinKBN)
        Me._tabView_TabPage1.Controls.Add(Me.lblTeiin)
        Me._tabView_TabPage1.Controls.Add(Me.lblKyodoUM1)
        Me._tabView_TabPage1.Controls.Add(Me.lblKyuhou)
        Me._tabView_TabPage1.Controls.Add(Me.lblSougeiUM)
        Me._tabView_TabPage1.Controls.Add(Me.lblShisetu)
        Me._tabView_TabPage1.Controls.Add(Me.lblHaitiKBN)
        Me._tabView_TabPage1.Controls.Add(Me.txtMokuUM)
        Me._tabView_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage1.Name = "_tabView_TabPage1"
        Me._tabView_TabPage1.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage1.TabIndex = 1
        Me._tabView_TabPage1.Text = "提示事項(1)"
        Me._tabView_TabPage1.UseVisualStyleBackColor = True
        '
        'ScgHelpButton
        '
        Me.ScgHelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.ScgHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScgHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScgHelpButton.Location = New System.Drawing.Point(821, 171)
        Me.ScgHelpButton.Name = "ScgHelpButton"
        Me.ScgHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScgHelpButton.Size = New System.Drawing.Size(32, 20)
        Me.ScgHelpButton.TabIndex = 51
        Me.ScgHelpButton.Text = "？"
        Me.ScgHelpButton.UseVisualStyleBackColor = False
        '
        'txtSCGUM
        '
        Me.txtSCGUM.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSCGUM.Location = New System.Drawing.Point(857, 171)
        Me.txtSCGUM.MaxLength = 2
        Me.txtSCGUM.Name = "txtSCGUM"
        Me.txtSCGUM.Size = New System.Drawing.Size(117, 20)
        Me.txtSCGUM.TabIndex = 52
        '
        'txtKangosiUMHelp
        '
        Me.txtKangosiUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.txtKangosiUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtKangosiUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtKangosiUMHelp.Location = New System.Drawing.Point(783, 141)
        Me.txtKangosiUMHelp.Name = "txtKangosiUMHelp"
        Me.txtKangosiUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKangosiUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.txtKangosiUMHelp.TabIndex = 47
        Me.txtKangosiUMHelp.Text = "？"
        Me.txtKangosiUMHelp.UseVisualStyleBackColor = False
        '
        'txtKangosiUM
        '
        Me.txtKangosiUM.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKangosiUM.Location = New System.Drawing.Point(821, 141)
        Me.txtKangosiUM.MaxLength = 2
        Me.txtKangosiUM.Name = "txtKangosiUM"
        Me.txtKangosiUM.Size = New System.Drawing.Size(153, 20)
        Me.txtKangosiUM.TabIndex = 48
        '
        'lblKangosiUM
        '
        Me.lblKangosiUM.AutoSize = True
        Me.lblKangosiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKangosiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKangosiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKangosiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKangosiUM.Location = New System.Drawing.Point(654, 135)
        Me.lblKangosiUM.Name = "lblKangosiUM"
        Me.lblKangosiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKangosiUM.Size = New System.Drawing.Size(119, 26)
        Me.lblKangosiUM.TabIndex = 245
        Me.lblKangosiUM.Text = "看護職員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  配置加算の有無"
        '
        'MokuUmHelpButton
        '
        Me.MokuUmHelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.MokuUmHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.MokuUmHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MokuUmHelpButton.Location = New System.Drawing.Point(450, 365)
        Me.MokuUmHelpButton.Name = "MokuUmHelpButton"
        Me.MokuUmHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MokuUmHelpButton.Size = New System.Drawing.Size(32, 20)
        Me.MokuUmHelpButton.TabIndex = 69
        Me.MokuUmHelpButton.Text = "？"
        Me.MokuUmHelpButton.UseVisualStyleBackColor = False
        '
        'cmdSougeiUMHelp
        '
        Me.cmdSougeiUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSougeiUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSougeiUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSougeiUMHelp.Location = New System.Drawing.Point(120, 109)
        Me.cmdSougeiUMHelp.Name = "cmdSougeiUMHelp"
        Me.cmdSougeiUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSougeiUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdSougeiUMHelp.TabIndex = 41
        Me.cmdSougeiUMHelp.Text = "？"
        Me.cmdSougeiUMHelp.UseVisualStyleBackColor = False
        '
        'TeiinKbnHelpButton
        '
        Me.TeiinKbnHelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.TeiinKbnHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.TeiinKbnHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TeiinKbnHelpButton.Location = New System.Drawing.Point(783, 75)
        Me.TeiinKbnHelpButton.Name = "TeiinKbnHelpButton"
        Me.TeiinKbnHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TeiinKbnHelpButton.Size = New System.Drawing.Size(32, 20)
        Me.TeiinKbnHelpButton.TabIndex = 39
        Me.TeiinKbnHelpButton.Text = "？"
        Me.TeiinKbnHelpButton.UseVisualStyleBackColor = False
        '
        'cmdHaitiKBNHelp
        '
        Me.cmdHaitiKBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHaitiKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHaitiKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHaitiKBNHelp.Location = New System.Drawing.Point(450, 75)
        Me.cmdHaitiKBNHelp.Name = "cmdHaitiKBNHelp"
        Me.cmdHaitiKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHaitiKBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdHaitiKBNHelp.TabIndex = 37
        Me.cmdHaitiKBNHelp.Text = "？"
        Me.cmdHaitiKBNHelp.UseVisualStyleBackColor = False
        '
        'cmdShisetuKBNHelp
        '
        Me.cmdShisetuKBNHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdShisetuKBNHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdShisetuKBNHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdShisetuKBNHelp.Location = New System.Drawing.Point(120, 75)
        Me.cmdShisetuKBNHelp.Name = "cmdShisetuKBNHelp"
        Me.cmdShisetuKBNHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdShisetuKBNHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdShisetuKBNHelp.TabIndex = 35
        Me.cmdShisetuKBNHelp.Text = "？"
        Me.cmdShisetuKBNHelp.UseVisualStyleBackColor = False
        '
        'cmbYakanSUM
        '
        Me.cmbYakanSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakanSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakanSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakanSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakanSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakanSUM.Location = New System.Drawing.Point(488, 397)
        Me.cmbYakanSUM.Name = "cmbYakanSUM"
        Me.cmbYakanSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakanSUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbYakanSUM.TabIndex = 73
        '
        'YakanRisuLabel
        '
        Me.YakanRisuLabel.AutoSize = True
        Me.YakanRisuLabel.BackColor = System.Drawing.SystemColors.Control
        Me.YakanRisuLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.YakanRisuLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YakanRisuLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.YakanRisuLabel.Location = New System.Drawing.Point(5, 391)
        Me.YakanRisuLabel.Name = "YakanRisuLabel"
        Me.YakanRisuLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YakanRisuLabel.Size = New System.Drawing.Size(147, 26)
        Me.YakanRisuLabel.TabIndex = 243
        Me.YakanRisuLabel.Text = "共同生活介護夜間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　支援対象利用者数"
        '
        'JjsumLabel
        '
        Me.JjsumLabel.AutoSize = True
        Me.JjsumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JjsumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JjsumLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JjsumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JjsumLabel.Location = New System.Drawing.Point(5, 266)
        Me.JjsumLabel.Name = "JjsumLabel"
        Me.JjsumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JjsumLabel.Size = New System.Drawing.Size(147, 26)
        Me.JjsumLabel.TabIndex = 242
        Me.JjsumLabel.Text = "重度重複障害者加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'JikatuumLabel1
        '
        Me.JikatuumLabel1.AutoSize = True
        Me.JikatuumLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.JikatuumLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.JikatuumLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JikatuumLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JikatuumLabel1.Location = New System.Drawing.Point(5, 201)
        Me.JikatuumLabel1.Name = "JikatuumLabel1"
        Me.JikatuumLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JikatuumLabel1.Size = New System.Drawing.Size(147, 26)
        Me.JikatuumLabel1.TabIndex = 241
        Me.JikatuumLabel1.Text = "自活訓練加算（Ⅰ)の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'lblYakanSUM
        '
        Me.lblYakanSUM.AutoSize = True
        Me.lblYakanSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakanSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYakanSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakanSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakanSUM.Location = New System.Drawing.Point(343, 393)
        Me.lblYakanSUM.Name = "lblYakanSUM"
        Me.lblYakanSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYakanSUM.Size = New System.Drawing.Size(147, 26)
        Me.lblYakanSUM.TabIndex = 240
        Me.lblYakanSUM.Text = "夜間支援体制加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(小規模事業所)の有無"
        '
        'YakanSrisuLabel
        '
        Me.YakanSrisuLabel.AutoSize = True
        Me.YakanSrisuLabel.BackColor = System.Drawing.SystemColors.Control
        Me.YakanSrisuLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.YakanSrisuLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YakanSrisuLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.YakanSrisuLabel.Location = New System.Drawing.Point(654, 393)
        Me.YakanSrisuLabel.Name = "YakanSrisuLabel"
        Me.YakanSrisuLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YakanSrisuLabel.Size = New System.Drawing.Size(161, 26)
        Me.YakanSrisuLabel.TabIndex = 239
        Me.YakanSrisuLabel.Text = "夜間支援対象利用者数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        (小規模事業所)"
        '
        'lblSSTSUM
        '
        Me.lblSSTSUM.AutoSize = True
        Me.lblSSTSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSTSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSTSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSTSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSTSUM.Location = New System.Drawing.Point(654, 332)
        Me.lblSSTSUM.Name = "lblSSTSUM"
        Me.lblSSTSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSTSUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSSTSUM.TabIndex = 238
        Me.lblSSTSUM.Text = "精神障害者退院支援施設" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'YakanumLabel
        '
        Me.YakanumLabel.AutoSize = True
        Me.YakanumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.YakanumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.YakanumLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YakanumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.YakanumLabel.Location = New System.Drawing.Point(654, 364)
        Me.YakanumLabel.Name = "YakanumLabel"
        Me.YakanumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YakanumLabel.Size = New System.Drawing.Size(161, 26)
        Me.YakanumLabel.TabIndex = 237
        Me.YakanumLabel.Text = "共同生活介護夜間支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    体制加算(Ⅰ)の有無"
        '
        'Jssk2umLabel
        '
        Me.Jssk2umLabel.AutoSize = True
        Me.Jssk2umLabel.BackColor = System.Drawing.SystemColors.Control
        Me.Jssk2umLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Jssk2umLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Jssk2umLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Jssk2umLabel.Location = New System.Drawing.Point(654, 235)
        Me.Jssk2umLabel.Name = "Jssk2umLabel"
        Me.Jssk2umLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Jssk2umLabel.Size = New System.Drawing.Size(161, 26)
        Me.Jssk2umLabel.TabIndex = 236
        Me.Jssk2umLabel.Text = "重度障害者支援加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          Ⅱ・Ⅲの有無" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'JsskumLabel
        '
        Me.JsskumLabel.AutoSize = True
        Me.JsskumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JsskumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JsskumLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JsskumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JsskumLabel.Location = New System.Drawing.Point(654, 204)
        Me.JsskumLabel.Name = "JsskumLabel"
        Me.JsskumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JsskumLabel.Size = New System.Drawing.Size(161, 26)
        Me.JsskumLabel.TabIndex = 235
        Me.JsskumLabel.Text = "重度障害者支援加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  有無"
        '
        'JsskkumLabel1
        '
        Me.JsskkumLabel1.AutoSize = True
        Me.JsskkumLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.JsskkumLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.JsskkumLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JsskkumLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JsskkumLabel1.Location = New System.Drawing.Point(5, 231)
        Me.JsskkumLabel1.Name = "JsskkumLabel1"
        Me.JsskkumLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JsskkumLabel1.Size = New System.Drawing.Size(147, 26)
        Me.JsskkumLabel1.TabIndex = 234
        Me.JsskkumLabel1.Text = "重度障害者支援(体制)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算Ⅰ（基本）の有無"
        '
        'JSaiDate
        '
        Me.JSaiDate.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JSaiDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.JSaiDate.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.BoldDash, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Header)
        Me.JSaiDate.DropDownCalendar.UseHeaderFormat = True
        Me.JSaiDate.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Enabled, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Enabled, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.JSaiDate.EditMode = GrapeCity.Win.Editors.EditMode.Mask
        DateLiteralField3.Text = "年"
        DateLiteralField4.Text = "月"
        DateLiteralField5.Text = "日"
        Me.JSaiDate.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField15, DateLiteralField2, DateEraYearField4, DateLiteralField3, DateMonthField4, DateLiteralField4, DateDayField4, DateLiteralField5})
        Me.JSaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JSaiDate.Location = New System.Drawing.Point(488, 46)
        Me.JSaiDate.Name = "JSaiDate"
        Me.JSaiDate.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.JSaiDate.Size = New System.Drawing.Size(154, 20)
        Me.JSaiDate.TabIndex = 34
        Me.JSaiDate.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Immediate
        Me.JSaiDate.Value = Nothing
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Name = "DropDownButton3"
        '
        'JKyuDate
        '
        Me.JKyuDate.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JKyuDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.JKyuDate.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.BoldDash, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Header)
        Me.JKyuDate.DropDownCalendar.UseHeaderFormat = True
        Me.JKyuDate.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Enabled, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Enabled, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.JKyuDate.EditMode = GrapeCity.Win.Editors.EditMode.Mask
        DateLiteralField7.Text = "年"
        DateLiteralField8.Text = "月"
        DateLiteralField9.Text = "日"
        Me.JKyuDate.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField16, DateLiteralField6, DateEraYearField5, DateLiteralField7, DateMonthField5, DateLiteralField8, DateDayField5, DateLiteralField9})
        Me.JKyuDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JKyuDate.Location = New System.Drawing.Point(488, 20)
        Me.JKyuDate.Name = "JKyuDate"
        Me.JKyuDate.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.JKyuDate.Size = New System.Drawing.Size(154, 20)
        Me.JKyuDate.TabIndex = 32
        Me.JKyuDate.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Immediate
        Me.JKyuDate.Value = Nothing
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'JHaiDate
        '
        Me.JHaiDate.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JHaiDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.JHaiDate.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.BoldDash, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Header)
        Me.JHaiDate.DropDownCalendar.UseHeaderFormat = True
        Me.JHaiDate.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Enabled, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Enabled, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.JHaiDate.EditMode = GrapeCity.Win.Editors.EditMode.Mask
        DateLiteralField11.Text = "年"
        DateLiteralField12.Text = "月"
        DateLiteralField13.Text = "日"
        Me.JHaiDate.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField17, DateLiteralField10, DateEraYearField6, DateLiteralField11, DateMonthField6, DateLiteralField12, DateDayField6, DateLiteralField13})
        Me.JHaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JHaiDate.Location = New System.Drawing.Point(157, 46)
        Me.JHaiDate.Name = "JHaiDate"
        Me.JHaiDate.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.JHaiDate.Size = New System.Drawing.Size(166, 20)
        Me.JHaiDate.TabIndex = 33
        Me.JHaiDate.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Immediate
        Me.JHaiDate.Value = Nothing
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'JKaiDate
        '
        Me.JKaiDate.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JKaiDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.JKaiDate.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.BoldDash, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Header)
        Me.JKaiDate.DropDownCalendar.UseHeaderFormat = True
        Me.JKaiDate.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Enabled, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Enabled, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.JKaiDate.EditMode = GrapeCity.Win.Editors.EditMode.Mask
        DateLiteralField15.Text = "年"
        DateLiteralField16.Text = "月"
        DateLiteralField17.Text = "日"
        Me.JKaiDate.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField18, DateLiteralField14, DateEraYearField7, DateLiteralField15, DateMonthField7, DateLiteralField16, DateDayField7, DateLiteralField17})
        Me.JKaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JKaiDate.Location = New System.Drawing.Point(157, 20)
        Me.JKaiDate.Name = "JKaiDate"
        Me.JKaiDate.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton8})
        Me.JKaiDate.Size = New System.Drawing.Size(166, 20)
        Me.JKaiDate.TabIndex = 31
        Me.JKaiDate.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Immediate
        Me.JKaiDate.Value = Nothing
        '
        'DropDownButton8
        '
        Me.DropDownButton8.Name = "DropDownButton8"
        '
        'JSaiLabel
        '
        Me.JSaiLabel.AutoSize = True
        Me.JSaiLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JSaiLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JSaiLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JSaiLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JSaiLabel.Location = New System.Drawing.Point(343, 49)
        Me.JSaiLabel.Name = "JSaiLabel"
        Me.JSaiLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JSaiLabel.Size = New System.Drawing.Size(105, 13)
        Me.JSaiLabel.TabIndex = 233
        Me.JSaiLabel.Text = "事業再開年月日"
        '
        'JKaiLabel
        '
        Me.JKaiLabel.AutoSize = True
        Me.JKaiLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JKaiLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JKaiLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JKaiLabel.ForeColor = System.Drawing.Color.Blue
        Me.JKaiLabel.Location = New System.Drawing.Point(5, 22)
        Me.JKaiLabel.Name = "JKaiLabel"
        Me.JKaiLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JKaiLabel.Size = New System.Drawing.Size(105, 13)
        Me.JKaiLabel.TabIndex = 232
        Me.JKaiLabel.Text = "事業開始年月日"
        '
        'JHaiLabel
        '
        Me.JHaiLabel.AutoSize = True
        Me.JHaiLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JHaiLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JHaiLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JHaiLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JHaiLabel.Location = New System.Drawing.Point(5, 49)
        Me.JHaiLabel.Name = "JHaiLabel"
        Me.JHaiLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JHaiLabel.Size = New System.Drawing.Size(105, 13)
        Me.JHaiLabel.TabIndex = 231
        Me.JHaiLabel.Text = "事業廃止年月日"
        '
        'JKyuLabel
        '
        Me.JKyuLabel.AutoSize = True
        Me.JKyuLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JKyuLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JKyuLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JKyuLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JKyuLabel.Location = New System.Drawing.Point(343, 22)
        Me.JKyuLabel.Name = "JKyuLabel"
        Me.JKyuLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JKyuLabel.Size = New System.Drawing.Size(105, 13)
        Me.JKyuLabel.TabIndex = 230
        Me.JKyuLabel.Text = "事業休止年月日"
        '
        'txtTeiinKBN
        '
        Me.txtTeiinKBN.AcceptsReturn = True
        Me.txtTeiinKBN.BackColor = System.Drawing.SystemColors.Window
        Me.txtTeiinKBN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTeiinKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeiinKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTeiinKBN.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtTeiinKBN.Location = New System.Drawing.Point(821, 75)
        Me.txtTeiinKBN.MaxLength = 25
        Me.txtTeiinKBN.Name = "txtTeiinKBN"
        Me.txtTeiinKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTeiinKBN.Size = New System.Drawing.Size(153, 20)
        Me.txtTeiinKBN.TabIndex = 40
        '
        'txtHaitiKBN
        '
        Me.txtHaitiKBN.AcceptsReturn = True
        Me.txtHaitiKBN.BackColor = System.Drawing.SystemColors.Window
        Me.txtHaitiKBN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHaitiKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHaitiKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHaitiKBN.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHaitiKBN.Location = New System.Drawing.Point(488, 75)
        Me.txtHaitiKBN.MaxLength = 25
        Me.txtHaitiKBN.Name = "txtHaitiKBN"
        Me.txtHaitiKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHaitiKBN.Size = New System.Drawing.Size(154, 20)
        Me.txtHaitiKBN.TabIndex = 38
        '
        'txtShisetuKBN
        '
        Me.txtShisetuKBN.AcceptsReturn = True
        Me.txtShisetuKBN.BackColor = System.Drawing.SystemColors.Window
        Me.txtShisetuKBN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShisetuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
#End Region
End Class
