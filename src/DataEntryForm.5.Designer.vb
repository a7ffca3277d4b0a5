Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField13 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Me.txtShisetuKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShisetuKBN.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtShisetuKBN.Location = New System.Drawing.Point(157, 75)
        Me.txtShisetuKBN.MaxLength = 25
        Me.txtShisetuKBN.Name = "txtShisetuKBN"
        Me.txtShisetuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShisetuKBN.Size = New System.Drawing.Size(167, 20)
        Me.txtShisetuKBN.TabIndex = 36
        '
        'YakanSriCombo
        '
        Me.YakanSriCombo.BackColor = System.Drawing.SystemColors.Window
        Me.YakanSriCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.YakanSriCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YakanSriCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.YakanSriCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YakanSriCombo.Location = New System.Drawing.Point(820, 397)
        Me.YakanSriCombo.Name = "cmbYakanSRiSU"
        Me.YakanSriCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YakanSriCombo.Size = New System.Drawing.Size(154, 21)
        Me.YakanSriCombo.TabIndex = 74
        '
        'YakanIriCombo
        '
        Me.YakanIriCombo.BackColor = System.Drawing.SystemColors.Window
        Me.YakanIriCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.YakanIriCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YakanIriCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.YakanIriCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YakanIriCombo.Location = New System.Drawing.Point(154, 397)
        Me.YakanIriCombo.Name = "cmbYakanIRiSU"
        Me.YakanIriCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YakanIriCombo.Size = New System.Drawing.Size(192, 19)
        Me.YakanIriCombo.TabIndex = 72
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(116, 282)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(0, 13)
        Me.Label13.TabIndex = 212
        '
        'cmbJJSUM
        '
        Me.cmbJJSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJJSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJJSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJJSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJJSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJJSUM.Location = New System.Drawing.Point(157, 266)
        Me.cmbJJSUM.Name = "cmbJJSUM"
        Me.cmbJJSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJJSUM.Size = New System.Drawing.Size(167, 21)
        Me.cmbJJSUM.TabIndex = 59
        '
        'gcnKyuhou
        '
        Me.gcnKyuhou.Fields.IntegerPart.MinDigits = 1
        Me.gcnKyuhou.Location = New System.Drawing.Point(821, 109)
        Me.gcnKyuhou.Name = "gcnKyuhou"
        Me.gcnKyuhou.NegativeColor = System.Drawing.Color.Black
        Me.gcnKyuhou.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton6})
        Me.gcnKyuhou.Size = New System.Drawing.Size(153, 20)
        Me.gcnKyuhou.TabIndex = 44
        '
        'DropDownButton6
        '
        Me.DropDownButton6.Name = "DropDownButton6"
        '
        'gcnTeiin
        '
        Me.gcnTeiin.Fields.IntegerPart.MinDigits = 1
        Me.gcnTeiin.Location = New System.Drawing.Point(488, 109)
        Me.gcnTeiin.Name = "gcnTeiin"
        Me.gcnTeiin.NegativeColor = System.Drawing.Color.Black
        Me.gcnTeiin.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.gcnTeiin.Size = New System.Drawing.Size(154, 20)
        Me.gcnTeiin.TabIndex = 43
        '
        'DropDownButton4
        '
        Me.DropDownButton4.Name = "DropDownButton4"
        '
        'cmbJSSK1KUM
        '
        Me.cmbJSSK1KUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSSK1KUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSSK1KUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSSK1KUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSSK1KUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSSK1KUM.Location = New System.Drawing.Point(157, 234)
        Me.cmbJSSK1KUM.Name = "cmbJSSK1KUM"
        Me.cmbJSSK1KUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSSK1KUM.Size = New System.Drawing.Size(167, 21)
        Me.cmbJSSK1KUM.TabIndex = 56
        '
        'cmbSISUM
        '
        Me.cmbSISUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSISUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSISUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSISUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSISUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSISUM.Location = New System.Drawing.Point(489, 266)
        Me.cmbSISUM.Name = "cmbSISUM"
        Me.cmbSISUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSISUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbSISUM.TabIndex = 60
        '
        'cmbJirituUM
        '
        Me.cmbJirituUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJirituUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJirituUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJirituUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJirituUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJirituUM.Location = New System.Drawing.Point(157, 332)
        Me.cmbJirituUM.Name = "cmbJirituUM"
        Me.cmbJirituUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJirituUM.Size = New System.Drawing.Size(167, 21)
        Me.cmbJirituUM.TabIndex = 65
        '
        'cmbTankiUM
        '
        Me.cmbTankiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTankiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTankiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTankiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTankiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTankiUM.Location = New System.Drawing.Point(157, 366)
        Me.cmbTankiUM.Name = "cmbTankiUM"
        Me.cmbTankiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTankiUM.Size = New System.Drawing.Size(167, 21)
        Me.cmbTankiUM.TabIndex = 68
        '
        'cmbJSSK2UM
        '
        Me.cmbJSSK2UM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSSK2UM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSSK2UM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSSK2UM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSSK2UM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSSK2UM.Location = New System.Drawing.Point(822, 234)
        Me.cmbJSSK2UM.Name = "cmbJSSK2UM"
        Me.cmbJSSK2UM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSSK2UM.Size = New System.Drawing.Size(153, 21)
        Me.cmbJSSK2UM.TabIndex = 58
        '
        'cmbSKiboUM
        '
        Me.cmbSKiboUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSKiboUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSKiboUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSKiboUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSKiboUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSKiboUM.Location = New System.Drawing.Point(822, 266)
        Me.cmbSKiboUM.Name = "cmbSKiboUM"
        Me.cmbSKiboUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSKiboUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbSKiboUM.TabIndex = 61
        '
        'cmbJyoukinUM
        '
        Me.cmbJyoukinUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJyoukinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJyoukinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJyoukinUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJyoukinUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJyoukinUM.Location = New System.Drawing.Point(157, 300)
        Me.cmbJyoukinUM.Name = "cmbJyoukinUM"
        Me.cmbJyoukinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJyoukinUM.Size = New System.Drawing.Size(167, 21)
        Me.cmbJyoukinUM.TabIndex = 62
        '
        'cmbTSyokuUM
        '
        Me.cmbTSyokuUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTSyokuUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTSyokuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTSyokuUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTSyokuUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTSyokuUM.Location = New System.Drawing.Point(488, 300)
        Me.cmbTSyokuUM.Name = "cmbTSyokuUM"
        Me.cmbTSyokuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTSyokuUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbTSyokuUM.TabIndex = 63
        '
        'cmbHoumonUM
        '
        Me.cmbHoumonUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHoumonUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHoumonUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHoumonUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHoumonUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHoumonUM.Location = New System.Drawing.Point(821, 300)
        Me.cmbHoumonUM.Name = "cmbHoumonUM"
        Me.cmbHoumonUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHoumonUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbHoumonUM.TabIndex = 64
        '
        'cmbShinkeiUM
        '
        Me.cmbShinkeiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShinkeiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShinkeiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShinkeiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShinkeiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShinkeiUM.Location = New System.Drawing.Point(488, 332)
        Me.cmbShinkeiUM.Name = "cmbShinkeiUM"
        Me.cmbShinkeiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShinkeiUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbShinkeiUM.TabIndex = 66
        '
        'cmbSSTSUM
        '
        Me.cmbSSTSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSTSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSTSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSTSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSTSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSTSUM.Location = New System.Drawing.Point(822, 332)
        Me.cmbSSTSUM.Name = "cmbSSTSUM"
        Me.cmbSSTSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSTSUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbSSTSUM.TabIndex = 67
        '
        'cmbYakanIUM
        '
        Me.cmbYakanIUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakanIUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakanIUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakanIUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakanIUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakanIUM.Location = New System.Drawing.Point(821, 366)
        Me.cmbYakanIUM.Name = "cmbYakanIUM"
        Me.cmbYakanIUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakanIUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbYakanIUM.TabIndex = 71
        '
        'cmbJikatuUM2
        '
        Me.cmbJikatuUM2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJikatuUM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJikatuUM2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJikatuUM2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJikatuUM2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJikatuUM2.Location = New System.Drawing.Point(488, 201)
        Me.cmbJikatuUM2.Name = "cmbJikatuUM2"
        Me.cmbJikatuUM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJikatuUM2.Size = New System.Drawing.Size(154, 21)
        Me.cmbJikatuUM2.TabIndex = 54
        '
        'cmbEiyoKJ
        '
        Me.cmbEiyoKJ.BackColor = System.Drawing.SystemColors.Window
        Me.cmbEiyoKJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbEiyoKJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEiyoKJ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbEiyoKJ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbEiyoKJ.Location = New System.Drawing.Point(488, 137)
        Me.cmbEiyoKJ.Name = "cmbEiyoKJ"
        Me.cmbEiyoKJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbEiyoKJ.Size = New System.Drawing.Size(154, 21)
        Me.cmbEiyoKJ.TabIndex = 46
        '
        'cmbKyodoUM
        '
        Me.cmbKyodoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKyodoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKyodoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKyodoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKyodoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKyodoUM.Location = New System.Drawing.Point(157, 171)
        Me.cmbKyodoUM.Name = "cmbKyodoUM"
        Me.cmbKyodoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKyodoUM.Size = New System.Drawing.Size(167, 21)
        Me.cmbKyodoUM.TabIndex = 49
        '
        'cmbSJSisetuKBN
        '
        Me.cmbSJSisetuKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSJSisetuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSJSisetuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSJSisetuKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSJSisetuKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSJSisetuKBN.Location = New System.Drawing.Point(157, 137)
        Me.cmbSJSisetuKBN.Name = "cmbSJSisetuKBN"
        Me.cmbSJSisetuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSJSisetuKBN.Size = New System.Drawing.Size(166, 21)
        Me.cmbSJSisetuKBN.TabIndex = 45
        '
        'cmbJSSKUM
        '
        Me.cmbJSSKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSSKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSSKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSSKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSSKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSSKUM.Location = New System.Drawing.Point(821, 201)
        Me.cmbJSSKUM.Name = "cmbJSSKUM"
        Me.cmbJSSKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSSKUM.Size = New System.Drawing.Size(153, 21)
        Me.cmbJSSKUM.TabIndex = 55
        '
        'cmbJSSK1JUM
        '
        Me.cmbJSSK1JUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSSK1JUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSSK1JUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSSK1JUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSSK1JUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSSK1JUM.Location = New System.Drawing.Point(488, 234)
        Me.cmbJSSK1JUM.Name = "cmbJSSK1JUM"
        Me.cmbJSSK1JUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSSK1JUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbJSSK1JUM.TabIndex = 57
        '
        'cmbJikatuUM1
        '
        Me.cmbJikatuUM1.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJikatuUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJikatuUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJikatuUM1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJikatuUM1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJikatuUM1.Location = New System.Drawing.Point(157, 201)
        Me.cmbJikatuUM1.Name = "cmbJikatuUM1"
        Me.cmbJikatuUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJikatuUM1.Size = New System.Drawing.Size(167, 21)
        Me.cmbJikatuUM1.TabIndex = 53
        '
        'cmbKeikaUM
        '
        Me.cmbKeikaUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKeikaUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKeikaUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKeikaUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKeikaUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKeikaUM.Location = New System.Drawing.Point(488, 171)
        Me.cmbKeikaUM.Name = "cmbKeikaUM"
        Me.cmbKeikaUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKeikaUM.Size = New System.Drawing.Size(154, 21)
        Me.cmbKeikaUM.TabIndex = 50
        '
        'cmbSougeiUM
        '
        Me.cmbSougeiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSougeiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSougeiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSougeiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSougeiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSougeiUM.Location = New System.Drawing.Point(157, 109)
        Me.cmbSougeiUM.Name = "cmbSougeiUM"
        Me.cmbSougeiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSougeiUM.Size = New System.Drawing.Size(167, 21)
        Me.cmbSougeiUM.TabIndex = 42
        '
        'lblJyoukinUM
        '
        Me.lblJyoukinUM.AutoSize = True
        Me.lblJyoukinUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyoukinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyoukinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyoukinUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJyoukinUM.Location = New System.Drawing.Point(5, 303)
        Me.lblJyoukinUM.Name = "lblJyoukinUM"
        Me.lblJyoukinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyoukinUM.Size = New System.Drawing.Size(133, 13)
        Me.lblJyoukinUM.TabIndex = 177
        Me.lblJyoukinUM.Text = "常勤医師加算の有無"
        '
        'lblHoumonUM
        '
        Me.lblHoumonUM.AutoSize = True
        Me.lblHoumonUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblHoumonUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHoumonUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoumonUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHoumonUM.Location = New System.Drawing.Point(654, 298)
        Me.lblHoumonUM.Name = "lblHoumonUM"
        Me.lblHoumonUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHoumonUM.Size = New System.Drawing.Size(105, 13)
        Me.lblHoumonUM.TabIndex = 176
        Me.lblHoumonUM.Text = "訪問訓練の有無"
        '
        'lblSKiboUM
        '
        Me.lblSKiboUM.AutoSize = True
        Me.lblSKiboUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSKiboUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSKiboUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSKiboUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSKiboUM.Location = New System.Drawing.Point(654, 267)
        Me.lblSKiboUM.Name = "lblSKiboUM"
        Me.lblSKiboUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSKiboUM.Size = New System.Drawing.Size(147, 13)
        Me.lblSKiboUM.TabIndex = 163
        Me.lblSKiboUM.Text = "小規模事業加算の有無"
        '
        'lblTSyokuUM1
        '
        Me.lblTSyokuUM1.AutoSize = True
        Me.lblTSyokuUM1.BackColor = System.Drawing.SystemColors.Control
        Me.lblTSyokuUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTSyokuUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTSyokuUM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTSyokuUM1.Location = New System.Drawing.Point(343, 295)
        Me.lblTSyokuUM1.Name = "lblTSyokuUM1"
        Me.lblTSyokuUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTSyokuUM1.Size = New System.Drawing.Size(147, 26)
        Me.lblTSyokuUM1.TabIndex = 162
        Me.lblTSyokuUM1.Text = "食事提供体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          加算の有無"
        '
        'lblJirituUM
        '
        Me.lblJirituUM.AutoSize = True
        Me.lblJirituUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJirituUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJirituUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJirituUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJirituUM.Location = New System.Drawing.Point(5, 332)
        Me.lblJirituUM.Name = "lblJirituUM"
        Me.lblJirituUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJirituUM.Size = New System.Drawing.Size(147, 26)
        Me.lblJirituUM.TabIndex = 161
        Me.lblJirituUM.Text = "自立生活支援加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'lblTankiUM
        '
        Me.lblTankiUM.AutoSize = True
        Me.lblTankiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTankiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTankiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTankiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTankiUM.Location = New System.Drawing.Point(5, 369)
        Me.lblTankiUM.Name = "lblTankiUM"
        Me.lblTankiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTankiUM.Size = New System.Drawing.Size(133, 13)
        Me.lblTankiUM.TabIndex = 160
        Me.lblTankiUM.Text = "短期滞在加算の有無"
        '
        'lblShinkeiUM
        '
        Me.lblShinkeiUM.AutoSize = True
        Me.lblShinkeiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblShinkeiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShinkeiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkeiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShinkeiUM.Location = New System.Drawing.Point(343, 334)
        Me.lblShinkeiUM.Name = "lblShinkeiUM"
        Me.lblShinkeiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShinkeiUM.Size = New System.Drawing.Size(147, 13)
        Me.lblShinkeiUM.TabIndex = 157
        Me.lblShinkeiUM.Text = "神経内科医加算の有無"
        '
        'lblMokuUM
        '
        Me.lblMokuUM.AutoSize = True
        Me.lblMokuUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblMokuUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMokuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMokuUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMokuUM.Location = New System.Drawing.Point(343, 364)
        Me.lblMokuUM.Name = "lblMokuUM"
        Me.lblMokuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMokuUM.Size = New System.Drawing.Size(105, 26)
        Me.lblMokuUM.TabIndex = 156
        Me.lblMokuUM.Text = "目標工賃達成" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    加算の有無"
        '
        'lblSinJigISisetuKBN
        '
        Me.lblSinJigISisetuKBN.AutoSize = True
        Me.lblSinJigISisetuKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblSinJigISisetuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSinJigISisetuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSinJigISisetuKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSinJigISisetuKBN.Location = New System.Drawing.Point(5, 140)
        Me.lblSinJigISisetuKBN.Name = "lblSinJigISisetuKBN"
        Me.lblSinJigISisetuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSinJigISisetuKBN.Size = New System.Drawing.Size(133, 13)
        Me.lblSinJigISisetuKBN.TabIndex = 123
        Me.lblSinJigISisetuKBN.Text = "新事業移行施設区分"
        '
        'lblJikatuUM
        '
        Me.lblJikatuUM.AutoSize = True
        Me.lblJikatuUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJikatuUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJikatuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJikatuUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJikatuUM.Location = New System.Drawing.Point(343, 201)
        Me.lblJikatuUM.Name = "lblJikatuUM"
        Me.lblJikatuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJikatuUM.Size = New System.Drawing.Size(147, 26)
        Me.lblJikatuUM.TabIndex = 122
        Me.lblJikatuUM.Text = "自活訓練加算（Ⅱ)の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'lblEiyoKJ
        '
        Me.lblEiyoKJ.AutoSize = True
        Me.lblEiyoKJ.BackColor = System.Drawing.SystemColors.Control
        Me.lblEiyoKJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEiyoKJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEiyoKJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEiyoKJ.Location = New System.Drawing.Point(343, 140)
        Me.lblEiyoKJ.Name = "lblEiyoKJ"
        Me.lblEiyoKJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEiyoKJ.Size = New System.Drawing.Size(147, 13)
        Me.lblEiyoKJ.TabIndex = 121
        Me.lblEiyoKJ.Text = "栄養士配置加算の基準"
        '
        'lblSISUM
        '
        Me.lblSISUM.AutoSize = True
        Me.lblSISUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSISUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSISUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSISUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSISUM.Location = New System.Drawing.Point(343, 264)
        Me.lblSISUM.Name = "lblSISUM"
        Me.lblSISUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSISUM.Size = New System.Drawing.Size(147, 26)
        Me.lblSISUM.TabIndex = 120
        Me.lblSISUM.Text = "就労移行支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          加算の有無"
        '
        'lblKeikaUM
        '
        Me.lblKeikaUM.AutoSize = True
        Me.lblKeikaUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeikaUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeikaUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeikaUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKeikaUM.Location = New System.Drawing.Point(343, 168)
        Me.lblKeikaUM.Name = "lblKeikaUM"
        Me.lblKeikaUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeikaUM.Size = New System.Drawing.Size(147, 26)
        Me.lblKeikaUM.TabIndex = 117
        Me.lblKeikaUM.Text = "経過的居宅介護" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          利用型区分"
        '
        'lblSCGUM
        '
        Me.lblSCGUM.AutoSize = True
        Me.lblSCGUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSCGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSCGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSCGUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSCGUM.Location = New System.Drawing.Point(654, 169)
        Me.lblSCGUM.Name = "lblSCGUM"
        Me.lblSCGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSCGUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSCGUM.TabIndex = 115
        Me.lblSCGUM.Text = "視覚・聴覚言語障害者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    支援体制加算の有無"
        '
        'lblJSSKJUM1
        '
        Me.lblJSSKJUM1.AutoSize = True
        Me.lblJSSKJUM1.BackColor = System.Drawing.SystemColors.Control
        Me.lblJSSKJUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJSSKJUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJSSKJUM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJSSKJUM1.Location = New System.Drawing.Point(343, 232)
        Me.lblJSSKJUM1.Name = "lblJSSKJUM1"
        Me.lblJSSKJUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJSSKJUM1.Size = New System.Drawing.Size(147, 26)
        Me.lblJSSKJUM1.TabIndex = 114
        Me.lblJSSKJUM1.Text = "重度障害者支援(体制)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算Ⅰ（重度）の有無"
        '
        'lblTeiinKBN
        '
        Me.lblTeiinKBN.AutoSize = True
        Me.lblTeiinKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblTeiinKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTeiinKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeiinKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTeiinKBN.Location = New System.Drawing.Point(654, 79)
        Me.lblTeiinKBN.Name = "lblTeiinKBN"
        Me.lblTeiinKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTeiinKBN.Size = New System.Drawing.Size(63, 13)
        Me.lblTeiinKBN.TabIndex = 112
        Me.lblTeiinKBN.Text = "定員区分"
        '
        'lblTeiin
        '
        Me.lblTeiin.AutoSize = True
        Me.lblTeiin.BackColor = System.Drawing.SystemColors.Control
        Me.lblTeiin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTeiin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeiin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTeiin.Location = New System.Drawing.Point(343, 113)
        Me.lblTeiin.Name = "lblTeiin"
        Me.lblTeiin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTeiin.Size = New System.Drawing.Size(77, 13)
        Me.lblTeiin.TabIndex = 111
        Me.lblTeiin.Text = "利用定員数"
        '
        'lblKyodoUM1
        '
        Me.lblKyodoUM1.AutoSize = True
        Me.lblKyodoUM1.BackColor = System.Drawing.SystemColors.Control
        Me.lblKyodoUM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKyodoUM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyodoUM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKyodoUM1.Location = New System.Drawing.Point(5, 166)
        Me.lblKyodoUM1.Name = "lblKyodoUM1"
        Me.lblKyodoUM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKyodoUM1.Size = New System.Drawing.Size(147, 26)
        Me.lblKyodoUM1.TabIndex = 110
        Me.lblKyodoUM1.Text = "強度行動障害者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  特別支援加算の有無"
        '
        'lblKyuhou
        '
        Me.lblKyuhou.AutoSize = True
        Me.lblKyuhou.BackColor = System.Drawing.SystemColors.Control
        Me.lblKyuhou.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKyuhou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuhou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKyuhou.Location = New System.Drawing.Point(654, 113)
        Me.lblKyuhou.Name = "lblKyuhou"
        Me.lblKyuhou.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKyuhou.Size = New System.Drawing.Size(105, 13)
        Me.lblKyuhou.TabIndex = 109
        Me.lblKyuhou.Text = "旧法施設定員数"
        '
        'lblSougeiUM
        '
        Me.lblSougeiUM.AutoSize = True
        Me.lblSougeiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSougeiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSougeiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSougeiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSougeiUM.Location = New System.Drawing.Point(5, 113)
        Me.lblSougeiUM.Name = "lblSougeiUM"
        Me.lblSougeiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSougeiUM.Size = New System.Drawing.Size(105, 13)
        Me.lblSougeiUM.TabIndex = 108
        Me.lblSougeiUM.Text = "送迎加算の有無"
        '
        'lblShisetu
        '
        Me.lblShisetu.AutoSize = True
        Me.lblShisetu.BackColor = System.Drawing.SystemColors.Control
        Me.lblShisetu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShisetu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisetu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShisetu.Location = New System.Drawing.Point(5, 79)
        Me.lblShisetu.Name = "lblShisetu"
        Me.lblShisetu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShisetu.Size = New System.Drawing.Size(91, 13)
        Me.lblShisetu.TabIndex = 107
        Me.lblShisetu.Text = "施設等の区分"
        '
        'lblHaitiKBN
        '
        Me.lblHaitiKBN.AutoSize = True
        Me.lblHaitiKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblHaitiKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHaitiKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHaitiKBN.Location = New System.Drawing.Point(343, 79)
        Me.lblHaitiKBN.Name = "lblHaitiKBN"
        Me.lblHaitiKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHaitiKBN.Size = New System.Drawing.Size(91, 13)
        Me.lblHaitiKBN.TabIndex = 106
        Me.lblHaitiKBN.Text = "人員配置区分"
        '
        'txtMokuUM
        '
        Me.txtMokuUM.AcceptsReturn = True
        Me.txtMokuUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtMokuUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMokuUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMokuUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMokuUM.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtMokuUM.Location = New System.Drawing.Point(488, 367)
        Me.txtMokuUM.MaxLength = 25
        Me.txtMokuUM.Name = "txtMokuUM"
        Me.txtMokuUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMokuUM.Size = New System.Drawing.Size(154, 20)
        Me.txtMokuUM.TabIndex = 70
        '
        '_tabView_TabPage2
        '
        Me._tabView_TabPage2.BackColor = System.Drawing.Color.Transparent
        Me._tabView_TabPage2.Controls.Add(Me.cmdDaikiboUMHelp)
        Me._tabView_TabPage2.Controls.Add(Me.KcyoukaumLabel1)
        Me._tabView_TabPage2.Controls.Add(Me.cmbDaikiboUM)
        Me._tabView_TabPage2.Controls.Add(Me.TCyoukaComboBox)
        Me._tabView_TabPage2.Controls.Add(Me.KCyoukaComboBox)
        Me._tabView_TabPage2.Controls.Add(Me.TCyoukaLabel)
        Me._tabView_TabPage2.Controls.Add(Me.lblDaikiboUM)
        Me._tabView_TabPage2.Controls.Add(Me.gcnHosyoTanniSU)
        Me._tabView_TabPage2.Controls.Add(Me.gcdSroFtanEdYMD)
        Me._tabView_TabPage2.Controls.Add(Me.Label36)
        Me._tabView_TabPage2.Controls.Add(Me.Label38)
        Me._tabView_TabPage2.Controls.Add(Me.RntTaiEd4Date)
        Me._tabView_TabPage2.Controls.Add(Me.Label39)
        Me._tabView_TabPage2.Controls.Add(Me.Label40)
        Me._tabView_TabPage2.Controls.Add(Me.RntTaiEd3Date)
        Me._tabView_TabPage2.Controls.Add(Me.Label41)
        Me._tabView_TabPage2.Controls.Add(Me.Label42)
        Me._tabView_TabPage2.Controls.Add(Me.RntTaiEd2Date)
        Me._tabView_TabPage2.Controls.Add(Me.Label43)
        Me._tabView_TabPage2.Controls.Add(Me.Label44)
        Me._tabView_TabPage2.Controls.Add(Me.RntTaiEd1Date)
        Me._tabView_TabPage2.Controls.Add(Me.Label46)
        Me._tabView_TabPage2.Controls.Add(Me.Label47)
        Me._tabView_TabPage2.Controls.Add(Me.Label31)
        Me._tabView_TabPage2.Controls.Add(Me.gcnSroFtanGGaku)
        Me._tabView_TabPage2.Controls.Add(Me.gcdSroFtanStYMD)
        Me._tabView_TabPage2.Controls.Add(Me.Label28)
        Me._tabView_TabPage2.Controls.Add(Me.cmbSroFtanGUM)
        Me._tabView_TabPage2.Controls.Add(Me.Label27)
        Me._tabView_TabPage2.Controls.Add(Me.Label23)
        Me._tabView_TabPage2.Controls.Add(Me.RntTaiSt4Date)
        Me._tabView_TabPage2.Controls.Add(Me.Label24)
        Me._tabView_TabPage2.Controls.Add(Me.Label25)
        Me._tabView_TabPage2.Controls.Add(Me.RntTaiSt3Date)
        Me._tabView_TabPage2.Controls.Add(Me.Label26)
        Me._tabView_TabPage2.Controls.Add(Me.Label21)
        Me._tabView_TabPage2.Controls.Add(Me.RntTaiSt2Date)
        Me._tabView_TabPage2.Controls.Add(Me.Label22)
        Me._tabView_TabPage2.Controls.Add(Me.Label20)
        Me._tabView_TabPage2.Controls.Add(Me.RntTaiSt1Date)
        Me._tabView_TabPage2.Controls.Add(Me.cmbTTGKanwaUM)
        Me._tabView_TabPage2.Controls.Add(Me.cmbRNTTodokeUM)
        Me._tabView_TabPage2.Controls.Add(Me.lblYobi10)
        Me._tabView_TabPage2.Controls.Add(Me.lblYobi2)
        Me._tabView_TabPage2.Controls.Add(Me.lblYobi1)
        Me._tabView_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage2.Name = "_tabView_TabPage2"
        Me._tabView_TabPage2.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage2.TabIndex = 2
        Me._tabView_TabPage2.Text = "提示事項(2)"
        Me._tabView_TabPage2.UseVisualStyleBackColor = True
        '
        'cmdDaikiboUMHelp
        '
        Me.cmdDaikiboUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDaikiboUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDaikiboUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDaikiboUMHelp.Location = New System.Drawing.Point(203, 25)
        Me.cmdDaikiboUMHelp.Name = "cmdDaikiboUMHelp"
        Me.cmdDaikiboUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDaikiboUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdDaikiboUMHelp.TabIndex = 81
        Me.cmdDaikiboUMHelp.Text = "？"
        Me.cmdDaikiboUMHelp.UseVisualStyleBackColor = False
        '
        'KcyoukaumLabel1
        '
        Me.KcyoukaumLabel1.AutoSize = True
        Me.KcyoukaumLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.KcyoukaumLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.KcyoukaumLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KcyoukaumLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KcyoukaumLabel1.Location = New System.Drawing.Point(595, 59)
        Me.KcyoukaumLabel1.Name = "lblKCyoukaUM1"
        Me.KcyoukaumLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KcyoukaumLabel1.Size = New System.Drawing.Size(161, 26)
        Me.KcyoukaumLabel1.TabIndex = 262
        Me.KcyoukaumLabel1.Text = "標準利用期間超過減算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  有無"
        '
        'cmbDaikiboUM
        '
        Me.cmbDaikiboUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDaikiboUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDaikiboUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbDaikiboUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDaikiboUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbDaikiboUM.Location = New System.Drawing.Point(241, 25)
        Me.cmbDaikiboUM.Name = "cmbDaikiboUM"
        Me.cmbDaikiboUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDaikiboUM.Size = New System.Drawing.Size(344, 21)
        Me.cmbDaikiboUM.TabIndex = 82
        '
        'TCyoukaComboBox
        '
        Me.TCyoukaComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.TCyoukaComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.TCyoukaComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TCyoukaComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TCyoukaComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TCyoukaComboBox.Location = New System.Drawing.Point(763, 25)
        Me.TCyoukaComboBox.Name = "cmbTCyoukaUM"
        Me.TCyoukaComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCyoukaComboBox.Size = New System.Drawing.Size(157, 21)
        Me.TCyoukaComboBox.TabIndex = 83
        '
        'KCyoukaComboBox
        '
        Me.KCyoukaComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.KCyoukaComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.KCyoukaComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KCyoukaComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KCyoukaComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KCyoukaComboBox.Location = New System.Drawing.Point(763, 58)
        Me.KCyoukaComboBox.Name = "cmbKCyoukaUM"
        Me.KCyoukaComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KCyoukaComboBox.Size = New System.Drawing.Size(157, 21)
        Me.KCyoukaComboBox.TabIndex = 84
        '
        'TCyoukaLabel
        '
        Me.TCyoukaLabel.AutoSize = True
        Me.TCyoukaLabel.BackColor = System.Drawing.SystemColors.Control
        Me.TCyoukaLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TCyoukaLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TCyoukaLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TCyoukaLabel.Location = New System.Drawing.Point(595, 20)
        Me.TCyoukaLabel.Name = "lblTCyoukaUM1"
        Me.TCyoukaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCyoukaLabel.Size = New System.Drawing.Size(161, 26)
        Me.TCyoukaLabel.TabIndex = 258
        Me.TCyoukaLabel.Text = "利用定員超過による" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            減算の有無"
        '
        'lblDaikiboUM
        '
        Me.lblDaikiboUM.AutoSize = True
        Me.lblDaikiboUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblDaikiboUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDaikiboUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaikiboUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDaikiboUM.Location = New System.Drawing.Point(44, 28)
        Me.lblDaikiboUM.Name = "lblDaikiboUM"
        Me.lblDaikiboUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDaikiboUM.Size = New System.Drawing.Size(161, 13)
        Me.lblDaikiboUM.TabIndex = 256
        Me.lblDaikiboUM.Text = "大規模住居等減算の有無"
        '
        'gcnHosyoTanniSU
        '
        Me.gcnHosyoTanniSU.Fields.IntegerPart.MinDigits = 1
        Me.gcnHosyoTanniSU.Location = New System.Drawing.Point(763, 363)
        Me.gcnHosyoTanniSU.Name = "gcnHosyoTanniSU"
        Me.gcnHosyoTanniSU.NegativeColor = System.Drawing.Color.Black
        Me.gcnHosyoTanniSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton14})
        Me.gcnHosyoTanniSU.Size = New System.Drawing.Size(157, 20)
        Me.gcnHosyoTanniSU.TabIndex = 99
        '
        'DropDownButton14
        '
        Me.DropDownButton14.Name = "DropDownButton14"
        '
        'gcdSroFtanEdYMD
        '
        Me.gcdSroFtanEdYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSroFtanEdYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSroFtanEdYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.ThinDot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Dot, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Separator)
        Me.gcdSroFtanEdYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSroFtanEdYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.ColorOnly, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.ColorOnly, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdSroFtanEdYMD.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
        DateLiteralField8.Text = "年"
        DateLiteralField9.Text = "月"
        DateLiteralField10.Text = "日"
        Me.gcdSroFtanEdYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField7, DateEraYearField1, DateLiteralField8, DateMonthField1, DateLiteralField9, DateDayField1, DateLiteralField10})
        Me.gcdSroFtanEdYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSroFtanEdYMD.Location = New System.Drawing.Point(763, 290)
        Me.gcdSroFtanEdYMD.Name = "gcdSroFtanEdYMD"
        Me.gcdSroFtanEdYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton15})
        Me.gcdSroFtanEdYMD.Size = New System.Drawing.Size(157, 20)
        Me.gcdSroFtanEdYMD.TabIndex = 96
        Me.gcdSroFtanEdYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Validate
        Me.gcdSroFtanEdYMD.Value = Nothing
        '
        'DropDownButton15
        '
        Me.DropDownButton15.Name = "DropDownButton15"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(595, 290)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(161, 26)
        Me.Label36.TabIndex = 247
        Me.Label36.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        減免終了年月日"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(696, 222)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(63, 13)
        Me.Label38.TabIndex = 243
        Me.Label38.Text = "（終了）"
        '
        'RntTaiEd4Date
        '
        Me.RntTaiEd4Date.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Western
        Me.RntTaiEd4Date.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.RntTaiEd4Date.DropDownCalendar.UseHeaderFormat = True
        Me.RntTaiEd4Date.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField12.Text = "年"
        DateLiteralField13.Text = "月"
        Me.RntTaiEd4Date.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField11, DateEraYearField2, DateLiteralField12, DateMonthField2, DateLiteralField13})
        Me.RntTaiEd4Date.Location = New System.Drawing.Point(763, 209)
        Me.RntTaiEd4Date.Name = "gcdRNTTaiEd4YM"
        Me.RntTaiEd4Date.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton16})
        Me.RntTaiEd4Date.Size = New System.Drawing.Size(157, 21)
        Me.RntTaiEd4Date.TabIndex = 93
        Me.RntTaiEd4Date.Value = Nothing
        '
        'DropDownButton16
        '
        Me.DropDownButton16.Name = "DropDownButton16"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(595, 209)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(161, 13)
        Me.Label39.TabIndex = 241
        Me.Label39.Text = "利用日数特例対象期間４"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
