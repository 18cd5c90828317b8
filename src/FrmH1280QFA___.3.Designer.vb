Partial Public Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'CodeTextBox42
        '
        Me.CodeTextBox42.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox42.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox42.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox42.NnsMsg = ""
        Me.CodeTextBox42.NnsNextFocus = True
        Me.CodeTextBox42.NnsOnlyChar = ""
        Me.CodeTextBox42.NnsSelAll = True
        Me.CodeTextBox42.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox42.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox42.TabIndex = 128
        Me.CodeTextBox42.Tag = "0"
        Me.CodeTextBox42.Text = "123"
        Me.CodeTextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox41
        '
        Me.CodeTextBox41.Location = New System.Drawing.Point(302, 548)
        Me.CodeTextBox41.Name = "CodeTextBox41"
        Me.CodeTextBox41.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox41.NnsDecimal = 0
        Me.CodeTextBox41.NnsDefault = ""
        Me.CodeTextBox41.NnsErrValue = False
        Me.CodeTextBox41.NnsExitCheck = True
        Me.CodeTextBox41.NnsFormat = ""
        Me.CodeTextBox41.NnsMaxByte = 3
        Me.CodeTextBox41.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox41.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox41.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox41.NnsMsg = ""
        Me.CodeTextBox41.NnsNextFocus = True
        Me.CodeTextBox41.NnsOnlyChar = ""
        Me.CodeTextBox41.NnsSelAll = True
        Me.CodeTextBox41.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox41.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox41.TabIndex = 125
        Me.CodeTextBox41.Tag = "0"
        Me.CodeTextBox41.Text = "123"
        Me.CodeTextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox20
        '
        Me.CodeTextBox20.Location = New System.Drawing.Point(106, 569)
        Me.CodeTextBox20.Name = "CodeTextBox20"
        Me.CodeTextBox20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox20.NnsDecimal = 0
        Me.CodeTextBox20.NnsDefault = ""
        Me.CodeTextBox20.NnsErrValue = False
        Me.CodeTextBox20.NnsExitCheck = True
        Me.CodeTextBox20.NnsFormat = ""
        Me.CodeTextBox20.NnsMaxByte = 3
        Me.CodeTextBox20.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox20.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox20.NnsMsg = ""
        Me.CodeTextBox20.NnsNextFocus = True
        Me.CodeTextBox20.NnsOnlyChar = ""
        Me.CodeTextBox20.NnsSelAll = True
        Me.CodeTextBox20.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox20.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox20.TabIndex = 62
        Me.CodeTextBox20.Tag = "0"
        Me.CodeTextBox20.Text = "123"
        Me.CodeTextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox19
        '
        Me.CodeTextBox19.Location = New System.Drawing.Point(106, 548)
        Me.CodeTextBox19.Name = "CodeTextBox19"
        Me.CodeTextBox19.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox19.NnsDecimal = 0
        Me.CodeTextBox19.NnsDefault = ""
        Me.CodeTextBox19.NnsErrValue = False
        Me.CodeTextBox19.NnsExitCheck = True
        Me.CodeTextBox19.NnsFormat = ""
        Me.CodeTextBox19.NnsMaxByte = 3
        Me.CodeTextBox19.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox19.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox19.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox19.NnsMsg = ""
        Me.CodeTextBox19.NnsNextFocus = True
        Me.CodeTextBox19.NnsOnlyChar = ""
        Me.CodeTextBox19.NnsSelAll = True
        Me.CodeTextBox19.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox19.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox19.TabIndex = 59
        Me.CodeTextBox19.Tag = "0"
        Me.CodeTextBox19.Text = "123"
        Me.CodeTextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox18
        '
        Me.CodeTextBox18.Location = New System.Drawing.Point(106, 529)
        Me.CodeTextBox18.Name = "CodeTextBox18"
        Me.CodeTextBox18.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox18.NnsDecimal = 0
        Me.CodeTextBox18.NnsDefault = ""
        Me.CodeTextBox18.NnsErrValue = False
        Me.CodeTextBox18.NnsExitCheck = True
        Me.CodeTextBox18.NnsFormat = ""
        Me.CodeTextBox18.NnsMaxByte = 3
        Me.CodeTextBox18.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox18.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox18.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox18.NnsMsg = ""
        Me.CodeTextBox18.NnsNextFocus = True
        Me.CodeTextBox18.NnsOnlyChar = ""
        Me.CodeTextBox18.NnsSelAll = True
        Me.CodeTextBox18.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox18.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox18.TabIndex = 56
        Me.CodeTextBox18.Tag = "0"
        Me.CodeTextBox18.Text = "123"
        Me.CodeTextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox17
        '
        Me.CodeTextBox17.Location = New System.Drawing.Point(106, 509)
        Me.CodeTextBox17.Name = "CodeTextBox17"
        Me.CodeTextBox17.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox17.NnsDecimal = 0
        Me.CodeTextBox17.NnsDefault = ""
        Me.CodeTextBox17.NnsErrValue = False
        Me.CodeTextBox17.NnsExitCheck = True
        Me.CodeTextBox17.NnsFormat = ""
        Me.CodeTextBox17.NnsMaxByte = 3
        Me.CodeTextBox17.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox17.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox17.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox17.NnsMsg = ""
        Me.CodeTextBox17.NnsNextFocus = True
        Me.CodeTextBox17.NnsOnlyChar = ""
        Me.CodeTextBox17.NnsSelAll = True
        Me.CodeTextBox17.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox17.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox17.TabIndex = 53
        Me.CodeTextBox17.Tag = "0"
        Me.CodeTextBox17.Text = "123"
        Me.CodeTextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox16
        '
        Me.CodeTextBox16.Location = New System.Drawing.Point(106, 489)
        Me.CodeTextBox16.Name = "CodeTextBox16"
        Me.CodeTextBox16.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox16.NnsDecimal = 0
        Me.CodeTextBox16.NnsDefault = ""
        Me.CodeTextBox16.NnsErrValue = False
        Me.CodeTextBox16.NnsExitCheck = True
        Me.CodeTextBox16.NnsFormat = ""
        Me.CodeTextBox16.NnsMaxByte = 3
        Me.CodeTextBox16.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox16.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox16.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox16.NnsMsg = ""
        Me.CodeTextBox16.NnsNextFocus = True
        Me.CodeTextBox16.NnsOnlyChar = ""
        Me.CodeTextBox16.NnsSelAll = True
        Me.CodeTextBox16.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox16.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox16.TabIndex = 50
        Me.CodeTextBox16.Tag = "0"
        Me.CodeTextBox16.Text = "123"
        Me.CodeTextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox15
        '
        Me.CodeTextBox15.Location = New System.Drawing.Point(106, 469)
        Me.CodeTextBox15.Name = "CodeTextBox15"
        Me.CodeTextBox15.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox15.NnsDecimal = 0
        Me.CodeTextBox15.NnsDefault = ""
        Me.CodeTextBox15.NnsErrValue = False
        Me.CodeTextBox15.NnsExitCheck = True
        Me.CodeTextBox15.NnsFormat = ""
        Me.CodeTextBox15.NnsMaxByte = 3
        Me.CodeTextBox15.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox15.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox15.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox15.NnsMsg = ""
        Me.CodeTextBox15.NnsNextFocus = True
        Me.CodeTextBox15.NnsOnlyChar = ""
        Me.CodeTextBox15.NnsSelAll = True
        Me.CodeTextBox15.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox15.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox15.TabIndex = 47
        Me.CodeTextBox15.Tag = "0"
        Me.CodeTextBox15.Text = "123"
        Me.CodeTextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox14
        '
        Me.CodeTextBox14.Location = New System.Drawing.Point(106, 449)
        Me.CodeTextBox14.Name = "CodeTextBox14"
        Me.CodeTextBox14.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox14.NnsDecimal = 0
        Me.CodeTextBox14.NnsDefault = ""
        Me.CodeTextBox14.NnsErrValue = False
        Me.CodeTextBox14.NnsExitCheck = True
        Me.CodeTextBox14.NnsFormat = ""
        Me.CodeTextBox14.NnsMaxByte = 3
        Me.CodeTextBox14.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox14.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox14.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox14.NnsMsg = ""
        Me.CodeTextBox14.NnsNextFocus = True
        Me.CodeTextBox14.NnsOnlyChar = ""
        Me.CodeTextBox14.NnsSelAll = True
        Me.CodeTextBox14.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox14.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox14.TabIndex = 44
        Me.CodeTextBox14.Tag = "0"
        Me.CodeTextBox14.Text = "123"
        Me.CodeTextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox13
        '
        Me.CodeTextBox13.Location = New System.Drawing.Point(106, 429)
        Me.CodeTextBox13.Name = "CodeTextBox13"
        Me.CodeTextBox13.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox13.NnsDecimal = 0
        Me.CodeTextBox13.NnsDefault = ""
        Me.CodeTextBox13.NnsErrValue = False
        Me.CodeTextBox13.NnsExitCheck = True
        Me.CodeTextBox13.NnsFormat = ""
        Me.CodeTextBox13.NnsMaxByte = 3
        Me.CodeTextBox13.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox13.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox13.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox13.NnsMsg = ""
        Me.CodeTextBox13.NnsNextFocus = True
        Me.CodeTextBox13.NnsOnlyChar = ""
        Me.CodeTextBox13.NnsSelAll = True
        Me.CodeTextBox13.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox13.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox13.TabIndex = 41
        Me.CodeTextBox13.Tag = "0"
        Me.CodeTextBox13.Text = "123"
        Me.CodeTextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox12
        '
        Me.CodeTextBox12.Location = New System.Drawing.Point(106, 409)
        Me.CodeTextBox12.Name = "CodeTextBox12"
        Me.CodeTextBox12.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox12.NnsDecimal = 0
        Me.CodeTextBox12.NnsDefault = ""
        Me.CodeTextBox12.NnsErrValue = False
        Me.CodeTextBox12.NnsExitCheck = True
        Me.CodeTextBox12.NnsFormat = ""
        Me.CodeTextBox12.NnsMaxByte = 3
        Me.CodeTextBox12.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox12.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox12.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox12.NnsMsg = ""
        Me.CodeTextBox12.NnsNextFocus = True
        Me.CodeTextBox12.NnsOnlyChar = ""
        Me.CodeTextBox12.NnsSelAll = True
        Me.CodeTextBox12.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox12.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox12.TabIndex = 38
        Me.CodeTextBox12.Tag = "0"
        Me.CodeTextBox12.Text = "123"
        Me.CodeTextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox11
        '
        Me.CodeTextBox11.Location = New System.Drawing.Point(106, 389)
        Me.CodeTextBox11.Name = "CodeTextBox11"
        Me.CodeTextBox11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox11.NnsDecimal = 0
        Me.CodeTextBox11.NnsDefault = ""
        Me.CodeTextBox11.NnsErrValue = False
        Me.CodeTextBox11.NnsExitCheck = True
        Me.CodeTextBox11.NnsFormat = ""
        Me.CodeTextBox11.NnsMaxByte = 3
        Me.CodeTextBox11.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox11.NnsMsg = ""
        Me.CodeTextBox11.NnsNextFocus = True
        Me.CodeTextBox11.NnsOnlyChar = ""
        Me.CodeTextBox11.NnsSelAll = True
        Me.CodeTextBox11.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox11.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox11.TabIndex = 35
        Me.CodeTextBox11.Tag = "0"
        Me.CodeTextBox11.Text = "123"
        Me.CodeTextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox10
        '
        Me.CodeTextBox10.Location = New System.Drawing.Point(106, 363)
        Me.CodeTextBox10.Name = "CodeTextBox10"
        Me.CodeTextBox10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox10.NnsDecimal = 0
        Me.CodeTextBox10.NnsDefault = ""
        Me.CodeTextBox10.NnsErrValue = False
        Me.CodeTextBox10.NnsExitCheck = True
        Me.CodeTextBox10.NnsFormat = ""
        Me.CodeTextBox10.NnsMaxByte = 3
        Me.CodeTextBox10.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox10.NnsMsg = ""
        Me.CodeTextBox10.NnsNextFocus = True
        Me.CodeTextBox10.NnsOnlyChar = ""
        Me.CodeTextBox10.NnsSelAll = True
        Me.CodeTextBox10.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox10.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox10.TabIndex = 32
        Me.CodeTextBox10.Tag = "0"
        Me.CodeTextBox10.Text = "123"
        Me.CodeTextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox09
        '
        Me.CodeTextBox09.Location = New System.Drawing.Point(106, 343)
        Me.CodeTextBox09.Name = "CodeTextBox09"
        Me.CodeTextBox09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox09.NnsDecimal = 0
        Me.CodeTextBox09.NnsDefault = ""
        Me.CodeTextBox09.NnsErrValue = False
        Me.CodeTextBox09.NnsExitCheck = True
        Me.CodeTextBox09.NnsFormat = ""
        Me.CodeTextBox09.NnsMaxByte = 3
        Me.CodeTextBox09.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox09.NnsMsg = ""
        Me.CodeTextBox09.NnsNextFocus = True
        Me.CodeTextBox09.NnsOnlyChar = ""
        Me.CodeTextBox09.NnsSelAll = True
        Me.CodeTextBox09.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox09.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox09.TabIndex = 29
        Me.CodeTextBox09.Tag = "0"
        Me.CodeTextBox09.Text = "123"
        Me.CodeTextBox09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox08
        '
        Me.CodeTextBox08.Location = New System.Drawing.Point(106, 323)
        Me.CodeTextBox08.Name = "CodeTextBox08"
        Me.CodeTextBox08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox08.NnsDecimal = 0
        Me.CodeTextBox08.NnsDefault = ""
        Me.CodeTextBox08.NnsErrValue = False
        Me.CodeTextBox08.NnsExitCheck = True
        Me.CodeTextBox08.NnsFormat = ""
        Me.CodeTextBox08.NnsMaxByte = 3
        Me.CodeTextBox08.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox08.NnsMsg = ""
        Me.CodeTextBox08.NnsNextFocus = True
        Me.CodeTextBox08.NnsOnlyChar = ""
        Me.CodeTextBox08.NnsSelAll = True
        Me.CodeTextBox08.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox08.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox08.TabIndex = 26
        Me.CodeTextBox08.Tag = "0"
        Me.CodeTextBox08.Text = "123"
        Me.CodeTextBox08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox07
        '
        Me.CodeTextBox07.Location = New System.Drawing.Point(106, 303)
        Me.CodeTextBox07.Name = "CodeTextBox07"
        Me.CodeTextBox07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox07.NnsDecimal = 0
        Me.CodeTextBox07.NnsDefault = ""
        Me.CodeTextBox07.NnsErrValue = False
        Me.CodeTextBox07.NnsExitCheck = True
        Me.CodeTextBox07.NnsFormat = ""
        Me.CodeTextBox07.NnsMaxByte = 3
        Me.CodeTextBox07.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox07.NnsMsg = ""
        Me.CodeTextBox07.NnsNextFocus = True
        Me.CodeTextBox07.NnsOnlyChar = ""
        Me.CodeTextBox07.NnsSelAll = True
        Me.CodeTextBox07.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox07.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox07.TabIndex = 23
        Me.CodeTextBox07.Tag = "0"
        Me.CodeTextBox07.Text = "123"
        Me.CodeTextBox07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox06
        '
        Me.CodeTextBox06.Location = New System.Drawing.Point(106, 283)
        Me.CodeTextBox06.Name = "CodeTextBox06"
        Me.CodeTextBox06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox06.NnsDecimal = 0
        Me.CodeTextBox06.NnsDefault = ""
        Me.CodeTextBox06.NnsErrValue = False
        Me.CodeTextBox06.NnsExitCheck = True
        Me.CodeTextBox06.NnsFormat = ""
        Me.CodeTextBox06.NnsMaxByte = 3
        Me.CodeTextBox06.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox06.NnsMsg = ""
        Me.CodeTextBox06.NnsNextFocus = True
        Me.CodeTextBox06.NnsOnlyChar = ""
        Me.CodeTextBox06.NnsSelAll = True
        Me.CodeTextBox06.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox06.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox06.TabIndex = 20
        Me.CodeTextBox06.Tag = "0"
        Me.CodeTextBox06.Text = "123"
        Me.CodeTextBox06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox05
        '
        Me.CodeTextBox05.Location = New System.Drawing.Point(106, 263)
        Me.CodeTextBox05.Name = "CodeTextBox05"
        Me.CodeTextBox05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox05.NnsDecimal = 0
        Me.CodeTextBox05.NnsDefault = ""
        Me.CodeTextBox05.NnsErrValue = False
        Me.CodeTextBox05.NnsExitCheck = True
        Me.CodeTextBox05.NnsFormat = ""
        Me.CodeTextBox05.NnsMaxByte = 3
        Me.CodeTextBox05.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox05.NnsMsg = ""
        Me.CodeTextBox05.NnsNextFocus = True
        Me.CodeTextBox05.NnsOnlyChar = ""
        Me.CodeTextBox05.NnsSelAll = True
        Me.CodeTextBox05.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox05.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox05.TabIndex = 17
        Me.CodeTextBox05.Tag = "0"
        Me.CodeTextBox05.Text = "123"
        Me.CodeTextBox05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox04
        '
        Me.CodeTextBox04.Location = New System.Drawing.Point(106, 243)
        Me.CodeTextBox04.Name = "CodeTextBox04"
        Me.CodeTextBox04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox04.NnsDecimal = 0
        Me.CodeTextBox04.NnsDefault = ""
        Me.CodeTextBox04.NnsErrValue = False
        Me.CodeTextBox04.NnsExitCheck = True
        Me.CodeTextBox04.NnsFormat = ""
        Me.CodeTextBox04.NnsMaxByte = 3
        Me.CodeTextBox04.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox04.NnsMsg = ""
        Me.CodeTextBox04.NnsNextFocus = True
        Me.CodeTextBox04.NnsOnlyChar = ""
        Me.CodeTextBox04.NnsSelAll = True
        Me.CodeTextBox04.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox04.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox04.TabIndex = 14
        Me.CodeTextBox04.Tag = "0"
        Me.CodeTextBox04.Text = "123"
        Me.CodeTextBox04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox03
        '
        Me.CodeTextBox03.Location = New System.Drawing.Point(106, 203)
        Me.CodeTextBox03.Name = "CodeTextBox03"
        Me.CodeTextBox03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox03.NnsDecimal = 0
        Me.CodeTextBox03.NnsDefault = ""
        Me.CodeTextBox03.NnsErrValue = False
        Me.CodeTextBox03.NnsExitCheck = True
        Me.CodeTextBox03.NnsFormat = ""
        Me.CodeTextBox03.NnsMaxByte = 3
        Me.CodeTextBox03.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox03.NnsMsg = ""
        Me.CodeTextBox03.NnsNextFocus = True
        Me.CodeTextBox03.NnsOnlyChar = ""
        Me.CodeTextBox03.NnsSelAll = True
        Me.CodeTextBox03.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox03.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox03.TabIndex = 11
        Me.CodeTextBox03.Tag = "0"
        Me.CodeTextBox03.Text = "123"
        Me.CodeTextBox03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox02
        '
        Me.CodeTextBox02.CausesValidation = False
        Me.CodeTextBox02.Location = New System.Drawing.Point(106, 183)
        Me.CodeTextBox02.Name = "CodeTextBox02"
        Me.CodeTextBox02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox02.NnsDecimal = 0
        Me.CodeTextBox02.NnsDefault = ""
        Me.CodeTextBox02.NnsErrValue = False
        Me.CodeTextBox02.NnsExitCheck = True
        Me.CodeTextBox02.NnsFormat = ""
        Me.CodeTextBox02.NnsMaxByte = 3
        Me.CodeTextBox02.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox02.NnsMsg = ""
        Me.CodeTextBox02.NnsNextFocus = True
        Me.CodeTextBox02.NnsOnlyChar = ""
        Me.CodeTextBox02.NnsSelAll = True
        Me.CodeTextBox02.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox02.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox02.TabIndex = 8
        Me.CodeTextBox02.Tag = "0"
        Me.CodeTextBox02.Text = "123"
        Me.CodeTextBox02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox01
        '
        Me.CodeTextBox01.CausesValidation = False
        Me.CodeTextBox01.Location = New System.Drawing.Point(640, 132)
        Me.CodeTextBox01.Name = "CodeTextBox01"
        Me.CodeTextBox01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox01.NnsDecimal = 0
        Me.CodeTextBox01.NnsDefault = ""
        Me.CodeTextBox01.NnsErrValue = False
        Me.CodeTextBox01.NnsExitCheck = True
        Me.CodeTextBox01.NnsFormat = ""
        Me.CodeTextBox01.NnsMaxByte = 3
        Me.CodeTextBox01.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox01.NnsMsg = ""
        Me.CodeTextBox01.NnsNextFocus = True
        Me.CodeTextBox01.NnsOnlyChar = ""
        Me.CodeTextBox01.NnsSelAll = True
        Me.CodeTextBox01.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox01.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox01.TabIndex = 5
        Me.CodeTextBox01.Tag = "0"
        Me.CodeTextBox01.Text = "123"
        Me.CodeTextBox01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CodeTextBox01.Visible = False
        '
        'CodeTextBox80
        '
        Me.CodeTextBox80.Location = New System.Drawing.Point(708, 449)
        Me.CodeTextBox80.Name = "CodeTextBox80"
        Me.CodeTextBox80.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox80.NnsDecimal = 0
        Me.CodeTextBox80.NnsDefault = ""
        Me.CodeTextBox80.NnsErrValue = False
        Me.CodeTextBox80.NnsExitCheck = True
        Me.CodeTextBox80.NnsFormat = ""
        Me.CodeTextBox80.NnsMaxByte = 3
        Me.CodeTextBox80.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox80.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox80.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox80.NnsMsg = ""
        Me.CodeTextBox80.NnsNextFocus = True
        Me.CodeTextBox80.NnsOnlyChar = ""
        Me.CodeTextBox80.NnsSelAll = True
        Me.CodeTextBox80.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox80.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox80.TabIndex = 243
        Me.CodeTextBox80.Tag = "0"
        Me.CodeTextBox80.Text = "123"
        Me.CodeTextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox79
        '
        Me.CodeTextBox79.Location = New System.Drawing.Point(708, 429)
        Me.CodeTextBox79.Name = "CodeTextBox79"
        Me.CodeTextBox79.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox79.NnsDecimal = 0
        Me.CodeTextBox79.NnsDefault = ""
        Me.CodeTextBox79.NnsErrValue = False
        Me.CodeTextBox79.NnsExitCheck = True
        Me.CodeTextBox79.NnsFormat = ""
        Me.CodeTextBox79.NnsMaxByte = 3
        Me.CodeTextBox79.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox79.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox79.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox79.NnsMsg = ""
        Me.CodeTextBox79.NnsNextFocus = True
        Me.CodeTextBox79.NnsOnlyChar = ""
        Me.CodeTextBox79.NnsSelAll = True
        Me.CodeTextBox79.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox79.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox79.TabIndex = 240
        Me.CodeTextBox79.Tag = "0"
        Me.CodeTextBox79.Text = "123"
        Me.CodeTextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox78
        '
        Me.CodeTextBox78.Location = New System.Drawing.Point(708, 409)
        Me.CodeTextBox78.Name = "CodeTextBox78"
        Me.CodeTextBox78.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox78.NnsDecimal = 0
        Me.CodeTextBox78.NnsDefault = ""
        Me.CodeTextBox78.NnsErrValue = False
        Me.CodeTextBox78.NnsExitCheck = True
        Me.CodeTextBox78.NnsFormat = ""
        Me.CodeTextBox78.NnsMaxByte = 3
        Me.CodeTextBox78.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox78.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox78.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox78.NnsMsg = ""
        Me.CodeTextBox78.NnsNextFocus = True
        Me.CodeTextBox78.NnsOnlyChar = ""
        Me.CodeTextBox78.NnsSelAll = True
        Me.CodeTextBox78.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox78.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox78.TabIndex = 237
        Me.CodeTextBox78.Tag = "0"
        Me.CodeTextBox78.Text = "123"
        Me.CodeTextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox77
        '
        Me.CodeTextBox77.Location = New System.Drawing.Point(708, 389)
        Me.CodeTextBox77.Name = "CodeTextBox77"
        Me.CodeTextBox77.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox77.NnsDecimal = 0
        Me.CodeTextBox77.NnsDefault = ""
        Me.CodeTextBox77.NnsErrValue = False
        Me.CodeTextBox77.NnsExitCheck = True
        Me.CodeTextBox77.NnsFormat = ""
        Me.CodeTextBox77.NnsMaxByte = 3
        Me.CodeTextBox77.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox77.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox77.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox77.NnsMsg = ""
        Me.CodeTextBox77.NnsNextFocus = True
        Me.CodeTextBox77.NnsOnlyChar = ""
        Me.CodeTextBox77.NnsSelAll = True
        Me.CodeTextBox77.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox77.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox77.TabIndex = 234
        Me.CodeTextBox77.Tag = "0"
        Me.CodeTextBox77.Text = "123"
        Me.CodeTextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox76
        '
        Me.CodeTextBox76.Location = New System.Drawing.Point(708, 363)
        Me.CodeTextBox76.Name = "CodeTextBox76"
        Me.CodeTextBox76.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox76.NnsDecimal = 0
        Me.CodeTextBox76.NnsDefault = ""
        Me.CodeTextBox76.NnsErrValue = False
        Me.CodeTextBox76.NnsExitCheck = True
        Me.CodeTextBox76.NnsFormat = ""
        Me.CodeTextBox76.NnsMaxByte = 3
        Me.CodeTextBox76.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox76.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox76.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox76.NnsMsg = ""
        Me.CodeTextBox76.NnsNextFocus = True
        Me.CodeTextBox76.NnsOnlyChar = ""
        Me.CodeTextBox76.NnsSelAll = True
        Me.CodeTextBox76.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox76.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox76.TabIndex = 231
        Me.CodeTextBox76.Tag = "0"
        Me.CodeTextBox76.Text = "123"
        Me.CodeTextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox75
        '
        Me.CodeTextBox75.Location = New System.Drawing.Point(708, 343)
        Me.CodeTextBox75.Name = "CodeTextBox75"
        Me.CodeTextBox75.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox75.NnsDecimal = 0
        Me.CodeTextBox75.NnsDefault = ""
        Me.CodeTextBox75.NnsErrValue = False
        Me.CodeTextBox75.NnsExitCheck = True
        Me.CodeTextBox75.NnsFormat = ""
        Me.CodeTextBox75.NnsMaxByte = 3
        Me.CodeTextBox75.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox75.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox75.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox75.NnsMsg = ""
        Me.CodeTextBox75.NnsNextFocus = True
        Me.CodeTextBox75.NnsOnlyChar = ""
        Me.CodeTextBox75.NnsSelAll = True
        Me.CodeTextBox75.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox75.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox75.TabIndex = 228
        Me.CodeTextBox75.Tag = "0"
        Me.CodeTextBox75.Text = "123"
        Me.CodeTextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox74
        '
        Me.CodeTextBox74.Location = New System.Drawing.Point(708, 323)
        Me.CodeTextBox74.Name = "CodeTextBox74"
        Me.CodeTextBox74.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox74.NnsDecimal = 0
        Me.CodeTextBox74.NnsDefault = ""
        Me.CodeTextBox74.NnsErrValue = False
        Me.CodeTextBox74.NnsExitCheck = True
        Me.CodeTextBox74.NnsFormat = ""
        Me.CodeTextBox74.NnsMaxByte = 3
        Me.CodeTextBox74.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox74.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox74.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox74.NnsMsg = ""
        Me.CodeTextBox74.NnsNextFocus = True
        Me.CodeTextBox74.NnsOnlyChar = ""
        Me.CodeTextBox74.NnsSelAll = True
        Me.CodeTextBox74.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox74.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox74.TabIndex = 225
        Me.CodeTextBox74.Tag = "0"
        Me.CodeTextBox74.Text = "123"
        Me.CodeTextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox73
        '
        Me.CodeTextBox73.Location = New System.Drawing.Point(708, 303)
        Me.CodeTextBox73.Name = "CodeTextBox73"
        Me.CodeTextBox73.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox73.NnsDecimal = 0
        Me.CodeTextBox73.NnsDefault = ""
        Me.CodeTextBox73.NnsErrValue = False
        Me.CodeTextBox73.NnsExitCheck = True
        Me.CodeTextBox73.NnsFormat = ""
        Me.CodeTextBox73.NnsMaxByte = 3
        Me.CodeTextBox73.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox73.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox73.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox73.NnsMsg = ""
        Me.CodeTextBox73.NnsNextFocus = True
        Me.CodeTextBox73.NnsOnlyChar = ""
        Me.CodeTextBox73.NnsSelAll = True
        Me.CodeTextBox73.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox73.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox73.TabIndex = 222
        Me.CodeTextBox73.Tag = "0"
        Me.CodeTextBox73.Text = "123"
        Me.CodeTextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox72
        '
        Me.CodeTextBox72.Location = New System.Drawing.Point(708, 283)
        Me.CodeTextBox72.Name = "CodeTextBox72"
        Me.CodeTextBox72.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.CodeTextBox72.NnsDecimal = 0
        Me.CodeTextBox72.NnsDefault = ""
        Me.CodeTextBox72.NnsErrValue = False
        Me.CodeTextBox72.NnsExitCheck = True
        Me.CodeTextBox72.NnsFormat = ""
        Me.CodeTextBox72.NnsMaxByte = 3
        Me.CodeTextBox72.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox72.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox72.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.CodeTextBox72.NnsMsg = ""
        Me.CodeTextBox72.NnsNextFocus = True
        Me.CodeTextBox72.NnsOnlyChar = ""
        Me.CodeTextBox72.NnsSelAll = True
        Me.CodeTextBox72.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox72.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox72.TabIndex = 219
        Me.CodeTextBox72.Tag = "0"
        Me.CodeTextBox72.Text = "123"
        Me.CodeTextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC71
        '
        Me.TxtC71.Location = New System.Drawing.Point(708, 263)
        Me.TxtC71.Name = "TxtC71"
        Me.TxtC71.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC71.NnsDecimal = 0
        Me.TxtC71.NnsDefault = ""
        Me.TxtC71.NnsErrValue = False
        Me.TxtC71.NnsExitCheck = True
        Me.TxtC71.NnsFormat = ""
        Me.TxtC71.NnsMaxByte = 3
        Me.TxtC71.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC71.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC71.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC71.NnsMsg = ""
        Me.TxtC71.NnsNextFocus = True
        Me.TxtC71.NnsOnlyChar = ""
        Me.TxtC71.NnsSelAll = True
        Me.TxtC71.Nnsﾏｲﾅｽ = False
        Me.TxtC71.Size = New System.Drawing.Size(36, 19)
        Me.TxtC71.TabIndex = 216
        Me.TxtC71.Tag = "0"
        Me.TxtC71.Text = "123"
        Me.TxtC71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC70
        '
        Me.TxtC70.Location = New System.Drawing.Point(708, 243)
        Me.TxtC70.Name = "TxtC70"
        Me.TxtC70.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC70.NnsDecimal = 0
        Me.TxtC70.NnsDefault = ""
        Me.TxtC70.NnsErrValue = False
        Me.TxtC70.NnsExitCheck = True
        Me.TxtC70.NnsFormat = ""
        Me.TxtC70.NnsMaxByte = 3
        Me.TxtC70.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC70.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC70.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC70.NnsMsg = ""
        Me.TxtC70.NnsNextFocus = True
        Me.TxtC70.NnsOnlyChar = ""
        Me.TxtC70.NnsSelAll = True
        Me.TxtC70.Nnsﾏｲﾅｽ = False
        Me.TxtC70.Size = New System.Drawing.Size(36, 19)
        Me.TxtC70.TabIndex = 213
        Me.TxtC70.Tag = "0"
        Me.TxtC70.Text = "123"
        Me.TxtC70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC69
        '
        Me.TxtC69.Location = New System.Drawing.Point(708, 223)
        Me.TxtC69.Name = "TxtC69"
        Me.TxtC69.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC69.NnsDecimal = 0
        Me.TxtC69.NnsDefault = ""
        Me.TxtC69.NnsErrValue = False
        Me.TxtC69.NnsExitCheck = True
        Me.TxtC69.NnsFormat = ""
        Me.TxtC69.NnsMaxByte = 3
        Me.TxtC69.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC69.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC69.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC69.NnsMsg = ""
        Me.TxtC69.NnsNextFocus = True
        Me.TxtC69.NnsOnlyChar = ""
        Me.TxtC69.NnsSelAll = True
        Me.TxtC69.Nnsﾏｲﾅｽ = False
        Me.TxtC69.Size = New System.Drawing.Size(36, 19)
        Me.TxtC69.TabIndex = 210
        Me.TxtC69.Tag = "0"
        Me.TxtC69.Text = "123"
        Me.TxtC69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC68
        '
        Me.TxtC68.Location = New System.Drawing.Point(708, 203)
        Me.TxtC68.Name = "TxtC68"
        Me.TxtC68.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC68.NnsDecimal = 0
        Me.TxtC68.NnsDefault = ""
        Me.TxtC68.NnsErrValue = False
        Me.TxtC68.NnsExitCheck = True
        Me.TxtC68.NnsFormat = ""
        Me.TxtC68.NnsMaxByte = 3
        Me.TxtC68.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC68.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC68.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC68.NnsMsg = ""
        Me.TxtC68.NnsNextFocus = True
        Me.TxtC68.NnsOnlyChar = ""
        Me.TxtC68.NnsSelAll = True
        Me.TxtC68.Nnsﾏｲﾅｽ = False
        Me.TxtC68.Size = New System.Drawing.Size(36, 19)
        Me.TxtC68.TabIndex = 207
        Me.TxtC68.Tag = "0"
        Me.TxtC68.Text = "123"
        Me.TxtC68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC67
        '
        Me.TxtC67.Location = New System.Drawing.Point(708, 183)
        Me.TxtC67.Name = "TxtC67"
        Me.TxtC67.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC67.NnsDecimal = 0
        Me.TxtC67.NnsDefault = ""
        Me.TxtC67.NnsErrValue = False
        Me.TxtC67.NnsExitCheck = True
        Me.TxtC67.NnsFormat = ""
        Me.TxtC67.NnsMaxByte = 3
        Me.TxtC67.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC67.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC67.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC67.NnsMsg = ""
        Me.TxtC67.NnsNextFocus = True
        Me.TxtC67.NnsOnlyChar = ""
        Me.TxtC67.NnsSelAll = True
        Me.TxtC67.Nnsﾏｲﾅｽ = False
        Me.TxtC67.Size = New System.Drawing.Size(36, 19)
        Me.TxtC67.TabIndex = 204
        Me.TxtC67.Tag = "0"
        Me.TxtC67.Text = "123"
        Me.TxtC67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC66
        '
        Me.TxtC66.Location = New System.Drawing.Point(504, 609)
    End Sub

End Class
