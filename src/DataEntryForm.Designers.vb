Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField3 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField3 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField4 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField4 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.GcDate29.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate29.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        Me.GcDate29.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3})
        Me.GcDate29.Location = New System.Drawing.Point(212, 212)
        Me.GcDate29.Name = "GcDate29"
        Me.GcDate29.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton57})
        Me.GcDate29.Size = New System.Drawing.Size(157, 21)
        Me.GcDate29.TabIndex = 22
        Me.GcDate29.Value = Nothing
        '
        'DropDownButton57
        '
        Me.DropDownButton57.Name = "DropDownButton57"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.BackColor = System.Drawing.SystemColors.Control
        Me.Label219.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label219.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label219.Location = New System.Drawing.Point(44, 212)
        Me.Label219.Name = "Label219"
        Me.Label219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label219.Size = New System.Drawing.Size(161, 13)
        Me.Label219.TabIndex = 215
        Me.Label219.Text = "利用日数特例対象期間４"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.SystemColors.Control
        Me.Label220.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label220.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label220.Location = New System.Drawing.Point(146, 195)
        Me.Label220.Name = "Label220"
        Me.Label220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label220.Size = New System.Drawing.Size(63, 13)
        Me.Label220.TabIndex = 214
        Me.Label220.Text = "（開始）"
        '
        'GcDate30
        '
        Me.GcDate30.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Japanese
        Me.GcDate30.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate30.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thick, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Thick)
        Me.GcDate30.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate30.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField5.Text = "年"
        DateLiteralField6.Text = "月"
        Me.GcDate30.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField4, DateEraYearField2, DateLiteralField5, DateMonthField2, DateLiteralField6})
        Me.GcDate30.Location = New System.Drawing.Point(212, 183)
        Me.GcDate30.Name = "GcDate30"
        Me.GcDate30.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton58})
        Me.GcDate30.Size = New System.Drawing.Size(157, 21)
        Me.GcDate30.TabIndex = 20
        Me.GcDate30.Value = Nothing
        '
        'DropDownButton58
        '
        Me.DropDownButton58.Name = "DropDownButton58"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.SystemColors.Control
        Me.Label221.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label221.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label221.Location = New System.Drawing.Point(44, 182)
        Me.Label221.Name = "Label221"
        Me.Label221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label221.Size = New System.Drawing.Size(161, 13)
        Me.Label221.TabIndex = 212
        Me.Label221.Text = "利用日数特例対象期間３"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.BackColor = System.Drawing.SystemColors.Control
        Me.Label222.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label222.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label222.Location = New System.Drawing.Point(146, 165)
        Me.Label222.Name = "Label222"
        Me.Label222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label222.Size = New System.Drawing.Size(63, 13)
        Me.Label222.TabIndex = 211
        Me.Label222.Text = "（開始）"
        '
        'GcDate31
        '
        Me.GcDate31.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Japanese
        Me.GcDate31.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate31.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thick, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Thick)
        Me.GcDate31.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate31.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField8.Text = "年"
        DateLiteralField9.Text = "月"
        Me.GcDate31.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField3, DateLiteralField7, DateEraYearField3, DateLiteralField8, DateMonthField3, DateLiteralField9})
        Me.GcDate31.Location = New System.Drawing.Point(212, 154)
        Me.GcDate31.Name = "GcDate31"
        Me.GcDate31.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton59})
        Me.GcDate31.Size = New System.Drawing.Size(157, 21)
        Me.GcDate31.TabIndex = 18
        Me.GcDate31.Value = Nothing
        '
        'DropDownButton59
        '
        Me.DropDownButton59.Name = "DropDownButton59"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.SystemColors.Control
        Me.Label223.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label223.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label223.Location = New System.Drawing.Point(44, 152)
        Me.Label223.Name = "Label223"
        Me.Label223.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label223.Size = New System.Drawing.Size(161, 13)
        Me.Label223.TabIndex = 209
        Me.Label223.Text = "利用日数特例対象期間２"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.BackColor = System.Drawing.SystemColors.Control
        Me.Label224.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label224.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label224.Location = New System.Drawing.Point(146, 133)
        Me.Label224.Name = "Label224"
        Me.Label224.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label224.Size = New System.Drawing.Size(63, 13)
        Me.Label224.TabIndex = 208
        Me.Label224.Text = "（開始）"
        '
        'GcDate32
        '
        Me.GcDate32.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.Japanese
        Me.GcDate32.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate32.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thick, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Thick)
        Me.GcDate32.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate32.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField11.Text = "年"
        DateLiteralField12.Text = "月"
        Me.GcDate32.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField4, DateLiteralField10, DateEraYearField4, DateLiteralField11, DateMonthField4, DateLiteralField12})
        Me.GcDate32.Location = New System.Drawing.Point(212, 123)
        Me.GcDate32.Name = "GcDate32"
        Me.GcDate32.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton60})
        Me.GcDate32.Size = New System.Drawing.Size(157, 21)
        Me.GcDate32.TabIndex = 16
        Me.GcDate32.Value = Nothing
        '
        'DropDownButton60
        '
        Me.DropDownButton60.Name = "DropDownButton60"
        '
        'ComboBox76
        '
        Me.ComboBox76.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox76.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox76.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox76.Location = New System.Drawing.Point(212, 360)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox76.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox76.TabIndex = 28
        '
        'ComboBox77
        '
        Me.ComboBox77.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox77.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox77.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox77.Location = New System.Drawing.Point(212, 91)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox77.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox77.TabIndex = 15
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.SystemColors.Control
        Me.Label225.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label225.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label225.Location = New System.Drawing.Point(44, 361)
        Me.Label225.Name = "Label225"
        Me.Label225.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label225.Size = New System.Drawing.Size(161, 26)
        Me.Label225.TabIndex = 192
        Me.Label225.Text = "特別対策激変緩和加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  有無"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.SystemColors.Control
        Me.Label226.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label226.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label226.Location = New System.Drawing.Point(44, 120)
        Me.Label226.Name = "Label226"
        Me.Label226.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label226.Size = New System.Drawing.Size(161, 13)
        Me.Label226.TabIndex = 188
        Me.Label226.Text = "利用日数特例対象期間１"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.SystemColors.Control
        Me.Label227.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label227.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label227.Location = New System.Drawing.Point(44, 94)
        Me.Label227.Name = "Label227"
        Me.Label227.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label227.Size = New System.Drawing.Size(147, 13)
        Me.Label227.TabIndex = 185
        Me.Label227.Text = "利用日数特例届出有無"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.ComboBox78)
        Me.TabPage8.Controls.Add(Me.ComboBox79)
        Me.TabPage8.Controls.Add(Me.ComboBox80)
        Me.TabPage8.Controls.Add(Me.ComboBox81)
        Me.TabPage8.Controls.Add(Me.Label228)
        Me.TabPage8.Controls.Add(Me.Label229)
        Me.TabPage8.Controls.Add(Me.Label230)
        Me.TabPage8.Controls.Add(Me.Label231)
        Me.TabPage8.Controls.Add(Me.ComboBox82)
        Me.TabPage8.Controls.Add(Me.Label232)
        Me.TabPage8.Controls.Add(Me.ComboBox83)
        Me.TabPage8.Controls.Add(Me.Label233)
        Me.TabPage8.Controls.Add(Me.ComboBox84)
        Me.TabPage8.Controls.Add(Me.Label234)
        Me.TabPage8.Controls.Add(Me.ComboBox85)
        Me.TabPage8.Controls.Add(Me.Label235)
        Me.TabPage8.Controls.Add(Me.ComboBox86)
        Me.TabPage8.Controls.Add(Me.Label236)
        Me.TabPage8.Controls.Add(Me.ComboBox87)
        Me.TabPage8.Controls.Add(Me.Label237)
        Me.TabPage8.Controls.Add(Me.ComboBox88)
        Me.TabPage8.Controls.Add(Me.Label238)
        Me.TabPage8.Controls.Add(Me.ComboBox89)
        Me.TabPage8.Controls.Add(Me.Label239)
        Me.TabPage8.Controls.Add(Me.ComboBox90)
        Me.TabPage8.Controls.Add(Me.Label240)
        Me.TabPage8.Controls.Add(Me.ComboBox91)
        Me.TabPage8.Controls.Add(Me.Label241)
        Me.TabPage8.Controls.Add(Me.ComboBox92)
        Me.TabPage8.Controls.Add(Me.ComboBox93)
        Me.TabPage8.Controls.Add(Me.ComboBox94)
        Me.TabPage8.Controls.Add(Me.Label242)
        Me.TabPage8.Controls.Add(Me.Label243)
        Me.TabPage8.Controls.Add(Me.Label244)
        Me.TabPage8.Controls.Add(Me.ComboBox95)
        Me.TabPage8.Controls.Add(Me.Label245)
        Me.TabPage8.Controls.Add(Me.ComboBox96)
        Me.TabPage8.Controls.Add(Me.Label246)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(982, 436)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "提示事項(3)"
        '
        'ComboBox78
        '
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Location = New System.Drawing.Point(212, 347)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(157, 20)
        Me.ComboBox78.TabIndex = 30
        '
        'ComboBox79
        '
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Location = New System.Drawing.Point(698, 321)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(157, 20)
        Me.ComboBox79.TabIndex = 29
        '
        'ComboBox80
        '
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Location = New System.Drawing.Point(212, 318)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(157, 20)
        Me.ComboBox80.TabIndex = 28
        '
        'ComboBox81
        '
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Location = New System.Drawing.Point(698, 292)
        Me.ComboBox81.Name = "ComboBox81"
        Me.ComboBox81.Size = New System.Drawing.Size(157, 20)
        Me.ComboBox81.TabIndex = 27
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label228.Location = New System.Drawing.Point(44, 342)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(113, 24)
        Me.Label228.TabIndex = 282
        Me.Label228.Text = "視覚障害者専門職員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　    配置の有無"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label229.Location = New System.Drawing.Point(530, 316)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(125, 24)
        Me.Label229.TabIndex = 281
        Me.Label229.Text = "地域移行支援体制強化" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　    加算の有無"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label230.Location = New System.Drawing.Point(43, 313)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(135, 24)
        Me.Label230.TabIndex = 280
        Me.Label230.Text = "夜勤職員配置体制加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　  有無"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label231.Location = New System.Drawing.Point(530, 292)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(135, 12)
        Me.Label231.TabIndex = 279
        Me.Label231.Text = "人員配置体制加算の有無"
        '
        'ComboBox82
        '
        Me.ComboBox82.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox82.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox82.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox82.Location = New System.Drawing.Point(212, 286)
        Me.ComboBox82.Name = "ComboBox82"
        Me.ComboBox82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox82.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox82.TabIndex = 26
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.SystemColors.Control
        Me.Label232.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label232.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label232.Location = New System.Drawing.Point(44, 281)
        Me.Label232.Name = "Label232"
        Me.Label232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label232.Size = New System.Drawing.Size(161, 26)
        Me.Label232.TabIndex = 278
        Me.Label232.Text = "重度者支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'ComboBox83
        '
        Me.ComboBox83.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox83.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox83.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox83.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox83.Location = New System.Drawing.Point(698, 260)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox83.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox83.TabIndex = 25
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.SystemColors.Control
        Me.Label233.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label233.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label233.Location = New System.Drawing.Point(530, 252)
        Me.Label233.Name = "Label233"
        Me.Label233.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label233.Size = New System.Drawing.Size(161, 26)
        Me.Label233.TabIndex = 276
        Me.Label233.Text = "共同生活援助夜間防災" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          対象利用者数"
        '
        'ComboBox84
        '
        Me.ComboBox84.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox84.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox84.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox84.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox84.Location = New System.Drawing.Point(212, 250)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox84.Size = New System.Drawing.Size(158, 21)
        Me.ComboBox84.TabIndex = 24
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.SystemColors.Control
        Me.Label234.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label234.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label234.Location = New System.Drawing.Point(44, 246)
        Me.Label234.Name = "Label234"
        Me.Label234.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label234.Size = New System.Drawing.Size(161, 26)
        Me.Label234.TabIndex = 274
        Me.Label234.Text = "共同生活援助夜間防災" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        体制加算の有無"
        '
        'ComboBox85
        '
        Me.ComboBox85.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox85.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox85.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox85.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox85.Location = New System.Drawing.Point(698, 224)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox85.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox85.TabIndex = 23
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.SystemColors.Control
        Me.Label235.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label235.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label235.Location = New System.Drawing.Point(530, 227)
        Me.Label235.Name = "Label235"
        Me.Label235.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label235.Size = New System.Drawing.Size(154, 13)
        Me.Label235.TabIndex = 272
        Me.Label235.Text = "小規模定員加算の有無 "
        '
        'ComboBox86
        '
        Me.ComboBox86.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox86.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox86.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox86.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox86.Location = New System.Drawing.Point(212, 218)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox86.Size = New System.Drawing.Size(158, 21)
        Me.ComboBox86.TabIndex = 22
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.SystemColors.Control
        Me.Label236.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label236.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label236.Location = New System.Drawing.Point(44, 221)
        Me.Label236.Name = "Label236"
        Me.Label236.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label236.Size = New System.Drawing.Size(119, 13)
        Me.Label236.TabIndex = 270
        Me.Label236.Text = "単独型加算の有無"
        '
        'ComboBox87
        '
        Me.ComboBox87.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox87.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox87.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox87.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox87.Location = New System.Drawing.Point(698, 190)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox87.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox87.TabIndex = 21
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.SystemColors.Control
        Me.Label237.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label237.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label237.Location = New System.Drawing.Point(530, 187)
        Me.Label237.Name = "Label237"
        Me.Label237.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label237.Size = New System.Drawing.Size(168, 26)
        Me.Label237.TabIndex = 268
        Me.Label237.Text = "目標工賃達成指導員配置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無 "
        '
        'ComboBox88
        '
        Me.ComboBox88.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox88.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox88.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox88.Location = New System.Drawing.Point(212, 188)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox88.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox88.TabIndex = 20
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.SystemColors.Control
        Me.Label238.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label238.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label238.Location = New System.Drawing.Point(44, 187)
        Me.Label238.Name = "Label238"
        Me.Label238.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label238.Size = New System.Drawing.Size(168, 26)
        Me.Label238.TabIndex = 266
        Me.Label238.Text = "就労支援関係研修修了" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無 "
        '
        'ComboBox89
        '
        Me.ComboBox89.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox89.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox89.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox89.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox89.Location = New System.Drawing.Point(212, 157)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox89.Size = New System.Drawing.Size(316, 21)
        Me.ComboBox89.TabIndex = 19
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.SystemColors.Control
        Me.Label239.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label239.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label239.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label239.Location = New System.Drawing.Point(44, 152)
        Me.Label239.Name = "Label239"
        Me.Label239.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label239.Size = New System.Drawing.Size(161, 26)
        Me.Label239.TabIndex = 264
        Me.Label239.Text = "就労移行支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              加算区分"
        '
        'ComboBox90
        '
        Me.ComboBox90.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox90.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox90.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox90.Location = New System.Drawing.Point(212, 124)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox90.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox90.TabIndex = 18
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.SystemColors.Control
        Me.Label240.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label240.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label240.Location = New System.Drawing.Point(44, 122)
        Me.Label240.Name = "Label240"
        Me.Label240.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label240.Size = New System.Drawing.Size(161, 26)
        Me.Label240.TabIndex = 262
        Me.Label240.Text = "通勤者生活支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'ComboBox91
        '
        Me.ComboBox91.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox91.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox91.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox91.Location = New System.Drawing.Point(212, 92)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox91.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox91.TabIndex = 16
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.SystemColors.Control
        Me.Label241.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label241.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label241.Location = New System.Drawing.Point(44, 89)
        Me.Label241.Name = "Label241"
        Me.Label241.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label241.Size = New System.Drawing.Size(161, 26)
        Me.Label241.TabIndex = 260
        Me.Label241.Text = "相談支援特定事業所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'ComboBox92
        '
        Me.ComboBox92.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox92.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox92.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox92.Location = New System.Drawing.Point(212, 24)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox92.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox92.TabIndex = 11
        '
        'ComboBox93
        '
        Me.ComboBox93.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox93.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox93.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox93.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox93.Location = New System.Drawing.Point(698, 29)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox93.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox93.TabIndex = 12
        '
        'ComboBox94
        '
        Me.ComboBox94.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox94.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox94.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox94.Location = New System.Drawing.Point(212, 57)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox94.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox94.TabIndex = 14
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.SystemColors.Control
        Me.Label242.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label242.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label242.Location = New System.Drawing.Point(530, 24)
        Me.Label242.Name = "Label242"
        Me.Label242.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label242.Size = New System.Drawing.Size(161, 26)
        Me.Label242.TabIndex = 258
        Me.Label242.Text = "福祉専門職員配置等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.SystemColors.Control
        Me.Label243.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label243.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label243.Location = New System.Drawing.Point(44, 22)
        Me.Label243.Name = "Label243"
        Me.Label243.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label243.Size = New System.Drawing.Size(161, 26)
        Me.Label243.TabIndex = 256
        Me.Label243.Text = "リハビリテーション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.SystemColors.Control
        Me.Label244.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label244.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label244.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label244.Location = New System.Drawing.Point(44, 53)
        Me.Label244.Name = "Label244"
        Me.Label244.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label244.Size = New System.Drawing.Size(161, 26)
        Me.Label244.TabIndex = 255
        Me.Label244.Text = "地域生活移行個別支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        特別加算の有無"
        '
        'ComboBox95
        '
        Me.ComboBox95.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox95.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox95.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox95.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox95.Location = New System.Drawing.Point(698, 88)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox95.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox95.TabIndex = 17
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.BackColor = System.Drawing.SystemColors.Control
        Me.Label245.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label245.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label245.Location = New System.Drawing.Point(530, 91)
        Me.Label245.Name = "Label245"
        Me.Label245.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label245.Size = New System.Drawing.Size(147, 13)
        Me.Label245.TabIndex = 219
        Me.Label245.Text = "指導員加配加算の有無"
        '
        'ComboBox96
        '
        Me.ComboBox96.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox96.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox96.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox96.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox96.Location = New System.Drawing.Point(698, 56)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox96.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox96.TabIndex = 15
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.SystemColors.Control
        Me.Label246.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label246.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label246.Location = New System.Drawing.Point(530, 59)
        Me.Label246.Name = "Label246"
        Me.Label246.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label246.Size = New System.Drawing.Size(133, 13)
        Me.Label246.TabIndex = 185
        Me.Label246.Text = "特定事業所加算区分"
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(982, 436)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = "TabPage4"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'DataEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(999, 676)
        Me.Controls.Add(Me.tabView)
        Me.Controls.Add(Me.cmbIdouKBN)
        Me.Controls.Add(Me.txtJGSNo)
        Me.Controls.Add(Me.gcdIdouYMD)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblJgsno)
        Me.Controls.Add(Me.fraTittle)
        Me.Controls.Add(Me.lblIdouKBN)
        Me.Controls.Add(Me.lblIdouYMD)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Location = New System.Drawing.Point(3, 22)
        Me.mnuOpt = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuOptNormalMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptHelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOptNormalMenuItem, Me.mnuOptHelpMenuItem})
        Me.mnuOpt.Name = "mnuOpt"
        Me.mnuOptNormalMenuItem.Name = "mnuOptNormalMenuItem"
        Me.mnuOptNormalMenuItem.Text = "通常モード"
        Me.mnuOptHelpMenuItem.Name = "mnuOptHelpMenuItem"
        Me.mnuOptHelpMenuItem.Text = "入力チェックモード"
        Me.ContextMenuStrip = Me.mnuOpt
        Me.Name = "DataEntryForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "事業所異動連絡票情報[サービス情報](NSAA1AG02）"
        Me.fraTittle.ResumeLayout(False)
        Me.fraTittle.PerformLayout()
        CType(Me.gcdIdouYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabView.ResumeLayout(False)
        Me._tabView_TabPage0.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gcdKTorokuEdYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdKTorokuStYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraKanrisya.ResumeLayout(False)
        Me.fraKanrisya.PerformLayout()
        CType(Me.gcmYubinNoK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraJigyosya.ResumeLayout(False)
        Me.fraJigyosya.PerformLayout()
        CType(Me.gcmYubinNoJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraService.ResumeLayout(False)
        Me.fraService.PerformLayout()
        Me._tabView_TabPage1.ResumeLayout(False)
        Me._tabView_TabPage1.PerformLayout()
        CType(Me.JSaiDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JKyuDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JHaiDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JKaiDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcnKyuhou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcnTeiin, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabView_TabPage2.ResumeLayout(False)
        Me._tabView_TabPage2.PerformLayout()
        CType(Me.gcnHosyoTanniSU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdSroFtanEdYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RntTaiEd4Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RntTaiEd3Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RntTaiEd2Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RntTaiEd1Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcnSroFtanGGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdSroFtanStYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RntTaiSt4Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RntTaiSt3Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RntTaiSt2Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RntTaiSt1Date, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabView_TabPage3.ResumeLayout(False)
        Me._tabView_TabPage3.PerformLayout()
        Me._tabView_TabPage4.ResumeLayout(False)
        Me._tabView_TabPage4.PerformLayout()
        CType(Me.gcnIkoHoTaniSU, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabView_TabPage5.ResumeLayout(False)
        Me._tabView_TabPage5.PerformLayout()
        CType(Me.gcdKTesiShuYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KTesiKaiDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdSiteiShuYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SiteiKaiDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabView_TabPage6.ResumeLayout(False)
        Me._tabView_TabPage6.PerformLayout()
        Me._tabView_TabPage7.ResumeLayout(False)
        Me._tabView_TabPage7.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me._tabView_TabPage8.ResumeLayout(False)
        Me._tabView_TabPage8.PerformLayout()
        CType(Me.gcnSroISTTeickSU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KseNumberBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessChangeDatePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcdSKSLackStYMD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbsenceStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabView_TabPage9.ResumeLayout(False)
        Me._tabView_TabPage9.PerformLayout()
        CType(Me.JyoukinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcnYakanKangoSU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcnCIkoSienGSU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.GcDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.GcMask1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.GcMask2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.GcDate3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumber1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumber2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.GcNumber3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumber4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.GcDate17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.GcMask3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.GcMask4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.GcDate19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumber5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumber6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.GcNumber7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumber8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDate32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
