Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField132 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField133 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField134 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField135 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField136 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField137 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField138 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField139 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.InformationLabel.Size = New System.Drawing.Size(175, 13)
        Me.InformationLabel.TabIndex = 517
        Me.InformationLabel.Text = "情報公表未報告減算の有無"
        '
        'InformationCombo
        '
        Me.InformationCombo.BackColor = System.Drawing.SystemColors.Window
        Me.InformationCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.InformationCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InformationCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InformationCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.InformationCombo.Location = New System.Drawing.Point(250, 278)
        Me.InformationCombo.MaxLength = 1
        Me.InformationCombo.Name = "cmbJohoMGUM"
        Me.InformationCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InformationCombo.Size = New System.Drawing.Size(157, 21)
        Me.InformationCombo.TabIndex = 279
        '
        'txtKojinoTUM
        '
        Me.txtKojinoTUM.AcceptsReturn = True
        Me.txtKojinoTUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtKojinoTUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojinoTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojinoTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKojinoTUM.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKojinoTUM.Location = New System.Drawing.Point(764, 241)
        Me.txtKojinoTUM.MaxLength = 25
        Me.txtKojinoTUM.Name = "txtKojinoTUM"
        Me.txtKojinoTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKojinoTUM.Size = New System.Drawing.Size(157, 20)
        Me.txtKojinoTUM.TabIndex = 278
        '
        'lblKojinoTUM
        '
        Me.lblKojinoTUM.AutoSize = True
        Me.lblKojinoTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKojinoTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKojinoTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinoTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKojinoTUM.Location = New System.Drawing.Point(531, 239)
        Me.lblKojinoTUM.Name = "lblKojinoTUM"
        Me.lblKojinoTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKojinoTUM.Size = New System.Drawing.Size(182, 26)
        Me.lblKojinoTUM.TabIndex = 515
        Me.lblKojinoTUM.Text = "高次脳機能障害者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     　支援体制加算の有無"
        '
        'txtSKosokuGUM
        '
        Me.txtSKosokuGUM.AcceptsReturn = True
        Me.txtSKosokuGUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtSKosokuGUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSKosokuGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSKosokuGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSKosokuGUM.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSKosokuGUM.Location = New System.Drawing.Point(250, 242)
        Me.txtSKosokuGUM.MaxLength = 25
        Me.txtSKosokuGUM.Name = "txtSKosokuGUM"
        Me.txtSKosokuGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSKosokuGUM.Size = New System.Drawing.Size(157, 20)
        Me.txtSKosokuGUM.TabIndex = 276
        '
        'KosokuLabel
        '
        Me.KosokuLabel.AutoSize = True
        Me.KosokuLabel.BackColor = System.Drawing.SystemColors.Control
        Me.KosokuLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.KosokuLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KosokuLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KosokuLabel.Location = New System.Drawing.Point(27, 238)
        Me.KosokuLabel.Name = "lblSKosokuGUM"
        Me.KosokuLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KosokuLabel.Size = New System.Drawing.Size(175, 26)
        Me.KosokuLabel.TabIndex = 513
        Me.KosokuLabel.Text = "身体拘束廃止未実施減算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  の有無"
        '
        'GyakutaiLabel
        '
        Me.GyakutaiLabel.AutoSize = True
        Me.GyakutaiLabel.BackColor = System.Drawing.SystemColors.Control
        Me.GyakutaiLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.GyakutaiLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GyakutaiLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GyakutaiLabel.Location = New System.Drawing.Point(531, 207)
        Me.GyakutaiLabel.Name = "lblGyakutaiGUM"
        Me.GyakutaiLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GyakutaiLabel.Size = New System.Drawing.Size(203, 13)
        Me.GyakutaiLabel.TabIndex = 511
        Me.GyakutaiLabel.Text = "虐待防止措置未実施減算の有無"
        '
        'GyakutaiCombo
        '
        Me.GyakutaiCombo.BackColor = System.Drawing.SystemColors.Window
        Me.GyakutaiCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.GyakutaiCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GyakutaiCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GyakutaiCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GyakutaiCombo.Location = New System.Drawing.Point(764, 204)
        Me.GyakutaiCombo.MaxLength = 1
        Me.GyakutaiCombo.Name = "cmbGyakutaiGUM"
        Me.GyakutaiCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GyakutaiCombo.Size = New System.Drawing.Size(157, 21)
        Me.GyakutaiCombo.TabIndex = 274
        '
        'lblCSKyotenTUM
        '
        Me.lblCSKyotenTUM.AutoSize = True
        Me.lblCSKyotenTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCSKyotenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCSKyotenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCSKyotenTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCSKyotenTUM.Location = New System.Drawing.Point(27, 203)
        Me.lblCSKyotenTUM.Name = "lblCSKyotenTUM"
        Me.lblCSKyotenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCSKyotenTUM.Size = New System.Drawing.Size(189, 26)
        Me.lblCSKyotenTUM.TabIndex = 509
        Me.lblCSKyotenTUM.Text = "地域生活支援拠点等機能強化" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                体制の有無"
        '
        'cmbCSKyotenTUM
        '
        Me.cmbCSKyotenTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCSKyotenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCSKyotenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCSKyotenTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCSKyotenTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCSKyotenTUM.Location = New System.Drawing.Point(250, 205)
        Me.cmbCSKyotenTUM.MaxLength = 1
        Me.cmbCSKyotenTUM.Name = "cmbCSKyotenTUM"
        Me.cmbCSKyotenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCSKyotenTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCSKyotenTUM.TabIndex = 273
        '
        'lblIkoSienJS3UM
        '
        Me.lblIkoSienJS3UM.AutoSize = True
        Me.lblIkoSienJS3UM.BackColor = System.Drawing.SystemColors.Control
        Me.lblIkoSienJS3UM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIkoSienJS3UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIkoSienJS3UM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIkoSienJS3UM.Location = New System.Drawing.Point(531, 166)
        Me.lblIkoSienJS3UM.Name = "lblIkoSienJS3UM"
        Me.lblIkoSienJS3UM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIkoSienJS3UM.Size = New System.Drawing.Size(231, 26)
        Me.lblIkoSienJS3UM.TabIndex = 507
        Me.lblIkoSienJS3UM.Text = "移行支援住居体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（自立生活支援加算（Ⅲ））の有無"
        '
        'cmbIkoSienJS3UM
        '
        Me.cmbIkoSienJS3UM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIkoSienJS3UM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIkoSienJS3UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIkoSienJS3UM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIkoSienJS3UM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIkoSienJS3UM.Location = New System.Drawing.Point(764, 167)
        Me.cmbIkoSienJS3UM.MaxLength = 1
        Me.cmbIkoSienJS3UM.Name = "cmbIkoSienJS3UM"
        Me.cmbIkoSienJS3UM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIkoSienJS3UM.Size = New System.Drawing.Size(157, 21)
        Me.cmbIkoSienJS3UM.TabIndex = 272
        '
        'ChukakuLabel
        '
        Me.ChukakuLabel.AutoSize = True
        Me.ChukakuLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ChukakuLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChukakuLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChukakuLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChukakuLabel.Location = New System.Drawing.Point(27, 171)
        Me.ChukakuLabel.Name = "lblChukakuJZTUM"
        Me.ChukakuLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChukakuLabel.Size = New System.Drawing.Size(175, 13)
        Me.ChukakuLabel.TabIndex = 505
        Me.ChukakuLabel.Text = "中核的人材配置体制の有無"
        '
        'ChukakuCombo
        '
        Me.ChukakuCombo.BackColor = System.Drawing.SystemColors.Window
        Me.ChukakuCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChukakuCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChukakuCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ChukakuCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ChukakuCombo.Location = New System.Drawing.Point(250, 168)
        Me.ChukakuCombo.MaxLength = 1
        Me.ChukakuCombo.Name = "cmbChukakuJZTUM"
        Me.ChukakuCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChukakuCombo.Size = New System.Drawing.Size(157, 21)
        Me.ChukakuCombo.TabIndex = 271
        '
        'lblSienKoGUM
        '
        Me.lblSienKoGUM.AutoSize = True
        Me.lblSienKoGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSienKoGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSienKoGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSienKoGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSienKoGUM.Location = New System.Drawing.Point(531, 136)
        Me.lblSienKoGUM.Name = "lblSienKoGUM"
        Me.lblSienKoGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSienKoGUM.Size = New System.Drawing.Size(203, 13)
        Me.lblSienKoGUM.TabIndex = 503
        Me.lblSienKoGUM.Text = "支援体制構築未実施減算の有無"
        '
        'cmbSienKoGUM
        '
        Me.cmbSienKoGUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSienKoGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSienKoGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSienKoGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSienKoGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSienKoGUM.Location = New System.Drawing.Point(764, 130)
        Me.cmbSienKoGUM.MaxLength = 1
        Me.cmbSienKoGUM.Name = "cmbSienKoGUM"
        Me.cmbSienKoGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSienKoGUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSienKoGUM.TabIndex = 270
        '
        'lblMokuKochiTUM
        '
        Me.lblMokuKochiTUM.AutoSize = True
        Me.lblMokuKochiTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblMokuKochiTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMokuKochiTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMokuKochiTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMokuKochiTUM.Location = New System.Drawing.Point(27, 135)
        Me.lblMokuKochiTUM.Name = "lblMokuKochiTUM"
        Me.lblMokuKochiTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMokuKochiTUM.Size = New System.Drawing.Size(133, 13)
        Me.lblMokuKochiTUM.TabIndex = 501
        Me.lblMokuKochiTUM.Text = "目標工賃達成の有無"
        '
        'cmbMokuKochiTUM
        '
        Me.cmbMokuKochiTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbMokuKochiTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbMokuKochiTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbMokuKochiTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbMokuKochiTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbMokuKochiTUM.Location = New System.Drawing.Point(250, 131)
        Me.cmbMokuKochiTUM.MaxLength = 1
        Me.cmbMokuKochiTUM.Name = "cmbMokuKochiTUM"
        Me.cmbMokuKochiTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbMokuKochiTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbMokuKochiTUM.TabIndex = 269
        '
        'lblNyuyokuSienUM
        '
        Me.lblNyuyokuSienUM.AutoSize = True
        Me.lblNyuyokuSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblNyuyokuSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNyuyokuSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNyuyokuSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNyuyokuSienUM.Location = New System.Drawing.Point(531, 99)
        Me.lblNyuyokuSienUM.Name = "lblNyuyokuSienUM"
        Me.lblNyuyokuSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNyuyokuSienUM.Size = New System.Drawing.Size(133, 13)
        Me.lblNyuyokuSienUM.TabIndex = 499
        Me.lblNyuyokuSienUM.Text = "入浴支援加算の有無"
        '
        'cmbNyuyokuSienUM
        '
        Me.cmbNyuyokuSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbNyuyokuSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbNyuyokuSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbNyuyokuSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbNyuyokuSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbNyuyokuSienUM.Location = New System.Drawing.Point(764, 93)
        Me.cmbNyuyokuSienUM.MaxLength = 1
        Me.cmbNyuyokuSienUM.Name = "cmbNyuyokuSienUM"
        Me.cmbNyuyokuSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbNyuyokuSienUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbNyuyokuSienUM.TabIndex = 268
        '
        'JyoukinNumber
        '
        Me.JyoukinNumber.Fields.IntegerPart.MinDigits = 1
        Me.JyoukinNumber.Location = New System.Drawing.Point(250, 94)
        Me.JyoukinNumber.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.JyoukinNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JyoukinNumber.Name = "gcnJyoukinKSHSU"
        Me.JyoukinNumber.NegativeColor = System.Drawing.Color.Black
        Me.JyoukinNumber.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton69})
        Me.JyoukinNumber.Size = New System.Drawing.Size(157, 21)
        Me.JyoukinNumber.TabIndex = 267
        '
        'DropDownButton69
        '
        Me.DropDownButton69.Name = "DropDownButton69"
        '
        'JyoukinLabel
        '
        Me.JyoukinLabel.AutoSize = True
        Me.JyoukinLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JyoukinLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JyoukinLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JyoukinLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JyoukinLabel.Location = New System.Drawing.Point(27, 94)
        Me.JyoukinLabel.Name = "lblJyoukinKSHSU"
        Me.JyoukinLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JyoukinLabel.Size = New System.Drawing.Size(175, 26)
        Me.JyoukinLabel.TabIndex = 497
        Me.JyoukinLabel.Text = "常勤看護職員等配置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（看護職員常勤換算員数）"
        '
        'gcnYakanKangoSU
        '
        Me.gcnYakanKangoSU.Fields.IntegerPart.MinDigits = 1
        Me.gcnYakanKangoSU.Location = New System.Drawing.Point(764, 57)
        Me.gcnYakanKangoSU.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.gcnYakanKangoSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gcnYakanKangoSU.Name = "gcnYakanKangoSU"
        Me.gcnYakanKangoSU.NegativeColor = System.Drawing.Color.Black
        Me.gcnYakanKangoSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton68})
        Me.gcnYakanKangoSU.Size = New System.Drawing.Size(157, 20)
        Me.gcnYakanKangoSU.TabIndex = 265
        '
        'DropDownButton68
        '
        Me.DropDownButton68.Name = "DropDownButton68"
        '
        'lblYakanKangoSU
        '
        Me.lblYakanKangoSU.AutoSize = True
        Me.lblYakanKangoSU.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakanKangoSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYakanKangoSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakanKangoSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakanKangoSU.Location = New System.Drawing.Point(531, 54)
        Me.lblYakanKangoSU.Name = "lblYakanKangoSU"
        Me.lblYakanKangoSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYakanKangoSU.Size = New System.Drawing.Size(182, 26)
        Me.lblYakanKangoSU.TabIndex = 495
        Me.lblYakanKangoSU.Text = "夜間看護体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       （看護職員配置数）"
        '
        'gcnCIkoSienGSU
        '
        Me.gcnCIkoSienGSU.Fields.IntegerPart.MinDigits = 1
        Me.gcnCIkoSienGSU.Location = New System.Drawing.Point(250, 57)
        Me.gcnCIkoSienGSU.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.gcnCIkoSienGSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gcnCIkoSienGSU.Name = "gcnCIkoSienGSU"
        Me.gcnCIkoSienGSU.NegativeColor = System.Drawing.Color.Black
        Me.gcnCIkoSienGSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton67})
        Me.gcnCIkoSienGSU.Size = New System.Drawing.Size(157, 21)
        Me.gcnCIkoSienGSU.TabIndex = 263
        '
        'DropDownButton67
        '
        Me.DropDownButton67.Name = "DropDownButton67"
        '
        'lblCIkoSienGSU
        '
        Me.lblCIkoSienGSU.AutoSize = True
        Me.lblCIkoSienGSU.BackColor = System.Drawing.SystemColors.Control
        Me.lblCIkoSienGSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCIkoSienGSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCIkoSienGSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCIkoSienGSU.Location = New System.Drawing.Point(27, 61)
        Me.lblCIkoSienGSU.Name = "lblCIkoSienGSU"
        Me.lblCIkoSienGSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCIkoSienGSU.Size = New System.Drawing.Size(217, 13)
        Me.lblCIkoSienGSU.TabIndex = 493
        Me.lblCIkoSienGSU.Text = "地域移行支援体制（定員減少数）"
        '
        'lblCIkoSienUM
        '
        Me.lblCIkoSienUM.AutoSize = True
        Me.lblCIkoSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCIkoSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCIkoSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCIkoSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCIkoSienUM.Location = New System.Drawing.Point(531, 24)
        Me.lblCIkoSienUM.Name = "lblCIkoSienUM"
        Me.lblCIkoSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCIkoSienUM.Size = New System.Drawing.Size(189, 13)
        Me.lblCIkoSienUM.TabIndex = 491
        Me.lblCIkoSienUM.Text = "地域移行支援体制加算の有無"
        '
        'cmbCIkoSienUM
        '
        Me.cmbCIkoSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCIkoSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCIkoSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCIkoSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCIkoSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCIkoSienUM.Location = New System.Drawing.Point(764, 20)
        Me.cmbCIkoSienUM.MaxLength = 1
        Me.cmbCIkoSienUM.Name = "cmbCIkoSienUM"
        Me.cmbCIkoSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCIkoSienUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCIkoSienUM.TabIndex = 262
        '
        'lblTokuJKSKBN
        '
        Me.lblTokuJKSKBN.AutoSize = True
        Me.lblTokuJKSKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblTokuJKSKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTokuJKSKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuJKSKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTokuJKSKBN.Location = New System.Drawing.Point(27, 24)
        Me.lblTokuJKSKBN.Name = "lblTokuJKSKBN"
        Me.lblTokuJKSKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokuJKSKBN.Size = New System.Drawing.Size(217, 13)
        Me.lblTokuJKSKBN.TabIndex = 489
        Me.lblTokuJKSKBN.Text = "特定事業所（経過措置対象）区分"
        '
        'TokuCombo
        '
        Me.TokuCombo.BackColor = System.Drawing.SystemColors.Window
        Me.TokuCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.TokuCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TokuCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TokuCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TokuCombo.Location = New System.Drawing.Point(250, 20)
        Me.TokuCombo.MaxLength = 1
        Me.TokuCombo.Name = "cmbTokuJKSKBN"
        Me.TokuCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TokuCombo.Size = New System.Drawing.Size(157, 21)
        Me.TokuCombo.TabIndex = 261
        '
        'lblIdouKBN
        '
        Me.lblIdouKBN.AutoSize = True
        Me.lblIdouKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblIdouKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIdouKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdouKBN.ForeColor = System.Drawing.Color.Blue
        Me.lblIdouKBN.Location = New System.Drawing.Point(507, 125)
        Me.lblIdouKBN.Name = "lblIdouKBN"
        Me.lblIdouKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIdouKBN.Size = New System.Drawing.Size(105, 13)
        Me.lblIdouKBN.TabIndex = 128
        Me.lblIdouKBN.Text = "異動区分コード"
        '
        'lblIdouYMD
        '
        Me.lblIdouYMD.AutoSize = True
        Me.lblIdouYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblIdouYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIdouYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdouYMD.ForeColor = System.Drawing.Color.Blue
        Me.lblIdouYMD.Location = New System.Drawing.Point(52, 124)
        Me.lblIdouYMD.Name = "lblIdouYMD"
        Me.lblIdouYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIdouYMD.Size = New System.Drawing.Size(77, 13)
        Me.lblIdouYMD.TabIndex = 126
        Me.lblIdouYMD.Text = "異動年月日"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdEnd)
        Me.GroupBox1.Controls.Add(Me.cmdClear)
        Me.GroupBox1.Controls.Add(Me.cmdExec)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(4, 629)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(990, 45)
        Me.GroupBox1.TabIndex = 104
        Me.GroupBox1.TabStop = False
        '
        'cmdEnd
        '
        Me.cmdEnd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEnd.Location = New System.Drawing.Point(861, 9)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEnd.Size = New System.Drawing.Size(88, 30)
        Me.cmdEnd.TabIndex = 293
        Me.cmdEnd.Text = "終了(&X)"
        Me.cmdEnd.UseVisualStyleBackColor = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(763, 9)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(88, 30)
        Me.cmdClear.TabIndex = 292
        Me.cmdClear.Text = "クリア(&C)"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'cmdExec
        '
        Me.cmdExec.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExec.Location = New System.Drawing.Point(665, 9)
        Me.cmdExec.Name = "cmdExec"
        Me.cmdExec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExec.Size = New System.Drawing.Size(88, 30)
        Me.cmdExec.TabIndex = 291
        Me.cmdExec.Text = "実行(&G)"
        Me.cmdExec.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox2.Location = New System.Drawing.Point(147, 107)
        Me.TextBox2.MaxLength = 75
        Me.TextBox2.Name = "TextBox2"
        Me.ImeControl.SetReadingStringOutput(Me.TextBox2, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TextBox3, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(757, 20)
        Me.TextBox2.TabIndex = 14
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox3.Location = New System.Drawing.Point(147, 84)
        Me.TextBox3.MaxLength = 128
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(757, 20)
        Me.TextBox3.TabIndex = 13
        Me.TextBox3.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.AcceptsReturn = True
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox4.Location = New System.Drawing.Point(147, 36)
        Me.TextBox4.MaxLength = 40
        Me.TextBox4.Name = "TextBox4"
        Me.ImeControl.SetReadingStringOutput(Me.TextBox4, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TextBox5, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.Size = New System.Drawing.Size(757, 20)
        Me.TextBox4.TabIndex = 11
        '
        'TextBox5
        '
        Me.TextBox5.AcceptsReturn = True
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox5.Location = New System.Drawing.Point(147, 12)
        Me.TextBox5.MaxLength = 25
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.Size = New System.Drawing.Size(757, 20)
        Me.TextBox5.TabIndex = 10
        Me.TextBox5.TabStop = False
        '
        'TextBox10
        '
        Me.TextBox10.AcceptsReturn = True
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox10.Location = New System.Drawing.Point(147, 107)
        Me.TextBox10.MaxLength = 128
        Me.TextBox10.Name = "TextBox10"
        Me.ImeControl.SetReadingStringOutput(Me.TextBox10, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TextBox13, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox10.Size = New System.Drawing.Size(757, 20)
        Me.TextBox10.TabIndex = 26
        '
        'TextBox13
        '
        Me.TextBox13.AcceptsReturn = True
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox13.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox13.Location = New System.Drawing.Point(147, 84)
        Me.TextBox13.MaxLength = 75
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox13.Size = New System.Drawing.Size(757, 20)
        Me.TextBox13.TabIndex = 25
        Me.TextBox13.TabStop = False
        '
        'TextBox12
        '
        Me.TextBox12.AcceptsReturn = True
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox12.Location = New System.Drawing.Point(147, 37)
        Me.TextBox12.MaxLength = 80
        Me.TextBox12.Name = "TextBox12"
        Me.ImeControl.SetReadingStringOutput(Me.TextBox12, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TextBox11, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.TextBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox12.Size = New System.Drawing.Size(757, 20)
        Me.TextBox12.TabIndex = 21
        '
        'TextBox11
        '
        Me.TextBox11.AcceptsReturn = True
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox11.Location = New System.Drawing.Point(147, 14)
        Me.TextBox11.MaxLength = 80
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox11.Size = New System.Drawing.Size(757, 20)
        Me.TextBox11.TabIndex = 20
        Me.TextBox11.TabStop = False
        '
        'TextBox18
        '
        Me.TextBox18.AcceptsReturn = True
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox18.Location = New System.Drawing.Point(147, 107)
        Me.TextBox18.MaxLength = 75
        Me.TextBox18.Name = "TextBox18"
        Me.ImeControl.SetReadingStringOutput(Me.TextBox18, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TextBox19, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.TextBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox18.Size = New System.Drawing.Size(757, 20)
        Me.TextBox18.TabIndex = 14
        '
        'TextBox19
        '
        Me.TextBox19.AcceptsReturn = True
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox19.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox19.Location = New System.Drawing.Point(147, 84)
        Me.TextBox19.MaxLength = 128
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox19.Size = New System.Drawing.Size(757, 20)
        Me.TextBox19.TabIndex = 13
        Me.TextBox19.TabStop = False
        '
        'TextBox20
        '
        Me.TextBox20.AcceptsReturn = True
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox20.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox20.Location = New System.Drawing.Point(147, 36)
        Me.TextBox20.MaxLength = 40
        Me.TextBox20.Name = "TextBox20"
        Me.ImeControl.SetReadingStringOutput(Me.TextBox20, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TextBox21, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.TextBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox20.Size = New System.Drawing.Size(757, 20)
        Me.TextBox20.TabIndex = 11
        '
        'TextBox21
        '
        Me.TextBox21.AcceptsReturn = True
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox21.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox21.Location = New System.Drawing.Point(147, 12)
        Me.TextBox21.MaxLength = 25
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox21.Size = New System.Drawing.Size(757, 20)
        Me.TextBox21.TabIndex = 10
        Me.TextBox21.TabStop = False
        '
        'TextBox24
        '
        Me.TextBox24.AcceptsReturn = True
        Me.TextBox24.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox24.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox24.Location = New System.Drawing.Point(147, 107)
        Me.TextBox24.MaxLength = 128
        Me.TextBox24.Name = "TextBox24"
        Me.ImeControl.SetReadingStringOutput(Me.TextBox24, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TextBox27, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.TextBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox24.Size = New System.Drawing.Size(757, 20)
        Me.TextBox24.TabIndex = 26
        '
        'TextBox27
        '
        Me.TextBox27.AcceptsReturn = True
        Me.TextBox27.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox27.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox27.Location = New System.Drawing.Point(147, 84)
        Me.TextBox27.MaxLength = 75
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox27.Size = New System.Drawing.Size(757, 20)
        Me.TextBox27.TabIndex = 25
        Me.TextBox27.TabStop = False
        '
        'TextBox26
        '
        Me.TextBox26.AcceptsReturn = True
        Me.TextBox26.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox26.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox26.Location = New System.Drawing.Point(147, 37)
        Me.TextBox26.MaxLength = 80
        Me.TextBox26.Name = "TextBox26"
        Me.ImeControl.SetReadingStringOutput(Me.TextBox26, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TextBox25, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana, False))
        Me.TextBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox26.Size = New System.Drawing.Size(757, 20)
        Me.TextBox26.TabIndex = 21
        '
        'TextBox25
        '
        Me.TextBox25.AcceptsReturn = True
        Me.TextBox25.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox25.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox25.Location = New System.Drawing.Point(147, 14)
        Me.TextBox25.MaxLength = 80
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox25.Size = New System.Drawing.Size(757, 20)
        Me.TextBox25.TabIndex = 20
        Me.TextBox25.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(971, 436)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基本事項"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.GcDate1)
        Me.GroupBox3.Controls.Add(Me.GcDate2)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(10, 358)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(948, 70)
        Me.GroupBox3.TabIndex = 133
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "基準該当"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox1.Location = New System.Drawing.Point(656, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox1.TabIndex = 37
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(545, 21)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(105, 13)
        Me.Label49.TabIndex = 223
        Me.Label49.Text = "受領委任の有無"
        '
        'GcDate1
        '
        Me.GcDate1.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate1.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate1.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed3, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.R)
        Me.GcDate1.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate1.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDate1.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
        DateLiteralField133.Text = "年"
        DateLiteralField134.Text = "月"
        DateLiteralField135.Text = "日"
        Me.GcDate1.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField132, DateEraYearField1, DateLiteralField133, DateMonthField1, DateLiteralField134, DateDayField1, DateLiteralField135})
        Me.GcDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate1.Location = New System.Drawing.Point(657, 41)
        Me.GcDate1.Name = "GcDate1"
        Me.GcDate1.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton21})
        Me.GcDate1.Size = New System.Drawing.Size(157, 21)
        Me.GcDate1.TabIndex = 39
        Me.GcDate1.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Validate
        Me.GcDate1.Value = Nothing
        '
        'DropDownButton21
        '
        Me.DropDownButton21.Name = "DropDownButton21"
        '
        'GcDate2
        '
        Me.GcDate2.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate2.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate2.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed3, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dashed2, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.R)
        Me.GcDate2.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate2.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDate2.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
        DateLiteralField137.Text = "年"
        DateLiteralField138.Text = "月"
        DateLiteralField139.Text = "日"
        Me.GcDate2.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField136, DateEraYearField2, DateLiteralField137, DateMonthField2, DateLiteralField138, DateDayField2, DateLiteralField139})
        Me.GcDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate2.Location = New System.Drawing.Point(145, 43)
        Me.GcDate2.Name = "GcDate2"
        Me.GcDate2.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton22})
        Me.GcDate2.Size = New System.Drawing.Size(157, 21)
        Me.GcDate2.TabIndex = 38
        Me.GcDate2.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Validate
        Me.GcDate2.Value = Nothing
        '
        'DropDownButton22
        '
        Me.DropDownButton22.Name = "DropDownButton22"
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub

End Class
