Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。　
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim DateEraField101 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField102 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField101 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField103 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField101 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField104 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField102 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField105 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField102 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField106 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField102 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField107 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField103 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField108 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField103 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField109 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField103 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField110 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField7 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField111 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField104 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField112 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField104 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField113 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField104 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField114 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField8 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField115 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.GcDate14.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton38})
        '
        'GcDate14
        '
        Me.GcDate14.Size = New System.Drawing.Size(157, 21)
        Me.GcDate14.TabIndex = 20
        Me.GcDate14.Value = Nothing
        '
        'DropDownButton38
        '
        Me.DropDownButton38.Name = "DropDownButton38"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.SystemColors.Control
        Me.Label155.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label155.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label155.Location = New System.Drawing.Point(11, 181)
        Me.Label155.Name = "Label155"
        Me.Label155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label155.Size = New System.Drawing.Size(161, 13)
        Me.Label155.TabIndex = 212
        Me.Label155.Text = "利用日数特例対象期間３"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.SystemColors.Control
        Me.Label156.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label156.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label156.Location = New System.Drawing.Point(113, 164)
        Me.Label156.Name = "Label156"
        Me.Label156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label156.Size = New System.Drawing.Size(63, 13)
        Me.Label156.TabIndex = 211
        Me.Label156.Text = "（開始）"
        '
        'GcDate15
        '
        Me.GcDate15.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.YearMonth
        Me.GcDate15.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate15.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.GcDate15.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate15.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField103.Text = "年"
        DateLiteralField104.Text = "月"
        Me.GcDate15.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField101, DateLiteralField102, DateEraYearField101, DateLiteralField103, DateMonthField101, DateLiteralField104})
        Me.GcDate15.Location = New System.Drawing.Point(179, 153)
        Me.GcDate15.Name = "GcDate15"
        Me.GcDate15.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton39})
        Me.GcDate15.Size = New System.Drawing.Size(157, 21)
        Me.GcDate15.TabIndex = 18
        Me.GcDate15.Value = Nothing
        '
        'DropDownButton39
        '
        Me.DropDownButton39.Name = "DropDownButton39"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.SystemColors.Control
        Me.Label157.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label157.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label157.Location = New System.Drawing.Point(11, 151)
        Me.Label157.Name = "Label157"
        Me.Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label157.Size = New System.Drawing.Size(161, 13)
        Me.Label157.TabIndex = 209
        Me.Label157.Text = "利用日数特例対象期間２"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.SystemColors.Control
        Me.Label158.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label158.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label158.Location = New System.Drawing.Point(113, 132)
        Me.Label158.Name = "Label158"
        Me.Label158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label158.Size = New System.Drawing.Size(63, 13)
        Me.Label158.TabIndex = 208
        Me.Label158.Text = "（開始）"
        '
        'GcDate16
        '
        Me.GcDate16.DropDownCalendar.CalendarType = GrapeCity.Win.Editors.CalendarType.YearMonth
        Me.GcDate16.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate16.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.GcDate16.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate16.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField106.Text = "年"
        DateLiteralField107.Text = "月"
        Me.GcDate16.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField102, DateLiteralField105, DateEraYearField102, DateLiteralField106, DateMonthField102, DateLiteralField107})
        Me.GcDate16.Location = New System.Drawing.Point(179, 122)
        Me.GcDate16.Name = "GcDate16"
        Me.GcDate16.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton40})
        Me.GcDate16.Size = New System.Drawing.Size(157, 21)
        Me.GcDate16.TabIndex = 16
        Me.GcDate16.Value = Nothing
        '
        'DropDownButton40
        '
        Me.DropDownButton40.Name = "DropDownButton40"
        '
        'ComboBox37
        '
        Me.ComboBox37.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox37.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox37.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox37.Location = New System.Drawing.Point(181, 365)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox37.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox37.TabIndex = 28
        '
        'ComboBox38
        '
        Me.ComboBox38.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox38.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox38.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox38.Location = New System.Drawing.Point(179, 90)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox38.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox38.TabIndex = 15
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.SystemColors.Control
        Me.Label159.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label159.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Blue
        Me.Label159.Location = New System.Drawing.Point(73, 270)
        Me.Label159.Name = "Label159"
        Me.Label159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label159.Size = New System.Drawing.Size(105, 13)
        Me.Label159.TabIndex = 193
        Me.Label159.Text = "減免申し出有無"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.SystemColors.Control
        Me.Label160.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label160.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Blue
        Me.Label160.Location = New System.Drawing.Point(11, 360)
        Me.Label160.Name = "Label160"
        Me.Label160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label160.Size = New System.Drawing.Size(161, 13)
        Me.Label160.TabIndex = 192
        Me.Label160.Text = "特別対策激変緩和加算の"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.SystemColors.Control
        Me.Label161.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label161.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label161.Location = New System.Drawing.Point(11, 119)
        Me.Label161.Name = "Label161"
        Me.Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label161.Size = New System.Drawing.Size(161, 13)
        Me.Label161.TabIndex = 188
        Me.Label161.Text = "利用日数特例対象期間１"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.SystemColors.Control
        Me.Label162.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label162.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Blue
        Me.Label162.Location = New System.Drawing.Point(11, 93)
        Me.Label162.Name = "Label162"
        Me.Label162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label162.Size = New System.Drawing.Size(147, 13)
        Me.Label162.TabIndex = 185
        Me.Label162.Text = "利用日数特例届出有無"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Controls.Add(Me.GroupBox12)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(982, 436)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "基本事項"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.ComboBox39)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.GcDate17)
        Me.GroupBox9.Controls.Add(Me.GcDate18)
        Me.GroupBox9.Controls.Add(Me.TextBox17)
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(10, 351)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(948, 79)
        Me.GroupBox9.TabIndex = 133
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "基準該当"
        '
        'ComboBox39
        '
        Me.ComboBox39.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox39.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox39.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox39.Location = New System.Drawing.Point(688, 18)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox39.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox39.TabIndex = 37
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(520, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 223
        Me.Label2.Text = "受領委任の有無"
        '
        'GcDate17
        '
        Me.GcDate17.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate17.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate17.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.GcDate17.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate17.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.GcDate17.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField109.Text = "年"
        DateLiteralField110.Text = "月"
        DateLiteralField111.Text = "日"
        Me.GcDate17.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField103, DateLiteralField108, DateEraYearField103, DateLiteralField109, DateMonthField103, DateLiteralField110, DateDayField7, DateLiteralField111})
        Me.GcDate17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate17.Location = New System.Drawing.Point(688, 46)
        Me.GcDate17.Name = "GcDate17"
        Me.GcDate17.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton41})
        Me.GcDate17.Size = New System.Drawing.Size(147, 21)
        Me.GcDate17.TabIndex = 39
        Me.GcDate17.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.GcDate17.Value = Nothing
        '
        'DropDownButton41
        '
        Me.DropDownButton41.Name = "DropDownButton41"
        '
        'GcDate18
        '
        Me.GcDate18.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate18.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate18.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.GcDate18.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate18.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.GcDate18.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField113.Text = "年"
        DateLiteralField114.Text = "月"
        DateLiteralField115.Text = "日"
        Me.GcDate18.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField104, DateLiteralField112, DateEraYearField104, DateLiteralField113, DateMonthField104, DateLiteralField114, DateDayField8, DateLiteralField115})
        Me.GcDate18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate18.Location = New System.Drawing.Point(147, 46)
        Me.GcDate18.Name = "GcDate18"
        Me.GcDate18.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton42})
        Me.GcDate18.Size = New System.Drawing.Size(147, 21)
        Me.GcDate18.TabIndex = 38
        Me.GcDate18.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.GcDate18.Value = Nothing
        '
        'DropDownButton42
        '
        Me.DropDownButton42.Name = "DropDownButton42"
        '
        'TextBox17
        '
        Me.TextBox17.AcceptsReturn = True
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox17.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox17.Location = New System.Drawing.Point(147, 18)
        Me.TextBox17.MaxLength = 25
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox17.Size = New System.Drawing.Size(147, 20)
        Me.TextBox17.TabIndex = 36
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(520, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(105, 13)
        Me.Label4.TabIndex = 134
        Me.Label4.Text = "登録終了年月日"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(34, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "登録市町村番号"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(34, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(105, 13)
        Me.Label6.TabIndex = 132
        Me.Label6.Text = "登録開始年月日"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox10.Controls.Add(Me.GcMask3)
        Me.GroupBox10.Controls.Add(Me.TextBox18)
        Me.GroupBox10.Controls.Add(Me.TextBox19)
        Me.GroupBox10.Controls.Add(Me.TextBox20)
        Me.GroupBox10.Controls.Add(Me.TextBox21)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.Label8)
        Me.GroupBox10.Controls.Add(Me.Label9)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(10, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox10.Size = New System.Drawing.Size(948, 136)
        Me.GroupBox10.TabIndex = 130
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "管理者"
        '
        'GcMask3
        '
        Me.GcMask3.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.GcMask3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcMask3.Location = New System.Drawing.Point(147, 61)
        Me.GcMask3.Name = "GcMask3"
        Me.GcMask3.Size = New System.Drawing.Size(147, 19)
        Me.GcMask3.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(34, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(91, 13)
        Me.Label7.TabIndex = 150
        Me.Label7.Text = "住所（漢字）"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(34, 87)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 135
        Me.Label8.Text = "住所（カナ）"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(34, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 134
        Me.Label9.Text = "郵便番号"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(34, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(91, 13)
        Me.Label10.TabIndex = 133
        Me.Label10.Text = "氏名（カナ）"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(34, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(91, 13)
        Me.Label11.TabIndex = 132
        Me.Label11.Text = "氏名（漢字）"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox11.Controls.Add(Me.TextBox22)
        Me.GroupBox11.Controls.Add(Me.TextBox23)
        Me.GroupBox11.Controls.Add(Me.GcMask4)
        Me.GroupBox11.Controls.Add(Me.TextBox24)
        Me.GroupBox11.Controls.Add(Me.TextBox25)
        Me.GroupBox11.Controls.Add(Me.TextBox26)
        Me.GroupBox11.Controls.Add(Me.TextBox27)
        Me.GroupBox11.Controls.Add(Me.Label12)
        Me.GroupBox11.Controls.Add(Me.Label14)
        Me.GroupBox11.Controls.Add(Me.Label15)
        Me.GroupBox11.Controls.Add(Me.Label16)
        Me.GroupBox11.Controls.Add(Me.Label17)
        Me.GroupBox11.Controls.Add(Me.Label18)
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(10, 143)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox11.Size = New System.Drawing.Size(948, 131)
        Me.GroupBox11.TabIndex = 131
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "事業所"
        '
        'TextBox22
        '
        Me.TextBox22.AcceptsReturn = True
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox22.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox22.Location = New System.Drawing.Point(757, 61)
        Me.TextBox22.MaxLength = 15
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox22.Size = New System.Drawing.Size(147, 20)
        Me.TextBox22.TabIndex = 24
        '
        'TextBox23
        '
        Me.TextBox23.AcceptsReturn = True
        Me.TextBox23.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox23.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox23.Location = New System.Drawing.Point(456, 61)
        Me.TextBox23.MaxLength = 15
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox23.Size = New System.Drawing.Size(147, 20)
        Me.TextBox23.TabIndex = 23
        '
        'GcMask4
        '
        Me.GcMask4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.GcMask4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcMask4.Location = New System.Drawing.Point(147, 60)
        Me.GcMask4.Name = "GcMask4"
        Me.GcMask4.Size = New System.Drawing.Size(147, 19)
        Me.GcMask4.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(34, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(63, 13)
        Me.Label12.TabIndex = 153
        Me.Label12.Text = "郵便番号"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(387, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 152
        Me.Label14.Text = "電話番号"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(34, 111)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(91, 13)
        Me.Label15.TabIndex = 151
        Me.Label15.Text = "住所（漢字）"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(34, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(91, 13)
        Me.Label16.TabIndex = 148
        Me.Label16.Text = "名称（漢字）"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(34, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(91, 13)
        Me.Label17.TabIndex = 147
        Me.Label17.Text = "名称（カナ）"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(665, 66)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 146
        Me.Label18.Text = "ＦＡＸ番号"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(34, 87)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(91, 13)
        Me.Label19.TabIndex = 145
        Me.Label19.Text = "住所（カナ）"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox12.Controls.Add(Me.ComboBox40)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label32)
        Me.GroupBox12.Controls.Add(Me.ComboBox41)
        Me.GroupBox12.Controls.Add(Me.TextBox28)
        Me.GroupBox12.Controls.Add(Me.ComboBox42)
        Me.GroupBox12.Controls.Add(Me.Label34)
        Me.GroupBox12.Controls.Add(Me.Label35)
        Me.GroupBox12.Location = New System.Drawing.Point(10, 277)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(948, 68)
        Me.GroupBox12.TabIndex = 132
        Me.GroupBox12.TabStop = False
        '
        'ComboBox40
        '
        Me.ComboBox40.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox40.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox40.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox40.Location = New System.Drawing.Point(147, 11)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox40.Size = New System.Drawing.Size(254, 21)
        Me.ComboBox40.TabIndex = 31
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(520, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(119, 26)
        Me.Label29.TabIndex = 151
        Me.Label29.Text = "サービス提供" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　単位番号"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(520, 44)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(105, 13)
        Me.Label30.TabIndex = 137
        Me.Label30.Text = "地域区分コード"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(34, 44)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(91, 13)
        Me.Label32.TabIndex = 140
        Me.Label32.Text = "事業実施区分"
        '
        'ComboBox41
        '
        Me.ComboBox41.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox41.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox41.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox41.Location = New System.Drawing.Point(146, 41)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox41.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox41.TabIndex = 33
        '
        'TextBox28
        '
        Me.TextBox28.AcceptsReturn = True
        Me.TextBox28.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox28.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox28.Location = New System.Drawing.Point(688, 11)
        Me.TextBox28.MaxLength = 25
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox28.Size = New System.Drawing.Size(147, 20)
        Me.TextBox28.TabIndex = 32
        '
        'ComboBox42
        '
        Me.ComboBox42.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox42.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox42.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox42.Location = New System.Drawing.Point(689, 39)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox42.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox42.TabIndex = 34
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(34, 13)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(91, 13)
        Me.Label34.TabIndex = 152
        Me.Label34.Text = "サービス種類"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(90, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(49, 13)
        Me.Label35.TabIndex = 153
        Me.Label35.Text = "コード"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.ComboBox43)
        Me.TabPage6.Controls.Add(Me.Label163)
        Me.TabPage6.Controls.Add(Me.Label164)
        Me.TabPage6.Controls.Add(Me.Label165)
        Me.TabPage6.Controls.Add(Me.Label166)
        Me.TabPage6.Controls.Add(Me.Label167)
        Me.TabPage6.Controls.Add(Me.Label168)
        Me.TabPage6.Controls.Add(Me.Label169)
        Me.TabPage6.Controls.Add(Me.Label170)
        Me.TabPage6.Controls.Add(Me.Label171)
        Me.TabPage6.Controls.Add(Me.Label172)
        Me.TabPage6.Controls.Add(Me.GcDate19)
        Me.TabPage6.Controls.Add(Me.GcDate20)
        Me.TabPage6.Controls.Add(Me.GcDate21)
        Me.TabPage6.Controls.Add(Me.GcDate22)
        Me.TabPage6.Controls.Add(Me.Label173)
        Me.TabPage6.Controls.Add(Me.Label174)
        Me.TabPage6.Controls.Add(Me.Label175)
        Me.TabPage6.Controls.Add(Me.Label176)
        Me.TabPage6.Controls.Add(Me.TextBox29)
        Me.TabPage6.Controls.Add(Me.TextBox30)
        Me.TabPage6.Controls.Add(Me.TextBox31)
        Me.TabPage6.Controls.Add(Me.ComboBox44)
        Me.TabPage6.Controls.Add(Me.ComboBox45)
        Me.TabPage6.Controls.Add(Me.Label177)
        Me.TabPage6.Controls.Add(Me.ComboBox46)
        Me.TabPage6.Controls.Add(Me.GcNumber5)
        Me.TabPage6.Controls.Add(Me.GcNumber6)
        Me.TabPage6.Controls.Add(Me.ComboBox47)
        Me.TabPage6.Controls.Add(Me.ComboBox48)
        Me.TabPage6.Controls.Add(Me.ComboBox49)
        Me.TabPage6.Controls.Add(Me.ComboBox50)
        Me.TabPage6.Controls.Add(Me.ComboBox51)
        Me.TabPage6.Controls.Add(Me.ComboBox52)
        Me.TabPage6.Controls.Add(Me.ComboBox53)
        Me.TabPage6.Controls.Add(Me.ComboBox54)
        Me.TabPage6.Controls.Add(Me.ComboBox55)
        Me.TabPage6.Controls.Add(Me.ComboBox56)
        Me.TabPage6.Controls.Add(Me.ComboBox57)
        Me.TabPage6.Controls.Add(Me.ComboBox58)
        Me.TabPage6.Controls.Add(Me.ComboBox59)
        Me.TabPage6.Controls.Add(Me.ComboBox60)
        Me.TabPage6.Controls.Add(Me.ComboBox61)
        Me.TabPage6.Controls.Add(Me.ComboBox62)
        Me.TabPage6.Controls.Add(Me.ComboBox63)
        Me.TabPage6.Controls.Add(Me.ComboBox64)
        Me.TabPage6.Controls.Add(Me.ComboBox65)
        Me.TabPage6.Controls.Add(Me.ComboBox66)
        Me.TabPage6.Controls.Add(Me.ComboBox67)
        Me.TabPage6.Controls.Add(Me.ComboBox68)
        Me.TabPage6.Controls.Add(Me.ComboBox69)
        Me.TabPage6.Controls.Add(Me.ComboBox70)
        Me.TabPage6.Controls.Add(Me.Label178)
        Me.TabPage6.Controls.Add(Me.Label179)
        Me.TabPage6.Controls.Add(Me.Label180)
        Me.TabPage6.Controls.Add(Me.Label181)
        Me.TabPage6.Controls.Add(Me.Label182)
        Me.TabPage6.Controls.Add(Me.Label183)
        Me.TabPage6.Controls.Add(Me.Label184)
        Me.TabPage6.Controls.Add(Me.Label185)
        Me.TabPage6.Controls.Add(Me.Label186)
        Me.TabPage6.Controls.Add(Me.Label187)
        Me.TabPage6.Controls.Add(Me.Label188)
        Me.TabPage6.Controls.Add(Me.Label189)
        Me.TabPage6.Controls.Add(Me.Label190)
        Me.TabPage6.Controls.Add(Me.Label191)
        Me.TabPage6.Controls.Add(Me.Label192)
        Me.TabPage6.Controls.Add(Me.Label193)
        Me.TabPage6.Controls.Add(Me.Label194)
        Me.TabPage6.Controls.Add(Me.Label195)
        Me.TabPage6.Controls.Add(Me.Label196)
        Me.TabPage6.Controls.Add(Me.Label197)
        Me.TabPage6.Controls.Add(Me.Label198)
        Me.TabPage6.Controls.Add(Me.Label199)
        Me.TabPage6.Controls.Add(Me.Label200)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(982, 436)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "提示事項(1)"
        '
        'ComboBox43
        '
        Me.ComboBox43.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox43.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox43.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub
End Class
