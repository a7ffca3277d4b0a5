Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim IdouYMD_DateEraField59 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim IdouYMD_DateLiteralField60 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim IdouYMD_DateEraYearField60 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim IdouYMD_DateLiteralField61 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim IdouYMD_DateMonthField60 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim IdouYMD_DateLiteralField62 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim IdouYMD_DateLiteralField63 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim IdouYMD_DateDayField60 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim KTorokuEdYMD_DateEraField8 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim KTorokuEdYMD_DateLiteralField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim KTorokuEdYMD_DateEraYearField8 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim KTorokuEdYMD_DateLiteralField15 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim KTorokuEdYMD_DateMonthField8 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim KTorokuEdYMD_DateLiteralField16 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim KTorokuEdYMD_DateDayField8 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim KTorokuEdYMD_DateLiteralField17 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim KTorokuStYMD_DateEraField8 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim KTorokuStYMD_DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim KTorokuStYMD_DateEraYearField8 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim KTorokuStYMD_DateLiteralField18 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim KTorokuStYMD_DateMonthField8 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim KTorokuStYMD_DateLiteralField19 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim KTorokuStYMD_DateDayField8 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim KTorokuStYMD_DateLiteralField20 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.ComboBox80 = New System.Windows.Forms.ComboBox()
        Me.ComboBox81 = New System.Windows.Forms.ComboBox()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.ComboBox82 = New System.Windows.Forms.ComboBox()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.ComboBox83 = New System.Windows.Forms.ComboBox()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.ComboBox84 = New System.Windows.Forms.ComboBox()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.ComboBox85 = New System.Windows.Forms.ComboBox()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.ComboBox86 = New System.Windows.Forms.ComboBox()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.ComboBox87 = New System.Windows.Forms.ComboBox()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.ComboBox88 = New System.Windows.Forms.ComboBox()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.ComboBox89 = New System.Windows.Forms.ComboBox()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.ComboBox90 = New System.Windows.Forms.ComboBox()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.ComboBox91 = New System.Windows.Forms.ComboBox()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.ComboBox92 = New System.Windows.Forms.ComboBox()
        Me.ComboBox93 = New System.Windows.Forms.ComboBox()
        Me.ComboBox94 = New System.Windows.Forms.ComboBox()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.ComboBox95 = New System.Windows.Forms.ComboBox()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.ComboBox96 = New System.Windows.Forms.ComboBox()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.fraTittle.SuspendLayout()
        CType(Me.gcdIdouYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabView.SuspendLayout()
        Me._tabView_TabPage0.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gcdKTorokuEdYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdKTorokuStYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraKanrisya.SuspendLayout()
        CType(Me.gcmYubinNoK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraJigyosya.SuspendLayout()
        CType(Me.gcmYubinNoJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraService.SuspendLayout()
        Me._tabView_TabPage1.SuspendLayout()
        CType(Me.JSaiDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JKyuDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JHaiDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JKaiDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcnKyuhou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcnTeiin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabView_TabPage2.SuspendLayout()
        CType(Me.gcnHosyoTanniSU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdSroFtanEdYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RntTaiEd4Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RntTaiEd3Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RntTaiEd2Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RntTaiEd1Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcnSroFtanGGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdSroFtanStYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RntTaiSt4Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RntTaiSt3Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RntTaiSt2Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RntTaiSt1Date, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabView_TabPage3.SuspendLayout()
        Me._tabView_TabPage4.SuspendLayout()
        CType(Me.gcnIkoHoTaniSU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabView_TabPage5.SuspendLayout()
        CType(Me.gcdKTesiShuYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KTesiKaiDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdSiteiShuYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SiteiKaiDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabView_TabPage6.SuspendLayout()
        Me._tabView_TabPage7.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me._tabView_TabPage8.SuspendLayout()
        CType(Me.gcnSroISTTeickSU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KseNumberBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessChangeDatePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcdSKSLackStYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbsenceStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabView_TabPage9.SuspendLayout()
        CType(Me.JyoukinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcnYakanKangoSU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcnCIkoSienGSU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GcDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GcMask1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.GcMask2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.GcDate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumber1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumber2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.GcNumber3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumber4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.GcDate17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.GcMask3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.GcMask4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.GcDate19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumber5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumber6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.GcNumber7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumber8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDate32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtJGSNo
        '
        Me.txtJGSNo.AcceptsReturn = True
        Me.txtJGSNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtJGSNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJGSNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJGSNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJGSNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJGSNo.Location = New System.Drawing.Point(163, 81)
        Me.txtJGSNo.MaxLength = 10
        Me.txtJGSNo.Name = "txtJGSNo"
        Me.txtJGSNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJGSNo.Size = New System.Drawing.Size(100, 20)
        Me.txtJGSNo.TabIndex = 1
        '
        'lblJgsno
        '
        Me.lblJgsno.AutoSize = True
        Me.lblJgsno.BackColor = System.Drawing.SystemColors.Control
        Me.lblJgsno.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJgsno.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJgsno.ForeColor = System.Drawing.Color.Blue
        Me.lblJgsno.Location = New System.Drawing.Point(52, 84)
        Me.lblJgsno.Name = "lblJgsno"
        Me.lblJgsno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJgsno.Size = New System.Drawing.Size(77, 13)
        Me.lblJgsno.TabIndex = 104
        Me.lblJgsno.Text = "事業所番号"
        '
        'fraTittle
        '
        Me.fraTittle.BackColor = System.Drawing.SystemColors.Control
        Me.fraTittle.Controls.Add(Me.lblTittle)
        Me.fraTittle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTittle.Location = New System.Drawing.Point(4, 15)
        Me.fraTittle.Name = "fraTittle"
        Me.fraTittle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTittle.Size = New System.Drawing.Size(990, 41)
        Me.fraTittle.TabIndex = 97
        Me.fraTittle.TabStop = False
        '
        'lblTittle
        '
        Me.lblTittle.AutoSize = True
        Me.lblTittle.BackColor = System.Drawing.Color.Transparent
        Me.lblTittle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTittle.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTittle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTittle.Location = New System.Drawing.Point(315, 14)
        Me.lblTittle.Name = "lblTittle"
        Me.lblTittle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTittle.Size = New System.Drawing.Size(424, 21)
        Me.lblTittle.TabIndex = 98
        Me.lblTittle.Text = "事業所異動連絡票情報（サービス情報）"
        Me.lblTittle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbIdouKBN
        '
        Me.cmbIdouKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIdouKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIdouKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIdouKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIdouKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIdouKBN.Location = New System.Drawing.Point(632, 121)
        Me.cmbIdouKBN.Name = "cmbIdouKBN"
        Me.cmbIdouKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIdouKBN.Size = New System.Drawing.Size(100, 21)
        Me.cmbIdouKBN.TabIndex = 3
        '
        'gcdIdouYMD
        '
        Me.gcdIdouYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdIdouYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdIdouYMD.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.gcdIdouYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.DashDot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Inside)
        Me.gcdIdouYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdIdouYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdIdouYMD.EditMode = GrapeCity.Win.Editors.EditMode.Manual
        IdouYMD_DateLiteralField61.Text = "年"
        IdouYMD_DateLiteralField62.Text = "月"
        IdouYMD_DateLiteralField63.Text = "日"
        Me.gcdIdouYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {IdouYMD_DateEraField59, IdouYMD_DateLiteralField60, IdouYMD_DateEraYearField60, IdouYMD_DateLiteralField61, IdouYMD_DateMonthField60, IdouYMD_DateLiteralField62, IdouYMD_DateDayField60, IdouYMD_DateLiteralField63})
        Me.gcdIdouYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdIdouYMD.Location = New System.Drawing.Point(163, 121)
        Me.gcdIdouYMD.Name = "gcdIdouYMD"
        Me.gcdIdouYMD.Size = New System.Drawing.Size(147, 20)
        Me.gcdIdouYMD.TabIndex = 2
        Me.gcdIdouYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.None
        Me.gcdIdouYMD.Value = Nothing
        '
        'tabView
        '
        Me.tabView.Controls.Add(Me._tabView_TabPage0)
        Me.tabView.Controls.Add(Me._tabView_TabPage1)
        Me.tabView.Controls.Add(Me._tabView_TabPage2)
        Me.tabView.Controls.Add(Me._tabView_TabPage3)
        Me.tabView.Controls.Add(Me._tabView_TabPage4)
        Me.tabView.Controls.Add(Me._tabView_TabPage5)
        Me.tabView.Controls.Add(Me._tabView_TabPage6)
        Me.tabView.Controls.Add(Me._tabView_TabPage7)
        Me.tabView.Controls.Add(Me._tabView_TabPage8)
        Me.tabView.Controls.Add(Me._tabView_TabPage9)
        Me.tabView.ItemSize = New System.Drawing.Size(42, 18)
        Me.tabView.Location = New System.Drawing.Point(4, 160)
        Me.tabView.Name = "tabView"
        Me.tabView.SelectedIndex = 0
        Me.tabView.Size = New System.Drawing.Size(990, 462)
        Me.tabView.TabIndex = 4
        '
        '_tabView_TabPage0
        '
        Me._tabView_TabPage0.Controls.Add(Me.GroupBox2)
        Me._tabView_TabPage0.Controls.Add(Me.fraKanrisya)
        Me._tabView_TabPage0.Controls.Add(Me.fraJigyosya)
        Me._tabView_TabPage0.Controls.Add(Me.fraService)
        Me._tabView_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage0.Name = "_tabView_TabPage0"
        Me._tabView_TabPage0.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage0.TabIndex = 0
        Me._tabView_TabPage0.Text = "基本事項"
        Me._tabView_TabPage0.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.cmbKJuryoUM)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.gcdKTorokuEdYMD)
        Me.GroupBox2.Controls.Add(Me.gcdKTorokuStYMD)
        Me.GroupBox2.Controls.Add(Me.txtTSNoK)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(10, 351)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(948, 79)
        Me.GroupBox2.TabIndex = 133
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "基準該当"
        '
        'cmbKJuryoUM
        '
        Me.cmbKJuryoUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKJuryoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKJuryoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKJuryoUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKJuryoUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKJuryoUM.Location = New System.Drawing.Point(614, 19)
        Me.cmbKJuryoUM.Name = "cmbKJuryoUM"
        Me.cmbKJuryoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKJuryoUM.Size = New System.Drawing.Size(147, 21)
        Me.cmbKJuryoUM.TabIndex = 22
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(489, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(105, 13)
        Me.Label33.TabIndex = 223
        Me.Label33.Text = "受領委任の有無"
        '
        'gcdKTorokuEdYMD
        '
        Me.gcdKTorokuEdYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTorokuEdYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdKTorokuEdYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.DashDot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Inside)
        Me.gcdKTorokuEdYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdKTorokuEdYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdKTorokuEdYMD.EditMode = GrapeCity.Win.Editors.EditMode.Manual
        KTorokuEdYMD_DateLiteralField15.Text = "年"
        KTorokuEdYMD_DateLiteralField16.Text = "月"
        KTorokuEdYMD_DateLiteralField17.Text = "日"
        Me.gcdKTorokuEdYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {KTorokuEdYMD_DateEraField8, KTorokuEdYMD_DateLiteralField14, KTorokuEdYMD_DateEraYearField8, KTorokuEdYMD_DateLiteralField15, KTorokuEdYMD_DateMonthField8, KTorokuEdYMD_DateLiteralField16, KTorokuEdYMD_DateDayField8, KTorokuEdYMD_DateLiteralField17})
        Me.gcdKTorokuEdYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTorokuEdYMD.Location = New System.Drawing.Point(614, 47)
        Me.gcdKTorokuEdYMD.Name = "gcdKTorokuEdYMD"
        Me.gcdKTorokuEdYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton20})
        Me.gcdKTorokuEdYMD.Size = New System.Drawing.Size(147, 21)
        Me.gcdKTorokuEdYMD.TabIndex = 24
        Me.gcdKTorokuEdYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.None
        Me.gcdKTorokuEdYMD.Value = Nothing
        '
        'DropDownButton20
        '
        Me.DropDownButton20.Name = "DropDownButton20"
        '
        'gcdKTorokuStYMD
        '
        Me.gcdKTorokuStYMD.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTorokuStYMD.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.gcdKTorokuStYMD.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.DashDot, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Double, System.Drawing.SystemColors.GrayText), GrapeCity.Win.Editors.VerticalFlags.Inside)
        Me.gcdKTorokuStYMD.DropDownCalendar.UseHeaderFormat = True
        Me.gcdKTorokuStYMD.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.gcdKTorokuStYMD.EditMode = GrapeCity.Win.Editors.EditMode.Manual
        KTorokuStYMD_DateLiteralField18.Text = "年"
        KTorokuStYMD_DateLiteralField19.Text = "月"
        KTorokuStYMD_DateLiteralField20.Text = "日"
        Me.gcdKTorokuStYMD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {KTorokuStYMD_DateEraField8, KTorokuStYMD_DateLiteralField8, KTorokuStYMD_DateEraYearField8, KTorokuStYMD_DateLiteralField18, KTorokuStYMD_DateMonthField8, KTorokuStYMD_DateLiteralField19, KTorokuStYMD_DateDayField8, KTorokuStYMD_DateLiteralField20})
        Me.gcdKTorokuStYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcdKTorokuStYMD.Location = New System.Drawing.Point(147, 46)
        Me.gcdKTorokuStYMD.Name = "gcdKTorokuStYMD"
        Me.gcdKTorokuStYMD.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
        Me.gcdKTorokuStYMD.Size = New System.Drawing.Size(147, 21)
        Me.gcdKTorokuStYMD.TabIndex = 23
        Me.gcdKTorokuStYMD.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.None
        Me.gcdKTorokuStYMD.Value = Nothing
        '
        'DropDownButton5
        '
        Me.DropDownButton5.Name = "DropDownButton5"
        '
        'txtTSNoK
        '
        Me.txtTSNoK.AcceptsReturn = True
        Me.txtTSNoK.BackColor = System.Drawing.SystemColors.Window
        Me.txtTSNoK.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTSNoK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTSNoK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTSNoK.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtTSNoK.Location = New System.Drawing.Point(147, 18)
        Me.txtTSNoK.MaxLength = 25
        Me.txtTSNoK.Name = "txtTSNoK"
        Me.txtTSNoK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTSNoK.Size = New System.Drawing.Size(147, 20)
        Me.txtTSNoK.TabIndex = 21
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(489, 49)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(105, 13)
        Me.Label37.TabIndex = 134
        Me.Label37.Text = "登録終了年月日"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(34, 21)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(105, 13)
        Me.Label45.TabIndex = 133
        Me.Label45.Text = "登録市町村番号"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(34, 49)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(105, 13)
        Me.Label48.TabIndex = 132
        Me.Label48.Text = "登録開始年月日"
        '
        'fraKanrisya
        '
        Me.fraKanrisya.BackColor = System.Drawing.SystemColors.Control
        Me.fraKanrisya.Controls.Add(Me.gcmYubinNoK)
        Me.fraKanrisya.Controls.Add(Me.txtJyusyoKjK)
        Me.fraKanrisya.Controls.Add(Me.txtJyusyoKnK)
        Me.fraKanrisya.Controls.Add(Me.txtShimeiKjK)
        Me.fraKanrisya.Controls.Add(Me.txtShimeiKnK)
        Me.fraKanrisya.Controls.Add(Me.lblJyusyoKjK)
        Me.fraKanrisya.Controls.Add(Me.lblJyusyoKnK)
        Me.fraKanrisya.Controls.Add(Me.lblPostK)
        Me.fraKanrisya.Controls.Add(Me.lblShimeiKnK)
        Me.fraKanrisya.Controls.Add(Me.lblShimeiKjK)
        Me.fraKanrisya.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraKanrisya.Location = New System.Drawing.Point(10, 3)
        Me.fraKanrisya.Name = "fraKanrisya"
        Me.fraKanrisya.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraKanrisya.Size = New System.Drawing.Size(948, 136)
        Me.fraKanrisya.TabIndex = 130
        Me.fraKanrisya.TabStop = False
        Me.fraKanrisya.Text = "管理者"
        '
        'gcmYubinNoK
        '
        Me.gcmYubinNoK.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.gcmYubinNoK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcmYubinNoK.Location = New System.Drawing.Point(147, 61)
        Me.gcmYubinNoK.Name = "gcmYubinNoK"
        Me.gcmYubinNoK.Size = New System.Drawing.Size(147, 19)
        Me.gcmYubinNoK.TabIndex = 7
        '
        'txtJyusyoKjK
        '
        Me.txtJyusyoKjK.AcceptsReturn = True
        Me.txtJyusyoKjK.BackColor = System.Drawing.SystemColors.Window
        Me.txtJyusyoKjK.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJyusyoKjK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyoKjK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJyusyoKjK.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJyusyoKjK.Location = New System.Drawing.Point(147, 107)
        Me.txtJyusyoKjK.MaxLength = 75
        Me.txtJyusyoKjK.Name = "txtJyusyoKjK"
        Me.ImeControl.SetReadingStringOutput(Me.txtJyusyoKjK, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtJyusyoKnK, GrapeCity.Win.Editors.ReadingStringOutputMode.Full, False))
        Me.txtJyusyoKjK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyusyoKjK.Size = New System.Drawing.Size(757, 20)
        Me.txtJyusyoKjK.TabIndex = 9
        '
        'txtJyusyoKnK
        '
        Me.txtJyusyoKnK.AcceptsReturn = True
        Me.txtJyusyoKnK.BackColor = System.Drawing.SystemColors.Window
        Me.txtJyusyoKnK.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJyusyoKnK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyoKnK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJyusyoKnK.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtJyusyoKnK.Location = New System.Drawing.Point(147, 84)
        Me.txtJyusyoKnK.MaxLength = 128
        Me.txtJyusyoKnK.Name = "txtJyusyoKnK"
        Me.txtJyusyoKnK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyusyoKnK.Size = New System.Drawing.Size(757, 20)
        Me.txtJyusyoKnK.TabIndex = 8
        Me.txtJyusyoKnK.TabStop = False
        '
        'txtShimeiKjK
        '
        Me.txtShimeiKjK.AcceptsReturn = True
        Me.txtShimeiKjK.BackColor = System.Drawing.SystemColors.Window
        Me.txtShimeiKjK.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShimeiKjK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShimeiKjK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShimeiKjK.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShimeiKjK.Location = New System.Drawing.Point(147, 36)
        Me.txtShimeiKjK.MaxLength = 40
        Me.txtShimeiKjK.Name = "txtShimeiKjK"
        Me.ImeControl.SetReadingStringOutput(Me.txtShimeiKjK, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtShimeiKnK, GrapeCity.Win.Editors.ReadingStringOutputMode.Full, False))
        Me.txtShimeiKjK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShimeiKjK.Size = New System.Drawing.Size(757, 20)
        Me.txtShimeiKjK.TabIndex = 6
        '
        'txtShimeiKnK
        '
        Me.txtShimeiKnK.AcceptsReturn = True
        Me.txtShimeiKnK.BackColor = System.Drawing.SystemColors.Window
        Me.txtShimeiKnK.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShimeiKnK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShimeiKnK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShimeiKnK.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtShimeiKnK.Location = New System.Drawing.Point(147, 12)
        Me.txtShimeiKnK.MaxLength = 25
        Me.txtShimeiKnK.Name = "txtShimeiKnK"
        Me.txtShimeiKnK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShimeiKnK.Size = New System.Drawing.Size(757, 20)
        Me.txtShimeiKnK.TabIndex = 5
        Me.txtShimeiKnK.TabStop = False
        '
        'lblJyusyoKjK
        '
        Me.lblJyusyoKjK.AutoSize = True
        Me.lblJyusyoKjK.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyusyoKjK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyusyoKjK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyoKjK.ForeColor = System.Drawing.Color.Blue
        Me.lblJyusyoKjK.Location = New System.Drawing.Point(34, 111)
        Me.lblJyusyoKjK.Name = "lblJyusyoKjK"
        Me.lblJyusyoKjK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyusyoKjK.Size = New System.Drawing.Size(91, 13)
        Me.lblJyusyoKjK.TabIndex = 150
        Me.lblJyusyoKjK.Text = "住所（漢字）"
        '
        'lblJyusyoKnK
        '
        Me.lblJyusyoKnK.AutoSize = True
        Me.lblJyusyoKnK.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyusyoKnK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyusyoKnK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyoKnK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJyusyoKnK.Location = New System.Drawing.Point(34, 87)
        Me.lblJyusyoKnK.Name = "lblJyusyoKnK"
        Me.lblJyusyoKnK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyusyoKnK.Size = New System.Drawing.Size(91, 13)
        Me.lblJyusyoKnK.TabIndex = 135
        Me.lblJyusyoKnK.Text = "住所（カナ）"
        '
        'lblPostK
        '
        Me.lblPostK.AutoSize = True
        Me.lblPostK.BackColor = System.Drawing.SystemColors.Control
        Me.lblPostK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPostK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPostK.ForeColor = System.Drawing.Color.Blue
        Me.lblPostK.Location = New System.Drawing.Point(34, 64)
        Me.lblPostK.Name = "lblPostK"
        Me.lblPostK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPostK.Size = New System.Drawing.Size(63, 13)
        Me.lblPostK.TabIndex = 134
        Me.lblPostK.Text = "郵便番号"
        '
        'lblShimeiKnK
        '
        Me.lblShimeiKnK.AutoSize = True
        Me.lblShimeiKnK.BackColor = System.Drawing.SystemColors.Control
        Me.lblShimeiKnK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShimeiKnK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimeiKnK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShimeiKnK.Location = New System.Drawing.Point(34, 17)
        Me.lblShimeiKnK.Name = "lblShimeiKnK"
        Me.lblShimeiKnK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShimeiKnK.Size = New System.Drawing.Size(91, 13)
        Me.lblShimeiKnK.TabIndex = 133
        Me.lblShimeiKnK.Text = "氏名（カナ）"
        '
        'lblShimeiKjK
        '
        Me.lblShimeiKjK.AutoSize = True
        Me.lblShimeiKjK.BackColor = System.Drawing.SystemColors.Control
        Me.lblShimeiKjK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShimeiKjK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimeiKjK.ForeColor = System.Drawing.Color.Blue
        Me.lblShimeiKjK.Location = New System.Drawing.Point(34, 41)
        Me.lblShimeiKjK.Name = "lblShimeiKjK"
        Me.lblShimeiKjK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShimeiKjK.Size = New System.Drawing.Size(91, 13)
        Me.lblShimeiKjK.TabIndex = 132
        Me.lblShimeiKjK.Text = "氏名（漢字）"
        '
        'fraJigyosya
        '
        Me.fraJigyosya.BackColor = System.Drawing.SystemColors.Control
        Me.fraJigyosya.Controls.Add(Me.FaxNoTextBox)
        Me.fraJigyosya.Controls.Add(Me.txtTelNoJ)
        Me.fraJigyosya.Controls.Add(Me.gcmYubinNoJ)
        Me.fraJigyosya.Controls.Add(Me.txtJyusyoKjJ)
        Me.fraJigyosya.Controls.Add(Me.txtMeisyouKnJ)
        Me.fraJigyosya.Controls.Add(Me.txtMeisyouKjJ)
        Me.fraJigyosya.Controls.Add(Me.txtJyusyoKnJ)
        Me.fraJigyosya.Controls.Add(Me.lblPostJ)
        Me.fraJigyosya.Controls.Add(Me.lblTELNo)
        Me.fraJigyosya.Controls.Add(Me.lblJyusyoKjJ)
        Me.fraJigyosya.Controls.Add(Me.lblMeisyouKjJ)
        Me.fraJigyosya.Controls.Add(Me.lblMeisyouKnJ)
        Me.fraJigyosya.Controls.Add(Me.lblFaxNo)
        Me.fraJigyosya.Controls.Add(Me.lblJyusyoKnJ)
        Me.fraJigyosya.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraJigyosya.Location = New System.Drawing.Point(10, 143)
        Me.fraJigyosya.Name = "fraJigyosya"
        Me.fraJigyosya.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraJigyosya.Size = New System.Drawing.Size(948, 131)
        Me.fraJigyosya.TabIndex = 131
        Me.fraJigyosya.TabStop = False
        Me.fraJigyosya.Text = "事業所"
        '
        'FaxNoTextBox
        '
        Me.FaxNoTextBox.AcceptsReturn = True
        Me.FaxNoTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.FaxNoTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FaxNoTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FaxNoTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FaxNoTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.FaxNoTextBox.Location = New System.Drawing.Point(757, 61)
        Me.FaxNoTextBox.MaxLength = 15
        Me.FaxNoTextBox.Name = "FaxNoTextBox"
        Me.FaxNoTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FaxNoTextBox.Size = New System.Drawing.Size(147, 20)
        Me.FaxNoTextBox.TabIndex = 14
        '
        'txtTelNoJ
        '
        Me.txtTelNoJ.AcceptsReturn = True
        Me.txtTelNoJ.BackColor = System.Drawing.SystemColors.Window
        Me.txtTelNoJ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTelNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNoJ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTelNoJ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtTelNoJ.Location = New System.Drawing.Point(456, 61)
        Me.txtTelNoJ.MaxLength = 15
        Me.txtTelNoJ.Name = "txtTelNoJ"
        Me.txtTelNoJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTelNoJ.Size = New System.Drawing.Size(147, 20)
        Me.txtTelNoJ.TabIndex = 13
        '
        'gcmYubinNoJ
        '
        Me.gcmYubinNoJ.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.gcmYubinNoJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gcmYubinNoJ.Location = New System.Drawing.Point(147, 60)
        Me.gcmYubinNoJ.Name = "gcmYubinNoJ"
        Me.gcmYubinNoJ.Size = New System.Drawing.Size(147, 19)
        Me.gcmYubinNoJ.TabIndex = 12
        '
        'txtJyusyoKjJ
        '
        Me.txtJyusyoKjJ.AcceptsReturn = True
        Me.txtJyusyoKjJ.BackColor = System.Drawing.SystemColors.Window
        Me.txtJyusyoKjJ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJyusyoKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyoKjJ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJyusyoKjJ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJyusyoKjJ.Location = New System.Drawing.Point(147, 107)
        Me.txtJyusyoKjJ.MaxLength = 128
        Me.txtJyusyoKjJ.Name = "txtJyusyoKjJ"
        Me.ImeControl.SetReadingStringOutput(Me.txtJyusyoKjJ, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtJyusyoKnJ, GrapeCity.Win.Editors.ReadingStringOutputMode.Full, False))
        Me.txtJyusyoKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyusyoKjJ.Size = New System.Drawing.Size(757, 20)
        Me.txtJyusyoKjJ.TabIndex = 16
        '
        'txtMeisyouKnJ
        '
        Me.txtMeisyouKnJ.AcceptsReturn = True
        Me.txtMeisyouKnJ.BackColor = System.Drawing.SystemColors.Window
        Me.txtMeisyouKnJ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMeisyouKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMeisyouKnJ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMeisyouKnJ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtMeisyouKnJ.Location = New System.Drawing.Point(147, 14)
        Me.txtMeisyouKnJ.MaxLength = 80
        Me.txtMeisyouKnJ.Name = "txtMeisyouKnJ"
        Me.txtMeisyouKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMeisyouKnJ.Size = New System.Drawing.Size(757, 20)
        Me.txtMeisyouKnJ.TabIndex = 10
        Me.txtMeisyouKnJ.TabStop = False
        '
        'txtMeisyouKjJ
        '
        Me.txtMeisyouKjJ.AcceptsReturn = True
        Me.txtMeisyouKjJ.BackColor = System.Drawing.SystemColors.Window
        Me.txtMeisyouKjJ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMeisyouKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMeisyouKjJ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMeisyouKjJ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMeisyouKjJ.Location = New System.Drawing.Point(147, 37)
        Me.txtMeisyouKjJ.MaxLength = 80
        Me.txtMeisyouKjJ.Name = "txtMeisyouKjJ"
        Me.ImeControl.SetReadingStringOutput(Me.txtMeisyouKjJ, New GrapeCity.Win.Editors.ReadingStringOutput(Me.txtMeisyouKnJ, GrapeCity.Win.Editors.ReadingStringOutputMode.Full, False))
        Me.txtMeisyouKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMeisyouKjJ.Size = New System.Drawing.Size(757, 20)
        Me.txtMeisyouKjJ.TabIndex = 11
        '
        'txtJyusyoKnJ
        '
        Me.txtJyusyoKnJ.AcceptsReturn = True
        Me.txtJyusyoKnJ.BackColor = System.Drawing.SystemColors.Window
        Me.txtJyusyoKnJ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJyusyoKnJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyoKnJ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJyusyoKnJ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtJyusyoKnJ.Location = New System.Drawing.Point(147, 84)
        Me.txtJyusyoKnJ.MaxLength = 75
        Me.txtJyusyoKnJ.Name = "txtJyusyoKnJ"
        Me.txtJyusyoKnJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJyusyoKnJ.Size = New System.Drawing.Size(757, 20)
        Me.txtJyusyoKnJ.TabIndex = 15
        Me.txtJyusyoKnJ.TabStop = False
        '
        'lblPostJ
        '
        Me.lblPostJ.AutoSize = True
        Me.lblPostJ.BackColor = System.Drawing.SystemColors.Control
        Me.lblPostJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPostJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPostJ.ForeColor = System.Drawing.Color.Blue
        Me.lblPostJ.Location = New System.Drawing.Point(34, 64)
        Me.lblPostJ.Name = "lblPostJ"
        Me.lblPostJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPostJ.Size = New System.Drawing.Size(63, 13)
        Me.lblPostJ.TabIndex = 153
        Me.lblPostJ.Text = "郵便番号"
        '
        'lblTELNo
        '
        Me.lblTELNo.AutoSize = True
        Me.lblTELNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblTELNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTELNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTELNo.ForeColor = System.Drawing.Color.Blue
        Me.lblTELNo.Location = New System.Drawing.Point(387, 64)
        Me.lblTELNo.Name = "lblTELNo"
        Me.lblTELNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTELNo.Size = New System.Drawing.Size(63, 13)
        Me.lblTELNo.TabIndex = 152
        Me.lblTELNo.Text = "電話番号"
        '
        'lblJyusyoKjJ
        '
        Me.lblJyusyoKjJ.AutoSize = True
        Me.lblJyusyoKjJ.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyusyoKjJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJyusyoKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyoKjJ.ForeColor = System.Drawing.Color.Blue
        Me.lblJyusyoKjJ.Location = New System.Drawing.Point(34, 111)
        Me.lblJyusyoKjJ.Name = "lblJyusyoKjJ"
        Me.lblJyusyoKjJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJyusyoKjJ.Size = New System.Drawing.Size(91, 13)
        Me.lblJyusyoKjJ.TabIndex = 151
        Me.lblJyusyoKjJ.Text = "住所（漢字）"
        '
        'lblMeisyouKjJ
        '
        Me.lblMeisyouKjJ.AutoSize = True
        Me.lblMeisyouKjJ.BackColor = System.Drawing.SystemColors.Control
        Me.lblMeisyouKjJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMeisyouKjJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
