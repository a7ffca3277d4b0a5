Partial Friend Class DataEntryForm
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField3 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField13 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField3 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField15 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField4 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField16 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField4 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField17 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField18 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField19 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField5 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField20 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField5 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField21 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField5 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField22 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField6 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField23 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField6 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField24 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField6 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField25 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField7 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField26 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField7 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField27 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField7 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField28 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField8 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField29 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField8 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField30 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField8 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField31 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(696, 192)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(63, 13)
        Me.Label40.TabIndex = 240
        Me.Label40.Text = "（終了）"
        '
        'RntTaiEd3Date
        '
        Me.RntTaiEd3Date.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.RntTaiEd3Date.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.RntTaiEd3Date.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.RntTaiEd3Date.DropDownCalendar.UseHeaderFormat = True
        Me.RntTaiEd3Date.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField8.Text = "年"
        DateLiteralField9.Text = "月"
        Me.RntTaiEd3Date.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField7, DateEraYearField1, DateLiteralField8, DateMonthField1, DateLiteralField9})
        Me.RntTaiEd3Date.Location = New System.Drawing.Point(763, 179)
        Me.RntTaiEd3Date.Name = "RntTaiEd3Date"
        Me.RntTaiEd3Date.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton17})
        Me.RntTaiEd3Date.Size = New System.Drawing.Size(157, 21)
        Me.RntTaiEd3Date.TabIndex = 91
        Me.RntTaiEd3Date.Value = Nothing
        '
        'DropDownButton17
        '
        Me.DropDownButton17.Name = "DropDownButton17"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(595, 179)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(161, 13)
        Me.Label41.TabIndex = 238
        Me.Label41.Text = "利用日数特例対象期間３"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(696, 162)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(63, 13)
        Me.Label42.TabIndex = 237
        Me.Label42.Text = "（終了）"
        '
        'RntTaiEd2Date
        '
        Me.RntTaiEd2Date.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.RntTaiEd2Date.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.RntTaiEd2Date.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.RntTaiEd2Date.DropDownCalendar.UseHeaderFormat = True
        Me.RntTaiEd2Date.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField11.Text = "年"
        DateLiteralField12.Text = "月"
        Me.RntTaiEd2Date.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField10, DateEraYearField2, DateLiteralField11, DateMonthField2, DateLiteralField12})
        Me.RntTaiEd2Date.Location = New System.Drawing.Point(763, 149)
        Me.RntTaiEd2Date.Name = "RntTaiEd2Date"
        Me.RntTaiEd2Date.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton18})
        Me.RntTaiEd2Date.Size = New System.Drawing.Size(157, 21)
        Me.RntTaiEd2Date.TabIndex = 89
        Me.RntTaiEd2Date.Value = Nothing
        '
        'DropDownButton18
        '
        Me.DropDownButton18.Name = "DropDownButton18"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(595, 148)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(161, 13)
        Me.Label43.TabIndex = 235
        Me.Label43.Text = "利用日数特例対象期間２"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(696, 130)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(63, 13)
        Me.Label44.TabIndex = 234
        Me.Label44.Text = "（終了）"
        '
        'RntTaiEd1Date
        '
        Me.RntTaiEd1Date.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.RntTaiEd1Date.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.RntTaiEd1Date.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.RntTaiEd1Date.DropDownCalendar.UseHeaderFormat = True
        Me.RntTaiEd1Date.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField14.Text = "年"
        DateLiteralField15.Text = "月"
        Me.RntTaiEd1Date.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField3, DateLiteralField13, DateEraYearField3, DateLiteralField14, DateMonthField3, DateLiteralField15})
        Me.RntTaiEd1Date.Location = New System.Drawing.Point(763, 120)
        Me.RntTaiEd1Date.Name = "RntTaiEd1Date"
        Me.RntTaiEd1Date.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton19})
        Me.RntTaiEd1Date.Size = New System.Drawing.Size(157, 21)
        Me.RntTaiEd1Date.TabIndex = 87
        Me.RntTaiEd1Date.Value = Nothing
        '
        'DropDownButton19
        '
        Me.DropDownButton19.Name = "DropDownButton19"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(595, 366)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(168, 26)
        Me.Label46.TabIndex = 231
        Me.Label46.Text = "保障単位数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　   （事業運営安定化）"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(595, 117)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(161, 13)
        Me.Label47.TabIndex = 230
        Me.Label47.Text = "利用日数特例対象期間１"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(44, 320)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(161, 26)
        Me.Label31.TabIndex = 224
        Me.Label31.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                減免額"
        '
        'gcnSroFtanGGaku
        '
        Me.gcnSroFtanGGaku.Fields.IntegerPart.MinDigits = 1
        Me.gcnSroFtanGGaku.Location = New System.Drawing.Point(241, 320)
        Me.gcnSroFtanGGaku.Name = "gcnSroFtanGGaku"
        Me.gcnSroFtanGGaku.NegativeColor = System.Drawing.Color.Black
        Me.gcnSroFtanGGaku.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton13})
        Me.gcnSroFtanGGaku.Size = New System.Drawing.Size(157, 20)
        Me.gcnSroFtanGGaku.TabIndex = 97
        '
        'DropDownButton13
        '
        Me.DropDownButton13.Name = "DropDownButton13"
        '
        'gcdSroFtanStYMD
        '
        Me.gcdSroFtanStYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSroFtanStYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSroFtanStYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.gcdSroFtanStYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSroFtanStYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.gcdSroFtanStYMD.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        DateLiteralField17.Text = "年"
        DateLiteralField18.Text = "月"
        DateLiteralField19.Text = "日"
        Me.gcdSroFtanStYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField4, DateLiteralField16, DateEraYearField4, DateLiteralField17, DateMonthField4, DateLiteralField18, DateDayField2, DateLiteralField19})
        Me.gcdSroFtanStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSroFtanStYMD.Location = New System.Drawing.Point(241, 292)
        Me.gcdSroFtanStYMD.Name = "gcdSroFtanStYMD"
        Me.gcdSroFtanStYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton12})
        Me.gcdSroFtanStYMD.Size = New System.Drawing.Size(157, 21)
        Me.gcdSroFtanStYMD.TabIndex = 95
        Me.gcdSroFtanStYMD.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.gcdSroFtanStYMD.Value = Nothing
        '
        'DropDownButton12
        '
        Me.DropDownButton12.Name = "DropDownButton12"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(44, 288)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(161, 26)
        Me.Label28.TabIndex = 221
        Me.Label28.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        減免開始年月日"
        '
        'cmbSroFtanGUM
        '
        Me.cmbSroFtanGUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSroFtanGUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSroFtanGUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSroFtanGUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSroFtanGUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSroFtanGUM.Location = New System.Drawing.Point(241, 258)
        Me.cmbSroFtanGUM.Name = "cmbSroFtanGUM"
        Me.cmbSroFtanGUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSroFtanGUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSroFtanGUM.TabIndex = 94
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(44, 253)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(161, 26)
        Me.Label27.TabIndex = 219
        Me.Label27.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        減免申し出有無"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(146, 225)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(63, 13)
        Me.Label23.TabIndex = 217
        Me.Label23.Text = "（開始）"
        '
        'RntTaiSt4Date
        '
        Me.RntTaiSt4Date.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.RntTaiSt4Date.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.RntTaiSt4Date.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.RntTaiSt4Date.DropDownCalendar.UseHeaderFormat = True
        Me.RntTaiSt4Date.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField21.Text = "年"
        DateLiteralField22.Text = "月"
        Me.RntTaiSt4Date.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField5, DateLiteralField20, DateEraYearField5, DateLiteralField21, DateMonthField5, DateLiteralField22})
        Me.RntTaiSt4Date.Location = New System.Drawing.Point(241, 212)
        Me.RntTaiSt4Date.Name = "RntTaiSt4Date"
        Me.RntTaiSt4Date.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton10})
        Me.RntTaiSt4Date.Size = New System.Drawing.Size(157, 21)
        Me.RntTaiSt4Date.TabIndex = 92
        Me.RntTaiSt4Date.Value = Nothing
        '
        'DropDownButton10
        '
        Me.DropDownButton10.Name = "DropDownButton10"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(44, 212)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(161, 13)
        Me.Label24.TabIndex = 215
        Me.Label24.Text = "利用日数特例対象期間４"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(146, 195)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(63, 13)
        Me.Label25.TabIndex = 214
        Me.Label25.Text = "（開始）"
        '
        'RntTaiSt3Date
        '
        Me.RntTaiSt3Date.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.RntTaiSt3Date.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.RntTaiSt3Date.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.RntTaiSt3Date.DropDownCalendar.UseHeaderFormat = True
        Me.RntTaiSt3Date.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField24.Text = "年"
        DateLiteralField25.Text = "月"
        Me.RntTaiSt3Date.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField6, DateLiteralField23, DateEraYearField6, DateLiteralField24, DateMonthField6, DateLiteralField25})
        Me.RntTaiSt3Date.Location = New System.Drawing.Point(241, 183)
        Me.RntTaiSt3Date.Name = "RntTaiSt3Date"
        Me.RntTaiSt3Date.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton11})
        Me.RntTaiSt3Date.Size = New System.Drawing.Size(157, 21)
        Me.RntTaiSt3Date.TabIndex = 90
        Me.RntTaiSt3Date.Value = Nothing
        '
        'DropDownButton11
        '
        Me.DropDownButton11.Name = "DropDownButton11"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(44, 182)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(161, 13)
        Me.Label26.TabIndex = 212
        Me.Label26.Text = "利用日数特例対象期間３"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(146, 165)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(63, 13)
        Me.Label21.TabIndex = 211
        Me.Label21.Text = "（開始）"
        '
        'RntTaiSt2Date
        '
        Me.RntTaiSt2Date.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.RntTaiSt2Date.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.RntTaiSt2Date.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.RntTaiSt2Date.DropDownCalendar.UseHeaderFormat = True
        Me.RntTaiSt2Date.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField27.Text = "年"
        DateLiteralField28.Text = "月"
        Me.RntTaiSt2Date.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField7, DateLiteralField26, DateEraYearField7, DateLiteralField27, DateMonthField7, DateLiteralField28})
        Me.RntTaiSt2Date.Location = New System.Drawing.Point(241, 154)
        Me.RntTaiSt2Date.Name = "RntTaiSt2Date"
        Me.RntTaiSt2Date.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton9})
        Me.RntTaiSt2Date.Size = New System.Drawing.Size(157, 21)
        Me.RntTaiSt2Date.TabIndex = 88
        Me.RntTaiSt2Date.Value = Nothing
        '
        'DropDownButton9
        '
        Me.DropDownButton9.Name = "DropDownButton9"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(44, 152)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(161, 13)
        Me.Label22.TabIndex = 209
        Me.Label22.Text = "利用日数特例対象期間２"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(146, 133)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(63, 13)
        Me.Label20.TabIndex = 208
        Me.Label20.Text = "（開始）"
        '
        'RntTaiSt1Date
        '
        Me.RntTaiSt1Date.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.RntTaiSt1Date.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.RntTaiSt1Date.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.RntTaiSt1Date.DropDownCalendar.UseHeaderFormat = True
        Me.RntTaiSt1Date.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        DateLiteralField30.Text = "年"
        DateLiteralField31.Text = "月"
        Me.RntTaiSt1Date.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField8, DateLiteralField29, DateEraYearField8, DateLiteralField30, DateMonthField8, DateLiteralField31})
        Me.RntTaiSt1Date.Location = New System.Drawing.Point(241, 123)
        Me.RntTaiSt1Date.Name = "RntTaiSt1Date"
        Me.RntTaiSt1Date.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton7})
        Me.RntTaiSt1Date.Size = New System.Drawing.Size(157, 21)
        Me.RntTaiSt1Date.TabIndex = 86
        Me.RntTaiSt1Date.Value = Nothing
        '
        'DropDownButton7
        '
        Me.DropDownButton7.Name = "DropDownButton7"
        '
        'cmbTTGKanwaUM
        '
        Me.cmbTTGKanwaUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTTGKanwaUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTTGKanwaUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTTGKanwaUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTTGKanwaUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTTGKanwaUM.Location = New System.Drawing.Point(241, 360)
        Me.cmbTTGKanwaUM.Name = "cmbTTGKanwaUM"
        Me.cmbTTGKanwaUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTTGKanwaUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbTTGKanwaUM.TabIndex = 98
        '
        'cmbRNTTodokeUM
        '
        Me.cmbRNTTodokeUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRNTTodokeUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbRNTTodokeUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbRNTTodokeUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbRNTTodokeUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbRNTTodokeUM.Location = New System.Drawing.Point(241, 91)
        Me.cmbRNTTodokeUM.Name = "cmbRNTTodokeUM"
        Me.cmbRNTTodokeUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbRNTTodokeUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbRNTTodokeUM.TabIndex = 85
        '
        'lblYobi10
        '
        Me.lblYobi10.AutoSize = True
        Me.lblYobi10.BackColor = System.Drawing.SystemColors.Control
        Me.lblYobi10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYobi10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYobi10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYobi10.Location = New System.Drawing.Point(44, 361)
        Me.lblYobi10.Name = "lblYobi10"
        Me.lblYobi10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYobi10.Size = New System.Drawing.Size(161, 26)
        Me.lblYobi10.TabIndex = 192
        Me.lblYobi10.Text = "事業運営安定化事業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      による助成の有無"
        '
        'lblYobi2
        '
        Me.lblYobi2.AutoSize = True
        Me.lblYobi2.BackColor = System.Drawing.SystemColors.Control
        Me.lblYobi2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYobi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYobi2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYobi2.Location = New System.Drawing.Point(44, 120)
        Me.lblYobi2.Name = "lblYobi2"
        Me.lblYobi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYobi2.Size = New System.Drawing.Size(161, 13)
        Me.lblYobi2.TabIndex = 188
        Me.lblYobi2.Text = "利用日数特例対象期間１"
        '
        'lblYobi1
        '
        Me.lblYobi1.AutoSize = True
        Me.lblYobi1.BackColor = System.Drawing.SystemColors.Control
        Me.lblYobi1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYobi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYobi1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYobi1.Location = New System.Drawing.Point(44, 94)
        Me.lblYobi1.Name = "lblYobi1"
        Me.lblYobi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYobi1.Size = New System.Drawing.Size(147, 13)
        Me.lblYobi1.TabIndex = 185
        Me.lblYobi1.Text = "利用日数特例届出有無"
        '
        '_tabView_TabPage3
        '
        Me._tabView_TabPage3.Controls.Add(Me.JinHaiHelpButton)
        Me._tabView_TabPage3.Controls.Add(Me.TjkKbnHelpButton)
        Me._tabView_TabPage3.Controls.Add(Me.cmdFSSHUMHelp)
        Me._tabView_TabPage3.Controls.Add(Me.YakHaiTkumLabel)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSikaSSenHUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbCIkoTKKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbYakHaiTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.JinHaiTkumBox)
        Me._tabView_TabPage3.Controls.Add(Me.lblSikaSSenHUM)
        Me._tabView_TabPage3.Controls.Add(Me.CikoTkkumLabel)
        Me._tabView_TabPage3.Controls.Add(Me.JinHaiTkumLabel)
        Me._tabView_TabPage3.Controls.Add(Me.JstkumBox)
        Me._tabView_TabPage3.Controls.Add(Me.JstkumLabel)
        Me._tabView_TabPage3.Controls.Add(Me.cmbKSEYSTRSU)
        Me._tabView_TabPage3.Controls.Add(Me.lblKSEYSTRSU)
        Me._tabView_TabPage3.Controls.Add(Me.KseystkumBox)
        Me._tabView_TabPage3.Controls.Add(Me.KseystkumLabel)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.TkumBox)
        Me._tabView_TabPage3.Controls.Add(Me.TkumLabel)
        Me._tabView_TabPage3.Controls.Add(Me.cmbMKTSHKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblMKTSHKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSSKKSKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSSKKSKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSISTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSISTKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbTSSKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblTSSKUM)
        Me._tabView_TabPage3.Controls.Add(Me.cmbSSTJKUM)
        Me._tabView_TabPage3.Controls.Add(Me.lblSSTJKUM)
        Me._tabView_TabPage3.Controls.Add(Me.RTKComboBox)
        Me._tabView_TabPage3.Controls.Add(Me.HKRKComboBox)
        Me._tabView_TabPage3.Controls.Add(Me.lblFSSHUM)
        Me._tabView_TabPage3.Controls.Add(Me.RTKLabel)
        Me._tabView_TabPage3.Controls.Add(Me.HKRKLabel)
        Me._tabView_TabPage3.Controls.Add(Me.SKKComboBox)
        Me._tabView_TabPage3.Controls.Add(Me.SKKLabel)
        Me._tabView_TabPage3.Controls.Add(Me.TJKKBNComboBox)
        Me._tabView_TabPage3.Controls.Add(Me.TJKKBNLabel)
        Me._tabView_TabPage3.Controls.Add(Me.txtFSSHUM)
        Me._tabView_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage3.Name = "_tabView_TabPage3"
        Me._tabView_TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage3.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage3.TabIndex = 3
        Me._tabView_TabPage3.Text = "提示事項(3)"
        Me._tabView_TabPage3.UseVisualStyleBackColor = True
        '
        'JinHaiHelpButton
        '
        Me.JinHaiHelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.JinHaiHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.JinHaiHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JinHaiHelpButton.Location = New System.Drawing.Point(693, 287)
        Me.JinHaiHelpButton.Name = "JinHaiHelpButton"
        Me.JinHaiHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JinHaiHelpButton.Size = New System.Drawing.Size(32, 20)
        Me.JinHaiHelpButton.TabIndex = 118
        Me.JinHaiHelpButton.Text = "？"
        Me.JinHaiHelpButton.UseVisualStyleBackColor = False
        '
        'TjkKbnHelpButton
        '
        Me.TjkKbnHelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.TjkKbnHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.TjkKbnHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TjkKbnHelpButton.Location = New System.Drawing.Point(693, 57)
        Me.TjkKbnHelpButton.Name = "TjkKbnHelpButton"
        Me.TjkKbnHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TjkKbnHelpButton.Size = New System.Drawing.Size(32, 20)
        Me.TjkKbnHelpButton.TabIndex = 105
        Me.TjkKbnHelpButton.Text = "？"
        Me.TjkKbnHelpButton.UseVisualStyleBackColor = False
        '
        'cmdFSSHUMHelp
        '
        Me.cmdFSSHUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFSSHUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFSSHUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFSSHUMHelp.Location = New System.Drawing.Point(693, 29)
        Me.cmdFSSHUMHelp.Name = "cmdFSSHUMHelp"
        Me.cmdFSSHUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFSSHUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdFSSHUMHelp.TabIndex = 102
        Me.cmdFSSHUMHelp.Text = "？"
        Me.cmdFSSHUMHelp.UseVisualStyleBackColor = False
        '
        'YakHaiTkumLabel
        '
        Me.YakHaiTkumLabel.AutoSize = True
        Me.YakHaiTkumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.YakHaiTkumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.YakHaiTkumLabel.Location = New System.Drawing.Point(44, 318)
        Me.YakHaiTkumLabel.Name = "YakHaiTkumLabel"
        Me.YakHaiTkumLabel.Size = New System.Drawing.Size(161, 26)
        Me.YakHaiTkumLabel.TabIndex = 280
        Me.YakHaiTkumLabel.Text = "夜勤職員配置体制加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　  有無"
        '
        'cmbSikaSSenHUM
        '
        Me.cmbSikaSSenHUM.FormattingEnabled = True
        Me.cmbSikaSSenHUM.Location = New System.Drawing.Point(251, 351)
        Me.cmbSikaSSenHUM.Name = "cmbSikaSSenHUM"
        Me.cmbSikaSSenHUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSikaSSenHUM.TabIndex = 122
        '
        'cmbCIkoTKKUM
        '
        Me.cmbCIkoTKKUM.FormattingEnabled = True
        Me.cmbCIkoTKKUM.Location = New System.Drawing.Point(728, 318)
        Me.cmbCIkoTKKUM.Name = "PrimaryComboBox"
        Me.cmbCIkoTKKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCIkoTKKUM.TabIndex = 121
        '
        'cmbYakHaiTKUM
        '
        Me.cmbYakHaiTKUM.FormattingEnabled = True
        Me.cmbYakHaiTKUM.Location = New System.Drawing.Point(251, 317)
        Me.cmbYakHaiTKUM.Name = "SecondaryComboBox"
        Me.cmbYakHaiTKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbYakHaiTKUM.TabIndex = 120
        '
        'JinHaiTkumBox
        '
        Me.JinHaiTkumBox.FormattingEnabled = True
        Me.JinHaiTkumBox.Location = New System.Drawing.Point(728, 286)
        Me.JinHaiTkumBox.Name = "JinHaiTkumBox"
        Me.JinHaiTkumBox.Size = New System.Drawing.Size(157, 21)
        Me.JinHaiTkumBox.TabIndex = 119
        '
        'lblSikaSSenHUM
        '
        Me.lblSikaSSenHUM.AutoSize = True
        Me.lblSikaSSenHUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSikaSSenHUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSikaSSenHUM.Location = New System.Drawing.Point(44, 352)
        Me.lblSikaSSenHUM.Name = "lblSikaSSenHUM"
        Me.lblSikaSSenHUM.Size = New System.Drawing.Size(161, 26)
        Me.lblSikaSSenHUM.TabIndex = 282
        Me.lblSikaSSenHUM.Text = "視覚障害者専門職員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　    配置の有無"
        '
        'CikoTkkumLabel
        '
        Me.CikoTkkumLabel.AutoSize = True
        Me.CikoTkkumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CikoTkkumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CikoTkkumLabel.Location = New System.Drawing.Point(530, 316)
        Me.CikoTkkumLabel.Name = "CikoTkkumLabel"
        Me.CikoTkkumLabel.Size = New System.Drawing.Size(161, 26)
        Me.CikoTkkumLabel.TabIndex = 281
        Me.CikoTkkumLabel.Text = "地域移行支援体制強化" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　    加算の有無"
        '
        'JinHaiTkumLabel
        '
        Me.JinHaiTkumLabel.AutoSize = True
        Me.JinHaiTkumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JinHaiTkumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JinHaiTkumLabel.Location = New System.Drawing.Point(530, 292)
        Me.JinHaiTkumLabel.Name = "JinHaiTkumLabel"
        Me.JinHaiTkumLabel.Size = New System.Drawing.Size(161, 13)
        Me.JinHaiTkumLabel.TabIndex = 279
        Me.JinHaiTkumLabel.Text = "人員配置体制加算の有無"
        '
        'JstkumBox
        '
        Me.JstkumBox.BackColor = System.Drawing.SystemColors.Window
        Me.JstkumBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.JstkumBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JstkumBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JstkumBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.JstkumBox.Location = New System.Drawing.Point(250, 287)
        Me.JstkumBox.Name = "JstkumBox"
        Me.JstkumBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JstkumBox.Size = New System.Drawing.Size(274, 21)
        Me.JstkumBox.TabIndex = 117
        '
        'JstkumLabel
        '
        Me.JstkumLabel.AutoSize = True
        Me.JstkumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JstkumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JstkumLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JstkumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JstkumLabel.Location = New System.Drawing.Point(44, 286)
        Me.JstkumLabel.Name = "JstkumLabel"
        Me.JstkumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JstkumLabel.Size = New System.Drawing.Size(161, 26)
        Me.JstkumLabel.TabIndex = 278
        Me.JstkumLabel.Text = "重度者支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            加算の有無"
        '
        'cmbKSEYSTRSU
        '
        Me.cmbKSEYSTRSU.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSEYSTRSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSEYSTRSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSEYSTRSU.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSEYSTRSU.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSEYSTRSU.Location = New System.Drawing.Point(728, 257)
        Me.cmbKSEYSTRSU.Name = "cmbKSEYSTRSU"
        Me.cmbKSEYSTRSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSEYSTRSU.Size = New System.Drawing.Size(247, 21)
        Me.cmbKSEYSTRSU.TabIndex = 116
        '
        'lblKSEYSTRSU
        '
        Me.lblKSEYSTRSU.AutoSize = True
        Me.lblKSEYSTRSU.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSEYSTRSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSEYSTRSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSEYSTRSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSEYSTRSU.Location = New System.Drawing.Point(530, 252)
        Me.lblKSEYSTRSU.Name = "lblKSEYSTRSU"
        Me.lblKSEYSTRSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSEYSTRSU.Size = New System.Drawing.Size(161, 26)
        Me.lblKSEYSTRSU.TabIndex = 276
        Me.lblKSEYSTRSU.Text = "共同生活援助夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援対象利用者数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'KseystkumBox
        '
        Me.KseystkumBox.BackColor = System.Drawing.SystemColors.Window
        Me.KseystkumBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.KseystkumBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KseystkumBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KseystkumBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KseystkumBox.Location = New System.Drawing.Point(251, 256)
        Me.KseystkumBox.Name = "KseystkumBox"
        Me.KseystkumBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KseystkumBox.Size = New System.Drawing.Size(158, 21)
        Me.KseystkumBox.TabIndex = 115
        '
        'KseystkumLabel
        '
        Me.KseystkumLabel.AutoSize = True
        Me.KseystkumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.KseystkumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.KseystkumLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KseystkumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KseystkumLabel.Location = New System.Drawing.Point(44, 252)
        Me.KseystkumLabel.Name = "KseystkumLabel"
        Me.KseystkumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KseystkumLabel.Size = New System.Drawing.Size(203, 26)
        Me.KseystkumLabel.TabIndex = 274
        Me.KseystkumLabel.Text = "共同生活援助夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援体制加算(Ⅰ)の有無"
        '
        'cmbSTKUM
        '
        Me.cmbSTKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSTKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSTKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSTKUM.Location = New System.Drawing.Point(728, 224)
        Me.cmbSTKUM.Name = "cmbSTKUM"
        Me.cmbSTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSTKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSTKUM.TabIndex = 114
        '
        'lblSTKUM
        '
        Me.lblSTKUM.AutoSize = True
        Me.lblSTKUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSTKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSTKUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSTKUM.Location = New System.Drawing.Point(530, 227)
        Me.lblSTKUM.Name = "lblSTKUM"
        Me.lblSTKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTKUM.Size = New System.Drawing.Size(154, 13)
        Me.lblSTKUM.TabIndex = 272
        Me.lblSTKUM.Text = "小規模定員加算の有無 "
        '
        'TkumBox
        '
        Me.TkumBox.BackColor = System.Drawing.SystemColors.Window
        Me.TkumBox.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

#End Region
End Class
