Partial Public Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'TxtC42
        '
        Me.TxtC42.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC42.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC42.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC42.NnsMsg = ""
        Me.TxtC42.NnsNextFocus = True
        Me.TxtC42.NnsOnlyChar = ""
        Me.TxtC42.NnsSelAll = True
        Me.TxtC42.Nnsﾏｲﾅｽ = False
        Me.TxtC42.Size = New System.Drawing.Size(36, 19)
        Me.TxtC42.TabIndex = 128
        Me.TxtC42.Tag = "0"
        Me.TxtC42.Text = "123"
        Me.TxtC42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC41
        '
        Me.TxtC41.Location = New System.Drawing.Point(302, 548)
        Me.TxtC41.Name = "TxtC41"
        Me.TxtC41.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC41.NnsDecimal = 0
        Me.TxtC41.NnsDefault = ""
        Me.TxtC41.NnsErrValue = False
        Me.TxtC41.NnsExitCheck = True
        Me.TxtC41.NnsFormat = ""
        Me.TxtC41.NnsMaxByte = 3
        Me.TxtC41.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC41.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC41.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC41.NnsMsg = ""
        Me.TxtC41.NnsNextFocus = True
        Me.TxtC41.NnsOnlyChar = ""
        Me.TxtC41.NnsSelAll = True
        Me.TxtC41.Nnsﾏｲﾅｽ = False
        Me.TxtC41.Size = New System.Drawing.Size(36, 19)
        Me.TxtC41.TabIndex = 125
        Me.TxtC41.Tag = "0"
        Me.TxtC41.Text = "123"
        Me.TxtC41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC20
        '
        Me.TxtC20.Location = New System.Drawing.Point(106, 569)
        Me.TxtC20.Name = "TxtC20"
        Me.TxtC20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC20.NnsDecimal = 0
        Me.TxtC20.NnsDefault = ""
        Me.TxtC20.NnsErrValue = False
        Me.TxtC20.NnsExitCheck = True
        Me.TxtC20.NnsFormat = ""
        Me.TxtC20.NnsMaxByte = 3
        Me.TxtC20.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC20.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC20.NnsMsg = ""
        Me.TxtC20.NnsNextFocus = True
        Me.TxtC20.NnsOnlyChar = ""
        Me.TxtC20.NnsSelAll = True
        Me.TxtC20.Nnsﾏｲﾅｽ = False
        Me.TxtC20.Size = New System.Drawing.Size(36, 19)
        Me.TxtC20.TabIndex = 62
        Me.TxtC20.Tag = "0"
        Me.TxtC20.Text = "123"
        Me.TxtC20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC19
        '
        Me.TxtC19.Location = New System.Drawing.Point(106, 548)
        Me.TxtC19.Name = "TxtC19"
        Me.TxtC19.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC19.NnsDecimal = 0
        Me.TxtC19.NnsDefault = ""
        Me.TxtC19.NnsErrValue = False
        Me.TxtC19.NnsExitCheck = True
        Me.TxtC19.NnsFormat = ""
        Me.TxtC19.NnsMaxByte = 3
        Me.TxtC19.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC19.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC19.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC19.NnsMsg = ""
        Me.TxtC19.NnsNextFocus = True
        Me.TxtC19.NnsOnlyChar = ""
        Me.TxtC19.NnsSelAll = True
        Me.TxtC19.Nnsﾏｲﾅｽ = False
        Me.TxtC19.Size = New System.Drawing.Size(36, 19)
        Me.TxtC19.TabIndex = 59
        Me.TxtC19.Tag = "0"
        Me.TxtC19.Text = "123"
        Me.TxtC19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC18
        '
        Me.TxtC18.Location = New System.Drawing.Point(106, 529)
        Me.TxtC18.Name = "TxtC18"
        Me.TxtC18.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC18.NnsDecimal = 0
        Me.TxtC18.NnsDefault = ""
        Me.TxtC18.NnsErrValue = False
        Me.TxtC18.NnsExitCheck = True
        Me.TxtC18.NnsFormat = ""
        Me.TxtC18.NnsMaxByte = 3
        Me.TxtC18.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC18.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC18.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC18.NnsMsg = ""
        Me.TxtC18.NnsNextFocus = True
        Me.TxtC18.NnsOnlyChar = ""
        Me.TxtC18.NnsSelAll = True
        Me.TxtC18.Nnsﾏｲﾅｽ = False
        Me.TxtC18.Size = New System.Drawing.Size(36, 19)
        Me.TxtC18.TabIndex = 56
        Me.TxtC18.Tag = "0"
        Me.TxtC18.Text = "123"
        Me.TxtC18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC17
        '
        Me.TxtC17.Location = New System.Drawing.Point(106, 509)
        Me.TxtC17.Name = "TxtC17"
        Me.TxtC17.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC17.NnsDecimal = 0
        Me.TxtC17.NnsDefault = ""
        Me.TxtC17.NnsErrValue = False
        Me.TxtC17.NnsExitCheck = True
        Me.TxtC17.NnsFormat = ""
        Me.TxtC17.NnsMaxByte = 3
        Me.TxtC17.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC17.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC17.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC17.NnsMsg = ""
        Me.TxtC17.NnsNextFocus = True
        Me.TxtC17.NnsOnlyChar = ""
        Me.TxtC17.NnsSelAll = True
        Me.TxtC17.Nnsﾏｲﾅｽ = False
        Me.TxtC17.Size = New System.Drawing.Size(36, 19)
        Me.TxtC17.TabIndex = 53
        Me.TxtC17.Tag = "0"
        Me.TxtC17.Text = "123"
        Me.TxtC17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC16
        '
        Me.TxtC16.Location = New System.Drawing.Point(106, 489)
        Me.TxtC16.Name = "TxtC16"
        Me.TxtC16.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC16.NnsDecimal = 0
        Me.TxtC16.NnsDefault = ""
        Me.TxtC16.NnsErrValue = False
        Me.TxtC16.NnsExitCheck = True
        Me.TxtC16.NnsFormat = ""
        Me.TxtC16.NnsMaxByte = 3
        Me.TxtC16.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC16.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC16.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC16.NnsMsg = ""
        Me.TxtC16.NnsNextFocus = True
        Me.TxtC16.NnsOnlyChar = ""
        Me.TxtC16.NnsSelAll = True
        Me.TxtC16.Nnsﾏｲﾅｽ = False
        Me.TxtC16.Size = New System.Drawing.Size(36, 19)
        Me.TxtC16.TabIndex = 50
        Me.TxtC16.Tag = "0"
        Me.TxtC16.Text = "123"
        Me.TxtC16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC15
        '
        Me.TxtC15.Location = New System.Drawing.Point(106, 469)
        Me.TxtC15.Name = "TxtC15"
        Me.TxtC15.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC15.NnsDecimal = 0
        Me.TxtC15.NnsDefault = ""
        Me.TxtC15.NnsErrValue = False
        Me.TxtC15.NnsExitCheck = True
        Me.TxtC15.NnsFormat = ""
        Me.TxtC15.NnsMaxByte = 3
        Me.TxtC15.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC15.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC15.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC15.NnsMsg = ""
        Me.TxtC15.NnsNextFocus = True
        Me.TxtC15.NnsOnlyChar = ""
        Me.TxtC15.NnsSelAll = True
        Me.TxtC15.Nnsﾏｲﾅｽ = False
        Me.TxtC15.Size = New System.Drawing.Size(36, 19)
        Me.TxtC15.TabIndex = 47
        Me.TxtC15.Tag = "0"
        Me.TxtC15.Text = "123"
        Me.TxtC15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC14
        '
        Me.TxtC14.Location = New System.Drawing.Point(106, 449)
        Me.TxtC14.Name = "TxtC14"
        Me.TxtC14.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC14.NnsDecimal = 0
        Me.TxtC14.NnsDefault = ""
        Me.TxtC14.NnsErrValue = False
        Me.TxtC14.NnsExitCheck = True
        Me.TxtC14.NnsFormat = ""
        Me.TxtC14.NnsMaxByte = 3
        Me.TxtC14.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC14.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC14.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC14.NnsMsg = ""
        Me.TxtC14.NnsNextFocus = True
        Me.TxtC14.NnsOnlyChar = ""
        Me.TxtC14.NnsSelAll = True
        Me.TxtC14.Nnsﾏｲﾅｽ = False
        Me.TxtC14.Size = New System.Drawing.Size(36, 19)
        Me.TxtC14.TabIndex = 44
        Me.TxtC14.Tag = "0"
        Me.TxtC14.Text = "123"
        Me.TxtC14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC13
        '
        Me.TxtC13.Location = New System.Drawing.Point(106, 429)
        Me.TxtC13.Name = "TxtC13"
        Me.TxtC13.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC13.NnsDecimal = 0
        Me.TxtC13.NnsDefault = ""
        Me.TxtC13.NnsErrValue = False
        Me.TxtC13.NnsExitCheck = True
        Me.TxtC13.NnsFormat = ""
        Me.TxtC13.NnsMaxByte = 3
        Me.TxtC13.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC13.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC13.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC13.NnsMsg = ""
        Me.TxtC13.NnsNextFocus = True
        Me.TxtC13.NnsOnlyChar = ""
        Me.TxtC13.NnsSelAll = True
        Me.TxtC13.Nnsﾏｲﾅｽ = False
        Me.TxtC13.Size = New System.Drawing.Size(36, 19)
        Me.TxtC13.TabIndex = 41
        Me.TxtC13.Tag = "0"
        Me.TxtC13.Text = "123"
        Me.TxtC13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC12
        '
        Me.TxtC12.Location = New System.Drawing.Point(106, 409)
        Me.TxtC12.Name = "TxtC12"
        Me.TxtC12.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC12.NnsDecimal = 0
        Me.TxtC12.NnsDefault = ""
        Me.TxtC12.NnsErrValue = False
        Me.TxtC12.NnsExitCheck = True
        Me.TxtC12.NnsFormat = ""
        Me.TxtC12.NnsMaxByte = 3
        Me.TxtC12.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC12.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC12.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC12.NnsMsg = ""
        Me.TxtC12.NnsNextFocus = True
        Me.TxtC12.NnsOnlyChar = ""
        Me.TxtC12.NnsSelAll = True
        Me.TxtC12.Nnsﾏｲﾅｽ = False
        Me.TxtC12.Size = New System.Drawing.Size(36, 19)
        Me.TxtC12.TabIndex = 38
        Me.TxtC12.Tag = "0"
        Me.TxtC12.Text = "123"
        Me.TxtC12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC11
        '
        Me.TxtC11.Location = New System.Drawing.Point(106, 389)
        Me.TxtC11.Name = "TxtC11"
        Me.TxtC11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC11.NnsDecimal = 0
        Me.TxtC11.NnsDefault = ""
        Me.TxtC11.NnsErrValue = False
        Me.TxtC11.NnsExitCheck = True
        Me.TxtC11.NnsFormat = ""
        Me.TxtC11.NnsMaxByte = 3
        Me.TxtC11.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC11.NnsMsg = ""
        Me.TxtC11.NnsNextFocus = True
        Me.TxtC11.NnsOnlyChar = ""
        Me.TxtC11.NnsSelAll = True
        Me.TxtC11.Nnsﾏｲﾅｽ = False
        Me.TxtC11.Size = New System.Drawing.Size(36, 19)
        Me.TxtC11.TabIndex = 35
        Me.TxtC11.Tag = "0"
        Me.TxtC11.Text = "123"
        Me.TxtC11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC10
        '
        Me.TxtC10.Location = New System.Drawing.Point(106, 363)
        Me.TxtC10.Name = "TxtC10"
        Me.TxtC10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC10.NnsDecimal = 0
        Me.TxtC10.NnsDefault = ""
        Me.TxtC10.NnsErrValue = False
        Me.TxtC10.NnsExitCheck = True
        Me.TxtC10.NnsFormat = ""
        Me.TxtC10.NnsMaxByte = 3
        Me.TxtC10.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC10.NnsMsg = ""
        Me.TxtC10.NnsNextFocus = True
        Me.TxtC10.NnsOnlyChar = ""
        Me.TxtC10.NnsSelAll = True
        Me.TxtC10.Nnsﾏｲﾅｽ = False
        Me.TxtC10.Size = New System.Drawing.Size(36, 19)
        Me.TxtC10.TabIndex = 32
        Me.TxtC10.Tag = "0"
        Me.TxtC10.Text = "123"
        Me.TxtC10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC09
        '
        Me.TxtC09.Location = New System.Drawing.Point(106, 343)
        Me.TxtC09.Name = "TxtC09"
        Me.TxtC09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC09.NnsDecimal = 0
        Me.TxtC09.NnsDefault = ""
        Me.TxtC09.NnsErrValue = False
        Me.TxtC09.NnsExitCheck = True
        Me.TxtC09.NnsFormat = ""
        Me.TxtC09.NnsMaxByte = 3
        Me.TxtC09.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC09.NnsMsg = ""
        Me.TxtC09.NnsNextFocus = True
        Me.TxtC09.NnsOnlyChar = ""
        Me.TxtC09.NnsSelAll = True
        Me.TxtC09.Nnsﾏｲﾅｽ = False
        Me.TxtC09.Size = New System.Drawing.Size(36, 19)
        Me.TxtC09.TabIndex = 29
        Me.TxtC09.Tag = "0"
        Me.TxtC09.Text = "123"
        Me.TxtC09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC08
        '
        Me.TxtC08.Location = New System.Drawing.Point(106, 323)
        Me.TxtC08.Name = "TxtC08"
        Me.TxtC08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC08.NnsDecimal = 0
        Me.TxtC08.NnsDefault = ""
        Me.TxtC08.NnsErrValue = False
        Me.TxtC08.NnsExitCheck = True
        Me.TxtC08.NnsFormat = ""
        Me.TxtC08.NnsMaxByte = 3
        Me.TxtC08.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC08.NnsMsg = ""
        Me.TxtC08.NnsNextFocus = True
        Me.TxtC08.NnsOnlyChar = ""
        Me.TxtC08.NnsSelAll = True
        Me.TxtC08.Nnsﾏｲﾅｽ = False
        Me.TxtC08.Size = New System.Drawing.Size(36, 19)
        Me.TxtC08.TabIndex = 26
        Me.TxtC08.Tag = "0"
        Me.TxtC08.Text = "123"
        Me.TxtC08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC07
        '
        Me.TxtC07.Location = New System.Drawing.Point(106, 303)
        Me.TxtC07.Name = "TxtC07"
        Me.TxtC07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC07.NnsDecimal = 0
        Me.TxtC07.NnsDefault = ""
        Me.TxtC07.NnsErrValue = False
        Me.TxtC07.NnsExitCheck = True
        Me.TxtC07.NnsFormat = ""
        Me.TxtC07.NnsMaxByte = 3
        Me.TxtC07.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC07.NnsMsg = ""
        Me.TxtC07.NnsNextFocus = True
        Me.TxtC07.NnsOnlyChar = ""
        Me.TxtC07.NnsSelAll = True
        Me.TxtC07.Nnsﾏｲﾅｽ = False
        Me.TxtC07.Size = New System.Drawing.Size(36, 19)
        Me.TxtC07.TabIndex = 23
        Me.TxtC07.Tag = "0"
        Me.TxtC07.Text = "123"
        Me.TxtC07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC06
        '
        Me.TxtC06.Location = New System.Drawing.Point(106, 283)
        Me.TxtC06.Name = "TxtC06"
        Me.TxtC06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC06.NnsDecimal = 0
        Me.TxtC06.NnsDefault = ""
        Me.TxtC06.NnsErrValue = False
        Me.TxtC06.NnsExitCheck = True
        Me.TxtC06.NnsFormat = ""
        Me.TxtC06.NnsMaxByte = 3
        Me.TxtC06.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC06.NnsMsg = ""
        Me.TxtC06.NnsNextFocus = True
        Me.TxtC06.NnsOnlyChar = ""
        Me.TxtC06.NnsSelAll = True
        Me.TxtC06.Nnsﾏｲﾅｽ = False
        Me.TxtC06.Size = New System.Drawing.Size(36, 19)
        Me.TxtC06.TabIndex = 20
        Me.TxtC06.Tag = "0"
        Me.TxtC06.Text = "123"
        Me.TxtC06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC05
        '
        Me.TxtC05.Location = New System.Drawing.Point(106, 263)
        Me.TxtC05.Name = "TxtC05"
        Me.TxtC05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC05.NnsDecimal = 0
        Me.TxtC05.NnsDefault = ""
        Me.TxtC05.NnsErrValue = False
        Me.TxtC05.NnsExitCheck = True
        Me.TxtC05.NnsFormat = ""
        Me.TxtC05.NnsMaxByte = 3
        Me.TxtC05.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC05.NnsMsg = ""
        Me.TxtC05.NnsNextFocus = True
        Me.TxtC05.NnsOnlyChar = ""
        Me.TxtC05.NnsSelAll = True
        Me.TxtC05.Nnsﾏｲﾅｽ = False
        Me.TxtC05.Size = New System.Drawing.Size(36, 19)
        Me.TxtC05.TabIndex = 17
        Me.TxtC05.Tag = "0"
        Me.TxtC05.Text = "123"
        Me.TxtC05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC04
        '
        Me.TxtC04.Location = New System.Drawing.Point(106, 243)
        Me.TxtC04.Name = "TxtC04"
        Me.TxtC04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC04.NnsDecimal = 0
        Me.TxtC04.NnsDefault = ""
        Me.TxtC04.NnsErrValue = False
        Me.TxtC04.NnsExitCheck = True
        Me.TxtC04.NnsFormat = ""
        Me.TxtC04.NnsMaxByte = 3
        Me.TxtC04.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC04.NnsMsg = ""
        Me.TxtC04.NnsNextFocus = True
        Me.TxtC04.NnsOnlyChar = ""
        Me.TxtC04.NnsSelAll = True
        Me.TxtC04.Nnsﾏｲﾅｽ = False
        Me.TxtC04.Size = New System.Drawing.Size(36, 19)
        Me.TxtC04.TabIndex = 14
        Me.TxtC04.Tag = "0"
        Me.TxtC04.Text = "123"
        Me.TxtC04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC03
        '
        Me.TxtC03.Location = New System.Drawing.Point(106, 203)
        Me.TxtC03.Name = "TxtC03"
        Me.TxtC03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC03.NnsDecimal = 0
        Me.TxtC03.NnsDefault = ""
        Me.TxtC03.NnsErrValue = False
        Me.TxtC03.NnsExitCheck = True
        Me.TxtC03.NnsFormat = ""
        Me.TxtC03.NnsMaxByte = 3
        Me.TxtC03.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC03.NnsMsg = ""
        Me.TxtC03.NnsNextFocus = True
        Me.TxtC03.NnsOnlyChar = ""
        Me.TxtC03.NnsSelAll = True
        Me.TxtC03.Nnsﾏｲﾅｽ = False
        Me.TxtC03.Size = New System.Drawing.Size(36, 19)
        Me.TxtC03.TabIndex = 11
        Me.TxtC03.Tag = "0"
        Me.TxtC03.Text = "123"
        Me.TxtC03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC02
        '
        Me.TxtC02.CausesValidation = False
        Me.TxtC02.Location = New System.Drawing.Point(106, 183)
        Me.TxtC02.Name = "TxtC02"
        Me.TxtC02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC02.NnsDecimal = 0
        Me.TxtC02.NnsDefault = ""
        Me.TxtC02.NnsErrValue = False
        Me.TxtC02.NnsExitCheck = True
        Me.TxtC02.NnsFormat = ""
        Me.TxtC02.NnsMaxByte = 3
        Me.TxtC02.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC02.NnsMsg = ""
        Me.TxtC02.NnsNextFocus = True
        Me.TxtC02.NnsOnlyChar = ""
        Me.TxtC02.NnsSelAll = True
        Me.TxtC02.Nnsﾏｲﾅｽ = False
        Me.TxtC02.Size = New System.Drawing.Size(36, 19)
        Me.TxtC02.TabIndex = 8
        Me.TxtC02.Tag = "0"
        Me.TxtC02.Text = "123"
        Me.TxtC02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC01
        '
        Me.TxtC01.CausesValidation = False
        Me.TxtC01.Location = New System.Drawing.Point(640, 132)
        Me.TxtC01.Name = "TxtC01"
        Me.TxtC01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC01.NnsDecimal = 0
        Me.TxtC01.NnsDefault = ""
        Me.TxtC01.NnsErrValue = False
        Me.TxtC01.NnsExitCheck = True
        Me.TxtC01.NnsFormat = ""
        Me.TxtC01.NnsMaxByte = 3
        Me.TxtC01.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC01.NnsMsg = ""
        Me.TxtC01.NnsNextFocus = True
        Me.TxtC01.NnsOnlyChar = ""
        Me.TxtC01.NnsSelAll = True
        Me.TxtC01.Nnsﾏｲﾅｽ = False
        Me.TxtC01.Size = New System.Drawing.Size(36, 19)
        Me.TxtC01.TabIndex = 5
        Me.TxtC01.Tag = "0"
        Me.TxtC01.Text = "123"
        Me.TxtC01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtC01.Visible = False
        '
        'TxtC80
        '
        Me.TxtC80.Location = New System.Drawing.Point(708, 449)
        Me.TxtC80.Name = "TxtC80"
        Me.TxtC80.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC80.NnsDecimal = 0
        Me.TxtC80.NnsDefault = ""
        Me.TxtC80.NnsErrValue = False
        Me.TxtC80.NnsExitCheck = True
        Me.TxtC80.NnsFormat = ""
        Me.TxtC80.NnsMaxByte = 3
        Me.TxtC80.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC80.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC80.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC80.NnsMsg = ""
        Me.TxtC80.NnsNextFocus = True
        Me.TxtC80.NnsOnlyChar = ""
        Me.TxtC80.NnsSelAll = True
        Me.TxtC80.Nnsﾏｲﾅｽ = False
        Me.TxtC80.Size = New System.Drawing.Size(36, 19)
        Me.TxtC80.TabIndex = 243
        Me.TxtC80.Tag = "0"
        Me.TxtC80.Text = "123"
        Me.TxtC80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC79
        '
        Me.TxtC79.Location = New System.Drawing.Point(708, 429)
        Me.TxtC79.Name = "TxtC79"
        Me.TxtC79.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC79.NnsDecimal = 0
        Me.TxtC79.NnsDefault = ""
        Me.TxtC79.NnsErrValue = False
        Me.TxtC79.NnsExitCheck = True
        Me.TxtC79.NnsFormat = ""
        Me.TxtC79.NnsMaxByte = 3
        Me.TxtC79.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC79.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC79.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC79.NnsMsg = ""
        Me.TxtC79.NnsNextFocus = True
        Me.TxtC79.NnsOnlyChar = ""
        Me.TxtC79.NnsSelAll = True
        Me.TxtC79.Nnsﾏｲﾅｽ = False
        Me.TxtC79.Size = New System.Drawing.Size(36, 19)
        Me.TxtC79.TabIndex = 240
        Me.TxtC79.Tag = "0"
        Me.TxtC79.Text = "123"
        Me.TxtC79.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC78
        '
        Me.TxtC78.Location = New System.Drawing.Point(708, 409)
        Me.TxtC78.Name = "TxtC78"
        Me.TxtC78.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC78.NnsDecimal = 0
        Me.TxtC78.NnsDefault = ""
        Me.TxtC78.NnsErrValue = False
        Me.TxtC78.NnsExitCheck = True
        Me.TxtC78.NnsFormat = ""
        Me.TxtC78.NnsMaxByte = 3
        Me.TxtC78.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC78.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC78.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC78.NnsMsg = ""
        Me.TxtC78.NnsNextFocus = True
        Me.TxtC78.NnsOnlyChar = ""
        Me.TxtC78.NnsSelAll = True
        Me.TxtC78.Nnsﾏｲﾅｽ = False
        Me.TxtC78.Size = New System.Drawing.Size(36, 19)
        Me.TxtC78.TabIndex = 237
        Me.TxtC78.Tag = "0"
        Me.TxtC78.Text = "123"
        Me.TxtC78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC77
        '
        Me.TxtC77.Location = New System.Drawing.Point(708, 389)
        Me.TxtC77.Name = "TxtC77"
        Me.TxtC77.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC77.NnsDecimal = 0
        Me.TxtC77.NnsDefault = ""
        Me.TxtC77.NnsErrValue = False
        Me.TxtC77.NnsExitCheck = True
        Me.TxtC77.NnsFormat = ""
        Me.TxtC77.NnsMaxByte = 3
        Me.TxtC77.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC77.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC77.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC77.NnsMsg = ""
        Me.TxtC77.NnsNextFocus = True
        Me.TxtC77.NnsOnlyChar = ""
        Me.TxtC77.NnsSelAll = True
        Me.TxtC77.Nnsﾏｲﾅｽ = False
        Me.TxtC77.Size = New System.Drawing.Size(36, 19)
        Me.TxtC77.TabIndex = 234
        Me.TxtC77.Tag = "0"
        Me.TxtC77.Text = "123"
        Me.TxtC77.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC76
        '
        Me.TxtC76.Location = New System.Drawing.Point(708, 363)
        Me.TxtC76.Name = "TxtC76"
        Me.TxtC76.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC76.NnsDecimal = 0
        Me.TxtC76.NnsDefault = ""
        Me.TxtC76.NnsErrValue = False
        Me.TxtC76.NnsExitCheck = True
        Me.TxtC76.NnsFormat = ""
        Me.TxtC76.NnsMaxByte = 3
        Me.TxtC76.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC76.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC76.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC76.NnsMsg = ""
        Me.TxtC76.NnsNextFocus = True
        Me.TxtC76.NnsOnlyChar = ""
        Me.TxtC76.NnsSelAll = True
        Me.TxtC76.Nnsﾏｲﾅｽ = False
        Me.TxtC76.Size = New System.Drawing.Size(36, 19)
        Me.TxtC76.TabIndex = 231
        Me.TxtC76.Tag = "0"
        Me.TxtC76.Text = "123"
        Me.TxtC76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC75
        '
        Me.TxtC75.Location = New System.Drawing.Point(708, 343)
        Me.TxtC75.Name = "TxtC75"
        Me.TxtC75.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC75.NnsDecimal = 0
        Me.TxtC75.NnsDefault = ""
        Me.TxtC75.NnsErrValue = False
        Me.TxtC75.NnsExitCheck = True
        Me.TxtC75.NnsFormat = ""
        Me.TxtC75.NnsMaxByte = 3
        Me.TxtC75.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC75.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC75.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC75.NnsMsg = ""
        Me.TxtC75.NnsNextFocus = True
        Me.TxtC75.NnsOnlyChar = ""
        Me.TxtC75.NnsSelAll = True
        Me.TxtC75.Nnsﾏｲﾅｽ = False
        Me.TxtC75.Size = New System.Drawing.Size(36, 19)
        Me.TxtC75.TabIndex = 228
        Me.TxtC75.Tag = "0"
        Me.TxtC75.Text = "123"
        Me.TxtC75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC74
        '
        Me.TxtC74.Location = New System.Drawing.Point(708, 323)
        Me.TxtC74.Name = "TxtC74"
        Me.TxtC74.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC74.NnsDecimal = 0
        Me.TxtC74.NnsDefault = ""
        Me.TxtC74.NnsErrValue = False
        Me.TxtC74.NnsExitCheck = True
        Me.TxtC74.NnsFormat = ""
        Me.TxtC74.NnsMaxByte = 3
        Me.TxtC74.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC74.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC74.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC74.NnsMsg = ""
        Me.TxtC74.NnsNextFocus = True
        Me.TxtC74.NnsOnlyChar = ""
        Me.TxtC74.NnsSelAll = True
        Me.TxtC74.Nnsﾏｲﾅｽ = False
        Me.TxtC74.Size = New System.Drawing.Size(36, 19)
        Me.TxtC74.TabIndex = 225
        Me.TxtC74.Tag = "0"
        Me.TxtC74.Text = "123"
        Me.TxtC74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC73
        '
        Me.TxtC73.Location = New System.Drawing.Point(708, 303)
        Me.TxtC73.Name = "TxtC73"
        Me.TxtC73.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC73.NnsDecimal = 0
        Me.TxtC73.NnsDefault = ""
        Me.TxtC73.NnsErrValue = False
        Me.TxtC73.NnsExitCheck = True
        Me.TxtC73.NnsFormat = ""
        Me.TxtC73.NnsMaxByte = 3
        Me.TxtC73.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC73.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC73.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC73.NnsMsg = ""
        Me.TxtC73.NnsNextFocus = True
        Me.TxtC73.NnsOnlyChar = ""
        Me.TxtC73.NnsSelAll = True
        Me.TxtC73.Nnsﾏｲﾅｽ = False
        Me.TxtC73.Size = New System.Drawing.Size(36, 19)
        Me.TxtC73.TabIndex = 222
        Me.TxtC73.Tag = "0"
        Me.TxtC73.Text = "123"
        Me.TxtC73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC72
        '
        Me.TxtC72.Location = New System.Drawing.Point(708, 283)
        Me.TxtC72.Name = "TxtC72"
        Me.TxtC72.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_ASCII
        Me.TxtC72.NnsDecimal = 0
        Me.TxtC72.NnsDefault = ""
        Me.TxtC72.NnsErrValue = False
        Me.TxtC72.NnsExitCheck = True
        Me.TxtC72.NnsFormat = ""
        Me.TxtC72.NnsMaxByte = 3
        Me.TxtC72.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC72.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC72.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.TxtC72.NnsMsg = ""
        Me.TxtC72.NnsNextFocus = True
        Me.TxtC72.NnsOnlyChar = ""
        Me.TxtC72.NnsSelAll = True
        Me.TxtC72.Nnsﾏｲﾅｽ = False
        Me.TxtC72.Size = New System.Drawing.Size(36, 19)
        Me.TxtC72.TabIndex = 219
        Me.TxtC72.Tag = "0"
        Me.TxtC72.Text = "123"
        Me.TxtC72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
