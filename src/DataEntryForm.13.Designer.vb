Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox14.Location = New System.Drawing.Point(805, 76)
        Me.TextBox14.MaxLength = 25
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox14.Size = New System.Drawing.Size(153, 20)
        Me.TextBox14.TabIndex = 16
        '
        'TextBox15
        '
        Me.TextBox15.AcceptsReturn = True
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox15.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox15.Location = New System.Drawing.Point(464, 76)
        Me.TextBox15.MaxLength = 25
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox15.Size = New System.Drawing.Size(154, 20)
        Me.TextBox15.TabIndex = 15
        '
        'TextBox16
        '
        Me.TextBox16.AcceptsReturn = True
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox16.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox16.Location = New System.Drawing.Point(152, 75)
        Me.TextBox16.MaxLength = 25
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox16.Size = New System.Drawing.Size(154, 20)
        Me.TextBox16.TabIndex = 14
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox4.Location = New System.Drawing.Point(804, 396)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox4.TabIndex = 49
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Blue
        Me.Label76.Location = New System.Drawing.Point(693, 407)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(105, 13)
        Me.Label76.TabIndex = 221
        Me.Label76.Text = "(小規模事業所)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Blue
        Me.Label77.Location = New System.Drawing.Point(638, 394)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(147, 13)
        Me.Label77.TabIndex = 220
        Me.Label77.Text = "夜間支援対象利用者数"
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox5.Location = New System.Drawing.Point(152, 397)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox5.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox5.TabIndex = 47
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.SystemColors.Control
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Blue
        Me.Label78.Location = New System.Drawing.Point(5, 393)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(147, 26)
        Me.Label78.TabIndex = 217
        Me.Label78.Text = "共同生活介護夜間支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        対象利用者数"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.SystemColors.Control
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.Location = New System.Drawing.Point(117, 345)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(35, 13)
        Me.Label79.TabIndex = 216
        Me.Label79.Text = "有無"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        Me.Label80.Location = New System.Drawing.Point(765, 245)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(35, 13)
        Me.Label80.TabIndex = 214
        Me.Label80.Text = "有無"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Blue
        Me.Label81.Location = New System.Drawing.Point(638, 232)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(161, 13)
        Me.Label81.TabIndex = 213
        Me.Label81.Text = "重度障害者支援加算Ⅱの"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Blue
        Me.Label82.Location = New System.Drawing.Point(116, 282)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(35, 13)
        Me.Label82.TabIndex = 212
        Me.Label82.Text = "有無"
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox6.Location = New System.Drawing.Point(152, 269)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox6.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox6.TabIndex = 35
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.SystemColors.Control
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Blue
        Me.Label83.Location = New System.Drawing.Point(116, 214)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(35, 13)
        Me.Label83.TabIndex = 134
        Me.Label83.Text = "有無"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.SystemColors.Control
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Blue
        Me.Label84.Location = New System.Drawing.Point(5, 269)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(147, 13)
        Me.Label84.TabIndex = 211
        Me.Label84.Text = "重度重複障害者加算の"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.SystemColors.Control
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.Location = New System.Drawing.Point(424, 377)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(35, 13)
        Me.Label85.TabIndex = 110
        Me.Label85.Text = "有無"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.SystemColors.Control
        Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label86.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Blue
        Me.Label86.Location = New System.Drawing.Point(5, 201)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label86.Size = New System.Drawing.Size(140, 13)
        Me.Label86.TabIndex = 135
        Me.Label86.Text = "自活訓練加算（Ⅰ)の"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.SystemColors.Control
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Blue
        Me.Label87.Location = New System.Drawing.Point(423, 214)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(35, 13)
        Me.Label87.TabIndex = 110
        Me.Label87.Text = "有無"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.SystemColors.Control
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Blue
        Me.Label88.Location = New System.Drawing.Point(381, 181)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(77, 13)
        Me.Label88.TabIndex = 210
        Me.Label88.Text = "利用型区分"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.SystemColors.Control
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Blue
        Me.Label89.Location = New System.Drawing.Point(765, 218)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(35, 13)
        Me.Label89.TabIndex = 208
        Me.Label89.Text = "有無"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.SystemColors.Control
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Blue
        Me.Label90.Location = New System.Drawing.Point(105, 122)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(35, 13)
        Me.Label90.TabIndex = 109
        Me.Label90.Text = "有無"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.SystemColors.Control
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Blue
        Me.Label91.Location = New System.Drawing.Point(423, 152)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(35, 13)
        Me.Label91.TabIndex = 110
        Me.Label91.Text = "基準"
        '
        'GcNumber1
        '
        Me.GcNumber1.Fields.IntegerPart.MinDigits = 1
        Me.GcNumber1.Location = New System.Drawing.Point(805, 103)
        Me.GcNumber1.Name = "GcNumber1"
        Me.GcNumber1.NegativeColor = System.Drawing.Color.Black
        Me.GcNumber1.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton27})
        Me.GcNumber1.Size = New System.Drawing.Size(153, 20)
        Me.GcNumber1.TabIndex = 22
        '
        'DropDownButton27
        '
        Me.DropDownButton27.Name = "DropDownButton27"
        '
        'GcNumber2
        '
        Me.GcNumber2.Fields.IntegerPart.MinDigits = 1
        Me.GcNumber2.Location = New System.Drawing.Point(464, 103)
        Me.GcNumber2.Name = "GcNumber2"
        Me.GcNumber2.NegativeColor = System.Drawing.Color.Black
        Me.GcNumber2.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton28})
        Me.GcNumber2.Size = New System.Drawing.Size(154, 20)
        Me.GcNumber2.TabIndex = 21
        '
        'DropDownButton28
        '
        Me.DropDownButton28.Name = "DropDownButton28"
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox7.Location = New System.Drawing.Point(152, 234)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox7.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox7.TabIndex = 32
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox8.Location = New System.Drawing.Point(465, 266)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox8.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox8.TabIndex = 36
        '
        'ComboBox9
        '
        Me.ComboBox9.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox9.Location = New System.Drawing.Point(152, 332)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox9.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox9.TabIndex = 41
        '
        'ComboBox10
        '
        Me.ComboBox10.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox10.Location = New System.Drawing.Point(152, 365)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox10.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox10.TabIndex = 44
        '
        'ComboBox11
        '
        Me.ComboBox11.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox11.Location = New System.Drawing.Point(465, 396)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox11.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox11.TabIndex = 48
        '
        'ComboBox12
        '
        Me.ComboBox12.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox12.Location = New System.Drawing.Point(807, 230)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox12.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox12.TabIndex = 34
        '
        'ComboBox13
        '
        Me.ComboBox13.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox13.Location = New System.Drawing.Point(806, 264)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox13.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox13.TabIndex = 37
        '
        'ComboBox14
        '
        Me.ComboBox14.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox14.Location = New System.Drawing.Point(152, 300)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox14.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox14.TabIndex = 38
        '
        'ComboBox15
        '
        Me.ComboBox15.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox15.Location = New System.Drawing.Point(464, 296)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox15.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox15.TabIndex = 39
        '
        'ComboBox16
        '
        Me.ComboBox16.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox16.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox16.Location = New System.Drawing.Point(805, 295)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox16.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox16.TabIndex = 40
        '
        'ComboBox17
        '
        Me.ComboBox17.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox17.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox17.Location = New System.Drawing.Point(464, 329)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox17.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox17.TabIndex = 42
        '
        'ComboBox18
        '
        Me.ComboBox18.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox18.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox18.Location = New System.Drawing.Point(806, 329)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox18.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox18.TabIndex = 43
        '
        'ComboBox19
        '
        Me.ComboBox19.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox19.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox19.Location = New System.Drawing.Point(464, 362)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox19.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox19.TabIndex = 45
        '
        'ComboBox20
        '
        Me.ComboBox20.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox20.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox20.Location = New System.Drawing.Point(805, 362)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox20.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox20.TabIndex = 46
        '
        'ComboBox21
        '
        Me.ComboBox21.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox21.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox21.Location = New System.Drawing.Point(804, 133)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox21.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox21.TabIndex = 25
        '
        'ComboBox22
        '
        Me.ComboBox22.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox22.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox22.Location = New System.Drawing.Point(464, 198)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox22.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox22.TabIndex = 30
        '
        'ComboBox23
        '
        Me.ComboBox23.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox23.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox23.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox23.Location = New System.Drawing.Point(464, 133)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox23.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox23.TabIndex = 24
        '
        'ComboBox24
        '
        Me.ComboBox24.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox24.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox24.Location = New System.Drawing.Point(152, 169)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox24.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox24.TabIndex = 26
        '
        'ComboBox25
        '
        Me.ComboBox25.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox25.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox25.Location = New System.Drawing.Point(152, 136)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox25.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox25.TabIndex = 23
        '
        'ComboBox26
        '
        Me.ComboBox26.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox26.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox26.Location = New System.Drawing.Point(805, 197)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox26.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox26.TabIndex = 31
        '
        'ComboBox27
        '
        Me.ComboBox27.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox27.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox27.Location = New System.Drawing.Point(464, 231)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox27.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox27.TabIndex = 33
        '
        'ComboBox28
        '
        Me.ComboBox28.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox28.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox28.Location = New System.Drawing.Point(152, 201)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox28.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox28.TabIndex = 29
        '
        'ComboBox29
        '
        Me.ComboBox29.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox29.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox29.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox29.Location = New System.Drawing.Point(805, 165)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox29.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox29.TabIndex = 28
        '
        'ComboBox30
        '
        Me.ComboBox30.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox30.Location = New System.Drawing.Point(464, 166)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox30.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox30.TabIndex = 27
        '
        'ComboBox31
        '
        Me.ComboBox31.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox31.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox31.Location = New System.Drawing.Point(152, 102)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox31.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox31.TabIndex = 20
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.SystemColors.Control
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Blue
        Me.Label92.Location = New System.Drawing.Point(382, 277)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(77, 13)
        Me.Label92.TabIndex = 181
        Me.Label92.Text = "加算の有無"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.SystemColors.Control
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Blue
        Me.Label93.Location = New System.Drawing.Point(638, 205)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(147, 13)
        Me.Label93.TabIndex = 179
        Me.Label93.Text = "重度障害者支援加算の"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.SystemColors.Control
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Blue
        Me.Label94.Location = New System.Drawing.Point(5, 303)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(133, 13)
        Me.Label94.TabIndex = 177
        Me.Label94.Text = "常勤医師加算の有無"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.SystemColors.Control
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Blue
        Me.Label95.Location = New System.Drawing.Point(638, 303)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(105, 13)
        Me.Label95.TabIndex = 176
        Me.Label95.Text = "訪問訓練の有無"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.SystemColors.Control
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Blue
        Me.Label96.Location = New System.Drawing.Point(638, 328)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(133, 13)
        Me.Label96.TabIndex = 175
        Me.Label96.Text = "精神障害者退院支援"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.SystemColors.Control
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Blue
        Me.Label97.Location = New System.Drawing.Point(638, 362)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(161, 26)
        Me.Label97.TabIndex = 174
        Me.Label97.Text = "共同生活介護夜間支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        体制加算の有無"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.SystemColors.Control
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Blue
        Me.Label98.Location = New System.Drawing.Point(652, 181)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(133, 13)
        Me.Label98.TabIndex = 172
        Me.Label98.Text = "支援体制加算の有無"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.SystemColors.Control
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Blue
        Me.Label99.Location = New System.Drawing.Point(693, 345)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(105, 13)
        Me.Label99.TabIndex = 171
        Me.Label99.Text = "施設加算の有無"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.SystemColors.Control
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Blue
        Me.Label100.Location = New System.Drawing.Point(333, 243)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(133, 13)
        Me.Label100.TabIndex = 169
        Me.Label100.Text = "加算Ⅰ(重度)の有無"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Blue
        Me.Label101.Location = New System.Drawing.Point(382, 308)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(77, 13)
        Me.Label101.TabIndex = 168
        Me.Label101.Text = "加算の有無"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.SystemColors.Control
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Blue
        Me.Label102.Location = New System.Drawing.Point(13, 179)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(133, 13)
        Me.Label102.TabIndex = 167
        Me.Label102.Text = "特別支援加算の有無"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.SystemColors.Control
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label103.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Blue
        Me.Label103.Location = New System.Drawing.Point(18, 244)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(133, 13)
        Me.Label103.TabIndex = 165
        Me.Label103.Text = "加算Ⅰ(基本)の有無"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Blue
        Me.Label104.Location = New System.Drawing.Point(319, 406)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(147, 13)
        Me.Label104.TabIndex = 164
        Me.Label104.Text = "(小規模事業所)の有無"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.SystemColors.Control
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Blue
        Me.Label105.Location = New System.Drawing.Point(638, 272)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(147, 13)
        Me.Label105.TabIndex = 163
        Me.Label105.Text = "小規模事業加算の有無"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.SystemColors.Control
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Blue
        Me.Label106.Location = New System.Drawing.Point(326, 295)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(91, 13)
        Me.Label106.TabIndex = 162
        Me.Label106.Text = "食事提供体制"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.SystemColors.Control
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Blue
        Me.Label107.Location = New System.Drawing.Point(5, 332)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(133, 13)
        Me.Label107.TabIndex = 161
        Me.Label107.Text = "自立生活支援加算の"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.SystemColors.Control
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Blue
        Me.Label108.Location = New System.Drawing.Point(5, 369)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(133, 13)
        Me.Label108.TabIndex = 160
        Me.Label108.Text = "短期滞在加算の有無"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.SystemColors.Control
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label109.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Blue
        Me.Label109.Location = New System.Drawing.Point(326, 393)
        Me.Label109.Name = "Label109"
        Me.Label109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label109.Size = New System.Drawing.Size(119, 13)
        Me.Label109.TabIndex = 159
        Me.Label109.Text = "夜間支援体制加算"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.SystemColors.Control
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Blue
        Me.Label110.Location = New System.Drawing.Point(326, 332)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(119, 13)
        Me.Label110.TabIndex = 157
        Me.Label110.Text = "神経内科医加算の"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.SystemColors.Control
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Blue
        Me.Label111.Location = New System.Drawing.Point(326, 364)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(133, 13)
        Me.Label111.TabIndex = 156
        Me.Label111.Text = "目標工賃達成加算の"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.SystemColors.Control
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Blue
        Me.Label112.Location = New System.Drawing.Point(5, 140)
        Me.Label112.Name = "Label112"
        Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112.Size = New System.Drawing.Size(133, 13)
        Me.Label112.TabIndex = 123
        Me.Label112.Text = "新事業移行施設区分"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.SystemColors.Control
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Blue
        Me.Label113.Location = New System.Drawing.Point(326, 201)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(140, 13)
        Me.Label113.TabIndex = 122
        Me.Label113.Text = "自活訓練加算（Ⅱ)の"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.SystemColors.Control
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Blue
        Me.Label114.Location = New System.Drawing.Point(326, 139)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(119, 13)
        Me.Label114.TabIndex = 121
        Me.Label114.Text = "栄養士配置加算の"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.SystemColors.Control
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label115.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Blue
        Me.Label115.Location = New System.Drawing.Point(326, 264)
        Me.Label115.Name = "Label115"
        Me.Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label115.Size = New System.Drawing.Size(119, 13)
        Me.Label115.TabIndex = 120
        Me.Label115.Text = "就労移行支援体制"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.SystemColors.Control
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Blue
        Me.Label116.Location = New System.Drawing.Point(638, 140)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(119, 13)
        Me.Label116.TabIndex = 118
        Me.Label116.Text = "看護師加算の有無"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Blue
        Me.Label117.Location = New System.Drawing.Point(326, 168)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(105, 13)
        Me.Label117.TabIndex = 117
        Me.Label117.Text = "経過的居宅介護"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.SystemColors.Control
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Blue
        Me.Label118.Location = New System.Drawing.Point(5, 231)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(133, 13)
        Me.Label118.TabIndex = 116
        Me.Label118.Text = "重度障害者支援体制"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Blue
        Me.Label119.Location = New System.Drawing.Point(638, 169)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(147, 13)
        Me.Label119.TabIndex = 115
        Me.Label119.Text = "視覚・聴覚言語障害者"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Blue
        Me.Label120.Location = New System.Drawing.Point(326, 230)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(133, 13)
        Me.Label120.TabIndex = 114
        Me.Label120.Text = "重度障害者支援体制"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.SystemColors.Control
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Blue
        Me.Label121.Location = New System.Drawing.Point(638, 79)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(63, 13)
        Me.Label121.TabIndex = 112
        Me.Label121.Text = "定員区分"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.SystemColors.Control
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Blue
        Me.Label122.Location = New System.Drawing.Point(326, 106)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(77, 13)
        Me.Label122.TabIndex = 111
        Me.Label122.Text = "利用定員数"
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.SystemColors.Control
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
