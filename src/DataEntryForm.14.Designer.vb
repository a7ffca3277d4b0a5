Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim DateEraField33 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField34 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField25 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField35 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField21 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField36 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField11 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField37 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField34 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField38 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField26 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField39 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField22 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField40 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField35 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField41 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField27 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField42 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField23 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField43 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField36 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField44 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField28 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField45 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField24 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField46 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField37 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField47 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField29 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField48 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField25 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField49 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField38 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField50 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField30 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField51 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField26 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField52 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField12 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField53 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField39 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField54 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField31 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField55 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField27 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField56 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField40 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField57 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField32 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField58 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField28 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField59 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()

        Label123.ForeColor = System.Drawing.Color.Blue
        Label123.Location = New System.Drawing.Point(5, 166)
        Label123.Name = "Label123"
        Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label123.Size = New System.Drawing.Size(105, 13)
        Label123.TabIndex = 110
        Label123.Text = "強度行動障害者"
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.BackColor = System.Drawing.SystemColors.Control
        Label124.Cursor = System.Windows.Forms.Cursors.Default
        Label124.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label124.ForeColor = System.Drawing.Color.Blue
        Label124.Location = New System.Drawing.Point(638, 105)
        Label124.Name = "Label124"
        Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label124.Size = New System.Drawing.Size(105, 13)
        Label124.TabIndex = 109
        Label124.Text = "旧法施設定員数"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.BackColor = System.Drawing.SystemColors.Control
        Label125.Cursor = System.Windows.Forms.Cursors.Default
        Label125.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label125.ForeColor = System.Drawing.Color.Blue
        Label125.Location = New System.Drawing.Point(5, 110)
        Label125.Name = "Label125"
        Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label125.Size = New System.Drawing.Size(133, 13)
        Label125.TabIndex = 108
        Label125.Text = "送迎サービス実施の"
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.BackColor = System.Drawing.SystemColors.Control
        Label126.Cursor = System.Windows.Forms.Cursors.Default
        Label126.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label126.ForeColor = System.Drawing.Color.Blue
        Label126.Location = New System.Drawing.Point(5, 79)
        Label126.Name = "Label126"
        Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label126.Size = New System.Drawing.Size(91, 13)
        Label126.TabIndex = 107
        Label126.Text = "施設等の区分"
        '
        'Label127
        '
        Label127.AutoSize = True
        Label127.BackColor = System.Drawing.SystemColors.Control
        Label127.Cursor = System.Windows.Forms.Cursors.Default
        Label127.ForeColor = System.Drawing.Color.Blue
        Label127.Location = New System.Drawing.Point(326, 78)
        Label127.Name = "Label127"
        Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label127.Size = New System.Drawing.Size(91, 13)
        Label127.TabIndex = 106
        Label127.Text = "人員配置区分"
        '
        'TabPage3
        '
        TabPage3.Controls.Add(GroupBox8)
        TabPage3.Location = New System.Drawing.Point(4, 22)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(971, 436)
        TabPage3.TabIndex = 2
        TabPage3.Text = "提示事項(2)"
        TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        GroupBox8.BackColor = System.Drawing.SystemColors.Control
        GroupBox8.Controls.Add(ComboBox32)
        GroupBox8.Controls.Add(ComboBox33)
        GroupBox8.Controls.Add(ComboBox34)
        GroupBox8.Controls.Add(ComboBox35)
        GroupBox8.Controls.Add(Label128)
        GroupBox8.Controls.Add(Label129)
        GroupBox8.Controls.Add(Label130)
        GroupBox8.Controls.Add(Label131)
        GroupBox8.Controls.Add(Label132)
        GroupBox8.Controls.Add(Label133)
        GroupBox8.Controls.Add(Label134)
        GroupBox8.Controls.Add(GcNumber3)
        GroupBox8.Controls.Add(Label135)
        GroupBox8.Controls.Add(GcDate7)
        GroupBox8.Controls.Add(Label136)
        GroupBox8.Controls.Add(Label137)
        GroupBox8.Controls.Add(GcDate8)
        GroupBox8.Controls.Add(Label138)
        GroupBox8.Controls.Add(Label139)
        GroupBox8.Controls.Add(GcDate9)
        GroupBox8.Controls.Add(Label140)
        GroupBox8.Controls.Add(Label141)
        GroupBox8.Controls.Add(GcDate10)
        GroupBox8.Controls.Add(Label142)
        GroupBox8.Controls.Add(Label143)
        GroupBox8.Controls.Add(GcDate11)
        GroupBox8.Controls.Add(Label144)
        GroupBox8.Controls.Add(Label145)
        GroupBox8.Controls.Add(Label146)
        GroupBox8.Controls.Add(Label147)
        GroupBox8.Controls.Add(Label148)
        GroupBox8.Controls.Add(GcNumber4)
        GroupBox8.Controls.Add(Label149)
        GroupBox8.Controls.Add(GcDate12)
        GroupBox8.Controls.Add(Label150)
        GroupBox8.Controls.Add(ComboBox36)
        GroupBox8.Controls.Add(Label151)
        GroupBox8.Controls.Add(Label152)
        GroupBox8.Controls.Add(GcDate13)
        GroupBox8.Controls.Add(Label153)
        GroupBox8.Controls.Add(Label154)
        GroupBox8.Controls.Add(GcDate14)
        GroupBox8.Controls.Add(Label155)
        GroupBox8.Controls.Add(Label156)
        GroupBox8.Controls.Add(GcDate15)
        GroupBox8.Controls.Add(Label157)
        GroupBox8.Controls.Add(Label158)
        GroupBox8.Controls.Add(GcDate16)
        GroupBox8.Controls.Add(ComboBox37)
        GroupBox8.Controls.Add(ComboBox38)
        GroupBox8.Controls.Add(Label159)
        GroupBox8.Controls.Add(Label160)
        GroupBox8.Controls.Add(Label161)
        GroupBox8.Controls.Add(Label162)
        GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        GroupBox8.Location = New System.Drawing.Point(4, 3)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        GroupBox8.Size = New System.Drawing.Size(967, 430)
        GroupBox8.TabIndex = 184
        GroupBox8.TabStop = False
        '
        'ComboBox32
        '
        ComboBox32.BackColor = System.Drawing.SystemColors.Window
        ComboBox32.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ComboBox32.ForeColor = System.Drawing.SystemColors.WindowText
        ComboBox32.ImeMode = System.Windows.Forms.ImeMode.Disable
        ComboBox32.Location = New System.Drawing.Point(179, 57)
        ComboBox32.Name = "ComboBox32"
        ComboBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        ComboBox32.Size = New System.Drawing.Size(157, 21)
        ComboBox32.TabIndex = 13
        '
        'ComboBox33
        '
        ComboBox33.BackColor = System.Drawing.SystemColors.Window
        ComboBox33.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ComboBox33.ForeColor = System.Drawing.SystemColors.WindowText
        ComboBox33.ImeMode = System.Windows.Forms.ImeMode.Disable
        ComboBox33.Location = New System.Drawing.Point(179, 24)
        ComboBox33.Name = "ComboBox33"
        ComboBox33.RightToLeft = System.Windows.Forms.RightToLeft.No
        ComboBox33.Size = New System.Drawing.Size(157, 21)
        ComboBox33.TabIndex = 11
        '
        'ComboBox34
        '
        ComboBox34.BackColor = System.Drawing.SystemColors.Window
        ComboBox34.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ComboBox34.ForeColor = System.Drawing.SystemColors.WindowText
        ComboBox34.ImeMode = System.Windows.Forms.ImeMode.Disable
        ComboBox34.Location = New System.Drawing.Point(752, 27)
        ComboBox34.Name = "ComboBox34"
        ComboBox34.RightToLeft = System.Windows.Forms.RightToLeft.No
        ComboBox34.Size = New System.Drawing.Size(157, 21)
        ComboBox34.TabIndex = 12
        '
        'ComboBox35
        '
        ComboBox35.BackColor = System.Drawing.SystemColors.Window
        ComboBox35.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ComboBox35.ForeColor = System.Drawing.SystemColors.WindowText
        ComboBox35.ImeMode = System.Windows.Forms.ImeMode.Disable
        ComboBox35.Location = New System.Drawing.Point(752, 57)
        ComboBox35.Name = "ComboBox35"
        ComboBox35.RightToLeft = System.Windows.Forms.RightToLeft.No
        ComboBox35.Size = New System.Drawing.Size(157, 21)
        ComboBox35.TabIndex = 14
        '
        'Label128
        '
        Label128.AutoSize = True
        Label128.BackColor = System.Drawing.SystemColors.Control
        Label128.Cursor = System.Windows.Forms.Cursors.Default
        Label128.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label128.ForeColor = System.Drawing.Color.Blue
        Label128.Location = New System.Drawing.Point(641, 35)
        Label128.Name = "Label128"
        Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label128.Size = New System.Drawing.Size(77, 13)
        Label128.TabIndex = 261
        Label128.Text = "減算の有無"
        '
        'Label129
        '
        Label129.AutoSize = True
        Label129.BackColor = System.Drawing.SystemColors.Control
        Label129.Cursor = System.Windows.Forms.Cursors.Default
        Label129.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label129.ForeColor = System.Drawing.Color.Blue
        Label129.Location = New System.Drawing.Point(626, 67)
        Label129.Name = "Label129"
        Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label129.Size = New System.Drawing.Size(105, 13)
        Label129.TabIndex = 260
        Label129.Text = "超過減算の有無"
        '
        'Label130
        '
        Label130.AutoSize = True
        Label130.BackColor = System.Drawing.SystemColors.Control
        Label130.Cursor = System.Windows.Forms.Cursors.Default
        Label130.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label130.ForeColor = System.Drawing.Color.Blue
        Label130.Location = New System.Drawing.Point(96, 65)
        Label130.Name = "Label130"
        Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label130.Size = New System.Drawing.Size(77, 13)
        Label130.TabIndex = 259
        Label130.Text = "減算の有無"
        '
        'Label131
        '
        Label131.AutoSize = True
        Label131.BackColor = System.Drawing.SystemColors.Control
        Label131.Cursor = System.Windows.Forms.Cursors.Default
        Label131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label131.ForeColor = System.Drawing.Color.Blue
        Label131.Location = New System.Drawing.Point(584, 22)
        Label131.Name = "Label131"
        Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label131.Size = New System.Drawing.Size(133, 13)
        Label131.TabIndex = 258
        Label131.Text = "利用定員超過による"
        '
        'Label132
        '
        Label132.AutoSize = True
        Label132.BackColor = System.Drawing.SystemColors.Control
        Label132.Cursor = System.Windows.Forms.Cursors.Default
        Label132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label132.ForeColor = System.Drawing.Color.Blue
        Label132.Location = New System.Drawing.Point(11, 52)
        Label132.Name = "Label132"
        Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label132.Size = New System.Drawing.Size(105, 13)
        Label132.TabIndex = 257
        Label132.Text = "職員欠如による"
        '
        'Label133
        '
        Label133.AutoSize = True
        Label133.BackColor = System.Drawing.SystemColors.Control
        Label133.Cursor = System.Windows.Forms.Cursors.Default
        Label133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label133.ForeColor = System.Drawing.Color.Blue
        Label133.Location = New System.Drawing.Point(11, 27)
        Label133.Name = "Label133"
        Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label133.Size = New System.Drawing.Size(147, 13)
        Label133.TabIndex = 256
        Label133.Text = "大規模住居減算の有無"
        '
        'Label134
        '
        Label134.AutoSize = True
        Label134.BackColor = System.Drawing.SystemColors.Control
        Label134.Cursor = System.Windows.Forms.Cursors.Default
        Label134.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label134.ForeColor = System.Drawing.Color.Blue
        Label134.Location = New System.Drawing.Point(584, 52)
        Label134.Name = "Label134"
        Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label134.Size = New System.Drawing.Size(91, 13)
        Label134.TabIndex = 255
        Label134.Text = "標準利用期間"
        '
        'GcNumber3
        '
        GcNumber3.Fields.IntegerPart.MinDigits = 1
        GcNumber3.Location = New System.Drawing.Point(752, 365)
        GcNumber3.Name = "GcNumber3"
        GcNumber3.NegativeColor = System.Drawing.Color.Black
        GcNumber3.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton29})
        GcNumber3.Size = New System.Drawing.Size(157, 20)
        GcNumber3.TabIndex = 29
        '
        'DropDownButton29
        '
        DropDownButton29.Name = "DropDownButton29"
        '
        'Label135
        '
        Label135.AutoSize = True
        Label135.BackColor = System.Drawing.SystemColors.Control
        Label135.Cursor = System.Windows.Forms.Cursors.Default
        Label135.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label135.ForeColor = System.Drawing.SystemColors.ControlText
        Label135.Location = New System.Drawing.Point(641, 305)
        Label135.Name = "Label135"
        Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label135.Size = New System.Drawing.Size(105, 13)
        Label135.TabIndex = 248
        Label135.Text = "減免終了年月日"
        '
        'GcDate7
        '
        GcDate7.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GcDate7.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        GcDate7.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        GcDate7.DropDownCalendar.UseHeaderFormat = True
        GcDate7.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        CType(GcDate7, GrapeCity.Win.Editors.EditBase).EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField35.Text = "年"
        DateLiteralField36.Text = "月"
        DateLiteralField37.Text = "日"
        GcDate7.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField33, DateLiteralField34, DateEraYearField25, DateLiteralField35, DateMonthField21, DateLiteralField36, DateDayField11, DateLiteralField37})
        GcDate7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GcDate7.Location = New System.Drawing.Point(752, 292)
        GcDate7.Name = "GcDate7"
        GcDate7.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton30})
        GcDate7.Size = New System.Drawing.Size(157, 20)
        GcDate7.TabIndex = 26
        GcDate7.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        GcDate7.Value = Nothing
        '
        'DropDownButton30
        '
        DropDownButton30.Name = "DropDownButton30"
        '
        'Label136
        '
        Label136.AutoSize = True
        Label136.BackColor = System.Drawing.SystemColors.Control
        Label136.Cursor = System.Windows.Forms.Cursors.Default
        Label136.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Label136.Location = New System.Drawing.Point(588, 292)
        Label136.Name = "Label136"
        Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label136.Size = New System.Drawing.Size(161, 13)
        Label136.TabIndex = 247
        Label136.Text = "就労継続Ａ型事業者負担"
        '
        'Label137
        '
        Label137.AutoSize = True
        Label137.BackColor = System.Drawing.SystemColors.Control
        Label137.Cursor = System.Windows.Forms.Cursors.Default
        Label137.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Label137.Location = New System.Drawing.Point(684, 224)
        Label137.Name = "Label137"
        Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label137.Size = New System.Drawing.Size(63, 13)
        Label137.TabIndex = 243
        Label137.Text = "（終了）"
        '
        'GcDate8
        '
        GcDate8.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        GcDate8.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        GcDate8.DropDownCalendar.UseHeaderFormat = True
        GcDate8.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField39.Text = "年"
        DateLiteralField40.Text = "月"
        GcDate8.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField34, DateLiteralField38, DateEraYearField26, DateLiteralField39, DateMonthField22, DateLiteralField40})
        GcDate8.Location = New System.Drawing.Point(753, 211)
        GcDate8.Name = "GcDate8"
        GcDate8.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton31})
        GcDate8.Size = New System.Drawing.Size(157, 21)
        GcDate8.TabIndex = 23
        GcDate8.Value = Nothing
        '
        'DropDownButton31
        '
        DropDownButton31.Name = "DropDownButton31"
        '
        'Label138
        '
        Label138.AutoSize = True
        Label138.BackColor = System.Drawing.SystemColors.Control
        Label138.Cursor = System.Windows.Forms.Cursors.Default
        Label138.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label138.ForeColor = System.Drawing.SystemColors.ControlText
        Label138.Location = New System.Drawing.Point(585, 211)
        Label138.Name = "Label138"
        Label138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label138.Size = New System.Drawing.Size(161, 13)
        Label138.TabIndex = 241
        Label138.Text = "利用日数特例対象期間４"
        '
        'Label139
        '
        Label139.AutoSize = True
        Label139.BackColor = System.Drawing.SystemColors.Control
        Label139.Cursor = System.Windows.Forms.Cursors.Default
        Label139.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label139.ForeColor = System.Drawing.SystemColors.ControlText
        Label139.Location = New System.Drawing.Point(683, 194)
        Label139.Name = "Label139"
        Label139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label139.Size = New System.Drawing.Size(63, 13)
        Label139.TabIndex = 240
        Label139.Text = "（終了）"
        '
        'GcDate9
        '
        GcDate9.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        GcDate9.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        GcDate9.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        GcDate9.DropDownCalendar.UseHeaderFormat = True
        GcDate9.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField42.Text = "年"
        DateLiteralField43.Text = "月"
        GcDate9.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField35, DateLiteralField41, DateEraYearField27, DateLiteralField42, DateMonthField23, DateLiteralField43})
        GcDate9.Location = New System.Drawing.Point(753, 181)
        GcDate9.Name = "GcDate9"
        GcDate9.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton32})
        GcDate9.Size = New System.Drawing.Size(157, 21)
        GcDate9.TabIndex = 21
        GcDate9.Value = Nothing
        '
        'DropDownButton32
        '
        DropDownButton32.Name = "DropDownButton32"
        '
        'Label140
        '
        Label140.AutoSize = True
        Label140.BackColor = System.Drawing.SystemColors.Control
        Label140.Cursor = System.Windows.Forms.Cursors.Default
        Label140.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label140.ForeColor = System.Drawing.SystemColors.ControlText
        Label140.Location = New System.Drawing.Point(585, 181)
        Label140.Name = "Label140"
        Label140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label140.Size = New System.Drawing.Size(161, 13)
        Label140.TabIndex = 238
        Label140.Text = "利用日数特例対象期間３"
        '
        'Label141
        '
        Label141.AutoSize = True
        Label141.BackColor = System.Drawing.SystemColors.Control
        Label141.Cursor = System.Windows.Forms.Cursors.Default
        Label141.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Label141.Location = New System.Drawing.Point(682, 163)
        Label141.Name = "Label141"
        Label141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label141.Size = New System.Drawing.Size(63, 13)
        Label141.TabIndex = 237
        Label141.Text = "（終了）"
        '
        'GcDate10
        '
        GcDate10.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        GcDate10.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        GcDate10.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        GcDate10.DropDownCalendar.UseHeaderFormat = True
        GcDate10.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField45.Text = "年"
        DateLiteralField46.Text = "月"
        GcDate10.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField36, DateLiteralField44, DateEraYearField28, DateLiteralField45, DateMonthField24, DateLiteralField46})
        GcDate10.Location = New System.Drawing.Point(753, 151)
        GcDate10.Name = "GcDate10"
        GcDate10.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton33})
        GcDate10.Size = New System.Drawing.Size(157, 21)
        GcDate10.TabIndex = 19
        GcDate10.Value = Nothing
        '
        'DropDownButton33
        '
        DropDownButton33.Name = "DropDownButton33"
        '
        'Label142
        '
        Label142.AutoSize = True
        Label142.BackColor = System.Drawing.SystemColors.Control
        Label142.Cursor = System.Windows.Forms.Cursors.Default
        Label142.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Label142.Location = New System.Drawing.Point(586, 150)
        Label142.Name = "Label142"
        Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label142.Size = New System.Drawing.Size(161, 13)
        Label142.TabIndex = 235
        Label142.Text = "利用日数特例対象期間２"
        '
        'Label143
        '
        Label143.AutoSize = True
        Label143.BackColor = System.Drawing.SystemColors.Control
        Label143.Cursor = System.Windows.Forms.Cursors.Default
        Label143.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label143.ForeColor = System.Drawing.SystemColors.ControlText
        Label143.Location = New System.Drawing.Point(684, 132)
        Label143.Name = "Label143"
        Label143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label143.Size = New System.Drawing.Size(63, 13)
        Label143.TabIndex = 234
        Label143.Text = "（終了）"
        '
        'GcDate11
        '
        GcDate11.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        GcDate11.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        GcDate11.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        GcDate11.DropDownCalendar.UseHeaderFormat = True
        GcDate11.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField48.Text = "年"
        DateLiteralField49.Text = "月"
        GcDate11.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField37, DateLiteralField47, DateEraYearField29, DateLiteralField48, DateMonthField25, DateLiteralField49})
        GcDate11.Location = New System.Drawing.Point(753, 122)
        GcDate11.Name = "GcDate11"
        GcDate11.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton34})
        GcDate11.Size = New System.Drawing.Size(157, 21)
        GcDate11.TabIndex = 17
        GcDate11.Value = Nothing
        '
        'DropDownButton34
        '
        DropDownButton34.Name = "DropDownButton34"
        '
        'Label144
        '
        Label144.AutoSize = True
        Label144.BackColor = System.Drawing.SystemColors.Control
        Label144.Cursor = System.Windows.Forms.Cursors.Default
        Label144.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Label144.Location = New System.Drawing.Point(588, 368)
        Label144.Name = "Label144"
        Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label144.Size = New System.Drawing.Size(77, 13)
        Label144.TabIndex = 231
        Label144.Text = "保障単位数"
        '
        'Label145
        '
        Label145.AutoSize = True
        Label145.BackColor = System.Drawing.SystemColors.Control
        Label145.Cursor = System.Windows.Forms.Cursors.Default
        Label145.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Label145.Location = New System.Drawing.Point(586, 119)
        Label145.Name = "Label145"
        Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label145.Size = New System.Drawing.Size(161, 13)
        Label145.TabIndex = 230
        Label145.Text = "利用日数特例対象期間１"
        '
        'Label146
        '
        Label146.AutoSize = True
        Label146.BackColor = System.Drawing.SystemColors.Control
        Label146.Cursor = System.Windows.Forms.Cursors.Default
        Label146.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label146.ForeColor = System.Drawing.Color.Blue
        Label146.Location = New System.Drawing.Point(133, 373)
        Label146.Name = "Label146"
        Label146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label146.Size = New System.Drawing.Size(35, 13)
        Label146.TabIndex = 226
        Label146.Text = "有無"
        '
        'Label147
        '
        Label147.AutoSize = True
        Label147.BackColor = System.Drawing.SystemColors.Control
        Label147.Cursor = System.Windows.Forms.Cursors.Default
        Label147.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Label147.Location = New System.Drawing.Point(119, 332)
        Label147.Name = "Label147"
        Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label147.Size = New System.Drawing.Size(49, 13)
        Label147.TabIndex = 225
        Label147.Text = "減免額"
        '
        'Label148
        '
        Label148.AutoSize = True
        Label148.BackColor = System.Drawing.SystemColors.Control
        Label148.Cursor = System.Windows.Forms.Cursors.Default
        Label148.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Label148.Location = New System.Drawing.Point(11, 319)
        Label148.Name = "Label148"
        Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label148.Size = New System.Drawing.Size(161, 13)
        Label148.TabIndex = 224
        Label148.Text = "就労継続Ａ型事業者負担"
        '
        'GcNumber4
        '
        GcNumber4.Fields.IntegerPart.MinDigits = 1
        GcNumber4.Location = New System.Drawing.Point(181, 323)
        GcNumber4.Name = "GcNumber4"
        GcNumber4.NegativeColor = System.Drawing.Color.Black
        GcNumber4.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton35})
        GcNumber4.Size = New System.Drawing.Size(157, 20)
        GcNumber4.TabIndex = 27
        '
        'DropDownButton35
        '
        DropDownButton35.Name = "DropDownButton35"
        '
        'Label149
        '
        Label149.AutoSize = True
        Label149.BackColor = System.Drawing.SystemColors.Control
        Label149.Cursor = System.Windows.Forms.Cursors.Default
        Label149.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label149.ForeColor = System.Drawing.SystemColors.ControlText
        Label149.Location = New System.Drawing.Point(70, 300)
        Label149.Name = "Label149"
        Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label149.Size = New System.Drawing.Size(105, 13)
        Label149.TabIndex = 222
        Label149.Text = "減免開始年月日"
        '
        'GcDate12
        '
        GcDate12.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GcDate12.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        GcDate12.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        GcDate12.DropDownCalendar.UseHeaderFormat = True
        GcDate12.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        CType(GcDate12, GrapeCity.Win.Editors.EditBase).EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField51.Text = "年"
        DateLiteralField52.Text = "月"
        DateLiteralField53.Text = "日"
        GcDate12.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField38, DateLiteralField50, DateEraYearField30, DateLiteralField51, DateMonthField26, DateLiteralField52, DateDayField12, DateLiteralField53})
        GcDate12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GcDate12.Location = New System.Drawing.Point(181, 292)
        GcDate12.Name = "GcDate12"
        GcDate12.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton36})
        GcDate12.Size = New System.Drawing.Size(157, 21)
        GcDate12.TabIndex = 25
        GcDate12.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        GcDate12.Value = Nothing
        '
        'DropDownButton36
        '
        DropDownButton36.Name = "DropDownButton36"
        '
        'Label150
        '
        Label150.AutoSize = True
        Label150.BackColor = System.Drawing.SystemColors.Control
        Label150.Cursor = System.Windows.Forms.Cursors.Default
        Label150.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label150.ForeColor = System.Drawing.SystemColors.ControlText
        Label150.Location = New System.Drawing.Point(11, 287)
        Label150.Name = "Label150"
        Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label150.Size = New System.Drawing.Size(161, 13)
        Label150.TabIndex = 221
        Label150.Text = "就労継続Ａ型事業者負担"
        '
        'ComboBox36
        '
        ComboBox36.BackColor = System.Drawing.SystemColors.Window
        ComboBox36.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ComboBox36.ForeColor = System.Drawing.SystemColors.WindowText
        ComboBox36.ImeMode = System.Windows.Forms.ImeMode.Disable
        ComboBox36.Location = New System.Drawing.Point(181, 260)
        ComboBox36.Name = "ComboBox36"
        ComboBox36.RightToLeft = System.Windows.Forms.RightToLeft.No
        ComboBox36.Size = New System.Drawing.Size(157, 21)
        ComboBox36.TabIndex = 24
        '
        'Label151
        '
        Label151.AutoSize = True
        Label151.BackColor = System.Drawing.SystemColors.Control
        Label151.Cursor = System.Windows.Forms.Cursors.Default
        Label151.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label151.ForeColor = System.Drawing.Color.Blue
        Label151.Location = New System.Drawing.Point(11, 252)
        Label151.Name = "Label151"
        Label151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label151.Size = New System.Drawing.Size(161, 13)
        Label151.TabIndex = 219
        Label151.Text = "就労継続Ａ型事業者負担"
        '
        'Label152
        '
        Label152.AutoSize = True
        Label152.BackColor = System.Drawing.SystemColors.Control
        Label152.Cursor = System.Windows.Forms.Cursors.Default
        Label152.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label152.ForeColor = System.Drawing.SystemColors.ControlText
        Label152.Location = New System.Drawing.Point(113, 224)
        Label152.Name = "Label152"
        Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label152.Size = New System.Drawing.Size(63, 13)
        Label152.TabIndex = 217
        Label152.Text = "（開始）"
        '
        'GcDate13
        '
        GcDate13.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        GcDate13.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        GcDate13.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        GcDate13.DropDownCalendar.UseHeaderFormat = True
        GcDate13.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField55.Text = "年"
        DateLiteralField56.Text = "月"
        GcDate13.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField39, DateLiteralField54, DateEraYearField31, DateLiteralField55, DateMonthField27, DateLiteralField56})
        GcDate13.Location = New System.Drawing.Point(179, 211)
        GcDate13.Name = "GcDate13"
        GcDate13.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {DropDownButton37})
        GcDate13.Size = New System.Drawing.Size(157, 21)
        GcDate13.TabIndex = 22
        GcDate13.Value = Nothing
        '
        'DropDownButton37
        '
        DropDownButton37.Name = "DropDownButton37"
        '
        'Label153
        '
        Label153.AutoSize = True
        Label153.BackColor = System.Drawing.SystemColors.Control
        Label153.Cursor = System.Windows.Forms.Cursors.Default
        Label153.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label153.ForeColor = System.Drawing.SystemColors.ControlText
        Label153.Location = New System.Drawing.Point(11, 211)
        Label153.Name = "Label153"
        Label153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label153.Size = New System.Drawing.Size(161, 13)
        Label153.TabIndex = 215
        Label153.Text = "利用日数特例対象期間４"
        '
        'Label154
        '
        Label154.AutoSize = True
        Label154.BackColor = System.Drawing.SystemColors.Control
        Label154.Cursor = System.Windows.Forms.Cursors.Default
        Label154.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Label154.Location = New System.Drawing.Point(113, 194)
        Label154.Name = "Label154"
        Label154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label154.Size = New System.Drawing.Size(63, 13)
        Label154.TabIndex = 214
        Label154.Text = "（開始）"
        '
        'GcDate14
        '
        GcDate14.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        GcDate14.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        GcDate14.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        GcDate14.DropDownCalendar.UseHeaderFormat = True
        GcDate14.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField58.Text = "年"
        DateLiteralField59.Text = "月"
        GcDate14.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField40, DateLiteralField57, DateEraYearField32, DateLiteralField58, DateMonthField28, DateLiteralField59})
        GcDate14.Location = New System.Drawing.Point(179, 182)
        GcDate14.Name = "GcDate14"
    End Sub

End Class
