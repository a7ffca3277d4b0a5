Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Me.Label263.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label263.Size = New System.Drawing.Size(154, 26)
        Me.Label263.TabIndex = 499
        Me.Label263.Text = "就労移行支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　 （就労定着者数）"
        '
        'cmbFKKaizenKsKBN
        '
        Me.cmbFKKaizenKsKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKKaizenKsKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKKaizenKsKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKKaizenKsKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKKaizenKsKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKKaizenKsKBN.Location = New System.Drawing.Point(763, 122)
        Me.cmbFKKaizenKsKBN.MaxLength = 1
        Me.cmbFKKaizenKsKBN.Name = "cmbFKKaizenKsKBN"
        Me.cmbFKKaizenKsKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKKaizenKsKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKKaizenKsKBN.TabIndex = 238
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.BackColor = System.Drawing.SystemColors.Control
        Me.Label259.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label259.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label259.Location = New System.Drawing.Point(545, 155)
        Me.Label259.Name = "Label259"
        Me.Label259.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label259.Size = New System.Drawing.Size(182, 26)
        Me.Label259.TabIndex = 499
        Me.Label259.Text = "共同生活援助夜間支援等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　 体制加算対象利用者数"
        '
        'lblFKKaizenKsKBN
        '
        Me.lblFKKaizenKsKBN.AutoSize = True
        Me.lblFKKaizenKsKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblFKKaizenKsKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFKKaizenKsKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFKKaizenKsKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFKKaizenKsKBN.Location = New System.Drawing.Point(545, 120)
        Me.lblFKKaizenKsKBN.Name = "lblFKKaizenKsKBN"
        Me.lblFKKaizenKsKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFKKaizenKsKBN.Size = New System.Drawing.Size(175, 26)
        Me.lblFKKaizenKsKBN.TabIndex = 499
        Me.lblFKKaizenKsKBN.Text = "福祉・介護職員等特定処遇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　改善加算区分"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.BackColor = System.Drawing.SystemColors.Control
        Me.Label260.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label260.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label260.Location = New System.Drawing.Point(27, 189)
        Me.Label260.Name = "Label260"
        Me.Label260.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label260.Size = New System.Drawing.Size(175, 26)
        Me.Label260.TabIndex = 497
        Me.Label260.Text = "夜間支援等体制加算Ⅰ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　加配職員体制の有無"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.BackColor = System.Drawing.SystemColors.Control
        Me.Label270.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label270.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label270.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label270.Location = New System.Drawing.Point(545, 371)
        Me.Label270.Name = "Label270"
        Me.Label270.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label270.Size = New System.Drawing.Size(175, 26)
        Me.Label270.TabIndex = 497
        Me.Label270.Text = "強度行動障害者体験" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　利用加算の有無" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.BackColor = System.Drawing.SystemColors.Control
        Me.Label264.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label264.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label264.Location = New System.Drawing.Point(545, 262)
        Me.Label264.Name = "Label264"
        Me.Label264.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label264.Size = New System.Drawing.Size(189, 26)
        Me.Label264.TabIndex = 497
        Me.Label264.Text = "ソーシャルワーカー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　配置加算の有無"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.BackColor = System.Drawing.SystemColors.Control
        Me.Label262.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label262.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label262.Location = New System.Drawing.Point(545, 225)
        Me.Label262.Name = "Label262"
        Me.Label262.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label262.Size = New System.Drawing.Size(175, 26)
        Me.Label262.TabIndex = 497
        Me.Label262.Text = "自己評価結果等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　未公表減算の有無"
        '
        'lblFKKaizenKsUM
        '
        Me.lblFKKaizenKsUM.AutoSize = True
        Me.lblFKKaizenKsUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblFKKaizenKsUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFKKaizenKsUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFKKaizenKsUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFKKaizenKsUM.Location = New System.Drawing.Point(27, 120)
        Me.lblFKKaizenKsUM.Name = "lblFKKaizenKsUM"
        Me.lblFKKaizenKsUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFKKaizenKsUM.Size = New System.Drawing.Size(175, 26)
        Me.lblFKKaizenKsUM.TabIndex = 497
        Me.lblFKKaizenKsUM.Text = "福祉・介護職員等特定処遇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　改善加算の有無"
        '
        'cmbYSTK1KSTUM
        '
        Me.cmbYSTK1KSTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYSTK1KSTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYSTK1KSTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYSTK1KSTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYSTK1KSTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYSTK1KSTUM.Location = New System.Drawing.Point(219, 194)
        Me.cmbYSTK1KSTUM.MaxLength = 1
        Me.cmbYSTK1KSTUM.Name = "cmbYSTK1KSTUM"
        Me.cmbYSTK1KSTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYSTK1KSTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbYSTK1KSTUM.TabIndex = 241
        '
        'cmbKyodoKSTRUM
        '
        Me.cmbKyodoKSTRUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKyodoKSTRUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKyodoKSTRUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKyodoKSTRUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKyodoKSTRUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKyodoKSTRUM.Location = New System.Drawing.Point(763, 372)
        Me.cmbKyodoKSTRUM.MaxLength = 1
        Me.cmbKyodoKSTRUM.Name = "cmbKyodoKSTRUM"
        Me.cmbKyodoKSTRUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKyodoKSTRUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKyodoKSTRUM.TabIndex = 251
        '
        'cmbSWHUM
        '
        Me.cmbSWHUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSWHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSWHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSWHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSWHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSWHUM.Location = New System.Drawing.Point(763, 266)
        Me.cmbSWHUM.MaxLength = 1
        Me.cmbSWHUM.Name = "cmbSWHUM"
        Me.cmbSWHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSWHUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSWHUM.TabIndex = 245
        '
        'JhkCombo
        '
        Me.JhkCombo.BackColor = System.Drawing.SystemColors.Window
        Me.JhkCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.JhkCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JhkCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JhkCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.JhkCombo.Location = New System.Drawing.Point(763, 230)
        Me.JhkCombo.MaxLength = 1
        Me.JhkCombo.Name = "JhkCombo"
        Me.JhkCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JhkCombo.Size = New System.Drawing.Size(157, 21)
        Me.JhkCombo.TabIndex = 243
        '
        'cmbFKKaizenKsUM
        '
        Me.cmbFKKaizenKsUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFKKaizenKsUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFKKaizenKsUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFKKaizenKsUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFKKaizenKsUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFKKaizenKsUM.Location = New System.Drawing.Point(219, 122)
        Me.cmbFKKaizenKsUM.MaxLength = 1
        Me.cmbFKKaizenKsUM.Name = "cmbFKKaizenKsUM"
        Me.cmbFKKaizenKsUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFKKaizenKsUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbFKKaizenKsUM.TabIndex = 237
        '
        'cmbSTSRNUM
        '
        Me.cmbSTSRNUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSTSRNUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSTSRNUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSTSRNUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSTSRNUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSTSRNUM.Location = New System.Drawing.Point(219, 86)
        Me.cmbSTSRNUM.MaxLength = 2
        Me.cmbSTSRNUM.Name = "cmbSTSRNUM"
        Me.cmbSTSRNUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSTSRNUM.Size = New System.Drawing.Size(268, 21)
        Me.cmbSTSRNUM.TabIndex = 235
        '
        'lblSTSRNUM
        '
        Me.lblSTSRNUM.AutoSize = True
        Me.lblSTSRNUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSTSRNUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTSRNUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSTSRNUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSTSRNUM.Location = New System.Drawing.Point(29, 90)
        Me.lblSTSRNUM.Name = "lblSTSRNUM"
        Me.lblSTSRNUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTSRNUM.Size = New System.Drawing.Size(147, 13)
        Me.lblSTSRNUM.TabIndex = 494
        Me.lblSTSRNUM.Text = "就労定着支援利用者数"
        '
        'cmbHyokatenKBN
        '
        Me.cmbHyokatenKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHyokatenKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHyokatenKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHyokatenKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHyokatenKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHyokatenKBN.Location = New System.Drawing.Point(219, 230)
        Me.cmbHyokatenKBN.MaxLength = 1
        Me.cmbHyokatenKBN.Name = "cmbHyokatenKBN"
        Me.cmbHyokatenKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHyokatenKBN.Size = New System.Drawing.Size(315, 21)
        Me.cmbHyokatenKBN.TabIndex = 242
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.SystemColors.Control
        Me.Label261.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label261.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label261.Location = New System.Drawing.Point(27, 233)
        Me.Label261.Name = "Label261"
        Me.Label261.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label261.Size = New System.Drawing.Size(77, 13)
        Me.Label261.TabIndex = 495
        Me.Label261.Text = "評価点区分"
        '
        'cmbCSSKyoutenUM
        '
        Me.cmbCSSKyoutenUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCSSKyoutenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCSSKyoutenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCSSKyoutenUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCSSKyoutenUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCSSKyoutenUM.Location = New System.Drawing.Point(763, 86)
        Me.cmbCSSKyoutenUM.MaxLength = 1
        Me.cmbCSSKyoutenUM.Name = "cmbCSSKyoutenUM"
        Me.cmbCSSKyoutenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCSSKyoutenUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCSSKyoutenUM.TabIndex = 236
        '
        'lblCSSKyoutenUM
        '
        Me.lblCSSKyoutenUM.AutoSize = True
        Me.lblCSSKyoutenUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCSSKyoutenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCSSKyoutenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCSSKyoutenUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCSSKyoutenUM.Location = New System.Drawing.Point(545, 90)
        Me.lblCSSKyoutenUM.Name = "lblCSSKyoutenUM"
        Me.lblCSSKyoutenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCSSKyoutenUM.Size = New System.Drawing.Size(161, 13)
        Me.lblCSSKyoutenUM.TabIndex = 495
        Me.lblCSSKyoutenUM.Text = "地域生活支援拠点等区分"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.BackColor = System.Drawing.SystemColors.Control
        Me.Label266.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label266.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label266.Location = New System.Drawing.Point(27, 335)
        Me.Label266.Name = "Label266"
        Me.Label266.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label266.Size = New System.Drawing.Size(175, 26)
        Me.Label266.TabIndex = 491
        Me.Label266.Text = "主任相談支援専門員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　配置加算の有無"
        '
        'lblSKSLackUM
        '
        Me.lblSKSLackUM.AutoSize = True
        Me.lblSKSLackUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKSLackUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKSLackUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKSLackUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKSLackUM.Location = New System.Drawing.Point(27, 46)
        Me.lblSKSLackUM.Name = "lblSKSLackUM"
        Me.lblSKSLackUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKSLackUM.Size = New System.Drawing.Size(133, 26)
        Me.lblSKSLackUM.TabIndex = 491
        Me.lblSKSLackUM.Text = "サービス管理責任者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   欠如減算の有無"
        '
        'cmbShuSSienSHUM
        '
        Me.cmbShuSSienSHUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShuSSienSHUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShuSSienSHUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShuSSienSHUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShuSSienSHUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShuSSienSHUM.Location = New System.Drawing.Point(219, 337)
        Me.cmbShuSSienSHUM.MaxLength = 1
        Me.cmbShuSSienSHUM.Name = "cmbShuSSienSHUM"
        Me.cmbShuSSienSHUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShuSSienSHUM.Size = New System.Drawing.Size(315, 21)
        Me.cmbShuSSienSHUM.TabIndex = 248
        '
        'cmbSKSLackUM
        '
        Me.cmbSKSLackUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSKSLackUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSKSLackUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSKSLackUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSKSLackUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSKSLackUM.Location = New System.Drawing.Point(219, 49)
        Me.cmbSKSLackUM.MaxLength = 1
        Me.cmbSKSLackUM.Name = "cmbSKSLackUM"
        Me.cmbSKSLackUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSKSLackUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSKSLackUM.TabIndex = 233
        '
        'gcdSKSLackStYMD
        '
        Me.gcdSKSLackStYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSKSLackStYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSKSLackStYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdSKSLackStYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSKSLackStYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdSKSLackStYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        DateLiteralField4.Text = "日"
        Me.gcdSKSLackStYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        Me.gcdSKSLackStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSKSLackStYMD.Location = New System.Drawing.Point(763, 49)
        Me.gcdSKSLackStYMD.Name = "gcdSKSLackStYMD"
        Me.gcdSKSLackStYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton63})
        Me.gcdSKSLackStYMD.Size = New System.Drawing.Size(157, 20)
        Me.gcdSKSLackStYMD.TabIndex = 234
        Me.gcdSKSLackStYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdSKSLackStYMD.Value = Nothing
        '
        'DropDownButton63
        '
        Me.DropDownButton63.Name = "DropDownButton63"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.BackColor = System.Drawing.SystemColors.Control
        Me.Label267.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label267.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label267.Location = New System.Drawing.Point(27, 375)
        Me.Label267.Name = "Label267"
        Me.Label267.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label267.Size = New System.Drawing.Size(189, 13)
        Me.Label267.TabIndex = 487
        Me.Label267.Text = "ピアサポート体制加算の有無"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.BackColor = System.Drawing.SystemColors.Control
        Me.Label269.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label269.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label269.Location = New System.Drawing.Point(544, 341)
        Me.Label269.Name = "Label269"
        Me.Label269.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label269.Size = New System.Drawing.Size(175, 13)
        Me.Label269.TabIndex = 487
        Me.Label269.Text = "居住支援連携体制加算区分"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.BackColor = System.Drawing.SystemColors.Control
        Me.Label268.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label268.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label268.Location = New System.Drawing.Point(545, 305)
        Me.Label268.Name = "Label268"
        Me.Label268.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label268.Size = New System.Drawing.Size(161, 13)
        Me.Label268.TabIndex = 487
        Me.Label268.Text = "日中活動支援加算の有無"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.BackColor = System.Drawing.SystemColors.Control
        Me.Label265.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label265.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label265.Location = New System.Drawing.Point(27, 305)
        Me.Label265.Name = "Label265"
        Me.Label265.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label265.Size = New System.Drawing.Size(189, 13)
        Me.Label265.TabIndex = 487
        Me.Label265.Text = "口腔衛生管理体制加算の有無"
        '
        'lblSKSLackStYMD
        '
        Me.lblSKSLackStYMD.AutoSize = True
        Me.lblSKSLackStYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKSLackStYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKSLackStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKSLackStYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKSLackStYMD.Location = New System.Drawing.Point(545, 46)
        Me.lblSKSLackStYMD.Name = "lblSKSLackStYMD"
        Me.lblSKSLackStYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKSLackStYMD.Size = New System.Drawing.Size(189, 26)
        Me.lblSKSLackStYMD.TabIndex = 489
        Me.lblSKSLackStYMD.Text = "サービス管理責任者欠如減算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            適用開始年月日"
        '
        'cmbPTUM
        '
        Me.cmbPTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbPTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbPTUM.Location = New System.Drawing.Point(219, 372)
        Me.cmbPTUM.MaxLength = 1
        Me.cmbPTUM.Name = "cmbPTUM"
        Me.cmbPTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbPTUM.TabIndex = 250
        '
        'KsrtKbnCombo
        '
        Me.KsrtKbnCombo.BackColor = System.Drawing.SystemColors.Window
        Me.KsrtKbnCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.KsrtKbnCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KsrtKbnCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KsrtKbnCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KsrtKbnCombo.Location = New System.Drawing.Point(763, 337)
        Me.KsrtKbnCombo.MaxLength = 1
        Me.KsrtKbnCombo.Name = "KsrtKbnCombo"
        Me.KsrtKbnCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KsrtKbnCombo.Size = New System.Drawing.Size(157, 21)
        Me.KsrtKbnCombo.TabIndex = 249
        '
        'cmbNKSienUM
        '
        Me.cmbNKSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbNKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbNKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbNKSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbNKSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbNKSienUM.Location = New System.Drawing.Point(763, 302)
        Me.cmbNKSienUM.MaxLength = 1
        Me.cmbNKSienUM.Name = "cmbNKSienUM"
        Me.cmbNKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbNKSienUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbNKSienUM.TabIndex = 247
        '
        'KektCombo
        '
        Me.KektCombo.BackColor = System.Drawing.SystemColors.Window
        Me.KektCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.KektCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KektCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KektCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KektCombo.Location = New System.Drawing.Point(219, 302)
        Me.KektCombo.MaxLength = 1
        Me.KektCombo.Name = "KektCombo"
        Me.KektCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KektCombo.Size = New System.Drawing.Size(157, 21)
        Me.KektCombo.TabIndex = 246
        '
        'lblSyokuinUM
        '
        Me.lblSyokuinUM.AutoSize = True
        Me.lblSyokuinUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyokuinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSyokuinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokuinUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSyokuinUM.Location = New System.Drawing.Point(27, 15)
        Me.lblSyokuinUM.Name = "lblSyokuinUM"
        Me.lblSyokuinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyokuinUM.Size = New System.Drawing.Size(175, 13)
        Me.lblSyokuinUM.TabIndex = 487
        Me.lblSyokuinUM.Text = "職員欠如による減算の有無"
        '
        'cmbSyokuinUM
        '
        Me.cmbSyokuinUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyokuinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyokuinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyokuinUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyokuinUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyokuinUM.Location = New System.Drawing.Point(219, 11)
        Me.cmbSyokuinUM.MaxLength = 1
        Me.cmbSyokuinUM.Name = "cmbSyokuinUM"
        Me.cmbSyokuinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyokuinUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSyokuinUM.TabIndex = 231
        '
        'AbsenceStartDate
        '
        Me.AbsenceStartDate.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AbsenceStartDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.AbsenceStartDate.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.AbsenceStartDate.DropDownCalendar.UseHeaderFormat = True
        Me.AbsenceStartDate.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.AbsenceStartDate.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField6.Text = "年"
        DateLiteralField7.Text = "月"
        DateLiteralField8.Text = "日"
        Me.AbsenceStartDate.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7, DateDayField2, DateLiteralField8})
        Me.AbsenceStartDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AbsenceStartDate.Location = New System.Drawing.Point(763, 11)
        Me.AbsenceStartDate.Name = "AbsenceStartDate"
        Me.AbsenceStartDate.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton62})
        Me.AbsenceStartDate.Size = New System.Drawing.Size(157, 20)
        Me.AbsenceStartDate.TabIndex = 232
        Me.AbsenceStartDate.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.AbsenceStartDate.Value = Nothing
        '
        'DropDownButton62
        '
        Me.DropDownButton62.Name = "DropDownButton62"
        '
        'AbsenceStartLabel
        '
        Me.AbsenceStartLabel.AutoSize = True
        Me.AbsenceStartLabel.BackColor = System.Drawing.SystemColors.Control
        Me.AbsenceStartLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AbsenceStartLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AbsenceStartLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AbsenceStartLabel.Location = New System.Drawing.Point(545, 9)
        Me.AbsenceStartLabel.Name = "AbsenceStartLabel"
        Me.AbsenceStartLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AbsenceStartLabel.Size = New System.Drawing.Size(189, 26)
        Me.AbsenceStartLabel.TabIndex = 475
        Me.AbsenceStartLabel.Text = "職員欠如による減算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            適用開始年月日"
        '
        '_tabView_TabPage9
        '
        Me._tabView_TabPage9.Controls.Add(Me.FksKaiKs5HelpButton)
        Me._tabView_TabPage9.Controls.Add(Me.FksKaiKsHelpButton)
        Me._tabView_TabPage9.Controls.Add(Me.Label271)
        Me._tabView_TabPage9.Controls.Add(Me.FksKaiKs5Combo)
        Me._tabView_TabPage9.Controls.Add(Me.Label258)
        Me._tabView_TabPage9.Controls.Add(Me.FksKaiKsCombo)
        Me._tabView_TabPage9.Controls.Add(Me.cmdYakanKangoSUHelp)
        Me._tabView_TabPage9.Controls.Add(Me.JyoukinHelpButton)
        Me._tabView_TabPage9.Controls.Add(Me.cmdKojinoTUMHelp)
        Me._tabView_TabPage9.Controls.Add(Me.cmdSKosokuGUMHelp)
        Me._tabView_TabPage9.Controls.Add(Me.lblSSSKansenTUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbSSSKansenTUM)
        Me._tabView_TabPage9.Controls.Add(Me.GKeizokuLabel)
        Me._tabView_TabPage9.Controls.Add(Me.GKeizokuCombo)
        Me._tabView_TabPage9.Controls.Add(Me.CIkoLabel)
        Me._tabView_TabPage9.Controls.Add(Me.CIkoCombo)
        Me._tabView_TabPage9.Controls.Add(Me.lblEiyoKaizenUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbEiyoKaizenUM)
        Me._tabView_TabPage9.Controls.Add(Me.InformationLabel)
        Me._tabView_TabPage9.Controls.Add(Me.InformationCombo)
        Me._tabView_TabPage9.Controls.Add(Me.txtKojinoTUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblKojinoTUM)
        Me._tabView_TabPage9.Controls.Add(Me.txtSKosokuGUM)
        Me._tabView_TabPage9.Controls.Add(Me.KosokuLabel)
        Me._tabView_TabPage9.Controls.Add(Me.GyakutaiLabel)
        Me._tabView_TabPage9.Controls.Add(Me.GyakutaiCombo)
        Me._tabView_TabPage9.Controls.Add(Me.lblCSKyotenTUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbCSKyotenTUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblIkoSienJS3UM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbIkoSienJS3UM)
        Me._tabView_TabPage9.Controls.Add(Me.ChukakuLabel)
        Me._tabView_TabPage9.Controls.Add(Me.ChukakuCombo)
        Me._tabView_TabPage9.Controls.Add(Me.lblSienKoGUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbSienKoGUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblMokuKochiTUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbMokuKochiTUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblNyuyokuSienUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbNyuyokuSienUM)
        Me._tabView_TabPage9.Controls.Add(Me.JyoukinNumber)
        Me._tabView_TabPage9.Controls.Add(Me.JyoukinLabel)
        Me._tabView_TabPage9.Controls.Add(Me.gcnYakanKangoSU)
        Me._tabView_TabPage9.Controls.Add(Me.lblYakanKangoSU)
        Me._tabView_TabPage9.Controls.Add(Me.gcnCIkoSienGSU)
        Me._tabView_TabPage9.Controls.Add(Me.lblCIkoSienGSU)
        Me._tabView_TabPage9.Controls.Add(Me.lblCIkoSienUM)
        Me._tabView_TabPage9.Controls.Add(Me.cmbCIkoSienUM)
        Me._tabView_TabPage9.Controls.Add(Me.lblTokuJKSKBN)
        Me._tabView_TabPage9.Controls.Add(Me.TokuCombo)
        Me._tabView_TabPage9.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage9.Name = "_tabView_TabPage9"
        Me._tabView_TabPage9.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage9.TabIndex = 9
        Me._tabView_TabPage9.Text = "提示事項(9)"
        Me._tabView_TabPage9.UseVisualStyleBackColor = True
        '
        'FksKaiKs5HelpButton
        '
        Me.FksKaiKs5HelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.FksKaiKs5HelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.FksKaiKs5HelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FksKaiKs5HelpButton.Location = New System.Drawing.Point(724, 389)
        Me.FksKaiKs5HelpButton.Name = "FksKaiKs5HelpButton"
        Me.FksKaiKs5HelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FksKaiKs5HelpButton.Size = New System.Drawing.Size(32, 20)
        Me.FksKaiKs5HelpButton.TabIndex = 286
        Me.FksKaiKs5HelpButton.Text = "？"
        Me.FksKaiKs5HelpButton.UseVisualStyleBackColor = False
        '
        'FksKaiKsHelpButton
        '
        Me.FksKaiKsHelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.FksKaiKsHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.FksKaiKsHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FksKaiKsHelpButton.Location = New System.Drawing.Point(206, 389)
        Me.FksKaiKsHelpButton.Name = "FksKaiKsHelpButton"
        Me.FksKaiKsHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FksKaiKsHelpButton.Size = New System.Drawing.Size(32, 20)
        Me.FksKaiKsHelpButton.TabIndex = 284
        Me.FksKaiKsHelpButton.Text = "？"
        Me.FksKaiKsHelpButton.UseVisualStyleBackColor = False
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.SystemColors.Control
        Me.Label271.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label271.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label271.Location = New System.Drawing.Point(531, 387)
        Me.Label271.Name = "Label271"
        Me.Label271.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label271.Size = New System.Drawing.Size(189, 26)
        Me.Label271.TabIndex = 529
        Me.Label271.Text = "福祉・介護職員等処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算（Ⅴ）区分"
        '
        'FksKaiKs5Combo
        '
        Me.FksKaiKs5Combo.BackColor = System.Drawing.SystemColors.Window
        Me.FksKaiKs5Combo.Cursor = System.Windows.Forms.Cursors.Default
        Me.FksKaiKs5Combo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FksKaiKs5Combo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FksKaiKs5Combo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FksKaiKs5Combo.Location = New System.Drawing.Point(765, 389)
        Me.FksKaiKs5Combo.MaxLength = 1
        Me.FksKaiKs5Combo.Name = "FksKaiKs5Combo"
        Me.FksKaiKs5Combo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FksKaiKs5Combo.Size = New System.Drawing.Size(156, 21)
        Me.FksKaiKs5Combo.TabIndex = 287
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.BackColor = System.Drawing.SystemColors.Control
        Me.Label258.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label258.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label258.Location = New System.Drawing.Point(27, 387)
        Me.Label258.Name = "Label258"
        Me.Label258.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label258.Size = New System.Drawing.Size(175, 26)
        Me.Label258.TabIndex = 527
        Me.Label258.Text = "福祉・介護職員等処遇改善" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              加算の有無"
        '
        'FksKaiKsCombo
        '
        Me.FksKaiKsCombo.BackColor = System.Drawing.SystemColors.Window
        Me.FksKaiKsCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.FksKaiKsCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FksKaiKsCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FksKaiKsCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FksKaiKsCombo.Location = New System.Drawing.Point(250, 390)
        Me.FksKaiKsCombo.MaxLength = 1
        Me.FksKaiKsCombo.Name = "FksKaiKsCombo"
        Me.FksKaiKsCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FksKaiKsCombo.Size = New System.Drawing.Size(157, 21)
        Me.FksKaiKsCombo.TabIndex = 285
        '
        'cmdYakanKangoSUHelp
        '
        Me.cmdYakanKangoSUHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdYakanKangoSUHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYakanKangoSUHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYakanKangoSUHelp.Location = New System.Drawing.Point(718, 57)
        Me.cmdYakanKangoSUHelp.Name = "cmdYakanKangoSUHelp"
        Me.cmdYakanKangoSUHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYakanKangoSUHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdYakanKangoSUHelp.TabIndex = 264
        Me.cmdYakanKangoSUHelp.Text = "？"
        Me.cmdYakanKangoSUHelp.UseVisualStyleBackColor = False
        '
        'JyoukinHelpButton
        '
        Me.JyoukinHelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.JyoukinHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.JyoukinHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JyoukinHelpButton.Location = New System.Drawing.Point(206, 95)
        Me.JyoukinHelpButton.Name = "JyoukinHelpButton"
        Me.JyoukinHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JyoukinHelpButton.Size = New System.Drawing.Size(32, 20)
        Me.JyoukinHelpButton.TabIndex = 266
        Me.JyoukinHelpButton.Text = "？"
        Me.JyoukinHelpButton.UseVisualStyleBackColor = False
        '
        'cmdKojinoTUMHelp
        '
        Me.cmdKojinoTUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKojinoTUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKojinoTUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKojinoTUMHelp.Location = New System.Drawing.Point(718, 242)
        Me.cmdKojinoTUMHelp.Name = "cmdKojinoTUMHelp"
        Me.cmdKojinoTUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKojinoTUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdKojinoTUMHelp.TabIndex = 277
        Me.cmdKojinoTUMHelp.Text = "？"
        Me.cmdKojinoTUMHelp.UseVisualStyleBackColor = False
        '
        'cmdSKosokuGUMHelp
        '
        Me.cmdSKosokuGUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSKosokuGUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSKosokuGUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSKosokuGUMHelp.Location = New System.Drawing.Point(206, 242)
        Me.cmdSKosokuGUMHelp.Name = "cmdSKosokuGUMHelp"
        Me.cmdSKosokuGUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSKosokuGUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdSKosokuGUMHelp.TabIndex = 275
        Me.cmdSKosokuGUMHelp.Text = "？"
        Me.cmdSKosokuGUMHelp.UseVisualStyleBackColor = False
        '
        'lblSSSKansenTUM
        '
        Me.lblSSSKansenTUM.AutoSize = True
        Me.lblSSSKansenTUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSSKansenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSSKansenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSSKansenTUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSSKansenTUM.Location = New System.Drawing.Point(27, 349)
        Me.lblSSSKansenTUM.Name = "lblSSSKansenTUM"
        Me.lblSSSKansenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSSKansenTUM.Size = New System.Drawing.Size(203, 26)
        Me.lblSSSKansenTUM.TabIndex = 525
        Me.lblSSSKansenTUM.Text = "障害者支援施設等感染対策向上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  加算の有無"
        '
        'cmbSSSKansenTUM
        '
        Me.cmbSSSKansenTUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSSKansenTUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSSKansenTUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSSKansenTUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSSKansenTUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSSKansenTUM.Location = New System.Drawing.Point(250, 352)
        Me.cmbSSSKansenTUM.MaxLength = 1
        Me.cmbSSSKansenTUM.Name = "cmbSSSKansenTUM"
        Me.cmbSSSKansenTUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSSKansenTUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSSSKansenTUM.TabIndex = 283
        '
        'GKeizokuLabel
        '
        Me.GKeizokuLabel.AutoSize = True
        Me.GKeizokuLabel.BackColor = System.Drawing.SystemColors.Control
        Me.GKeizokuLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.GKeizokuLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GKeizokuLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GKeizokuLabel.Location = New System.Drawing.Point(531, 318)
        Me.GKeizokuLabel.Name = "GKeizokuLabel"
        Me.GKeizokuLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GKeizokuLabel.Size = New System.Drawing.Size(203, 13)
        Me.GKeizokuLabel.TabIndex = 523
        Me.GKeizokuLabel.Text = "業務継続計画未策定減算の有無"
        '
        'GKeizokuCombo
        '
        Me.GKeizokuCombo.BackColor = System.Drawing.SystemColors.Window
        Me.GKeizokuCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.GKeizokuCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GKeizokuCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GKeizokuCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GKeizokuCombo.Location = New System.Drawing.Point(764, 314)
        Me.GKeizokuCombo.MaxLength = 1
        Me.GKeizokuCombo.Name = "GKeizokuCombo"
        Me.GKeizokuCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GKeizokuCombo.Size = New System.Drawing.Size(157, 21)
        Me.GKeizokuCombo.TabIndex = 282
        '
        'CIkoLabel
        '
        Me.CIkoLabel.AutoSize = True
        Me.CIkoLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CIkoLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CIkoLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CIkoLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CIkoLabel.Location = New System.Drawing.Point(27, 312)
        Me.CIkoLabel.Name = "CIkoLabel"
        Me.CIkoLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CIkoLabel.Size = New System.Drawing.Size(203, 26)
        Me.CIkoLabel.TabIndex = 521
        Me.CIkoLabel.Text = "地域移行等意向確認体制未整備" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  減算の有無"
        '
        'CIkoCombo
        '
        Me.CIkoCombo.BackColor = System.Drawing.SystemColors.Window
        Me.CIkoCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.CIkoCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CIkoCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CIkoCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CIkoCombo.Location = New System.Drawing.Point(250, 315)
        Me.CIkoCombo.MaxLength = 1
        Me.CIkoCombo.Name = "CIkoCombo"
        Me.CIkoCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CIkoCombo.Size = New System.Drawing.Size(157, 21)
        Me.CIkoCombo.TabIndex = 281
        '
        'lblEiyoKaizenUM
        '
        Me.lblEiyoKaizenUM.AutoSize = True
        Me.lblEiyoKaizenUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblEiyoKaizenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEiyoKaizenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEiyoKaizenUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEiyoKaizenUM.Location = New System.Drawing.Point(531, 282)
        Me.lblEiyoKaizenUM.Name = "lblEiyoKaizenUM"
        Me.lblEiyoKaizenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEiyoKaizenUM.Size = New System.Drawing.Size(133, 13)
        Me.lblEiyoKaizenUM.TabIndex = 519
        Me.lblEiyoKaizenUM.Text = "栄養改善加算の有無"
        '
        'cmbEiyoKaizenUM
        '
        Me.cmbEiyoKaizenUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbEiyoKaizenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbEiyoKaizenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEiyoKaizenUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbEiyoKaizenUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbEiyoKaizenUM.Location = New System.Drawing.Point(764, 277)
        Me.cmbEiyoKaizenUM.MaxLength = 1
        Me.cmbEiyoKaizenUM.Name = "cmbEiyoKaizenUM"
        Me.cmbEiyoKaizenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbEiyoKaizenUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbEiyoKaizenUM.TabIndex = 280
        '
        'InformationLabel
        '
        Me.InformationLabel.AutoSize = True
        Me.InformationLabel.BackColor = System.Drawing.SystemColors.Control
        Me.InformationLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.InformationLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InformationLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InformationLabel.Location = New System.Drawing.Point(27, 281)
        Me.InformationLabel.Name = "InformationLabel"
        Me.InformationLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
End Class
