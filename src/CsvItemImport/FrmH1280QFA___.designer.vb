Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'ChkM86
        '
        Me.ChkM86.Name = "ChkM86"
        Me.ChkM86.Size = New System.Drawing.Size(15, 14)
        Me.ChkM86.TabIndex = 262
        Me.ChkM86.Tag = "0"
        Me.ChkM86.UseVisualStyleBackColor = True
        Me.ChkM86.Visible = False
        '
        'ChkT86
        '
        Me.ChkT86.AutoSize = True
        Me.ChkT86.Location = New System.Drawing.Point(692, 574)
        Me.ChkT86.Name = "ChkT86"
        Me.ChkT86.Size = New System.Drawing.Size(15, 14)
        Me.ChkT86.TabIndex = 260
        Me.ChkT86.Tag = "0"
        Me.ChkT86.UseVisualStyleBackColor = True
        '
        'ChkM85
        '
        Me.ChkM85.AutoSize = True
        Me.ChkM85.Location = New System.Drawing.Point(748, 553)
        Me.ChkM85.Name = "ChkM85"
        Me.ChkM85.Size = New System.Drawing.Size(15, 14)
        Me.ChkM85.TabIndex = 259
        Me.ChkM85.Tag = "0"
        Me.ChkM85.UseVisualStyleBackColor = True
        Me.ChkM85.Visible = False
        '
        'ChkT85
        '
        Me.ChkT85.AutoSize = True
        Me.ChkT85.Location = New System.Drawing.Point(692, 553)
        Me.ChkT85.Name = "ChkT85"
        Me.ChkT85.Size = New System.Drawing.Size(15, 14)
        Me.ChkT85.TabIndex = 257
        Me.ChkT85.Tag = "0"
        Me.ChkT85.UseVisualStyleBackColor = True
        '
        'ChkM84
        '
        Me.ChkM84.AutoSize = True
        Me.ChkM84.Location = New System.Drawing.Point(748, 534)
        Me.ChkM84.Name = "ChkM84"
        Me.ChkM84.Size = New System.Drawing.Size(15, 14)
        Me.ChkM84.TabIndex = 256
        Me.ChkM84.Tag = "0"
        Me.ChkM84.UseVisualStyleBackColor = True
        Me.ChkM84.Visible = False
        '
        'ChkT84
        '
        Me.ChkT84.AutoSize = True
        Me.ChkT84.Location = New System.Drawing.Point(692, 534)
        Me.ChkT84.Name = "ChkT84"
        Me.ChkT84.Size = New System.Drawing.Size(15, 14)
        Me.ChkT84.TabIndex = 254
        Me.ChkT84.Tag = "0"
        Me.ChkT84.UseVisualStyleBackColor = True
        '
        'ChkM83
        '
        Me.ChkM83.AutoSize = True
        Me.ChkM83.Location = New System.Drawing.Point(748, 514)
        Me.ChkM83.Name = "ChkM83"
        Me.ChkM83.Size = New System.Drawing.Size(15, 14)
        Me.ChkM83.TabIndex = 253
        Me.ChkM83.Tag = "0"
        Me.ChkM83.UseVisualStyleBackColor = True
        Me.ChkM83.Visible = False
        '
        'ChkT83
        '
        Me.ChkT83.AutoSize = True
        Me.ChkT83.Location = New System.Drawing.Point(692, 514)
        Me.ChkT83.Name = "ChkT83"
        Me.ChkT83.Size = New System.Drawing.Size(15, 14)
        Me.ChkT83.TabIndex = 251
        Me.ChkT83.Tag = "0"
        Me.ChkT83.UseVisualStyleBackColor = True
        '
        'ChkM82
        '
        Me.ChkM82.AutoSize = True
        Me.ChkM82.Location = New System.Drawing.Point(748, 494)
        Me.ChkM82.Name = "ChkM82"
        Me.ChkM82.Size = New System.Drawing.Size(15, 14)
        Me.ChkM82.TabIndex = 250
        Me.ChkM82.Tag = "0"
        Me.ChkM82.UseVisualStyleBackColor = True
        Me.ChkM82.Visible = False
        '
        'ChkT82
        '
        Me.ChkT82.AutoSize = True
        Me.ChkT82.Location = New System.Drawing.Point(692, 494)
        Me.ChkT82.Name = "ChkT82"
        Me.ChkT82.Size = New System.Drawing.Size(15, 14)
        Me.ChkT82.TabIndex = 248
        Me.ChkT82.Tag = "0"
        Me.ChkT82.UseVisualStyleBackColor = True
        '
        'lblM100
        '
        Me.lblM100.AutoEllipsis = True
        Me.lblM100.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM100.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM100.Location = New System.Drawing.Point(786, 411)
        Me.lblM100.Name = "lblM100"
        Me.lblM100.Size = New System.Drawing.Size(100, 17)
        Me.lblM100.TabIndex = 378
        Me.lblM100.Tag = "0"
        Me.lblM100.Text = "名称 :"
        Me.lblM100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM99
        '
        Me.lblM99.AutoEllipsis = True
        Me.lblM99.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM99.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM99.Location = New System.Drawing.Point(786, 391)
        Me.lblM99.Name = "lblM99"
        Me.lblM99.Size = New System.Drawing.Size(100, 17)
        Me.lblM99.TabIndex = 377
        Me.lblM99.Tag = "0"
        Me.lblM99.Text = "名称 :"
        Me.lblM99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM98
        '
        Me.lblM98.AutoEllipsis = True
        Me.lblM98.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM98.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM98.Location = New System.Drawing.Point(786, 365)
        Me.lblM98.Name = "lblM98"
        Me.lblM98.Size = New System.Drawing.Size(100, 17)
        Me.lblM98.TabIndex = 376
        Me.lblM98.Tag = "0"
        Me.lblM98.Text = "名称 :"
        Me.lblM98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM97
        '
        Me.lblM97.AutoEllipsis = True
        Me.lblM97.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM97.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM97.Location = New System.Drawing.Point(786, 345)
        Me.lblM97.Name = "lblM97"
        Me.lblM97.Size = New System.Drawing.Size(100, 17)
        Me.lblM97.TabIndex = 375
        Me.lblM97.Tag = "0"
        Me.lblM97.Text = "名称 :"
        Me.lblM97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM96
        '
        Me.lblM96.AutoEllipsis = True
        Me.lblM96.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM96.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM96.Location = New System.Drawing.Point(786, 325)
        Me.lblM96.Name = "lblM96"
        Me.lblM96.Size = New System.Drawing.Size(100, 17)
        Me.lblM96.TabIndex = 374
        Me.lblM96.Tag = "0"
        Me.lblM96.Text = "名称 :"
        Me.lblM96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM95
        '
        Me.lblM95.AutoEllipsis = True
        Me.lblM95.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM95.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM95.Location = New System.Drawing.Point(786, 305)
        Me.lblM95.Name = "lblM95"
        Me.lblM95.Size = New System.Drawing.Size(100, 17)
        Me.lblM95.TabIndex = 373
        Me.lblM95.Tag = "0"
        Me.lblM95.Text = "名称 :"
        Me.lblM95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM94
        '
        Me.lblM94.AutoEllipsis = True
        Me.lblM94.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM94.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM94.Location = New System.Drawing.Point(786, 285)
        Me.lblM94.Name = "lblM94"
        Me.lblM94.Size = New System.Drawing.Size(100, 17)
        Me.lblM94.TabIndex = 372
        Me.lblM94.Tag = "0"
        Me.lblM94.Text = "名称 :"
        Me.lblM94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM93
        '
        Me.lblM93.AutoEllipsis = True
        Me.lblM93.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM93.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM93.Location = New System.Drawing.Point(786, 265)
        Me.lblM93.Name = "lblM93"
        Me.lblM93.Size = New System.Drawing.Size(100, 17)
        Me.lblM93.TabIndex = 371
        Me.lblM93.Tag = "0"
        Me.lblM93.Text = "名称 :"
        Me.lblM93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM92
        '
        Me.lblM92.AutoEllipsis = True
        Me.lblM92.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM92.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM92.Location = New System.Drawing.Point(786, 245)
        Me.lblM92.Name = "lblM92"
        Me.lblM92.Size = New System.Drawing.Size(100, 17)
        Me.lblM92.TabIndex = 370
        Me.lblM92.Tag = "0"
        Me.lblM92.Text = "名称 :"
        Me.lblM92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM91
        '
        Me.lblM91.AutoEllipsis = True
        Me.lblM91.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM91.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM91.Location = New System.Drawing.Point(786, 225)
        Me.lblM91.Name = "lblM91"
        Me.lblM91.Size = New System.Drawing.Size(100, 17)
        Me.lblM91.TabIndex = 369
        Me.lblM91.Tag = "0"
        Me.lblM91.Text = "名称 :"
        Me.lblM91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM90
        '
        Me.lblM90.AutoEllipsis = True
        Me.lblM90.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM90.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM90.Location = New System.Drawing.Point(786, 205)
        Me.lblM90.Name = "lblM90"
        Me.lblM90.Size = New System.Drawing.Size(100, 17)
        Me.lblM90.TabIndex = 368
        Me.lblM90.Tag = "0"
        Me.lblM90.Text = "名称 :"
        Me.lblM90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM89
        '
        Me.lblM89.AutoEllipsis = True
        Me.lblM89.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM89.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM89.Location = New System.Drawing.Point(786, 185)
        Me.lblM89.Name = "lblM89"
        Me.lblM89.Size = New System.Drawing.Size(100, 17)
        Me.lblM89.TabIndex = 367
        Me.lblM89.Tag = "0"
        Me.lblM89.Text = "名称 :"
        Me.lblM89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM88
        '
        Me.lblM88.AutoEllipsis = True
        Me.lblM88.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM88.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM88.Location = New System.Drawing.Point(588, 611)
        Me.lblM88.Name = "lblM88"
        Me.lblM88.Size = New System.Drawing.Size(100, 17)
        Me.lblM88.TabIndex = 366
        Me.lblM88.Tag = "0"
        Me.lblM88.Text = "名称 :"
        Me.lblM88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM87
        '
        Me.lblM87.AutoEllipsis = True
        Me.lblM87.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM87.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM87.Location = New System.Drawing.Point(588, 591)
        Me.lblM87.Name = "lblM87"
        Me.lblM87.Size = New System.Drawing.Size(100, 17)
        Me.lblM87.TabIndex = 365
        Me.lblM87.Tag = "0"
        Me.lblM87.Text = "名称 :"
        Me.lblM87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM86
        '
        Me.lblM86.AutoEllipsis = True
        Me.lblM86.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM86.Location = New System.Drawing.Point(588, 571)
        Me.lblM86.Name = "lblM86"
        Me.lblM86.Size = New System.Drawing.Size(100, 17)
        Me.lblM86.TabIndex = 364
        Me.lblM86.Tag = "0"
        Me.lblM86.Text = "名称 :"
        Me.lblM86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM85
        '
        Me.lblM85.AutoEllipsis = True
        Me.lblM85.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM85.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM85.Location = New System.Drawing.Point(588, 551)
        Me.lblM85.Name = "lblM85"
        Me.lblM85.Size = New System.Drawing.Size(100, 16)
        Me.lblM85.TabIndex = 363
        Me.lblM85.Tag = "0"
        Me.lblM85.Text = "名称 :"
        Me.lblM85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM84
        '
        Me.lblM84.AutoEllipsis = True
        Me.lblM84.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM84.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM84.Location = New System.Drawing.Point(588, 531)
        Me.lblM84.Name = "lblM84"
        Me.lblM84.Size = New System.Drawing.Size(100, 17)
        Me.lblM84.TabIndex = 362
        Me.lblM84.Tag = "0"
        Me.lblM84.Text = "名称 :"
        Me.lblM84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM83
        '
        Me.lblM83.AutoEllipsis = True
        Me.lblM83.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM83.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM83.Location = New System.Drawing.Point(588, 511)
        Me.lblM83.Name = "lblM83"
        Me.lblM83.Size = New System.Drawing.Size(100, 17)
        Me.lblM83.TabIndex = 361
        Me.lblM83.Tag = "0"
        Me.lblM83.Text = "名称 :"
        Me.lblM83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM82
        '
        Me.lblM82.AutoEllipsis = True
        Me.lblM82.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM82.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM82.Location = New System.Drawing.Point(588, 491)
        Me.lblM82.Name = "lblM82"
        Me.lblM82.Size = New System.Drawing.Size(100, 17)
        Me.lblM82.TabIndex = 360
        Me.lblM82.Tag = "0"
        Me.lblM82.Text = "名称 :"
        Me.lblM82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkM81
        '
        Me.ChkM81.AutoSize = True
        Me.ChkM81.Location = New System.Drawing.Point(748, 474)
        Me.ChkM81.Name = "ChkM81"
        Me.ChkM81.Size = New System.Drawing.Size(15, 14)
        Me.ChkM81.TabIndex = 247
        Me.ChkM81.Tag = "0"
        Me.ChkM81.UseVisualStyleBackColor = True
        Me.ChkM81.Visible = False
        '
        'ChkT81
        '
        Me.ChkT81.AutoSize = True
        Me.ChkT81.Location = New System.Drawing.Point(692, 474)
        Me.ChkT81.Name = "ChkT81"
        Me.ChkT81.Size = New System.Drawing.Size(15, 14)
        Me.ChkT81.TabIndex = 245
        Me.ChkT81.Tag = "0"
        Me.ChkT81.UseVisualStyleBackColor = True
        '
        'lblM81
        '
        Me.lblM81.AutoEllipsis = True
        Me.lblM81.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM81.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM81.Location = New System.Drawing.Point(588, 471)
        Me.lblM81.Name = "lblM81"
        Me.lblM81.Size = New System.Drawing.Size(100, 17)
        Me.lblM81.TabIndex = 359
        Me.lblM81.Tag = "0"
        Me.lblM81.Text = "名称 :"
        Me.lblM81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkSyohnAuto
        '
        Me.chkSyohnAuto.AutoSize = True
        Me.chkSyohnAuto.CausesValidation = False
        Me.chkSyohnAuto.ForeColor = System.Drawing.Color.Red
        Me.chkSyohnAuto.Location = New System.Drawing.Point(64, 224)
        Me.chkSyohnAuto.Name = "chkSyohnAuto"
        Me.chkSyohnAuto.Size = New System.Drawing.Size(15, 14)
        Me.chkSyohnAuto.TabIndex = 441
        Me.chkSyohnAuto.Tag = "0"
        Me.chkSyohnAuto.UseVisualStyleBackColor = True
        '
        'lblSyohnAuto
        '
        Me.lblSyohnAuto.AutoEllipsis = True
        Me.lblSyohnAuto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSyohnAuto.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyohnAuto.ForeColor = System.Drawing.Color.Gray
        Me.lblSyohnAuto.Location = New System.Drawing.Point(82, 224)
        Me.lblSyohnAuto.Name = "lblSyohnAuto"
        Me.lblSyohnAuto.Size = New System.Drawing.Size(80, 16)
        Me.lblSyohnAuto.TabIndex = 442
        Me.lblSyohnAuto.Tag = "0"
        Me.lblSyohnAuto.Text = "商品自動発番"
        Me.lblSyohnAuto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(946, 188)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 272
        Me.CheckBox1.Tag = "0"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'TxtC103
        '
        Me.TxtC103.Location = New System.Drawing.Point(906, 469)
        Me.TxtC103.Name = "TxtC103"
        Me.TxtC103.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.TxtC103.NnsDecimal = CType(0, Short)
        Me.TxtC103.NnsDefault = ""
        Me.TxtC103.NnsErrValue = False
        Me.TxtC103.NnsExitCheck = True
        Me.TxtC103.NnsFormat = ""
        Me.TxtC103.NnsMaxByte = CType(3, Short)
        Me.TxtC103.NnsMaxValue = CType(999, Decimal)
        Me.TxtC103.NnsMinValue = CType(0, Decimal)
        Me.TxtC103.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.TxtC103.NnsMsg = ""
        Me.TxtC103.NnsNextFocus = True
        Me.TxtC103.NnsOnlyChar = ""
        Me.TxtC103.NnsSelAll = True
        Me.TxtC103.Nnsﾏｲﾅｽ = False
        Me.TxtC103.Size = New System.Drawing.Size(36, 19)
        Me.TxtC103.TabIndex = 450
        Me.TxtC103.Tag = "0"
        Me.TxtC103.Text = "123"
        Me.TxtC103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC102
        '
        Me.TxtC102.Location = New System.Drawing.Point(906, 448)
        Me.TxtC102.Name = "TxtC102"
        Me.TxtC102.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.TxtC102.NnsDecimal = CType(0, Short)
        Me.TxtC102.NnsDefault = ""
        Me.TxtC102.NnsErrValue = False
        Me.TxtC102.NnsExitCheck = True
        Me.TxtC102.NnsFormat = ""
        Me.TxtC102.NnsMaxByte = CType(3, Short)
        Me.TxtC102.NnsMaxValue = CType(999, Decimal)
        Me.TxtC102.NnsMinValue = CType(0, Decimal)
        Me.TxtC102.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.TxtC102.NnsMsg = ""
        Me.TxtC102.NnsNextFocus = True
        Me.TxtC102.NnsOnlyChar = ""
        Me.TxtC102.NnsSelAll = True
        Me.TxtC102.Nnsﾏｲﾅｽ = False
        Me.TxtC102.Size = New System.Drawing.Size(36, 19)
        Me.TxtC102.TabIndex = 447
        Me.TxtC102.Tag = "0"
        Me.TxtC102.Text = "123"
        Me.TxtC102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC101
        '
        Me.TxtC101.Location = New System.Drawing.Point(906, 429)
        Me.TxtC101.Name = "TxtC101"
        Me.TxtC101.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.TxtC101.NnsDecimal = CType(0, Short)
        Me.TxtC101.NnsDefault = ""
        Me.TxtC101.NnsErrValue = False
        Me.TxtC101.NnsExitCheck = True
        Me.TxtC101.NnsFormat = ""
        Me.TxtC101.NnsMaxByte = CType(3, Short)
        Me.TxtC101.NnsMaxValue = CType(999, Decimal)
        Me.TxtC101.NnsMinValue = CType(0, Decimal)
        Me.TxtC101.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.TxtC101.NnsMsg = ""
        Me.TxtC101.NnsNextFocus = True
        Me.TxtC101.NnsOnlyChar = ""
        Me.TxtC101.NnsSelAll = True
        Me.TxtC101.Nnsﾏｲﾅｽ = False
        Me.TxtC101.Size = New System.Drawing.Size(36, 19)
        Me.TxtC101.TabIndex = 444
        Me.TxtC101.Tag = "0"
        Me.TxtC101.Text = "123"
        Me.TxtC101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM103
        '
        Me.ChkM103.AutoSize = True
        Me.ChkM103.Location = New System.Drawing.Point(946, 474)
        Me.ChkM103.Name = "ChkM103"
        Me.ChkM103.Size = New System.Drawing.Size(15, 14)
        Me.ChkM103.TabIndex = 451
        Me.ChkM103.Tag = "0"
        Me.ChkM103.UseVisualStyleBackColor = True
        '
        'ChkT103
        '
        Me.ChkT103.AutoSize = True
        Me.ChkT103.Location = New System.Drawing.Point(890, 474)
        Me.ChkT103.Name = "ChkT103"
        Me.ChkT103.Size = New System.Drawing.Size(15, 14)
        Me.ChkT103.TabIndex = 449
        Me.ChkT103.Tag = "0"
        Me.ChkT103.UseVisualStyleBackColor = True
        '
        'ChkM102
        '
        Me.ChkM102.AutoSize = True
        Me.ChkM102.Location = New System.Drawing.Point(946, 453)
        Me.ChkM102.Name = "ChkM102"
        Me.ChkM102.Size = New System.Drawing.Size(15, 14)
        Me.ChkM102.TabIndex = 448
        Me.ChkM102.Tag = "0"
        Me.ChkM102.UseVisualStyleBackColor = True
        Me.ChkM102.Visible = False
        '
        'ChkT102
        '
        Me.ChkT102.AutoSize = True
        Me.ChkT102.Location = New System.Drawing.Point(890, 453)
        Me.ChkT102.Name = "ChkT102"
        Me.ChkT102.Size = New System.Drawing.Size(15, 14)
        Me.ChkT102.TabIndex = 446
        Me.ChkT102.Tag = "0"
        Me.ChkT102.UseVisualStyleBackColor = True
        '
        'ChkM101
        '
        Me.ChkM101.AutoSize = True
        Me.ChkM101.Location = New System.Drawing.Point(946, 434)
        Me.ChkM101.Name = "ChkM101"
        Me.ChkM101.Size = New System.Drawing.Size(15, 14)
        Me.ChkM101.TabIndex = 445
        Me.ChkM101.Tag = "0"
        Me.ChkM101.UseVisualStyleBackColor = True
        Me.ChkM101.Visible = False
        '
        'TagCheckBox101
        '
        Me.TagCheckBox101.AutoSize = True
        Me.TagCheckBox101.Location = New System.Drawing.Point(890, 434)
        Me.TagCheckBox101.Name = "ChkT101"
        Me.TagCheckBox101.Size = New System.Drawing.Size(15, 14)
        Me.TagCheckBox101.TabIndex = 443
        Me.TagCheckBox101.Tag = "0"
        Me.TagCheckBox101.UseVisualStyleBackColor = True
        '
        'MarkLabel103
        '
        Me.MarkLabel103.AutoEllipsis = True
        Me.MarkLabel103.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel103.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel103.Location = New System.Drawing.Point(786, 471)
        Me.MarkLabel103.Name = "lblM103"
        Me.MarkLabel103.Size = New System.Drawing.Size(100, 17)
        Me.MarkLabel103.TabIndex = 454
        Me.MarkLabel103.Tag = "0"
        Me.MarkLabel103.Text = "名称 :"
        Me.MarkLabel103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MarkLabel102
        '
        Me.MarkLabel102.AutoEllipsis = True
        Me.MarkLabel102.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel102.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel102.Location = New System.Drawing.Point(786, 450)
        Me.MarkLabel102.Name = "lblM102"
        Me.MarkLabel102.Size = New System.Drawing.Size(100, 17)
        Me.MarkLabel102.TabIndex = 453
        Me.MarkLabel102.Tag = "0"
        Me.MarkLabel102.Text = "名称 :"
        Me.MarkLabel102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MarkLabel101
        '
        Me.MarkLabel101.AutoEllipsis = True
        Me.MarkLabel101.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel101.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel101.Location = New System.Drawing.Point(786, 431)
        Me.MarkLabel101.Name = "lblM101"
        Me.MarkLabel101.Size = New System.Drawing.Size(100, 17)
        Me.MarkLabel101.TabIndex = 452
        Me.MarkLabel101.Tag = "0"
        Me.MarkLabel101.Text = "名称 :"
        Me.MarkLabel101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CodeTextBox104
        '
        Me.CodeTextBox104.Location = New System.Drawing.Point(906, 489)
        Me.CodeTextBox104.Name = "TxtC104"
        Me.CodeTextBox104.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.CodeTextBox104.NnsDecimal = CType(0, Short)
        Me.CodeTextBox104.NnsDefault = ""
        Me.CodeTextBox104.NnsErrValue = False
        Me.CodeTextBox104.NnsExitCheck = True
        Me.CodeTextBox104.NnsFormat = ""
        Me.CodeTextBox104.NnsMaxByte = CType(3, Short)
        Me.CodeTextBox104.NnsMaxValue = CType(999, Decimal)
        Me.CodeTextBox104.NnsMinValue = CType(0, Decimal)
        Me.CodeTextBox104.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.CodeTextBox104.NnsMsg = ""
        Me.CodeTextBox104.NnsNextFocus = True
        Me.CodeTextBox104.NnsOnlyChar = ""
        Me.CodeTextBox104.NnsSelAll = True
        Me.CodeTextBox104.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox104.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox104.TabIndex = 456
        Me.CodeTextBox104.Tag = "0"
        Me.CodeTextBox104.Text = "123"
        Me.CodeTextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MarkCheckBox104
        '
        Me.MarkCheckBox104.AutoSize = True
        Me.MarkCheckBox104.Location = New System.Drawing.Point(946, 494)
        Me.MarkCheckBox104.Name = "ChkM104"
        Me.MarkCheckBox104.Size = New System.Drawing.Size(15, 14)
        Me.MarkCheckBox104.TabIndex = 457
        Me.MarkCheckBox104.Tag = "0"
        Me.MarkCheckBox104.UseVisualStyleBackColor = True
        Me.MarkCheckBox104.Visible = False
        '
        'TagCheckBox104
        '
        Me.TagCheckBox104.AutoSize = True
        Me.TagCheckBox104.Location = New System.Drawing.Point(890, 494)
        Me.TagCheckBox104.Name = "ChkT104"
        Me.TagCheckBox104.Size = New System.Drawing.Size(15, 14)
        Me.TagCheckBox104.TabIndex = 455
        Me.TagCheckBox104.Tag = "0"
        Me.TagCheckBox104.UseVisualStyleBackColor = True
        '
        'MarkLabel104
        '
        Me.MarkLabel104.AutoEllipsis = True
        Me.MarkLabel104.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel104.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel104.Location = New System.Drawing.Point(786, 491)
        Me.MarkLabel104.Name = "lblM104"
        Me.MarkLabel104.Size = New System.Drawing.Size(100, 17)
        Me.MarkLabel104.TabIndex = 458
        Me.MarkLabel104.Tag = "0"
        Me.MarkLabel104.Text = "名称 :"
        Me.MarkLabel104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC105
        '
        Me.txtC105.Location = New System.Drawing.Point(906, 509)
        Me.txtC105.Name = "txtC105"
        Me.txtC105.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtC105.NnsDecimal = CType(0, Short)
        Me.txtC105.NnsDefault = ""
        Me.txtC105.NnsErrValue = False
        Me.txtC105.NnsExitCheck = True
        Me.txtC105.NnsFormat = ""
        Me.txtC105.NnsMaxByte = CType(3, Short)
        Me.txtC105.NnsMaxValue = CType(999, Decimal)
        Me.txtC105.NnsMinValue = CType(0, Decimal)
        Me.txtC105.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtC105.NnsMsg = ""
        Me.txtC105.NnsNextFocus = True
        Me.txtC105.NnsOnlyChar = ""
        Me.txtC105.NnsSelAll = True
        Me.txtC105.Nnsﾏｲﾅｽ = False
        Me.txtC105.Size = New System.Drawing.Size(36, 19)
        Me.txtC105.TabIndex = 460
        Me.txtC105.Tag = "0"
        Me.txtC105.Text = "123"
        Me.txtC105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC105.Visible = False
        '
        'MarkCheckBox105
        '
        Me.MarkCheckBox105.AutoSize = True
        Me.MarkCheckBox105.Location = New System.Drawing.Point(946, 514)
        Me.MarkCheckBox105.Name = "ChkM105"
        Me.MarkCheckBox105.Size = New System.Drawing.Size(15, 14)
        Me.MarkCheckBox105.TabIndex = 461
        Me.MarkCheckBox105.Tag = "0"
        Me.MarkCheckBox105.UseVisualStyleBackColor = True
        Me.MarkCheckBox105.Visible = False
        '
        'TagCheckBox105
        '
        Me.TagCheckBox105.AutoSize = True
        Me.TagCheckBox105.Location = New System.Drawing.Point(890, 514)
        Me.TagCheckBox105.Name = "chkT105"
        Me.TagCheckBox105.Size = New System.Drawing.Size(15, 14)
        Me.TagCheckBox105.TabIndex = 459
        Me.TagCheckBox105.Tag = "0"
        Me.TagCheckBox105.UseVisualStyleBackColor = True
        Me.TagCheckBox105.Visible = False
        '
        'MarkLabel105
        '
        Me.MarkLabel105.AutoEllipsis = True
        Me.MarkLabel105.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel105.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel105.Location = New System.Drawing.Point(786, 511)
        Me.MarkLabel105.Name = "lblM105"
        Me.MarkLabel105.Size = New System.Drawing.Size(100, 17)
        Me.MarkLabel105.TabIndex = 462
        Me.MarkLabel105.Tag = "0"
        Me.MarkLabel105.Text = "名称 :"
        Me.MarkLabel105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MarkLabel105.Visible = False
        '
        'txtC106
        '
        Me.txtC106.Location = New System.Drawing.Point(906, 529)
        Me.txtC106.Name = "txtC106"
        Me.txtC106.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtC106.NnsDecimal = CType(0, Short)
        Me.txtC106.NnsDefault = ""
        Me.txtC106.NnsErrValue = False
        Me.txtC106.NnsExitCheck = True
        Me.txtC106.NnsFormat = ""
        Me.txtC106.NnsMaxByte = CType(3, Short)
        Me.txtC106.NnsMaxValue = CType(999, Decimal)
        Me.txtC106.NnsMinValue = CType(0, Decimal)
        Me.txtC106.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtC106.NnsMsg = ""
        Me.txtC106.NnsNextFocus = True
        Me.txtC106.NnsOnlyChar = ""
        Me.txtC106.NnsSelAll = True
        Me.txtC106.Nnsﾏｲﾅｽ = False
        Me.txtC106.Size = New System.Drawing.Size(36, 19)
        Me.txtC106.TabIndex = 464
        Me.txtC106.Tag = "0"
        Me.txtC106.Text = "123"
        Me.txtC106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MarkCheckBox106
        '
        Me.MarkCheckBox106.AutoSize = True
        Me.MarkCheckBox106.Location = New System.Drawing.Point(946, 534)
        Me.MarkCheckBox106.Name = "Chkm106"
        Me.MarkCheckBox106.Size = New System.Drawing.Size(15, 14)
        Me.MarkCheckBox106.TabIndex = 465
        Me.MarkCheckBox106.Tag = "0"
        Me.MarkCheckBox106.UseVisualStyleBackColor = True
        Me.MarkCheckBox106.Visible = False
        '
        'TagCheckBox106
        '
        Me.TagCheckBox106.AutoSize = True
        Me.TagCheckBox106.Location = New System.Drawing.Point(890, 534)
        Me.TagCheckBox106.Name = "ChkT106"
        Me.TagCheckBox106.Size = New System.Drawing.Size(15, 14)
        Me.TagCheckBox106.TabIndex = 463
        Me.TagCheckBox106.Tag = "0"
        Me.TagCheckBox106.UseVisualStyleBackColor = True
        '
        'MarkLabel106
        '
        Me.MarkLabel106.AutoEllipsis = True
        Me.MarkLabel106.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel106.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel106.Location = New System.Drawing.Point(786, 531)
        Me.MarkLabel106.Name = "lblM106"
        Me.MarkLabel106.Size = New System.Drawing.Size(100, 17)
        Me.MarkLabel106.TabIndex = 466
        Me.MarkLabel106.Tag = "0"
        Me.MarkLabel106.Text = "名称 :"
        Me.MarkLabel106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CodeTextBox107
        '
        Me.CodeTextBox107.Location = New System.Drawing.Point(906, 548)
        Me.CodeTextBox107.Name = "TxtC107"
        Me.CodeTextBox107.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.CodeTextBox107.NnsDecimal = CType(0, Short)
        Me.CodeTextBox107.NnsDefault = ""
        Me.CodeTextBox107.NnsErrValue = False
        Me.CodeTextBox107.NnsExitCheck = True
        Me.CodeTextBox107.NnsFormat = ""
        Me.CodeTextBox107.NnsMaxByte = CType(3, Short)
        Me.CodeTextBox107.NnsMaxValue = CType(999, Decimal)
        Me.CodeTextBox107.NnsMinValue = CType(0, Decimal)
        Me.CodeTextBox107.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.CodeTextBox107.NnsMsg = ""
        Me.CodeTextBox107.NnsNextFocus = True
        Me.CodeTextBox107.NnsOnlyChar = ""
        Me.CodeTextBox107.NnsSelAll = True
        Me.CodeTextBox107.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox107.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox107.TabIndex = 468
        Me.CodeTextBox107.Tag = "0"
        Me.CodeTextBox107.Text = "123"
        Me.CodeTextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MarkCheckBox107
        '
        Me.MarkCheckBox107.AutoSize = True
        Me.MarkCheckBox107.Location = New System.Drawing.Point(946, 553)
        Me.MarkCheckBox107.Name = "ChkM107"
        Me.MarkCheckBox107.Size = New System.Drawing.Size(15, 14)
        Me.MarkCheckBox107.TabIndex = 469
        Me.MarkCheckBox107.Tag = "0"
        Me.MarkCheckBox107.UseVisualStyleBackColor = True
        Me.MarkCheckBox107.Visible = False
        '
        'TagCheckBox107
        '
        Me.TagCheckBox107.AutoSize = True
        Me.TagCheckBox107.Location = New System.Drawing.Point(890, 553)
        Me.TagCheckBox107.Name = "ChkT107"
        Me.TagCheckBox107.Size = New System.Drawing.Size(15, 14)
        Me.TagCheckBox107.TabIndex = 467
        Me.TagCheckBox107.Tag = "0"
        Me.TagCheckBox107.UseVisualStyleBackColor = True
        '
        'MarkLabel107
        '
        Me.MarkLabel107.AutoEllipsis = True
        Me.MarkLabel107.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel107.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel107.Location = New System.Drawing.Point(786, 551)
        Me.MarkLabel107.Name = "lblM107"
        Me.MarkLabel107.Size = New System.Drawing.Size(100, 16)
        Me.MarkLabel107.TabIndex = 470
        Me.MarkLabel107.Tag = "0"
        Me.MarkLabel107.Text = "名称 :"
        Me.MarkLabel107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CodeTextBox108
        '
        Me.CodeTextBox108.Location = New System.Drawing.Point(906, 569)
        Me.CodeTextBox108.Name = "TxtC108"
        Me.CodeTextBox108.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.CodeTextBox108.NnsDecimal = CType(0, Short)
        Me.CodeTextBox108.NnsDefault = ""
        Me.CodeTextBox108.NnsErrValue = False
        Me.CodeTextBox108.NnsExitCheck = True
        Me.CodeTextBox108.NnsFormat = ""
        Me.CodeTextBox108.NnsMaxByte = CType(3, Short)
        Me.CodeTextBox108.NnsMaxValue = CType(999, Decimal)
        Me.CodeTextBox108.NnsMinValue = CType(0, Decimal)
        Me.CodeTextBox108.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.CodeTextBox108.NnsMsg = ""
        Me.CodeTextBox108.NnsNextFocus = True
        Me.CodeTextBox108.NnsOnlyChar = ""
        Me.CodeTextBox108.NnsSelAll = True
        Me.CodeTextBox108.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox108.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox108.TabIndex = 472
        Me.CodeTextBox108.Tag = "0"
        Me.CodeTextBox108.Text = "123"
        Me.CodeTextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MarkCheckBox108
        '
        Me.MarkCheckBox108.AutoSize = True
        Me.MarkCheckBox108.Location = New System.Drawing.Point(946, 574)
        Me.MarkCheckBox108.Name = "ChkM108"
        Me.MarkCheckBox108.Size = New System.Drawing.Size(15, 14)
        Me.MarkCheckBox108.TabIndex = 473
        Me.MarkCheckBox108.Tag = "0"
        Me.MarkCheckBox108.UseVisualStyleBackColor = True
        '
        'TagCheckBox108
        '
        Me.TagCheckBox108.AutoSize = True
        Me.TagCheckBox108.Location = New System.Drawing.Point(890, 574)
        Me.TagCheckBox108.Name = "ChkT108"
        Me.TagCheckBox108.Size = New System.Drawing.Size(15, 14)
        Me.TagCheckBox108.TabIndex = 471
        Me.TagCheckBox108.Tag = "0"
        Me.TagCheckBox108.UseVisualStyleBackColor = True
        '
        'MarkLabel108
        '
        Me.MarkLabel108.AutoEllipsis = True
        Me.MarkLabel108.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel108.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel108.Location = New System.Drawing.Point(786, 571)
        Me.MarkLabel108.Name = "lblM108"
        Me.MarkLabel108.Size = New System.Drawing.Size(100, 17)
        Me.MarkLabel108.TabIndex = 474
        Me.MarkLabel108.Tag = "0"
        Me.MarkLabel108.Text = "名称 :"
        Me.MarkLabel108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC109
        '
        Me.txtC109.Location = New System.Drawing.Point(906, 589)
        Me.txtC109.Name = "txtC109"
        Me.txtC109.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtC109.NnsDecimal = CType(0, Short)
        Me.txtC109.NnsDefault = ""
        Me.txtC109.NnsErrValue = False
        Me.txtC109.NnsExitCheck = True
        Me.txtC109.NnsFormat = ""
        Me.txtC109.NnsMaxByte = CType(3, Short)
        Me.txtC109.NnsMaxValue = CType(999, Decimal)
        Me.txtC109.NnsMinValue = CType(0, Decimal)
        Me.txtC109.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtC109.NnsMsg = ""
        Me.txtC109.NnsNextFocus = True
        Me.txtC109.NnsOnlyChar = ""
        Me.txtC109.NnsSelAll = True
        Me.txtC109.Nnsﾏｲﾅｽ = False
        Me.txtC109.Size = New System.Drawing.Size(36, 19)
        Me.txtC109.TabIndex = 476
        Me.txtC109.Tag = "0"
        Me.txtC109.Text = "123"
        Me.txtC109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MarkCheckBox109
        '
        Me.MarkCheckBox109.AutoSize = True
        Me.MarkCheckBox109.Location = New System.Drawing.Point(946, 594)
        Me.MarkCheckBox109.Name = "ChkM109"
        Me.MarkCheckBox109.Size = New System.Drawing.Size(15, 14)
        Me.MarkCheckBox109.TabIndex = 477
        Me.MarkCheckBox109.Tag = "0"
        Me.MarkCheckBox109.UseVisualStyleBackColor = True
        Me.MarkCheckBox109.Visible = False
        '
        'TagCheckBox109
        '
        Me.TagCheckBox109.AutoSize = True
        Me.TagCheckBox109.Location = New System.Drawing.Point(890, 594)
        Me.TagCheckBox109.Name = "ChkT109"
        Me.TagCheckBox109.Size = New System.Drawing.Size(15, 14)
        Me.TagCheckBox109.TabIndex = 475
        Me.TagCheckBox109.Tag = "0"
        Me.TagCheckBox109.UseVisualStyleBackColor = True
        '
        'MarkLabel109
        '
        Me.MarkLabel109.AutoEllipsis = True
        Me.MarkLabel109.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel109.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel109.Location = New System.Drawing.Point(786, 591)
        Me.MarkLabel109.Name = "lblM109"
        Me.MarkLabel109.Size = New System.Drawing.Size(100, 17)
        Me.MarkLabel109.TabIndex = 478
        Me.MarkLabel109.Tag = "0"
        Me.MarkLabel109.Text = "名称 :"
        Me.MarkLabel109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC110
        '
        Me.txtC110.Location = New System.Drawing.Point(906, 609)
        Me.txtC110.Name = "txtC110"
        Me.txtC110.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtC110.NnsDecimal = CType(0, Short)
        Me.txtC110.NnsDefault = ""
        Me.txtC110.NnsErrValue = False
        Me.txtC110.NnsExitCheck = True
        Me.txtC110.NnsFormat = ""
        Me.txtC110.NnsMaxByte = CType(3, Short)
        Me.txtC110.NnsMaxValue = CType(999, Decimal)
        Me.txtC110.NnsMinValue = CType(0, Decimal)
        Me.txtC110.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtC110.NnsMsg = ""
        Me.txtC110.NnsNextFocus = True
        Me.txtC110.NnsOnlyChar = ""
        Me.txtC110.NnsSelAll = True
        Me.txtC110.Nnsﾏｲﾅｽ = False
        Me.txtC110.Size = New System.Drawing.Size(36, 19)
        Me.txtC110.TabIndex = 480
        Me.txtC110.Tag = "0"
        Me.txtC110.Text = "123"
        Me.txtC110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MarkCheckBox110
        '
        Me.MarkCheckBox110.AutoSize = True
        Me.MarkCheckBox110.Location = New System.Drawing.Point(946, 614)
        Me.MarkCheckBox110.Name = "ChkM110"
        Me.MarkCheckBox110.Size = New System.Drawing.Size(15, 14)
        Me.MarkCheckBox110.TabIndex = 481
        Me.MarkCheckBox110.Tag = "0"
        Me.MarkCheckBox110.UseVisualStyleBackColor = True
        Me.MarkCheckBox110.Visible = False
        '
        'TagCheckBox110
        '
        Me.TagCheckBox110.AutoSize = True
        Me.TagCheckBox110.Location = New System.Drawing.Point(890, 614)
        Me.TagCheckBox110.Name = "ChkT110"
        Me.TagCheckBox110.Size = New System.Drawing.Size(15, 14)
        Me.TagCheckBox110.TabIndex = 479
        Me.TagCheckBox110.Tag = "0"
        Me.TagCheckBox110.UseVisualStyleBackColor = True
        '
        'MarkLabel110
        '
        Me.MarkLabel110.AutoEllipsis = True
        Me.MarkLabel110.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkLabel110.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel110.Location = New System.Drawing.Point(786, 611)
        Me.MarkLabel110.Name = "lblM110"
        Me.MarkLabel110.Size = New System.Drawing.Size(100, 17)
        Me.MarkLabel110.TabIndex = 482
        Me.MarkLabel110.Tag = "0"
        Me.MarkLabel110.Text = "名称 :"
        Me.MarkLabel110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmH1280QFA_変更
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 732)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtC110)
        Me.Controls.Add(Me.MarkCheckBox110)
        Me.Controls.Add(Me.TagCheckBox110)
        Me.Controls.Add(Me.MarkLabel110)
        Me.Controls.Add(Me.txtC109)
        Me.Controls.Add(Me.MarkCheckBox109)
        Me.Controls.Add(Me.TagCheckBox109)
        Me.Controls.Add(Me.MarkLabel109)
        Me.Controls.Add(Me.CodeTextBox108)
        Me.Controls.Add(Me.MarkCheckBox108)
        Me.Controls.Add(Me.TagCheckBox108)
        Me.Controls.Add(Me.MarkLabel108)
        Me.Controls.Add(Me.CodeTextBox107)
        Me.Controls.Add(Me.MarkCheckBox107)
        Me.Controls.Add(Me.TagCheckBox107)
        Me.Controls.Add(Me.MarkLabel107)
        Me.Controls.Add(Me.txtC106)
        Me.Controls.Add(Me.MarkCheckBox106)
        Me.Controls.Add(Me.TagCheckBox106)
        Me.Controls.Add(Me.MarkLabel106)
        Me.Controls.Add(Me.txtC105)
        Me.Controls.Add(Me.MarkCheckBox105)
        Me.Controls.Add(Me.TagCheckBox105)
        Me.Controls.Add(Me.MarkLabel105)
        Me.Controls.Add(Me.CodeTextBox104)
        Me.Controls.Add(Me.MarkCheckBox104)
        Me.Controls.Add(Me.TagCheckBox104)
        Me.Controls.Add(Me.MarkLabel104)
        Me.Controls.Add(Me.TxtC103)
        Me.Controls.Add(Me.TxtC102)
        Me.Controls.Add(Me.TxtC101)
        Me.Controls.Add(Me.ChkM103)
        Me.Controls.Add(Me.ChkT103)
        Me.Controls.Add(Me.ChkM102)
        Me.Controls.Add(Me.ChkT102)
        Me.Controls.Add(Me.ChkM101)
        Me.Controls.Add(Me.TagCheckBox101)
        Me.Controls.Add(Me.MarkLabel103)
        Me.Controls.Add(Me.MarkLabel102)
        Me.Controls.Add(Me.MarkLabel101)
        Me.Controls.Add(Me.lblSyohnAuto)
        Me.Controls.Add(Me.chkSyohnAuto)
        Me.Controls.Add(Me.TxtC100)
        Me.Controls.Add(Me.TxtC99)
        Me.Controls.Add(Me.TxtC98)
    End Sub

End Class
