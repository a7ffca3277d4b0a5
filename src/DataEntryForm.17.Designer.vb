Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim Field361 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim Field362 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field363 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim Field364 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field365 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim Field366 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field367 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim Field368 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field369 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim Field370 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field371 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim Field372 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field373 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim Field374 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field375 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim Field376 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field377 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim Field378 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field379 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim Field380 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field381 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim Field382 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field383 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim Field384 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field385 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim Field386 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field387 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim Field388 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field389 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim Field390 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field391 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim Field392 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field393 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim Field394 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field395 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim Field396 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field397 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim Field398 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim Field399 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim Field400 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Me.Label181.BackColor = System.Drawing.SystemColors.Control
        Me.Label181.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label181.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label181.Location = New System.Drawing.Point(339, 295)
        Me.Label181.Name = "Label181"
        Me.Label181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label181.Size = New System.Drawing.Size(147, 26)
        Me.Label181.TabIndex = 162
        Me.Label181.Text = "食事提供体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          加算の有無"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.SystemColors.Control
        Me.Label182.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label182.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label182.Location = New System.Drawing.Point(5, 332)
        Me.Label182.Name = "Label182"
        Me.Label182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label182.Size = New System.Drawing.Size(147, 26)
        Me.Label182.TabIndex = 161
        Me.Label182.Text = "自立生活支援加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.SystemColors.Control
        Me.Label183.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label183.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label183.Location = New System.Drawing.Point(5, 369)
        Me.Label183.Name = "Label183"
        Me.Label183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label183.Size = New System.Drawing.Size(133, 13)
        Me.Label183.TabIndex = 160
        Me.Label183.Text = "短期滞在加算の有無"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.SystemColors.Control
        Me.Label184.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label184.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label184.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label184.Location = New System.Drawing.Point(339, 334)
        Me.Label184.Name = "Label184"
        Me.Label184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label184.Size = New System.Drawing.Size(147, 13)
        Me.Label184.TabIndex = 157
        Me.Label184.Text = "神経内科医加算の有無"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.SystemColors.Control
        Me.Label185.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label185.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label185.Location = New System.Drawing.Point(339, 364)
        Me.Label185.Name = "Label185"
        Me.Label185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label185.Size = New System.Drawing.Size(147, 26)
        Me.Label185.TabIndex = 156
        Me.Label185.Text = "目標工賃達成加算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.SystemColors.Control
        Me.Label186.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label186.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label186.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label186.Location = New System.Drawing.Point(5, 140)
        Me.Label186.Name = "Label186"
        Me.Label186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label186.Size = New System.Drawing.Size(133, 13)
        Me.Label186.TabIndex = 123
        Me.Label186.Text = "新事業移行施設区分"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.SystemColors.Control
        Me.Label187.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label187.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label187.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label187.Location = New System.Drawing.Point(339, 201)
        Me.Label187.Name = "Label187"
        Me.Label187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label187.Size = New System.Drawing.Size(147, 26)
        Me.Label187.TabIndex = 122
        Me.Label187.Text = "自活訓練加算（Ⅱ)の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.SystemColors.Control
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label188.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label188.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label188.Location = New System.Drawing.Point(339, 140)
        Me.Label188.Name = "Label188"
        Me.Label188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label188.Size = New System.Drawing.Size(147, 13)
        Me.Label188.TabIndex = 121
        Me.Label188.Text = "栄養士配置加算の基準"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.SystemColors.Control
        Me.Label189.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label189.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label189.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label189.Location = New System.Drawing.Point(339, 264)
        Me.Label189.Name = "Label189"
        Me.Label189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label189.Size = New System.Drawing.Size(147, 26)
        Me.Label189.TabIndex = 120
        Me.Label189.Text = "就労移行支援体制" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          加算の有無"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.SystemColors.Control
        Me.Label190.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label190.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label190.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label190.Location = New System.Drawing.Point(650, 140)
        Me.Label190.Name = "Label190"
        Me.Label190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label190.Size = New System.Drawing.Size(119, 13)
        Me.Label190.TabIndex = 118
        Me.Label190.Text = "看護師加算の有無"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.SystemColors.Control
        Me.Label191.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label191.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label191.Location = New System.Drawing.Point(339, 168)
        Me.Label191.Name = "Label191"
        Me.Label191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label191.Size = New System.Drawing.Size(147, 26)
        Me.Label191.TabIndex = 117
        Me.Label191.Text = "経過的居宅介護" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          利用型区分"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.SystemColors.Control
        Me.Label192.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label192.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label192.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label192.Location = New System.Drawing.Point(650, 169)
        Me.Label192.Name = "Label192"
        Me.Label192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label192.Size = New System.Drawing.Size(161, 26)
        Me.Label192.TabIndex = 115
        Me.Label192.Text = "視覚・聴覚言語障害者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    支援体制加算の有無"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.SystemColors.Control
        Me.Label193.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label193.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label193.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label193.Location = New System.Drawing.Point(339, 232)
        Me.Label193.Name = "Label193"
        Me.Label193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label193.Size = New System.Drawing.Size(147, 26)
        Me.Label193.TabIndex = 114
        Me.Label193.Text = "重度障害者支援(体制)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算Ⅰ（重度）の有無"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.SystemColors.Control
        Me.Label194.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label194.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label194.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label194.Location = New System.Drawing.Point(650, 79)
        Me.Label194.Name = "Label194"
        Me.Label194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label194.Size = New System.Drawing.Size(63, 13)
        Me.Label194.TabIndex = 112
        Me.Label194.Text = "定員区分"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.SystemColors.Control
        Me.Label195.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label195.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label195.Location = New System.Drawing.Point(339, 112)
        Me.Label195.Name = "Label195"
        Me.Label195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label195.Size = New System.Drawing.Size(77, 13)
        Me.Label195.TabIndex = 111
        Me.Label195.Text = "利用定員数"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.SystemColors.Control
        Me.Label196.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label196.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label196.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label196.Location = New System.Drawing.Point(5, 166)
        Me.Label196.Name = "Label196"
        Me.Label196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label196.Size = New System.Drawing.Size(147, 26)
        Me.Label196.TabIndex = 110
        Me.Label196.Text = "強度行動障害者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  特別支援加算の有無"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.SystemColors.Control
        Me.Label197.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label197.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label197.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label197.Location = New System.Drawing.Point(650, 112)
        Me.Label197.Name = "Label197"
        Me.Label197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label197.Size = New System.Drawing.Size(105, 13)
        Me.Label197.TabIndex = 109
        Me.Label197.Text = "旧法施設定員数"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.SystemColors.Control
        Me.Label198.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label198.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label198.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label198.Location = New System.Drawing.Point(5, 110)
        Me.Label198.Name = "Label198"
        Me.Label198.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label198.Size = New System.Drawing.Size(147, 26)
        Me.Label198.TabIndex = 108
        Me.Label198.Text = "送迎サービス実施の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                有無"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.SystemColors.Control
        Me.Label199.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label199.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label199.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label199.Location = New System.Drawing.Point(5, 79)
        Me.Label199.Name = "Label199"
        Me.Label199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label199.Size = New System.Drawing.Size(91, 13)
        Me.Label199.TabIndex = 107
        Me.Label199.Text = "施設等の区分"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.SystemColors.Control
        Me.Label200.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label200.Location = New System.Drawing.Point(339, 79)
        Me.Label200.Name = "Label200"
        Me.Label200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label200.Size = New System.Drawing.Size(77, 12)
        Me.Label200.TabIndex = 106
        Me.Label200.Text = "人員配置区分"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage7.Controls.Add(Me.Label201)
        Me.TabPage7.Controls.Add(Me.Label202)
        Me.TabPage7.Controls.Add(Me.ComboBox71)
        Me.TabPage7.Controls.Add(Me.ComboBox72)
        Me.TabPage7.Controls.Add(Me.ComboBox73)
        Me.TabPage7.Controls.Add(Me.ComboBox74)
        Me.TabPage7.Controls.Add(Me.Label203)
        Me.TabPage7.Controls.Add(Me.Label204)
        Me.TabPage7.Controls.Add(Me.GcNumber7)
        Me.TabPage7.Controls.Add(Me.GcDate23)
        Me.TabPage7.Controls.Add(Me.Label205)
        Me.TabPage7.Controls.Add(Me.Label206)
        Me.TabPage7.Controls.Add(Me.GcDate24)
        Me.TabPage7.Controls.Add(Me.Label207)
        Me.TabPage7.Controls.Add(Me.Label208)
        Me.TabPage7.Controls.Add(Me.GcDate25)
        Me.TabPage7.Controls.Add(Me.Label209)
        Me.TabPage7.Controls.Add(Me.Label210)
        Me.TabPage7.Controls.Add(Me.GcDate26)
        Me.TabPage7.Controls.Add(Me.Label211)
        Me.TabPage7.Controls.Add(Me.Label212)
        Me.TabPage7.Controls.Add(Me.GcDate27)
        Me.TabPage7.Controls.Add(Me.Label213)
        Me.TabPage7.Controls.Add(Me.Label214)
        Me.TabPage7.Controls.Add(Me.Label215)
        Me.TabPage7.Controls.Add(Me.GcNumber8)
        Me.TabPage7.Controls.Add(Me.GcDate28)
        Me.TabPage7.Controls.Add(Me.Label216)
        Me.TabPage7.Controls.Add(Me.ComboBox75)
        Me.TabPage7.Controls.Add(Me.Label217)
        Me.TabPage7.Controls.Add(Me.Label218)
        Me.TabPage7.Controls.Add(Me.GcDate29)
        Me.TabPage7.Controls.Add(Me.Label219)
        Me.TabPage7.Controls.Add(Me.Label220)
        Me.TabPage7.Controls.Add(Me.GcDate30)
        Me.TabPage7.Controls.Add(Me.Label221)
        Me.TabPage7.Controls.Add(Me.Label222)
        Me.TabPage7.Controls.Add(Me.GcDate31)
        Me.TabPage7.Controls.Add(Me.Label223)
        Me.TabPage7.Controls.Add(Me.Label224)
        Me.TabPage7.Controls.Add(Me.GcDate32)
        Me.TabPage7.Controls.Add(Me.ComboBox76)
        Me.TabPage7.Controls.Add(Me.ComboBox77)
        Me.TabPage7.Controls.Add(Me.Label225)
        Me.TabPage7.Controls.Add(Me.Label226)
        Me.TabPage7.Controls.Add(Me.Label227)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(982, 436)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "提示事項(2)"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.SystemColors.Control
        Me.Label201.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label201.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label201.Location = New System.Drawing.Point(45, 57)
        Me.Label201.Name = "Label201"
        Me.Label201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label201.Size = New System.Drawing.Size(161, 26)
        Me.Label201.TabIndex = 263
        Me.Label201.Text = "職員欠如による減算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  有無"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.SystemColors.Control
        Me.Label202.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label202.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label202.Location = New System.Drawing.Point(530, 59)
        Me.Label202.Name = "Label202"
        Me.Label202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label202.Size = New System.Drawing.Size(161, 26)
        Me.Label202.TabIndex = 262
        Me.Label202.Text = "標準利用期間超過減算の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  有無"
        '
        'ComboBox71
        '
        Me.ComboBox71.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox71.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox71.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox71.Location = New System.Drawing.Point(212, 58)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox71.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox71.TabIndex = 13
        '
        'ComboBox72
        '
        Me.ComboBox72.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox72.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox72.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox72.Location = New System.Drawing.Point(212, 25)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox72.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox72.TabIndex = 11
        '
        'ComboBox73
        '
        Me.ComboBox73.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox73.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox73.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox73.Location = New System.Drawing.Point(698, 25)
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox73.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox73.TabIndex = 12
        '
        'ComboBox74
        '
        Me.ComboBox74.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox74.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox74.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox74.Location = New System.Drawing.Point(698, 58)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox74.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox74.TabIndex = 14
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.SystemColors.Control
        Me.Label203.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label203.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label203.Location = New System.Drawing.Point(530, 20)
        Me.Label203.Name = "Label203"
        Me.Label203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label203.Size = New System.Drawing.Size(161, 26)
        Me.Label203.TabIndex = 258
        Me.Label203.Text = "利用定員超過による" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            減算の有無"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.SystemColors.Control
        Me.Label204.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label204.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label204.Location = New System.Drawing.Point(44, 28)
        Me.Label204.Name = "Label204"
        Me.Label204.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label204.Size = New System.Drawing.Size(147, 13)
        Me.Label204.TabIndex = 256
        Me.Label204.Text = "大規模住居減算の有無"
        '
        'GcNumber7
        '
        Me.GcNumber7.Fields.IntegerPart.MinDigits = 1
        Me.GcNumber7.Location = New System.Drawing.Point(698, 363)
        Me.GcNumber7.Name = "GcNumber7"
        Me.GcNumber7.NegativeColor = System.Drawing.Color.Black
        Me.GcNumber7.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton49})
        Me.GcNumber7.Size = New System.Drawing.Size(157, 20)
        Me.GcNumber7.TabIndex = 29
        '
        'DropDownButton49
        '
        Me.DropDownButton49.Name = "DropDownButton49"
        '
        'GcDate23
        '
        '
        'GcDate23.DropDownCalendar
        '
        Me.GcDate23.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate23.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate23.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.GcDate23.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate23.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.GcDate23.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        Field364.Text = "年"
        Field366.Text = "月"
        Field368.Text = "日"
        Me.GcDate23.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {Field361, Field362, Field363, Field364, Field365, Field366, Field367, Field368})
        Me.GcDate23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate23.Location = New System.Drawing.Point(698, 290)
        Me.GcDate23.Name = "GcDate23"
        Me.GcDate23.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton50})
        Me.GcDate23.Size = New System.Drawing.Size(157, 20)
        Me.GcDate23.TabIndex = 26
        Me.GcDate23.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.GcDate23.Value = Nothing
        '
        'DropDownButton50
        '
        Me.DropDownButton50.Name = "DropDownButton50"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.SystemColors.Control
        Me.Label205.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label205.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label205.Location = New System.Drawing.Point(534, 290)
        Me.Label205.Name = "Label205"
        Me.Label205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label205.Size = New System.Drawing.Size(161, 26)
        Me.Label205.TabIndex = 247
        Me.Label205.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        減免終了年月日"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.SystemColors.Control
        Me.Label206.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label206.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label206.Location = New System.Drawing.Point(630, 222)
        Me.Label206.Name = "Label206"
        Me.Label206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label206.Size = New System.Drawing.Size(63, 13)
        Me.Label206.TabIndex = 243
        Me.Label206.Text = "（終了）"
        '
        'GcDate24
        '
        Me.GcDate24.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.GcDate24.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate24.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate24.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        Field372.Text = "年"
        Field374.Text = "月"
        Me.GcDate24.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {Field369, Field370, Field371, Field372, Field373, Field374})
        Me.GcDate24.Location = New System.Drawing.Point(699, 209)
        Me.GcDate24.Name = "GcDate24"
        Me.GcDate24.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton51})
        Me.GcDate24.Size = New System.Drawing.Size(157, 21)
        Me.GcDate24.TabIndex = 23
        Me.GcDate24.Value = Nothing
        '
        'DropDownButton51
        '
        Me.DropDownButton51.Name = "DropDownButton51"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.SystemColors.Control
        Me.Label207.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label207.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label207.Location = New System.Drawing.Point(531, 209)
        Me.Label207.Name = "Label207"
        Me.Label207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label207.Size = New System.Drawing.Size(161, 13)
        Me.Label207.TabIndex = 241
        Me.Label207.Text = "利用日数特例対象期間４"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.SystemColors.Control
        Me.Label208.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label208.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label208.Location = New System.Drawing.Point(629, 192)
        Me.Label208.Name = "Label208"
        Me.Label208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label208.Size = New System.Drawing.Size(63, 13)
        Me.Label208.TabIndex = 240
        Me.Label208.Text = "（終了）"
        '
        'GcDate25
        '
        Me.GcDate25.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.GcDate25.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate25.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.GcDate25.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate25.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        Field378.Text = "年"
        Field380.Text = "月"
        Me.GcDate25.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {Field375, Field376, Field377, Field378, Field379, Field380})
        Me.GcDate25.Location = New System.Drawing.Point(699, 179)
        Me.GcDate25.Name = "GcDate25"
        Me.GcDate25.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton52})
        Me.GcDate25.Size = New System.Drawing.Size(157, 21)
        Me.GcDate25.TabIndex = 21
        Me.GcDate25.Value = Nothing
        '
        'DropDownButton52
        '
        Me.DropDownButton52.Name = "DropDownButton52"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.SystemColors.Control
        Me.Label209.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label209.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label209.Location = New System.Drawing.Point(531, 179)
        Me.Label209.Name = "Label209"
        Me.Label209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label209.Size = New System.Drawing.Size(161, 13)
        Me.Label209.TabIndex = 238
        Me.Label209.Text = "利用日数特例対象期間３"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.SystemColors.Control
        Me.Label210.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label210.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label210.Location = New System.Drawing.Point(628, 161)
        Me.Label210.Name = "Label210"
        Me.Label210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label210.Size = New System.Drawing.Size(63, 13)
        Me.Label210.TabIndex = 237
        Me.Label210.Text = "（終了）"
        '
        'GcDate26
        '
        Me.GcDate26.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.GcDate26.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate26.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.GcDate26.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate26.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        Field384.Text = "年"
        Field386.Text = "月"
        Me.GcDate26.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {Field381, Field382, Field383, Field384, Field385, Field386})
        Me.GcDate26.Location = New System.Drawing.Point(699, 149)
        Me.GcDate26.Name = "GcDate26"
        Me.GcDate26.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton53})
        Me.GcDate26.Size = New System.Drawing.Size(157, 21)
        Me.GcDate26.TabIndex = 19
        Me.GcDate26.Value = Nothing
        '
        'DropDownButton53
        '
        Me.DropDownButton53.Name = "DropDownButton53"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.SystemColors.Control
        Me.Label211.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label211.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label211.Location = New System.Drawing.Point(532, 148)
        Me.Label211.Name = "Label211"
        Me.Label211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label211.Size = New System.Drawing.Size(161, 13)
        Me.Label211.TabIndex = 235
        Me.Label211.Text = "利用日数特例対象期間２"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.SystemColors.Control
        Me.Label212.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label212.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label212.Location = New System.Drawing.Point(630, 130)
        Me.Label212.Name = "Label212"
        Me.Label212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label212.Size = New System.Drawing.Size(63, 13)
        Me.Label212.TabIndex = 234
        Me.Label212.Text = "（終了）"
        '
        'GcDate27
        '
        Me.GcDate27.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.GcDate27.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate27.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.GcDate27.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate27.DropDownCalendar.YearMonthFormat = New GrapeCity.Win.Editors.YearMonthFormat("ggg e年", "MMMM")
        Field390.Text = "年"
        Field392.Text = "月"
        Me.GcDate27.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {Field387, Field388, Field389, Field390, Field391, Field392})
        Me.GcDate27.Location = New System.Drawing.Point(699, 120)
        Me.GcDate27.Name = "GcDate27"
        Me.GcDate27.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton54})
        Me.GcDate27.Size = New System.Drawing.Size(157, 21)
        Me.GcDate27.TabIndex = 17
        Me.GcDate27.Value = Nothing
        '
        'DropDownButton54
        '
        Me.DropDownButton54.Name = "DropDownButton54"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.SystemColors.Control
        Me.Label213.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label213.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label213.Location = New System.Drawing.Point(534, 366)
        Me.Label213.Name = "Label213"
        Me.Label213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label213.Size = New System.Drawing.Size(77, 13)
        Me.Label213.TabIndex = 231
        Me.Label213.Text = "保障単位数"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.SystemColors.Control
        Me.Label214.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label214.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label214.Location = New System.Drawing.Point(532, 117)
        Me.Label214.Name = "Label214"
        Me.Label214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label214.Size = New System.Drawing.Size(161, 13)
        Me.Label214.TabIndex = 230
        Me.Label214.Text = "利用日数特例対象期間１"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.SystemColors.Control
        Me.Label215.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label215.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label215.Location = New System.Drawing.Point(44, 320)
        Me.Label215.Name = "Label215"
        Me.Label215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label215.Size = New System.Drawing.Size(161, 26)
        Me.Label215.TabIndex = 224
        Me.Label215.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                減免額"
        '
        'GcNumber8
        '
        Me.GcNumber8.Fields.IntegerPart.MinDigits = 1
        Me.GcNumber8.Location = New System.Drawing.Point(212, 320)
        Me.GcNumber8.Name = "GcNumber8"
        Me.GcNumber8.NegativeColor = System.Drawing.Color.Black
        Me.GcNumber8.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton55})
        Me.GcNumber8.Size = New System.Drawing.Size(157, 20)
        Me.GcNumber8.TabIndex = 27
        '
        'DropDownButton55
        '
        Me.DropDownButton55.Name = "DropDownButton55"
        '
        'GcDate28
        '
        '
        'GcDate28.DropDownCalendar
        '
        Me.GcDate28.DropDownCalendar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate28.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate28.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
        Me.GcDate28.DropDownCalendar.UseHeaderFormat = True
        Me.GcDate28.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", CType(0, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", CType(2, GrapeCity.Win.Editors.ReflectTitle), New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType(63, GrapeCity.Win.Editors.WeekFlags)))
        Me.GcDate28.EditMode = CType(2, GrapeCity.Win.Editors.EditMode)
        Field396.Text = "年"
        Field398.Text = "月"
        Field400.Text = "日"
        Me.GcDate28.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {Field393, Field394, Field395, Field396, Field397, Field398, Field399, Field400})
        Me.GcDate28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDate28.Location = New System.Drawing.Point(212, 292)
        Me.GcDate28.Name = "GcDate28"
        Me.GcDate28.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton56})
        Me.GcDate28.Size = New System.Drawing.Size(157, 21)
        Me.GcDate28.TabIndex = 25
        Me.GcDate28.ValidateMode = CType(0, GrapeCity.Win.Editors.ValidateModeEx)
        Me.GcDate28.Value = Nothing
        '
        'DropDownButton56
        '
        Me.DropDownButton56.Name = "DropDownButton56"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.SystemColors.Control
        Me.Label216.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label216.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label216.Location = New System.Drawing.Point(44, 288)
        Me.Label216.Name = "Label216"
        Me.Label216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label216.Size = New System.Drawing.Size(161, 26)
        Me.Label216.TabIndex = 221
        Me.Label216.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        減免開始年月日"
        '
        'ComboBox75
        '
        Me.ComboBox75.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox75.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox75.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox75.Location = New System.Drawing.Point(212, 258)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox75.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox75.TabIndex = 24
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.SystemColors.Control
        Me.Label217.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label217.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label217.Location = New System.Drawing.Point(44, 253)
        Me.Label217.Name = "Label217"
        Me.Label217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label217.Size = New System.Drawing.Size(161, 26)
        Me.Label217.TabIndex = 219
        Me.Label217.Text = "就労継続Ａ型事業者負担" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        減免申し出有無"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.SystemColors.Control
        Me.Label218.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label218.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label218.Location = New System.Drawing.Point(146, 225)
        Me.Label218.Name = "Label218"
        Me.Label218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label218.Size = New System.Drawing.Size(63, 13)
        Me.Label218.TabIndex = 217
        Me.Label218.Text = "（開始）"
        '
        'GcDate29
        '
        Me.GcDate29.DropDownCalendar.CalendarType = CType(1, GrapeCity.Win.Editors.CalendarType)
        Me.GcDate29.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDate29.DropDownCalendar.Lines = New GrapeCity.Win.Editors.Grid(New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(7, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.SystemColors.GrayText), CType(2, GrapeCity.Win.Editors.VerticalFlags))
    End Sub
End Class
