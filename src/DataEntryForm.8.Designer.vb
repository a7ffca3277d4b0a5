Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim DateEraField104 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField232 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField32 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField233 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField32 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField234 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField32 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField235 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField105 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField236 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField33 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField237 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField33 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField238 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField33 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField239 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField106 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField240 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField34 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField241 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField34 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField242 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField34 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField243 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField107 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField244 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField35 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField245 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField35 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField246 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField35 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField247 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.gcdKTesiShuYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.DashedThin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Dashed)
        Me.gcdKTesiShuYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdKTesiShuYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdKTesiShuYMD.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
        DateLiteralField233.Text = "年"
        DateLiteralField234.Text = "月"
        DateLiteralField235.Text = "日"
        Me.gcdKTesiShuYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField104, DateLiteralField232, DateEraYearField32, DateLiteralField233, DateMonthField32, DateLiteralField234, DateDayField32, DateLiteralField235})
        Me.gcdKTesiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTesiShuYMD.Location = New System.Drawing.Point(698, 181)
        Me.gcdKTesiShuYMD.Name = "gcdKTesiShuYMD"
        Me.gcdKTesiShuYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton90})
        Me.gcdKTesiShuYMD.Size = New System.Drawing.Size(157, 20)
        Me.gcdKTesiShuYMD.TabIndex = 168
        Me.gcdKTesiShuYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Standard
        Me.gcdKTesiShuYMD.Value = Nothing
        '
        'DropDownButton90
        '
        Me.DropDownButton90.Name = "DropDownButton90"
        '
        'KTesiKaiDateTime
        '
        Me.KTesiKaiDateTime.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KTesiKaiDateTime.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.KTesiKaiDateTime.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.DashedThin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Dashed)
        Me.KTesiKaiDateTime.DropDownCalendar.UseHeaderFormat = True
        Me.KTesiKaiDateTime.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.KTesiKaiDateTime.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
        DateLiteralField237.Text = "年"
        DateLiteralField238.Text = "月"
        DateLiteralField239.Text = "日"
        Me.KTesiKaiDateTime.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField105, DateLiteralField236, DateEraYearField33, DateLiteralField237, DateMonthField33, DateLiteralField238, DateDayField33, DateLiteralField239})
        Me.KTesiKaiDateTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KTesiKaiDateTime.Location = New System.Drawing.Point(195, 182)
        Me.KTesiKaiDateTime.Name = "KTesiKaiDateTime"
        Me.KTesiKaiDateTime.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton91})
        Me.KTesiKaiDateTime.Size = New System.Drawing.Size(157, 20)
        Me.KTesiKaiDateTime.TabIndex = 167
        Me.KTesiKaiDateTime.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Standard
        Me.KTesiKaiDateTime.Value = Nothing
        '
        'DropDownButton91
        '
        Me.DropDownButton91.Name = "DropDownButton91"
        '
        'lblKTesiKaiYMD
        '
        Me.lblKTesiKaiYMD.AutoSize = True
        Me.lblKTesiKaiYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblKTesiKaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKTesiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKTesiKaiYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKTesiKaiYMD.Location = New System.Drawing.Point(30, 185)
        Me.lblKTesiKaiYMD.Name = "lblKTesiKaiYMD"
        Me.lblKTesiKaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKTesiKaiYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblKTesiKaiYMD.TabIndex = 350
        Me.lblKTesiKaiYMD.Text = "効力停止開始年月日"
        '
        'lblKTesiShuYMD
        '
        Me.lblKTesiShuYMD.AutoSize = True
        Me.lblKTesiShuYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblKTesiShuYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKTesiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKTesiShuYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKTesiShuYMD.Location = New System.Drawing.Point(520, 185)
        Me.lblKTesiShuYMD.Name = "lblKTesiShuYMD"
        Me.lblKTesiShuYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKTesiShuYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblKTesiShuYMD.TabIndex = 349
        Me.lblKTesiShuYMD.Text = "効力停止終了年月日"
        '
        'cmbSiteiKoshinKB
        '
        Me.cmbSiteiKoshinKB.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSiteiKoshinKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSiteiKoshinKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSiteiKoshinKB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSiteiKoshinKB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSiteiKoshinKB.Location = New System.Drawing.Point(195, 143)
        Me.cmbSiteiKoshinKB.Name = "cmbSiteiKoshinKB"
        Me.cmbSiteiKoshinKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSiteiKoshinKB.Size = New System.Drawing.Size(157, 21)
        Me.cmbSiteiKoshinKB.TabIndex = 166
        '
        'lblSiteiKoshinKB
        '
        Me.lblSiteiKoshinKB.AutoSize = True
        Me.lblSiteiKoshinKB.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiKoshinKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiKoshinKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiKoshinKB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSiteiKoshinKB.Location = New System.Drawing.Point(30, 148)
        Me.lblSiteiKoshinKB.Name = "lblSiteiKoshinKB"
        Me.lblSiteiKoshinKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiKoshinKB.Size = New System.Drawing.Size(133, 13)
        Me.lblSiteiKoshinKB.TabIndex = 346
        Me.lblSiteiKoshinKB.Text = "指定更新申請中区分"
        '
        'gcdSiteiShuYMD
        '
        Me.gcdSiteiShuYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiShuYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdSiteiShuYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.DashedThin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Dashed)
        Me.gcdSiteiShuYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdSiteiShuYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdSiteiShuYMD.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
        DateLiteralField241.Text = "年"
        DateLiteralField242.Text = "月"
        DateLiteralField243.Text = "日"
        Me.gcdSiteiShuYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField106, DateLiteralField240, DateEraYearField34, DateLiteralField241, DateMonthField34, DateLiteralField242, DateDayField34, DateLiteralField243})
        Me.gcdSiteiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdSiteiShuYMD.Location = New System.Drawing.Point(698, 103)
        Me.gcdSiteiShuYMD.Name = "gcdSiteiShuYMD"
        Me.gcdSiteiShuYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton92})
        Me.gcdSiteiShuYMD.Size = New System.Drawing.Size(157, 20)
        Me.gcdSiteiShuYMD.TabIndex = 165
        Me.gcdSiteiShuYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Standard
        Me.gcdSiteiShuYMD.Value = Nothing
        '
        'DropDownButton92
        '
        Me.DropDownButton92.Name = "DropDownButton92"
        '
        'SiteiKaiDateTime
        '
        Me.SiteiKaiDateTime.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SiteiKaiDateTime.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.SiteiKaiDateTime.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.DashedThin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Dashed)
        Me.SiteiKaiDateTime.DropDownCalendar.UseHeaderFormat = True
        Me.SiteiKaiDateTime.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.SiteiKaiDateTime.EditMode = GrapeCity.Win.Editors.EditMode.FixedInsert
        DateLiteralField245.Text = "年"
        DateLiteralField246.Text = "月"
        DateLiteralField247.Text = "日"
        Me.SiteiKaiDateTime.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField107, DateLiteralField244, DateEraYearField35, DateLiteralField245, DateMonthField35, DateLiteralField246, DateDayField35, DateLiteralField247})
        Me.SiteiKaiDateTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SiteiKaiDateTime.Location = New System.Drawing.Point(195, 104)
        Me.SiteiKaiDateTime.Name = "SiteiKaiDateTime"
        Me.SiteiKaiDateTime.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton93})
        Me.SiteiKaiDateTime.Size = New System.Drawing.Size(157, 20)
        Me.SiteiKaiDateTime.TabIndex = 164
        Me.SiteiKaiDateTime.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Standard
        Me.SiteiKaiDateTime.Value = Nothing
        '
        'DropDownButton93
        '
        Me.DropDownButton93.Name = "DropDownButton93"
        '
        'lblSiteiKaiYMD
        '
        Me.lblSiteiKaiYMD.AutoSize = True
        Me.lblSiteiKaiYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiKaiYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiKaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiKaiYMD.ForeColor = System.Drawing.Color.Black
        Me.lblSiteiKaiYMD.Location = New System.Drawing.Point(30, 108)
        Me.lblSiteiKaiYMD.Name = "lblSiteiKaiYMD"
        Me.lblSiteiKaiYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiKaiYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblSiteiKaiYMD.TabIndex = 344
        Me.lblSiteiKaiYMD.Text = "指定有効開始年月日"
        '
        'lblSiteiShuYMD
        '
        Me.lblSiteiShuYMD.AutoSize = True
        Me.lblSiteiShuYMD.BackColor = System.Drawing.SystemColors.Control
        Me.lblSiteiShuYMD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSiteiShuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiteiShuYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSiteiShuYMD.Location = New System.Drawing.Point(520, 107)
        Me.lblSiteiShuYMD.Name = "lblSiteiShuYMD"
        Me.lblSiteiShuYMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiteiShuYMD.Size = New System.Drawing.Size(133, 13)
        Me.lblSiteiShuYMD.TabIndex = 343
        Me.lblSiteiShuYMD.Text = "指定有効終了年月日"
        '
        '_tabView_TabPage6
        '
        Me._tabView_TabPage6.Controls.Add(Me.Period0612Combo)
        Me._tabView_TabPage6.Controls.Add(Me.Period1224Combo)
        Me._tabView_TabPage6.Controls.Add(Me.Period2436Combo)
        Me._tabView_TabPage6.Controls.Add(Me.Period1224Label)
        Me._tabView_TabPage6.Controls.Add(Me.Period0612Label)
        Me._tabView_TabPage6.Controls.Add(Me.Period2436Label)
        Me._tabView_TabPage6.Controls.Add(Me.RegularWorkerTextBox)
        Me._tabView_TabPage6.Controls.Add(Me.RegularWorkerHelpButton)
        Me._tabView_TabPage6.Controls.Add(Me.cmbKaishoTGenKBN)
        Me._tabView_TabPage6.Controls.Add(Me.lblKaishoTGenKBN)
        Me._tabView_TabPage6.Controls.Add(Me.JyoukinKskhUmLabel)
        Me._tabView_TabPage6.Controls.Add(Me.cmbJSTKKyodoUM)
        Me._tabView_TabPage6.Controls.Add(Me.cmbKaishoTGenUM)
        Me._tabView_TabPage6.Controls.Add(Me.lblJSTKKyodoUM)
        Me._tabView_TabPage6.Controls.Add(Me.lblKaishoTGenUM)
        Me._tabView_TabPage6.Controls.Add(Me.txtYakanSKRiSU)
        Me._tabView_TabPage6.Controls.Add(Me.cmdYakanSKRiSUHelp)
        Me._tabView_TabPage6.Controls.Add(Me.cmbIryoRKUM)
        Me._tabView_TabPage6.Controls.Add(Me.Label257)
        Me._tabView_TabPage6.Controls.Add(Me.cmbHaichiIUM)
        Me._tabView_TabPage6.Controls.Add(Me.Label256)
        Me._tabView_TabPage6.Controls.Add(Me.cmbSyutaruJGSKBN)
        Me._tabView_TabPage6.Controls.Add(Me.Label255)
        Me._tabView_TabPage6.Controls.Add(Me.Label254)
        Me._tabView_TabPage6.Controls.Add(Me.YakanSkKbnComboBox)
        Me._tabView_TabPage6.Controls.Add(Me.Label253)
        Me._tabView_TabPage6.Controls.Add(Me.Label252)
        Me._tabView_TabPage6.Controls.Add(Me.YakanIumComboBox)
        Me._tabView_TabPage6.Controls.Add(Me.Label251)
        Me._tabView_TabPage6.Controls.Add(Me.cmbYKSienUM2)
        Me._tabView_TabPage6.Controls.Add(Me.KseYstkUm2ComboBox)
        Me._tabView_TabPage6.Controls.Add(Me.Label250)
        Me._tabView_TabPage6.Controls.Add(Me.Label249)
        Me._tabView_TabPage6.Controls.Add(Me.IkouUmComboBox2)
        Me._tabView_TabPage6.Controls.Add(Me.Label248)
        Me._tabView_TabPage6.Controls.Add(Me.IkouUmComboBox)
        Me._tabView_TabPage6.Controls.Add(Me.Label247)
        Me._tabView_TabPage6.Controls.Add(Me.cmbEntyoIUM)
        Me._tabView_TabPage6.Controls.Add(Me.cmbSyutaruSVSCd2)
        Me._tabView_TabPage6.Controls.Add(Me.Label1)
        Me._tabView_TabPage6.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage6.Name = "_tabView_TabPage6"
        Me._tabView_TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage6.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage6.TabIndex = 6
        Me._tabView_TabPage6.Text = "提示事項(6)"
        Me._tabView_TabPage6.UseVisualStyleBackColor = True
        '
        'Period0612Combo
        '
        Me.Period0612Combo.BackColor = System.Drawing.SystemColors.Window
        Me.Period0612Combo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Period0612Combo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Period0612Combo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Period0612Combo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Period0612Combo.Location = New System.Drawing.Point(240, 323)
        Me.Period0612Combo.Name = "Period0612Combo"
        Me.Period0612Combo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Period0612Combo.Size = New System.Drawing.Size(300, 21)
        Me.Period0612Combo.TabIndex = 189
        '
        'Period1224Combo
        '
        Me.Period1224Combo.BackColor = System.Drawing.SystemColors.Window
        Me.Period1224Combo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Period1224Combo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Period1224Combo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Period1224Combo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Period1224Combo.Location = New System.Drawing.Point(240, 363)
        Me.Period1224Combo.Name = "Period1224Combo"
        Me.Period1224Combo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Period1224Combo.Size = New System.Drawing.Size(300, 21)
        Me.Period1224Combo.TabIndex = 190
        '
        'Period2436Combo
        '
        Me.Period2436Combo.BackColor = System.Drawing.SystemColors.Window
        Me.Period2436Combo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Period2436Combo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Period2436Combo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Period2436Combo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Period2436Combo.Location = New System.Drawing.Point(240, 403)
        Me.Period2436Combo.Name = "Period2436Combo"
        Me.Period2436Combo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Period2436Combo.Size = New System.Drawing.Size(300, 21)
        Me.Period2436Combo.TabIndex = 191
        '
        'Period1224Label
        '
        Me.Period1224Label.AutoSize = True
        Me.Period1224Label.BackColor = System.Drawing.SystemColors.Control
        Me.Period1224Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Period1224Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Period1224Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Period1224Label.Location = New System.Drawing.Point(30, 360)
        Me.Period1224Label.Name = "Period1224Label"
        Me.Period1224Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Period1224Label.Size = New System.Drawing.Size(175, 26)
        Me.Period1224Label.TabIndex = 524
        Me.Period1224Label.Text = "就労定着支援体制加算区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（１２月以上２４月未満）"
        '
        'Period0612Label
        '
        Me.Period0612Label.AutoSize = True
        Me.Period0612Label.BackColor = System.Drawing.SystemColors.Control
        Me.Period0612Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Period0612Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Period0612Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Period0612Label.Location = New System.Drawing.Point(30, 320)
        Me.Period0612Label.Name = "Period0612Label"
        Me.Period0612Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Period0612Label.Size = New System.Drawing.Size(175, 26)
        Me.Period0612Label.TabIndex = 523
        Me.Period0612Label.Text = "就労定着支援体制加算区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（６月以上１２月未満）"
        '
        'Period2436Label
        '
        Me.Period2436Label.AutoSize = True
        Me.Period2436Label.BackColor = System.Drawing.SystemColors.Control
        Me.Period2436Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Period2436Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Period2436Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Period2436Label.Location = New System.Drawing.Point(30, 400)
        Me.Period2436Label.Name = "Period2436Label"
        Me.Period2436Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Period2436Label.Size = New System.Drawing.Size(175, 26)
        Me.Period2436Label.TabIndex = 522
        Me.Period2436Label.Text = "就労定着支援体制加算区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（２４月以上３６月未満）"
        '
        'RegularWorkerTextBox
        '
        Me.RegularWorkerTextBox.AcceptsReturn = True
        Me.RegularWorkerTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.RegularWorkerTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RegularWorkerTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RegularWorkerTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RegularWorkerTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.RegularWorkerTextBox.Location = New System.Drawing.Point(750, 282)
        Me.RegularWorkerTextBox.MaxLength = 25
        Me.RegularWorkerTextBox.Name = "RegularWorkerTextBox"
        Me.RegularWorkerTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RegularWorkerTextBox.Size = New System.Drawing.Size(157, 20)
        Me.RegularWorkerTextBox.TabIndex = 188
        '
        'RegularWorkerHelpButton
        '
        Me.RegularWorkerHelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.RegularWorkerHelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.RegularWorkerHelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RegularWorkerHelpButton.Location = New System.Drawing.Point(712, 281)
        Me.RegularWorkerHelpButton.Name = "RegularWorkerHelpButton"
        Me.RegularWorkerHelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RegularWorkerHelpButton.Size = New System.Drawing.Size(32, 20)
        Me.RegularWorkerHelpButton.TabIndex = 187
        Me.RegularWorkerHelpButton.Text = "？"
        Me.RegularWorkerHelpButton.UseVisualStyleBackColor = False
        '
        'cmbKaishoTGenKBN
        '
        Me.cmbKaishoTGenKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKaishoTGenKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKaishoTGenKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKaishoTGenKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKaishoTGenKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKaishoTGenKBN.Location = New System.Drawing.Point(750, 244)
        Me.cmbKaishoTGenKBN.Name = "cmbKaishoTGenKBN"
        Me.cmbKaishoTGenKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKaishoTGenKBN.Size = New System.Drawing.Size(190, 21)
        Me.cmbKaishoTGenKBN.TabIndex = 185
        '
        'lblKaishoTGenKBN
        '
        Me.lblKaishoTGenKBN.AutoSize = True
        Me.lblKaishoTGenKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaishoTGenKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKaishoTGenKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaishoTGenKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKaishoTGenKBN.Location = New System.Drawing.Point(529, 245)
        Me.lblKaishoTGenKBN.Name = "lblKaishoTGenKBN"
        Me.lblKaishoTGenKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblKaishoTGenKBN.TabIndex = 476
        Me.lblKaishoTGenKBN.Text = "開所時間減算区分"
        '
        'JyoukinKskhUmLabel
        '
        Me.JyoukinKskhUmLabel.AutoSize = True
        Me.JyoukinKskhUmLabel.BackColor = System.Drawing.SystemColors.Control
        Me.JyoukinKskhUmLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JyoukinKskhUmLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JyoukinKskhUmLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JyoukinKskhUmLabel.Location = New System.Drawing.Point(529, 280)
        Me.JyoukinKskhUmLabel.Name = "JyoukinKskhUmLabel"
        Me.JyoukinKskhUmLabel.Size = New System.Drawing.Size(133, 26)
        Me.JyoukinKskhUmLabel.TabIndex = 458
        Me.JyoukinKskhUmLabel.Text = "常勤看護職員等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　  配置加算の有無"
        '
        'cmbJSTKKyodoUM
        '
        Me.cmbJSTKKyodoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJSTKKyodoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJSTKKyodoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJSTKKyodoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJSTKKyodoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJSTKKyodoUM.Location = New System.Drawing.Point(240, 278)
        Me.cmbJSTKKyodoUM.Name = "cmbJSTKKyodoUM"
        Me.cmbJSTKKyodoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJSTKKyodoUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJSTKKyodoUM.TabIndex = 186
        '
        'cmbKaishoTGenUM
        '
        Me.cmbKaishoTGenUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKaishoTGenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKaishoTGenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKaishoTGenUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKaishoTGenUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKaishoTGenUM.Location = New System.Drawing.Point(240, 238)
        Me.cmbKaishoTGenUM.Name = "cmbKaishoTGenUM"
        Me.cmbKaishoTGenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKaishoTGenUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKaishoTGenUM.TabIndex = 184
        '
        'lblJSTKKyodoUM
        '
        Me.lblJSTKKyodoUM.AutoSize = True
        Me.lblJSTKKyodoUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJSTKKyodoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJSTKKyodoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJSTKKyodoUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJSTKKyodoUM.Location = New System.Drawing.Point(30, 275)
        Me.lblJSTKKyodoUM.Name = "lblJSTKKyodoUM"
        Me.lblJSTKKyodoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJSTKKyodoUM.Size = New System.Drawing.Size(175, 26)
        Me.lblJSTKKyodoUM.TabIndex = 448
        Me.lblJSTKKyodoUM.Text = "重度障害者（児）支援加算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（強度行動障害）の有無"
        '
        'lblKaishoTGenUM
        '
        Me.lblKaishoTGenUM.AutoSize = True
        Me.lblKaishoTGenUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaishoTGenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKaishoTGenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaishoTGenUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKaishoTGenUM.Location = New System.Drawing.Point(30, 241)
        Me.lblKaishoTGenUM.Name = "lblKaishoTGenUM"
        Me.lblKaishoTGenUM.Size = New System.Drawing.Size(133, 13)
        Me.lblKaishoTGenUM.TabIndex = 446
        Me.lblKaishoTGenUM.Text = "開所時間減算の有無"
        '
        'txtYakanSKRiSU
        '
        Me.txtYakanSKRiSU.AcceptsReturn = True
        Me.txtYakanSKRiSU.BackColor = System.Drawing.SystemColors.Window
        Me.txtYakanSKRiSU.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYakanSKRiSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYakanSKRiSU.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYakanSKRiSU.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtYakanSKRiSU.Location = New System.Drawing.Point(750, 173)
        Me.txtYakanSKRiSU.MaxLength = 25
        Me.txtYakanSKRiSU.Name = "txtYakanSKRiSU"
        Me.txtYakanSKRiSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYakanSKRiSU.Size = New System.Drawing.Size(157, 20)
        Me.txtYakanSKRiSU.TabIndex = 181
        '
        'cmdYakanSKRiSUHelp
        '
        Me.cmdYakanSKRiSUHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdYakanSKRiSUHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYakanSKRiSUHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYakanSKRiSUHelp.Location = New System.Drawing.Point(712, 171)
        Me.cmdYakanSKRiSUHelp.Name = "cmdYakanSKRiSUHelp"
        Me.cmdYakanSKRiSUHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYakanSKRiSUHelp.Size = New System.Drawing.Size(32, 20)
        Me.cmdYakanSKRiSUHelp.TabIndex = 180
        Me.cmdYakanSKRiSUHelp.Text = "？"
        Me.cmdYakanSKRiSUHelp.UseVisualStyleBackColor = False
        '
        'cmbIryoRKUM
        '
        Me.cmbIryoRKUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIryoRKUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIryoRKUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIryoRKUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIryoRKUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIryoRKUM.Location = New System.Drawing.Point(750, 208)
        Me.cmbIryoRKUM.Name = "cmbIryoRKUM"
        Me.cmbIryoRKUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIryoRKUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbIryoRKUM.TabIndex = 183
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.SystemColors.Control
        Me.Label257.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label257.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label257.Location = New System.Drawing.Point(529, 211)
        Me.Label257.Name = "Label257"
        Me.Label257.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label257.Size = New System.Drawing.Size(161, 13)
        Me.Label257.TabIndex = 401
        Me.Label257.Text = "医療連携体制加算の有無"
        '
        'cmbHaichiIUM
        '
        Me.cmbHaichiIUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHaichiIUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHaichiIUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHaichiIUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHaichiIUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHaichiIUM.Location = New System.Drawing.Point(240, 206)
        Me.cmbHaichiIUM.Name = "cmbHaichiIUM"
        Me.cmbHaichiIUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHaichiIUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbHaichiIUM.TabIndex = 182
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.BackColor = System.Drawing.SystemColors.Control
        Me.Label256.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label256.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label256.Location = New System.Drawing.Point(30, 209)
        Me.Label256.Name = "Label256"
        Me.Label256.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label256.Size = New System.Drawing.Size(119, 13)
        Me.Label256.TabIndex = 399
        Me.Label256.Text = "配置医減算の有無"
        '
        'cmbSyutaruJGSKBN
        '
        Me.cmbSyutaruJGSKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyutaruJGSKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyutaruJGSKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyutaruJGSKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyutaruJGSKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyutaruJGSKBN.Location = New System.Drawing.Point(750, 129)
        Me.cmbSyutaruJGSKBN.Name = "cmbSyutaruJGSKBN"
        Me.cmbSyutaruJGSKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyutaruJGSKBN.Size = New System.Drawing.Size(230, 21)
        Me.cmbSyutaruJGSKBN.TabIndex = 178
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.BackColor = System.Drawing.SystemColors.Control
        Me.Label255.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label255.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label255.Location = New System.Drawing.Point(529, 132)
        Me.Label255.Name = "Label255"
        Me.Label255.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label255.Size = New System.Drawing.Size(147, 13)
        Me.Label255.TabIndex = 397
        Me.Label255.Text = "主たる事業所施設区分"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.BackColor = System.Drawing.SystemColors.Control
        Me.Label254.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label254.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label254.Location = New System.Drawing.Point(529, 169)
        Me.Label254.Name = "Label254"
        Me.Label254.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label254.Size = New System.Drawing.Size(147, 26)
        Me.Label254.TabIndex = 395
        Me.Label254.Text = "夜間支援等体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    加算対象利用者数"
        '
        'YakanSkKbnComboBox
        '
        Me.YakanSkKbnComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.YakanSkKbnComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.YakanSkKbnComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YakanSkKbnComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.YakanSkKbnComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YakanSkKbnComboBox.Location = New System.Drawing.Point(240, 166)
        Me.YakanSkKbnComboBox.Name = "YakanSkKbnComboBox"
        Me.YakanSkKbnComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YakanSkKbnComboBox.Size = New System.Drawing.Size(181, 21)
        Me.YakanSkKbnComboBox.TabIndex = 179
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.SystemColors.Control
        Me.Label253.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label253.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label253.Location = New System.Drawing.Point(30, 169)
        Me.Label253.Name = "Label253"
        Me.Label253.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label253.Size = New System.Drawing.Size(161, 13)
        Me.Label253.TabIndex = 393
        Me.Label253.Text = "夜間支援等体制加算区分"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.BackColor = System.Drawing.SystemColors.Control
        Me.Label252.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label252.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label252.Location = New System.Drawing.Point(30, 86)
        Me.Label252.Name = "Label252"
        Me.Label252.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label252.Size = New System.Drawing.Size(161, 26)
        Me.Label252.TabIndex = 382
        Me.Label252.Text = "共同生活介護夜間支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    体制加算(Ⅱ)の有無"
        '
        'YakanIumComboBox
        '
        Me.YakanIumComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.YakanIumComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.YakanIumComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YakanIumComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.YakanIumComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YakanIumComboBox.Location = New System.Drawing.Point(240, 89)
        Me.YakanIumComboBox.Name = "YakanIumComboBox"
        Me.YakanIumComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YakanIumComboBox.Size = New System.Drawing.Size(157, 21)
        Me.YakanIumComboBox.TabIndex = 175
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.SystemColors.Control
        Me.Label251.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label251.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label251.Location = New System.Drawing.Point(30, 126)
        Me.Label251.Name = "Label251"
        Me.Label251.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label251.Size = New System.Drawing.Size(203, 26)
        Me.Label251.TabIndex = 380
        Me.Label251.Text = "宿泊型自立訓練夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援体制加算(Ⅱ)の有無"
        '
        'cmbYKSienUM2
        '
        Me.cmbYKSienUM2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYKSienUM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYKSienUM2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYKSienUM2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYKSienUM2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYKSienUM2.Location = New System.Drawing.Point(240, 129)
        Me.cmbYKSienUM2.Name = "cmbYKSienUM2"
        Me.cmbYKSienUM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYKSienUM2.Size = New System.Drawing.Size(157, 21)
        Me.cmbYKSienUM2.TabIndex = 177
        '
        'KseYstkUm2ComboBox
        '
        Me.KseYstkUm2ComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.KseYstkUm2ComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.KseYstkUm2ComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KseYstkUm2ComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KseYstkUm2ComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KseYstkUm2ComboBox.Location = New System.Drawing.Point(750, 89)
        Me.KseYstkUm2ComboBox.Name = "KseYstkUm2ComboBox"
        Me.KseYstkUm2ComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KseYstkUm2ComboBox.Size = New System.Drawing.Size(157, 21)
        Me.KseYstkUm2ComboBox.TabIndex = 176
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.BackColor = System.Drawing.SystemColors.Control
        Me.Label250.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label250.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label250.Location = New System.Drawing.Point(529, 86)
        Me.Label250.Name = "Label250"
        Me.Label250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label250.Size = New System.Drawing.Size(203, 26)
        Me.Label250.TabIndex = 378
        Me.Label250.Text = "共同生活援助夜間防災・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "緊急時支援体制加算(Ⅱ)の有無"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.SystemColors.Control
        Me.Label249.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label249.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label249.Location = New System.Drawing.Point(529, 46)
        Me.Label249.Name = "Label249"
        Me.Label249.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label249.Size = New System.Drawing.Size(175, 26)
        Me.Label249.TabIndex = 376
        Me.Label249.Text = "移行準備支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　体制加算（Ⅱ）の有無"
        '
        'IkouUmComboBox2
        '
        Me.IkouUmComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.IkouUmComboBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.IkouUmComboBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IkouUmComboBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IkouUmComboBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IkouUmComboBox2.Location = New System.Drawing.Point(750, 49)
        Me.IkouUmComboBox2.Name = "IkouUmComboBox2"
        Me.IkouUmComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IkouUmComboBox2.Size = New System.Drawing.Size(157, 21)
        Me.IkouUmComboBox2.TabIndex = 174
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.SystemColors.Control
        Me.Label248.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label248.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label248.Location = New System.Drawing.Point(30, 46)
        Me.Label248.Name = "Label248"
        Me.Label248.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label248.Size = New System.Drawing.Size(133, 26)
        Me.Label248.TabIndex = 374
        Me.Label248.Text = "移行準備支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　体制加算の有無"
        '
        'IkouUmComboBox
        '
        Me.IkouUmComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.IkouUmComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.IkouUmComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IkouUmComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IkouUmComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IkouUmComboBox.Location = New System.Drawing.Point(240, 49)
        Me.IkouUmComboBox.Name = "IkouUmComboBox"
        Me.IkouUmComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IkouUmComboBox.Size = New System.Drawing.Size(157, 21)
        Me.IkouUmComboBox.TabIndex = 173
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.SystemColors.Control
        Me.Label247.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label247.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label247.Location = New System.Drawing.Point(529, 13)
    End Sub

End Class
