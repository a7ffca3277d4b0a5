Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.Label247.Name = "Label247"
        Me.Label247.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label247.Size = New System.Drawing.Size(133, 13)
        Me.Label247.TabIndex = 372
        Me.Label247.Text = "延長支援加算の有無"
        Me.cmbEntyoIUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbEntyoIUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbEntyoIUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEntyoIUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbEntyoIUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbEntyoIUM.Location = New System.Drawing.Point(750, 9)
        Me.cmbEntyoIUM.Name = "cmbEntyoIUM"
        Me.cmbEntyoIUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbEntyoIUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbEntyoIUM.TabIndex = 172
        'cmbSyutaruSVSCd2
        Me.cmbSyutaruSVSCd2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyutaruSVSCd2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyutaruSVSCd2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyutaruSVSCd2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyutaruSVSCd2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyutaruSVSCd2.Location = New System.Drawing.Point(240, 9)
        Me.cmbSyutaruSVSCd2.Name = "cmbSyutaruSVSCd2"
        Me.cmbSyutaruSVSCd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyutaruSVSCd2.Size = New System.Drawing.Size(254, 21)
        Me.cmbSyutaruSVSCd2.TabIndex = 171
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(30, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(175, 26)
        Me.Label1.TabIndex = 370
        Me.Label1.Text = "主たる事業所サービス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            種類コード２"
        '_tabView_TabPage7
        Me._tabView_TabPage7.Controls.Add(Me.cmbCTKKSienUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblCTKKSienUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbSSSienUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblSSSienUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbSTAssUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblSTAssUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbJJidoinUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblJJidoinUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbSSUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbISyougaiUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbYIryouJUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblYIryouJUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbHKochiGKBN)
        Me._tabView_TabPage7.Controls.Add(Me.lblHKochiGKBN)
        Me._tabView_TabPage7.Controls.Add(Me.cmbCKSidoinUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblCKSidoinUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblSSUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblISyougaiUM)
        Me._tabView_TabPage7.Controls.Add(Me.txtSuroTRKB)
        Me._tabView_TabPage7.Controls.Add(Me.txtSuroTRKBHelp)
        Me._tabView_TabPage7.Controls.Add(Me.lblShisyoCD)
        Me._tabView_TabPage7.Controls.Add(Me.txtShisyoCD)
        Me._tabView_TabPage7.Controls.Add(Me.cmbShiteikanrKBN)
        Me._tabView_TabPage7.Controls.Add(Me.lblShiteikanrKBN)
        Me._tabView_TabPage7.Controls.Add(Me.SsChiikiUmComboBox)
        Me._tabView_TabPage7.Controls.Add(Me.SsChiikiUmLabel)
        Me._tabView_TabPage7.Controls.Add(Me.GroupBox13)
        Me._tabView_TabPage7.Controls.Add(Me.cmbIryoKTSUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbYakinSUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbHRodoJKBN)
        Me._tabView_TabPage7.Controls.Add(Me.cmbDaikiboKBN)
        Me._tabView_TabPage7.Controls.Add(Me.TecyakuJisekiComboBox)
        Me._tabView_TabPage7.Controls.Add(Me.cmbKKKunrenUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblKKKunrenUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblHRodoJKBN)
        Me._tabView_TabPage7.Controls.Add(Me.lblIryoKTSUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblYakinSUM)
        Me._tabView_TabPage7.Controls.Add(Me.cmbTanjikanRiyUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblDaikiboKBN)
        Me._tabView_TabPage7.Controls.Add(Me.lblTanjikanRiyoUM)
        Me._tabView_TabPage7.Controls.Add(Me.lblTecyakuJiseki)
        Me._tabView_TabPage7.Controls.Add(Me.lblSuroTRKB)
        Me._tabView_TabPage7.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage7.Name = "_tabView_TabPage7"
        Me._tabView_TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage7.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage7.TabIndex = 7
        Me._tabView_TabPage7.Text = "提示事項(7)"
        Me._tabView_TabPage7.UseVisualStyleBackColor = True
        'cmbCTKKSienUM
        Me.cmbCTKKSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCTKKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCTKKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCTKKSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCTKKSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCTKKSienUM.Location = New System.Drawing.Point(222, 363)
        Me.cmbCTKKSienUM.MaxLength = 1
        Me.cmbCTKKSienUM.Name = "cmbCTKKSienUM"
        Me.cmbCTKKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCTKKSienUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCTKKSienUM.TabIndex = 221
        'lblCTKKSienUM
        Me.lblCTKKSienUM.AutoSize = True
        Me.lblCTKKSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCTKKSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCTKKSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCTKKSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTKKSienUM.Location = New System.Drawing.Point(27, 360)
        Me.lblCTKKSienUM.Name = "lblCTKKSienUM"
        Me.lblCTKKSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCTKKSienUM.Size = New System.Drawing.Size(168, 26)
        Me.lblCTKKSienUM.TabIndex = 537
        Me.lblCTKKSienUM.Text = "地域体制強化共同支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             体制の有無"
        'cmbSSSienUM
        Me.cmbSSSienUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSSienUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSSienUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSSienUM.Location = New System.Drawing.Point(771, 364)
        Me.cmbSSSienUM.MaxLength = 1
        Me.cmbSSSienUM.Name = "cmbSSSienUM"
        Me.cmbSSSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSSienUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSSSienUM.TabIndex = 222
        'lblSSSienUM
        Me.lblSSSienUM.AutoSize = True
        Me.lblSSSienUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSSienUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSSienUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSSienUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSSienUM.Location = New System.Drawing.Point(549, 368)
        Me.lblSSSienUM.Name = "lblSSSienUM"
        Me.lblSSSienUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSSSienUM.Size = New System.Drawing.Size(189, 13)
        Me.lblSSSienUM.TabIndex = 535
        Me.lblSSSienUM.Text = "社会生活支援特別加算の有無"
        'cmbSTAssUM
        Me.cmbSTAssUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSTAssUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSTAssUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSTAssUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSTAssUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSTAssUM.Location = New System.Drawing.Point(222, 396)
        Me.cmbSTAssUM.MaxLength = 1
        Me.cmbSTAssUM.Name = "cmbSTAssUM"
        Me.cmbSTAssUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSTAssUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbSTAssUM.TabIndex = 223
        'lblSTAssUM
        Me.lblSTAssUM.AutoSize = True
        Me.lblSTAssUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSTAssUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTAssUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSTAssUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSTAssUM.Location = New System.Drawing.Point(27, 393)
        Me.lblSTAssUM.Name = "lblSTAssUM"
        Me.lblSTAssUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTAssUM.Size = New System.Drawing.Size(168, 26)
        Me.lblSTAssUM.TabIndex = 533
        Me.lblSTAssUM.Text = "職場適応援助者養成研修" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   修了者配置加算の有無"
        'cmbJJidoinUM
        Me.cmbJJidoinUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJJidoinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbJJidoinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJJidoinUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbJJidoinUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJJidoinUM.Location = New System.Drawing.Point(771, 396)
        Me.cmbJJidoinUM.MaxLength = 1
        Me.cmbJJidoinUM.Name = "cmbJJidoinUM"
        Me.cmbJJidoinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbJJidoinUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbJJidoinUM.TabIndex = 224
        'lblJJidoinUM
        Me.lblJJidoinUM.AutoSize = True
        Me.lblJJidoinUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblJJidoinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJJidoinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJJidoinUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJJidoinUM.Location = New System.Drawing.Point(549, 400)
        Me.lblJJidoinUM.Name = "lblJJidoinUM"
        Me.lblJJidoinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJJidoinUM.Size = New System.Drawing.Size(189, 13)
        Me.lblJJidoinUM.TabIndex = 534
        Me.lblJJidoinUM.Text = "児童指導員等加配加算の有無"
        'cmbSSUM
        Me.cmbSSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSSUM.Location = New System.Drawing.Point(222, 330)
        Me.cmbSSUM.MaxLength = 1
        Me.cmbSSUM.Name = "cmbSSUM"
        Me.cmbSSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSSUM.Size = New System.Drawing.Size(315, 21)
        Me.cmbSSUM.TabIndex = 220
        'cmbISyougaiUM
        Me.cmbISyougaiUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbISyougaiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbISyougaiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbISyougaiUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbISyougaiUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbISyougaiUM.Location = New System.Drawing.Point(222, 297)
        Me.cmbISyougaiUM.MaxLength = 1
        Me.cmbISyougaiUM.Name = "cmbISyougaiUM"
        Me.cmbISyougaiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbISyougaiUM.Size = New System.Drawing.Size(315, 21)
        Me.cmbISyougaiUM.TabIndex = 218
        'cmbYIryouJUM
        Me.cmbYIryouJUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYIryouJUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYIryouJUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYIryouJUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYIryouJUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYIryouJUM.Location = New System.Drawing.Point(661, 297)
        Me.cmbYIryouJUM.MaxLength = 1
        Me.cmbYIryouJUM.Name = "cmbYIryouJUM"
        Me.cmbYIryouJUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYIryouJUM.Size = New System.Drawing.Size(316, 21)
        Me.cmbYIryouJUM.TabIndex = 219
        'lblYIryouJUM
        Me.lblYIryouJUM.AutoSize = True
        Me.lblYIryouJUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYIryouJUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYIryouJUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYIryouJUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYIryouJUM.Location = New System.Drawing.Point(549, 295)
        Me.lblYIryouJUM.Name = "lblYIryouJUM"
        Me.lblYIryouJUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYIryouJUM.Size = New System.Drawing.Size(105, 26)
        Me.lblYIryouJUM.TabIndex = 525
        Me.lblYIryouJUM.Text = "要医療児者支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "体制加算の有無"
        'cmbHKochiGKBN
        Me.cmbHKochiGKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHKochiGKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHKochiGKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHKochiGKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHKochiGKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHKochiGKBN.Location = New System.Drawing.Point(222, 264)
        Me.cmbHKochiGKBN.MaxLength = 2
        Me.cmbHKochiGKBN.Name = "cmbHKochiGKBN"
        Me.cmbHKochiGKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHKochiGKBN.Size = New System.Drawing.Size(755, 21)
        Me.cmbHKochiGKBN.TabIndex = 217
        'lblHKochiGKBN
        Me.lblHKochiGKBN.AutoSize = True
        Me.lblHKochiGKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblHKochiGKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHKochiGKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHKochiGKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHKochiGKBN.Location = New System.Drawing.Point(27, 268)
        Me.lblHKochiGKBN.Name = "lblHKochiGKBN"
        Me.lblHKochiGKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHKochiGKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblHKochiGKBN.TabIndex = 523
        Me.lblHKochiGKBN.Text = "平均工賃月額区分"
        'cmbCKSidoinUM
        Me.cmbCKSidoinUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCKSidoinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCKSidoinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCKSidoinUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCKSidoinUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCKSidoinUM.Location = New System.Drawing.Point(771, 198)
        Me.cmbCKSidoinUM.MaxLength = 1
        Me.cmbCKSidoinUM.Name = "cmbCKSidoinUM"
        Me.cmbCKSidoinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCKSidoinUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbCKSidoinUM.TabIndex = 214
        'lblCKSidoinUM
        Me.lblCKSidoinUM.AutoSize = True
        Me.lblCKSidoinUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCKSidoinUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCKSidoinUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCKSidoinUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCKSidoinUM.Location = New System.Drawing.Point(549, 196)
        Me.lblCKSidoinUM.Name = "lblCKSidoinUM"
        Me.lblCKSidoinUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCKSidoinUM.Size = New System.Drawing.Size(175, 26)
        Me.lblCKSidoinUM.TabIndex = 524
        Me.lblCKSidoinUM.Text = "賃金向上達成指導員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          配置加算の有無"
        'lblSSUM
        Me.lblSSUM.AutoSize = True
        Me.lblSSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSSUM.Location = New System.Drawing.Point(27, 327)
        Me.lblSSUM.Name = "lblSSUM"
        Me.lblSSUM.Size = New System.Drawing.Size(168, 26)
        Me.lblSSUM.TabIndex = 529
        Me.lblSSUM.Text = "精神障害者支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         体制加算の有無"
        'lblISyougaiUM
        Me.lblISyougaiUM.AutoSize = True
        Me.lblISyougaiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblISyougaiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblISyougaiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblISyougaiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblISyougaiUM.Location = New System.Drawing.Point(27, 301)
        Me.lblISyougaiUM.Name = "lblISyougaiUM"
        Me.lblISyougaiUM.Size = New System.Drawing.Size(189, 13)
        Me.lblISyougaiUM.TabIndex = 528
        Me.lblISyougaiUM.Text = "行動障害支援体制加算の有無"
        'txtSuroTRKB
        Me.txtSuroTRKB.AcceptsReturn = True
        Me.txtSuroTRKB.BackColor = System.Drawing.SystemColors.Window
        Me.txtSuroTRKB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSuroTRKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuroTRKB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuroTRKB.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSuroTRKB.Location = New System.Drawing.Point(222, 42)
        Me.txtSuroTRKB.MaxLength = 2
        Me.txtSuroTRKB.Name = "txtSuroTRKB"
        Me.txtSuroTRKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSuroTRKB.Size = New System.Drawing.Size(157, 20)
        Me.txtSuroTRKB.TabIndex = 204
        'txtSuroTRKBHelp
        Me.txtSuroTRKBHelp.BackColor = System.Drawing.SystemColors.Control
        Me.txtSuroTRKBHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSuroTRKBHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSuroTRKBHelp.Location = New System.Drawing.Point(155, 43)
        Me.txtSuroTRKBHelp.Name = "txtSuroTRKBHelp"
        Me.txtSuroTRKBHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSuroTRKBHelp.Size = New System.Drawing.Size(32, 20)
        Me.txtSuroTRKBHelp.TabIndex = 203
        Me.txtSuroTRKBHelp.Text = "？"
        Me.txtSuroTRKBHelp.UseVisualStyleBackColor = False
        'lblShisyoCD
        Me.lblShisyoCD.AutoSize = True
        Me.lblShisyoCD.BackColor = System.Drawing.SystemColors.Control
        Me.lblShisyoCD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShisyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisyoCD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShisyoCD.Location = New System.Drawing.Point(549, 12)
        Me.lblShisyoCD.Name = "lblShisyoCD"
        Me.lblShisyoCD.Size = New System.Drawing.Size(77, 13)
        Me.lblShisyoCD.TabIndex = 465
        Me.lblShisyoCD.Text = "支所コード"
        'txtShisyoCD
        Me.txtShisyoCD.AcceptsReturn = True
        Me.txtShisyoCD.BackColor = System.Drawing.SystemColors.Window
        Me.txtShisyoCD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShisyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisyoCD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShisyoCD.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtShisyoCD.Location = New System.Drawing.Point(771, 7)
        Me.txtShisyoCD.MaxLength = 6
        Me.txtShisyoCD.Name = "txtShisyoCD"
        Me.txtShisyoCD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShisyoCD.Size = New System.Drawing.Size(157, 20)
        Me.txtShisyoCD.TabIndex = 202
        'cmbShiteikanrKBN
        Me.cmbShiteikanrKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShiteikanrKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbShiteikanrKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbShiteikanrKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbShiteikanrKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbShiteikanrKBN.Location = New System.Drawing.Point(222, 9)
        Me.cmbShiteikanrKBN.MaxLength = 1
        Me.cmbShiteikanrKBN.Name = "cmbShiteikanrKBN"
        Me.cmbShiteikanrKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbShiteikanrKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbShiteikanrKBN.TabIndex = 201
        'lblShiteikanrKBN
        Me.lblShiteikanrKBN.AutoSize = True
        Me.lblShiteikanrKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteikanrKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShiteikanrKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiteikanrKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShiteikanrKBN.Location = New System.Drawing.Point(27, 14)
        Me.lblShiteikanrKBN.Name = "lblShiteikanrKBN"
        Me.lblShiteikanrKBN.Size = New System.Drawing.Size(161, 13)
        Me.lblShiteikanrKBN.TabIndex = 463
        Me.lblShiteikanrKBN.Text = "指定管理者制度適用区分"
        'SsChiikiUmComboBox
        Me.SsChiikiUmComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.SsChiikiUmComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.SsChiikiUmComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SsChiikiUmComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SsChiikiUmComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SsChiikiUmComboBox.Location = New System.Drawing.Point(222, 165)
        Me.SsChiikiUmComboBox.MaxLength = 1
        Me.SsChiikiUmComboBox.Name = "cmbSSChiikiUM"
        Me.SsChiikiUmComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SsChiikiUmComboBox.Size = New System.Drawing.Size(157, 21)
        Me.SsChiikiUmComboBox.TabIndex = 211
        'SsChiikiUmLabel
        Me.SsChiikiUmLabel.AutoSize = True
        Me.SsChiikiUmLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SsChiikiUmLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SsChiikiUmLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SsChiikiUmLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SsChiikiUmLabel.Location = New System.Drawing.Point(27, 163)
        Me.SsChiikiUmLabel.Name = "lblSSChiikiUM"
        Me.SsChiikiUmLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SsChiikiUmLabel.Size = New System.Drawing.Size(168, 26)
        Me.SsChiikiUmLabel.TabIndex = 372
        Me.SsChiikiUmLabel.Text = "精神障害者地域移行" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         特別加算の有無"
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.txtSabisuHaichUM)
        Me.GroupBox13.Controls.Add(Me.txtSabisuHaichiUMHelp)
        Me.GroupBox13.Controls.Add(Me.lblSabisuHaichiUM)
        Me.GroupBox13.Controls.Add(Me.cmbKSSabisuKBN)
        Me.GroupBox13.Controls.Add(Me.lblKSSabisuKBN)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(13, 68)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(932, 55)
        Me.GroupBox13.TabIndex = 206
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "共生型サービス"
        'txtSabisuHaichUM
        Me.txtSabisuHaichUM.AcceptsReturn = True
        Me.txtSabisuHaichUM.BackColor = System.Drawing.SystemColors.Window
        Me.txtSabisuHaichUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSabisuHaichUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSabisuHaichUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSabisuHaichUM.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSabisuHaichUM.Location = New System.Drawing.Point(758, 21)
        Me.txtSabisuHaichUM.MaxLength = 1
        Me.txtSabisuHaichUM.Name = "txtSabisuHaichUM"
        Me.txtSabisuHaichUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSabisuHaichUM.Size = New System.Drawing.Size(157, 20)
        Me.txtSabisuHaichUM.TabIndex = 208
        'txtSabisuHaichiUMHelp
        Me.txtSabisuHaichiUMHelp.BackColor = System.Drawing.SystemColors.Control
        Me.txtSabisuHaichiUMHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSabisuHaichiUMHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSabisuHaichiUMHelp.Location = New System.Drawing.Point(720, 21)
        Me.txtSabisuHaichiUMHelp.Name = "txtSabisuHaichiUMHelp"
        Me.txtSabisuHaichiUMHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSabisuHaichiUMHelp.Size = New System.Drawing.Size(32, 20)
        Me.txtSabisuHaichiUMHelp.TabIndex = 207
        Me.txtSabisuHaichiUMHelp.Text = "？"
        Me.txtSabisuHaichiUMHelp.UseVisualStyleBackColor = False
        'lblSabisuHaichiUM
        Me.lblSabisuHaichiUM.AutoSize = True
        Me.lblSabisuHaichiUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblSabisuHaichiUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSabisuHaichiUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSabisuHaichiUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSabisuHaichiUM.Location = New System.Drawing.Point(538, 18)
        Me.lblSabisuHaichiUM.Name = "lblSabisuHaichiUM"
        Me.lblSabisuHaichiUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSabisuHaichiUM.Size = New System.Drawing.Size(147, 26)
        Me.lblSabisuHaichiUM.TabIndex = 372
        Me.lblSabisuHaichiUM.Text = "サービス管理責任者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          配置の有無"
        'cmbKSSabisuKBN
        Me.cmbKSSabisuKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKSSabisuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKSSabisuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKSSabisuKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKSSabisuKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKSSabisuKBN.Location = New System.Drawing.Point(209, 21)
        Me.cmbKSSabisuKBN.MaxLength = 1
        Me.cmbKSSabisuKBN.Name = "cmbKSSabisuKBN"
        Me.cmbKSSabisuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKSSabisuKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbKSSabisuKBN.TabIndex = 206
        'lblKSSabisuKBN
        Me.lblKSSabisuKBN.AutoSize = True
        Me.lblKSSabisuKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblKSSabisuKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKSSabisuKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSSabisuKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKSSabisuKBN.Location = New System.Drawing.Point(14, 25)
        Me.lblKSSabisuKBN.Name = "lblKSSabisuKBN"
        Me.lblKSSabisuKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKSSabisuKBN.Size = New System.Drawing.Size(161, 13)
        Me.lblKSSabisuKBN.TabIndex = 372
        Me.lblKSSabisuKBN.Text = "共生型サービス対象区分"
        'cmbIryoKTSUM
        Me.cmbIryoKTSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIryoKTSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIryoKTSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIryoKTSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIryoKTSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbIryoKTSUM.Location = New System.Drawing.Point(771, 232)
        Me.cmbIryoKTSUM.MaxLength = 1
        Me.cmbIryoKTSUM.Name = "cmbIryoKTSUM"
        Me.cmbIryoKTSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIryoKTSUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbIryoKTSUM.TabIndex = 216
        'cmbYakinSUM
        Me.cmbYakinSUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbYakinSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbYakinSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYakinSUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbYakinSUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbYakinSUM.Location = New System.Drawing.Point(771, 165)
        Me.cmbYakinSUM.MaxLength = 1
        Me.cmbYakinSUM.Name = "cmbYakinSUM"
        Me.cmbYakinSUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbYakinSUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbYakinSUM.TabIndex = 212
        'cmbHRodoJKBN
        Me.cmbHRodoJKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHRodoJKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHRodoJKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHRodoJKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHRodoJKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHRodoJKBN.Location = New System.Drawing.Point(222, 231)
        Me.cmbHRodoJKBN.MaxLength = 2
        Me.cmbHRodoJKBN.Name = "cmbHRodoJKBN"
        Me.cmbHRodoJKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHRodoJKBN.Size = New System.Drawing.Size(332, 21)
        Me.cmbHRodoJKBN.TabIndex = 215
        'cmbDaikiboKBN
        Me.cmbDaikiboKBN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDaikiboKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDaikiboKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbDaikiboKBN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDaikiboKBN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbDaikiboKBN.Location = New System.Drawing.Point(771, 132)
        Me.cmbDaikiboKBN.MaxLength = 1
        Me.cmbDaikiboKBN.Name = "cmbDaikiboKBN"
        Me.cmbDaikiboKBN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDaikiboKBN.Size = New System.Drawing.Size(157, 21)
        Me.cmbDaikiboKBN.TabIndex = 210
        'TecyakuJisekiComboBox
        Me.TecyakuJisekiComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.TecyakuJisekiComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.TecyakuJisekiComboBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TecyakuJisekiComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TecyakuJisekiComboBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TecyakuJisekiComboBox.Location = New System.Drawing.Point(771, 42)
        Me.TecyakuJisekiComboBox.MaxLength = 1
        Me.TecyakuJisekiComboBox.Name = "cmbTecyakuJiseki"
        Me.TecyakuJisekiComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TecyakuJisekiComboBox.Size = New System.Drawing.Size(157, 21)
        Me.TecyakuJisekiComboBox.TabIndex = 205
        'cmbKKKunrenUM
        Me.cmbKKKunrenUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKKKunrenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKKKunrenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKKKunrenUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKKKunrenUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKKKunrenUM.Location = New System.Drawing.Point(222, 198)
        Me.cmbKKKunrenUM.MaxLength = 1
        Me.cmbKKKunrenUM.Name = "cmbKKKunrenUM"
        Me.cmbKKKunrenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKKKunrenUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbKKKunrenUM.TabIndex = 213
        'lblKKKunrenUM
        Me.lblKKKunrenUM.AutoSize = True
        Me.lblKKKunrenUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblKKKunrenUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKKKunrenUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKKKunrenUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKKKunrenUM.Location = New System.Drawing.Point(27, 202)
        Me.lblKKKunrenUM.Name = "lblKKKunrenUM"
        Me.lblKKKunrenUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKKKunrenUM.Size = New System.Drawing.Size(189, 13)
        Me.lblKKKunrenUM.TabIndex = 372
        Me.lblKKKunrenUM.Text = "個別計画訓練支援加算の有無"
        'lblHRodoJKBN
        Me.lblHRodoJKBN.AutoSize = True
        Me.lblHRodoJKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblHRodoJKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHRodoJKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHRodoJKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHRodoJKBN.Location = New System.Drawing.Point(27, 235)
        Me.lblHRodoJKBN.Name = "lblHRodoJKBN"
        Me.lblHRodoJKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblHRodoJKBN.TabIndex = 460
        Me.lblHRodoJKBN.Text = "平均労働時間区分"
        'lblIryoKTSUM
        Me.lblIryoKTSUM.AutoSize = True
        Me.lblIryoKTSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblIryoKTSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIryoKTSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIryoKTSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIryoKTSUM.Location = New System.Drawing.Point(563, 235)
        Me.lblIryoKTSUM.Name = "lblIryoKTSUM"
        Me.lblIryoKTSUM.Size = New System.Drawing.Size(203, 13)
        Me.lblIryoKTSUM.TabIndex = 460
        Me.lblIryoKTSUM.Text = "医療的ケア対応支援加算の有無"
        'lblYakinSUM
        Me.lblYakinSUM.AutoSize = True
        Me.lblYakinSUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblYakinSUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYakinSUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakinSUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYakinSUM.Location = New System.Drawing.Point(549, 169)
        Me.lblYakinSUM.Name = "lblYakinSUM"
        Me.lblYakinSUM.Size = New System.Drawing.Size(161, 13)
        Me.lblYakinSUM.TabIndex = 460
        Me.lblYakinSUM.Text = "夜勤職員加配加算の有無"
        'cmbTanjikanRiyUM
        Me.cmbTanjikanRiyUM.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTanjikanRiyUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTanjikanRiyUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTanjikanRiyUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTanjikanRiyUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTanjikanRiyUM.Location = New System.Drawing.Point(222, 132)
        Me.cmbTanjikanRiyUM.MaxLength = 1
        Me.cmbTanjikanRiyUM.Name = "cmbTanjikanRiyUM"
        Me.cmbTanjikanRiyUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTanjikanRiyUM.Size = New System.Drawing.Size(157, 21)
        Me.cmbTanjikanRiyUM.TabIndex = 209
        'lblDaikiboKBN
        Me.lblDaikiboKBN.AutoSize = True
        Me.lblDaikiboKBN.BackColor = System.Drawing.SystemColors.Control
        Me.lblDaikiboKBN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDaikiboKBN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaikiboKBN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDaikiboKBN.Location = New System.Drawing.Point(549, 136)
        Me.lblDaikiboKBN.Name = "lblDaikiboKBN"
        Me.lblDaikiboKBN.Size = New System.Drawing.Size(119, 13)
        Me.lblDaikiboKBN.TabIndex = 460
        Me.lblDaikiboKBN.Text = "大規模減算の有無"
        'lblTanjikanRiyoUM
        Me.lblTanjikanRiyoUM.AutoSize = True
        Me.lblTanjikanRiyoUM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTanjikanRiyoUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTanjikanRiyoUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanjikanRiyoUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTanjikanRiyoUM.Location = New System.Drawing.Point(27, 136)
        Me.lblTanjikanRiyoUM.Name = "lblTanjikanRiyoUM"
        Me.lblTanjikanRiyoUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTanjikanRiyoUM.Size = New System.Drawing.Size(147, 13)
        Me.lblTanjikanRiyoUM.TabIndex = 372
        Me.lblTanjikanRiyoUM.Text = "短時間利用減算の有無"
        'lblTecyakuJiseki
        Me.lblTecyakuJiseki.AutoSize = True
        Me.lblTecyakuJiseki.BackColor = System.Drawing.SystemColors.Control
        Me.lblTecyakuJiseki.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTecyakuJiseki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTecyakuJiseki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTecyakuJiseki.Location = New System.Drawing.Point(549, 46)
        Me.lblTecyakuJiseki.Name = "lblTecyakuJiseki"
        Me.lblTecyakuJiseki.Size = New System.Drawing.Size(91, 13)
        Me.lblTecyakuJiseki.TabIndex = 460
        Me.lblTecyakuJiseki.Text = "就労定着実績"
        'lblSuroTRKB
        Me.lblSuroTRKB.AutoSize = True
        Me.lblSuroTRKB.BackColor = System.Drawing.SystemColors.Control
        Me.lblSuroTRKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSuroTRKB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuroTRKB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSuroTRKB.Location = New System.Drawing.Point(27, 46)
        Me.lblSuroTRKB.Name = "lblSuroTRKB"
        Me.lblSuroTRKB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSuroTRKB.Size = New System.Drawing.Size(105, 13)
        Me.lblSuroTRKB.TabIndex = 372
        Me.lblSuroTRKB.Text = "就労定着率区分"
        '_tabView_TabPage8
        Me._tabView_TabPage8.Controls.Add(Me.BuuCombo)
        Me._tabView_TabPage8.Controls.Add(Me.BuuLabel)
        Me._tabView_TabPage8.Controls.Add(Me.gcnSroISTTeickSU)
        Me._tabView_TabPage8.Controls.Add(Me.KseNumberBox)
        Me._tabView_TabPage8.Controls.Add(Me.BusinessChangeDatePicker)
        Me._tabView_TabPage8.Controls.Add(Me.BusinessChangeDateLabel)
        Me._tabView_TabPage8.Controls.Add(Me.Label263)
        Me._tabView_TabPage8.Controls.Add(Me.cmbFKKaizenKsKBN)
        Me._tabView_TabPage8.Controls.Add(Me.Label259)
        Me._tabView_TabPage8.Controls.Add(Me.lblFKKaizenKsKBN)
        Me._tabView_TabPage8.Controls.Add(Me.Label260)
        Me._tabView_TabPage8.Controls.Add(Me.Label270)
        Me._tabView_TabPage8.Controls.Add(Me.Label264)
        Me._tabView_TabPage8.Controls.Add(Me.Label262)
        Me._tabView_TabPage8.Controls.Add(Me.lblFKKaizenKsUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbYSTK1KSTUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbKyodoKSTRUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbSWHUM)
        Me._tabView_TabPage8.Controls.Add(Me.JhkCombo)
        Me._tabView_TabPage8.Controls.Add(Me.cmbFKKaizenKsUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbSTSRNUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblSTSRNUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbHyokatenKBN)
        Me._tabView_TabPage8.Controls.Add(Me.Label261)
        Me._tabView_TabPage8.Controls.Add(Me.cmbCSSKyoutenUM)
        Me._tabView_TabPage8.Controls.Add(Me.lblCSSKyoutenUM)
        Me._tabView_TabPage8.Controls.Add(Me.Label266)
        Me._tabView_TabPage8.Controls.Add(Me.lblSKSLackUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbShuSSienSHUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbSKSLackUM)
        Me._tabView_TabPage8.Controls.Add(Me.gcdSKSLackStYMD)
        Me._tabView_TabPage8.Controls.Add(Me.Label267)
        Me._tabView_TabPage8.Controls.Add(Me.Label269)
        Me._tabView_TabPage8.Controls.Add(Me.Label268)
        Me._tabView_TabPage8.Controls.Add(Me.Label265)
        Me._tabView_TabPage8.Controls.Add(Me.lblSKSLackStYMD)
        Me._tabView_TabPage8.Controls.Add(Me.cmbPTUM)
        Me._tabView_TabPage8.Controls.Add(Me.KsrtKbnCombo)
        Me._tabView_TabPage8.Controls.Add(Me.cmbNKSienUM)
        Me._tabView_TabPage8.Controls.Add(Me.KektCombo)
        Me._tabView_TabPage8.Controls.Add(Me.lblSyokuinUM)
        Me._tabView_TabPage8.Controls.Add(Me.cmbSyokuinUM)
        Me._tabView_TabPage8.Controls.Add(Me.AbsenceStartDate)
        Me._tabView_TabPage8.Controls.Add(Me.AbsenceStartLabel)
        Me._tabView_TabPage8.Location = New System.Drawing.Point(4, 22)
        Me._tabView_TabPage8.Name = "_tabView_TabPage8"
        Me._tabView_TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me._tabView_TabPage8.Size = New System.Drawing.Size(982, 436)
        Me._tabView_TabPage8.TabIndex = 8
        Me._tabView_TabPage8.Text = "提示事項(8)"
        Me._tabView_TabPage8.UseVisualStyleBackColor = True
        'BuuCombo
        Me.BuuCombo.BackColor = System.Drawing.SystemColors.Window
        Me.BuuCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BuuCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BuuCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BuuCombo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.BuuCombo.Location = New System.Drawing.Point(219, 407)
        Me.BuuCombo.MaxLength = 1
        Me.BuuCombo.Name = "cmbBUUM"
        Me.BuuCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BuuCombo.Size = New System.Drawing.Size(157, 21)
        Me.BuuCombo.TabIndex = 252
        'BuuLabel
        Me.BuuLabel.AutoSize = True
        Me.BuuLabel.BackColor = System.Drawing.SystemColors.Control
        Me.BuuLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BuuLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BuuLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BuuLabel.Location = New System.Drawing.Point(27, 402)
        Me.BuuLabel.Name = "lblBUUM"
        Me.BuuLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BuuLabel.Size = New System.Drawing.Size(161, 26)
        Me.BuuLabel.TabIndex = 502
        Me.BuuLabel.Text = "福祉・介護職員等ベース" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アップ等支援加算の有無"
        'gcnSroISTTeickSU
        Me.gcnSroISTTeickSU.Fields.IntegerPart.MinDigits = 1
        Me.gcnSroISTTeickSU.Location = New System.Drawing.Point(219, 266)
        Me.gcnSroISTTeickSU.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.gcnSroISTTeickSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gcnSroISTTeickSU.Name = "gcnSroISTTeickSU"
        Me.gcnSroISTTeickSU.NegativeColor = System.Drawing.Color.Black
        Me.gcnSroISTTeickSU.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton66})
        Me.gcnSroISTTeickSU.Size = New System.Drawing.Size(157, 20)
        Me.gcnSroISTTeickSU.TabIndex = 244
        'DropDownButton66
        Me.DropDownButton66.Name = "DropDownButton66"
        'KseNumberBox
        Me.KseNumberBox.Fields.IntegerPart.MinDigits = 1
        Me.KseNumberBox.Location = New System.Drawing.Point(763, 158)
        Me.KseNumberBox.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.KseNumberBox.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.KseNumberBox.Name = "gcnKSEYSTRiSU"
        Me.KseNumberBox.NegativeColor = System.Drawing.Color.Black
        Me.KseNumberBox.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton65})
        Me.KseNumberBox.Size = New System.Drawing.Size(157, 20)
        Me.KseNumberBox.TabIndex = 240
        'DropDownButton65
        Me.DropDownButton65.Name = "DropDownButton65"
        'BusinessChangeDatePicker
        Me.BusinessChangeDatePicker.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessChangeDatePicker.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.BusinessChangeDatePicker.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line() {New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.ThinDotted, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.SystemColors.GrayText)}, GrapeCity.Win.Editors.VerticalFlags.Center)
        Me.BusinessChangeDatePicker.DropDownCalendar.UseHeaderFormat = True
        Me.BusinessChangeDatePicker.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Caption, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.Allowed), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Caption, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.Allowed))
        Me.BusinessChangeDatePicker.EditMode = GrapeCity.Win.Editors.EditMode.Default
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        DateLiteralField4.Text = "日"
        Me.BusinessChangeDatePicker.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        Me.BusinessChangeDatePicker.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessChangeDatePicker.Location = New System.Drawing.Point(219, 158)
        Me.BusinessChangeDatePicker.Name = "gcdJigyoHenkoYMD"
        Me.BusinessChangeDatePicker.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton64})
        Me.BusinessChangeDatePicker.Size = New System.Drawing.Size(157, 20)
        Me.BusinessChangeDatePicker.TabIndex = 239
        Me.BusinessChangeDatePicker.ValidateMode = GrapeCity.Win.Editors.ValidateModeEx.Strict
        Me.BusinessChangeDatePicker.Value = Nothing
        'DropDownButton64
        Me.DropDownButton64.Name = "DropDownButton64"
        'BusinessChangeDateLabel
        Me.BusinessChangeDateLabel.AutoSize = True
        Me.BusinessChangeDateLabel.BackColor = System.Drawing.SystemColors.Control
        Me.BusinessChangeDateLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BusinessChangeDateLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessChangeDateLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BusinessChangeDateLabel.Location = New System.Drawing.Point(27, 161)
        Me.BusinessChangeDateLabel.Name = "lblJigyoHenkoYMD"
        Me.BusinessChangeDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BusinessChangeDateLabel.Size = New System.Drawing.Size(105, 13)
        Me.BusinessChangeDateLabel.TabIndex = 501
        Me.BusinessChangeDateLabel.Text = "事業変更年月日"
        'Label263
        Me.Label263.AutoSize = True
        Me.Label263.BackColor = System.Drawing.SystemColors.Control
        Me.Label263.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label263.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label263.Location = New System.Drawing.Point(27, 262)
        Me.Label263.Name = "Label263"
    End Sub
#End Region

End Class
