Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    '               NOTE: The following procedure is required by the Windows Form Designer
    '               It can be modified using the Windows Form Designer.  
    '               Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart4()
        '
        'CodeTextBox24
        '
        Me.CodeTextBox24.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox24.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox24.NnsMsg = ""
        Me.CodeTextBox24.NnsNextFocus = True
        Me.CodeTextBox24.NnsOnlyChar = ""
        Me.CodeTextBox24.NnsSelAll = True
        Me.CodeTextBox24.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox24.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox24.TabIndex = 74
        Me.CodeTextBox24.Tag = "0"
        Me.CodeTextBox24.Text = "123"
        Me.CodeTextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox23
        '
        Me.CodeTextBox23.Location = New System.Drawing.Point(302, 183)
        Me.CodeTextBox23.Name = "CodeTextBox23"
        Me.CodeTextBox23.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox23.NnsDecimal = 0
        Me.CodeTextBox23.NnsDefault = ""
        Me.CodeTextBox23.NnsErrValue = False
        Me.CodeTextBox23.NnsExitCheck = True
        Me.CodeTextBox23.NnsFormat = ""
        Me.CodeTextBox23.NnsMaxByte = 3
        Me.CodeTextBox23.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox23.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox23.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox23.NnsMsg = ""
        Me.CodeTextBox23.NnsNextFocus = True
        Me.CodeTextBox23.NnsOnlyChar = ""
        Me.CodeTextBox23.NnsSelAll = True
        Me.CodeTextBox23.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox23.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox23.TabIndex = 71
        Me.CodeTextBox23.Tag = "0"
        Me.CodeTextBox23.Text = "123"
        Me.CodeTextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox28
        '
        Me.CodeTextBox28.Location = New System.Drawing.Point(302, 283)
        Me.CodeTextBox28.Name = "CodeTextBox28"
        Me.CodeTextBox28.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox28.NnsDecimal = 0
        Me.CodeTextBox28.NnsDefault = ""
        Me.CodeTextBox28.NnsErrValue = False
        Me.CodeTextBox28.NnsExitCheck = True
        Me.CodeTextBox28.NnsFormat = ""
        Me.CodeTextBox28.NnsMaxByte = 3
        Me.CodeTextBox28.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox28.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox28.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox28.NnsMsg = ""
        Me.CodeTextBox28.NnsNextFocus = True
        Me.CodeTextBox28.NnsOnlyChar = ""
        Me.CodeTextBox28.NnsSelAll = True
        Me.CodeTextBox28.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox28.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox28.TabIndex = 86
        Me.CodeTextBox28.Tag = "0"
        Me.CodeTextBox28.Text = "123"
        Me.CodeTextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox27
        '
        Me.CodeTextBox27.Location = New System.Drawing.Point(302, 263)
        Me.CodeTextBox27.Name = "CodeTextBox27"
        Me.CodeTextBox27.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox27.NnsDecimal = 0
        Me.CodeTextBox27.NnsDefault = ""
        Me.CodeTextBox27.NnsErrValue = False
        Me.CodeTextBox27.NnsExitCheck = True
        Me.CodeTextBox27.NnsFormat = ""
        Me.CodeTextBox27.NnsMaxByte = 3
        Me.CodeTextBox27.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox27.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox27.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox27.NnsMsg = ""
        Me.CodeTextBox27.NnsNextFocus = True
        Me.CodeTextBox27.NnsOnlyChar = ""
        Me.CodeTextBox27.NnsSelAll = True
        Me.CodeTextBox27.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox27.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox27.TabIndex = 83
        Me.CodeTextBox27.Tag = "0"
        Me.CodeTextBox27.Text = "123"
        Me.CodeTextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox26
        '
        Me.CodeTextBox26.Location = New System.Drawing.Point(302, 243)
        Me.CodeTextBox26.Name = "CodeTextBox26"
        Me.CodeTextBox26.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox26.NnsDecimal = 0
        Me.CodeTextBox26.NnsDefault = ""
        Me.CodeTextBox26.NnsErrValue = False
        Me.CodeTextBox26.NnsExitCheck = True
        Me.CodeTextBox26.NnsFormat = ""
        Me.CodeTextBox26.NnsMaxByte = 3
        Me.CodeTextBox26.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox26.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox26.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox26.NnsMsg = ""
        Me.CodeTextBox26.NnsNextFocus = True
        Me.CodeTextBox26.NnsOnlyChar = ""
        Me.CodeTextBox26.NnsSelAll = True
        Me.CodeTextBox26.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox26.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox26.TabIndex = 80
        Me.CodeTextBox26.Tag = "0"
        Me.CodeTextBox26.Text = "123"
        Me.CodeTextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox25
        '
        Me.CodeTextBox25.Location = New System.Drawing.Point(302, 223)
        Me.CodeTextBox25.Name = "CodeTextBox25"
        Me.CodeTextBox25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox25.NnsDecimal = 0
        Me.CodeTextBox25.NnsDefault = ""
        Me.CodeTextBox25.NnsErrValue = False
        Me.CodeTextBox25.NnsExitCheck = True
        Me.CodeTextBox25.NnsFormat = ""
        Me.CodeTextBox25.NnsMaxByte = 3
        Me.CodeTextBox25.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox25.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox25.NnsMsg = ""
        Me.CodeTextBox25.NnsNextFocus = True
        Me.CodeTextBox25.NnsOnlyChar = ""
        Me.CodeTextBox25.NnsSelAll = True
        Me.CodeTextBox25.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox25.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox25.TabIndex = 77
        Me.CodeTextBox25.Tag = "0"
        Me.CodeTextBox25.Text = "123"
        Me.CodeTextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox30
        '
        Me.CodeTextBox30.Location = New System.Drawing.Point(302, 323)
        Me.CodeTextBox30.Name = "CodeTextBox30"
        Me.CodeTextBox30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox30.NnsDecimal = 0
        Me.CodeTextBox30.NnsDefault = ""
        Me.CodeTextBox30.NnsErrValue = False
        Me.CodeTextBox30.NnsExitCheck = True
        Me.CodeTextBox30.NnsFormat = ""
        Me.CodeTextBox30.NnsMaxByte = 3
        Me.CodeTextBox30.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox30.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox30.NnsMsg = ""
        Me.CodeTextBox30.NnsNextFocus = True
        Me.CodeTextBox30.NnsOnlyChar = ""
        Me.CodeTextBox30.NnsSelAll = True
        Me.CodeTextBox30.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox30.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox30.TabIndex = 92
        Me.CodeTextBox30.Tag = "0"
        Me.CodeTextBox30.Text = "123"
        Me.CodeTextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox29
        '
        Me.CodeTextBox29.Location = New System.Drawing.Point(302, 303)
        Me.CodeTextBox29.Name = "CodeTextBox29"
        Me.CodeTextBox29.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox29.NnsDecimal = 0
        Me.CodeTextBox29.NnsDefault = ""
        Me.CodeTextBox29.NnsErrValue = False
        Me.CodeTextBox29.NnsExitCheck = True
        Me.CodeTextBox29.NnsFormat = ""
        Me.CodeTextBox29.NnsMaxByte = 3
        Me.CodeTextBox29.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox29.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox29.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox29.NnsMsg = ""
        Me.CodeTextBox29.NnsNextFocus = True
        Me.CodeTextBox29.NnsOnlyChar = ""
        Me.CodeTextBox29.NnsSelAll = True
        Me.CodeTextBox29.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox29.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox29.TabIndex = 89
        Me.CodeTextBox29.Tag = "0"
        Me.CodeTextBox29.Text = "123"
        Me.CodeTextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox40
        '
        Me.CodeTextBox40.Location = New System.Drawing.Point(302, 529)
        Me.CodeTextBox40.Name = "CodeTextBox40"
        Me.CodeTextBox40.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox40.NnsDecimal = 0
        Me.CodeTextBox40.NnsDefault = ""
        Me.CodeTextBox40.NnsErrValue = False
        Me.CodeTextBox40.NnsExitCheck = True
        Me.CodeTextBox40.NnsFormat = ""
        Me.CodeTextBox40.NnsMaxByte = 3
        Me.CodeTextBox40.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox40.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox40.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox40.NnsMsg = ""
        Me.CodeTextBox40.NnsNextFocus = True
        Me.CodeTextBox40.NnsOnlyChar = ""
        Me.CodeTextBox40.NnsSelAll = True
        Me.CodeTextBox40.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox40.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox40.TabIndex = 122
        Me.CodeTextBox40.Tag = "0"
        Me.CodeTextBox40.Text = "123"
        Me.CodeTextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox39
        '
        Me.CodeTextBox39.Location = New System.Drawing.Point(302, 509)
        Me.CodeTextBox39.Name = "CodeTextBox39"
        Me.CodeTextBox39.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox39.NnsDecimal = 0
        Me.CodeTextBox39.NnsDefault = ""
        Me.CodeTextBox39.NnsErrValue = False
        Me.CodeTextBox39.NnsExitCheck = True
        Me.CodeTextBox39.NnsFormat = ""
        Me.CodeTextBox39.NnsMaxByte = 3
        Me.CodeTextBox39.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox39.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox39.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox39.NnsMsg = ""
        Me.CodeTextBox39.NnsNextFocus = True
        Me.CodeTextBox39.NnsOnlyChar = ""
        Me.CodeTextBox39.NnsSelAll = True
        Me.CodeTextBox39.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox39.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox39.TabIndex = 119
        Me.CodeTextBox39.Tag = "0"
        Me.CodeTextBox39.Text = "123"
        Me.CodeTextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox38
        '
        Me.CodeTextBox38.Location = New System.Drawing.Point(302, 489)
        Me.CodeTextBox38.Name = "CodeTextBox38"
        Me.CodeTextBox38.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox38.NnsDecimal = 0
        Me.CodeTextBox38.NnsDefault = ""
        Me.CodeTextBox38.NnsErrValue = False
        Me.CodeTextBox38.NnsExitCheck = True
        Me.CodeTextBox38.NnsFormat = ""
        Me.CodeTextBox38.NnsMaxByte = 3
        Me.CodeTextBox38.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox38.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox38.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox38.NnsMsg = ""
        Me.CodeTextBox38.NnsNextFocus = True
        Me.CodeTextBox38.NnsOnlyChar = ""
        Me.CodeTextBox38.NnsSelAll = True
        Me.CodeTextBox38.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox38.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox38.TabIndex = 116
        Me.CodeTextBox38.Tag = "0"
        Me.CodeTextBox38.Text = "123"
        Me.CodeTextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox37
        '
        Me.CodeTextBox37.Location = New System.Drawing.Point(302, 469)
        Me.CodeTextBox37.Name = "CodeTextBox37"
        Me.CodeTextBox37.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox37.NnsDecimal = 0
        Me.CodeTextBox37.NnsDefault = ""
        Me.CodeTextBox37.NnsErrValue = False
        Me.CodeTextBox37.NnsExitCheck = True
        Me.CodeTextBox37.NnsFormat = ""
        Me.CodeTextBox37.NnsMaxByte = 3
        Me.CodeTextBox37.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox37.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox37.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox37.NnsMsg = ""
        Me.CodeTextBox37.NnsNextFocus = True
        Me.CodeTextBox37.NnsOnlyChar = ""
        Me.CodeTextBox37.NnsSelAll = True
        Me.CodeTextBox37.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox37.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox37.TabIndex = 113
        Me.CodeTextBox37.Tag = "0"
        Me.CodeTextBox37.Text = "123"
        Me.CodeTextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox36
        '
        Me.CodeTextBox36.Location = New System.Drawing.Point(302, 449)
        Me.CodeTextBox36.Name = "CodeTextBox36"
        Me.CodeTextBox36.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox36.NnsDecimal = 0
        Me.CodeTextBox36.NnsDefault = ""
        Me.CodeTextBox36.NnsErrValue = False
        Me.CodeTextBox36.NnsExitCheck = True
        Me.CodeTextBox36.NnsFormat = ""
        Me.CodeTextBox36.NnsMaxByte = 3
        Me.CodeTextBox36.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox36.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox36.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox36.NnsMsg = ""
        Me.CodeTextBox36.NnsNextFocus = True
        Me.CodeTextBox36.NnsOnlyChar = ""
        Me.CodeTextBox36.NnsSelAll = True
        Me.CodeTextBox36.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox36.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox36.TabIndex = 110
        Me.CodeTextBox36.Tag = "0"
        Me.CodeTextBox36.Text = "123"
        Me.CodeTextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox35
        '
        Me.CodeTextBox35.Location = New System.Drawing.Point(302, 429)
        Me.CodeTextBox35.Name = "CodeTextBox35"
        Me.CodeTextBox35.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox35.NnsDecimal = 0
        Me.CodeTextBox35.NnsDefault = ""
        Me.CodeTextBox35.NnsErrValue = False
        Me.CodeTextBox35.NnsExitCheck = True
        Me.CodeTextBox35.NnsFormat = ""
        Me.CodeTextBox35.NnsMaxByte = 3
        Me.CodeTextBox35.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox35.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox35.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox35.NnsMsg = ""
        Me.CodeTextBox35.NnsNextFocus = True
        Me.CodeTextBox35.NnsOnlyChar = ""
        Me.CodeTextBox35.NnsSelAll = True
        Me.CodeTextBox35.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox35.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox35.TabIndex = 107
        Me.CodeTextBox35.Tag = "0"
        Me.CodeTextBox35.Text = "123"
        Me.CodeTextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox34
        '
        Me.CodeTextBox34.Location = New System.Drawing.Point(302, 409)
        Me.CodeTextBox34.Name = "CodeTextBox34"
        Me.CodeTextBox34.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox34.NnsDecimal = 0
        Me.CodeTextBox34.NnsDefault = ""
        Me.CodeTextBox34.NnsErrValue = False
        Me.CodeTextBox34.NnsExitCheck = True
        Me.CodeTextBox34.NnsFormat = ""
        Me.CodeTextBox34.NnsMaxByte = 3
        Me.CodeTextBox34.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox34.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox34.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox34.NnsMsg = ""
        Me.CodeTextBox34.NnsNextFocus = True
        Me.CodeTextBox34.NnsOnlyChar = ""
        Me.CodeTextBox34.NnsSelAll = True
        Me.CodeTextBox34.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox34.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox34.TabIndex = 104
        Me.CodeTextBox34.Tag = "0"
        Me.CodeTextBox34.Text = "123"
        Me.CodeTextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox33
        '
        Me.CodeTextBox33.Location = New System.Drawing.Point(302, 389)
        Me.CodeTextBox33.Name = "CodeTextBox33"
        Me.CodeTextBox33.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox33.NnsDecimal = 0
        Me.CodeTextBox33.NnsDefault = ""
        Me.CodeTextBox33.NnsErrValue = False
        Me.CodeTextBox33.NnsExitCheck = True
        Me.CodeTextBox33.NnsFormat = ""
        Me.CodeTextBox33.NnsMaxByte = 3
        Me.CodeTextBox33.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox33.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox33.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox33.NnsMsg = ""
        Me.CodeTextBox33.NnsNextFocus = True
        Me.CodeTextBox33.NnsOnlyChar = ""
        Me.CodeTextBox33.NnsSelAll = True
        Me.CodeTextBox33.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox33.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox33.TabIndex = 101
        Me.CodeTextBox33.Tag = "0"
        Me.CodeTextBox33.Text = "123"
        Me.CodeTextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox32
        '
        Me.CodeTextBox32.Location = New System.Drawing.Point(302, 363)
        Me.CodeTextBox32.Name = "CodeTextBox32"
        Me.CodeTextBox32.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox32.NnsDecimal = 0
        Me.CodeTextBox32.NnsDefault = ""
        Me.CodeTextBox32.NnsErrValue = False
        Me.CodeTextBox32.NnsExitCheck = True
        Me.CodeTextBox32.NnsFormat = ""
        Me.CodeTextBox32.NnsMaxByte = 3
        Me.CodeTextBox32.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox32.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox32.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox32.NnsMsg = ""
        Me.CodeTextBox32.NnsNextFocus = True
        Me.CodeTextBox32.NnsOnlyChar = ""
        Me.CodeTextBox32.NnsSelAll = True
        Me.CodeTextBox32.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox32.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox32.TabIndex = 98
        Me.CodeTextBox32.Tag = "0"
        Me.CodeTextBox32.Text = "123"
        Me.CodeTextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox31
        '
        Me.CodeTextBox31.Location = New System.Drawing.Point(302, 343)
        Me.CodeTextBox31.Name = "CodeTextBox31"
        Me.CodeTextBox31.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox31.NnsDecimal = 0
        Me.CodeTextBox31.NnsDefault = ""
        Me.CodeTextBox31.NnsErrValue = False
        Me.CodeTextBox31.NnsExitCheck = True
        Me.CodeTextBox31.NnsFormat = ""
        Me.CodeTextBox31.NnsMaxByte = 3
        Me.CodeTextBox31.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox31.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox31.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox31.NnsMsg = ""
        Me.CodeTextBox31.NnsNextFocus = True
        Me.CodeTextBox31.NnsOnlyChar = ""
        Me.CodeTextBox31.NnsSelAll = True
        Me.CodeTextBox31.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox31.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox31.TabIndex = 95
        Me.CodeTextBox31.Tag = "0"
        Me.CodeTextBox31.Text = "123"
        Me.CodeTextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox60
        '
        Me.CodeTextBox60.Location = New System.Drawing.Point(504, 489)
        Me.CodeTextBox60.Name = "CodeTextBox60"
        Me.CodeTextBox60.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox60.NnsDecimal = 0
        Me.CodeTextBox60.NnsDefault = ""
        Me.CodeTextBox60.NnsErrValue = False
        Me.CodeTextBox60.NnsExitCheck = True
        Me.CodeTextBox60.NnsFormat = ""
        Me.CodeTextBox60.NnsMaxByte = 3
        Me.CodeTextBox60.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox60.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox60.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox60.NnsMsg = ""
        Me.CodeTextBox60.NnsNextFocus = True
        Me.CodeTextBox60.NnsOnlyChar = ""
        Me.CodeTextBox60.NnsSelAll = True
        Me.CodeTextBox60.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox60.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox60.TabIndex = 182
        Me.CodeTextBox60.Tag = "0"
        Me.CodeTextBox60.Text = "123"
        Me.CodeTextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox59
        '
        Me.CodeTextBox59.Location = New System.Drawing.Point(504, 469)
        Me.CodeTextBox59.Name = "CodeTextBox59"
        Me.CodeTextBox59.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox59.NnsDecimal = 0
        Me.CodeTextBox59.NnsDefault = ""
        Me.CodeTextBox59.NnsErrValue = False
        Me.CodeTextBox59.NnsExitCheck = True
        Me.CodeTextBox59.NnsFormat = ""
        Me.CodeTextBox59.NnsMaxByte = 3
        Me.CodeTextBox59.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox59.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox59.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox59.NnsMsg = ""
        Me.CodeTextBox59.NnsNextFocus = True
        Me.CodeTextBox59.NnsOnlyChar = ""
        Me.CodeTextBox59.NnsSelAll = True
        Me.CodeTextBox59.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox59.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox59.TabIndex = 179
        Me.CodeTextBox59.Tag = "0"
        Me.CodeTextBox59.Text = "123"
        Me.CodeTextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox58
        '
        Me.CodeTextBox58.Location = New System.Drawing.Point(504, 449)
        Me.CodeTextBox58.Name = "CodeTextBox58"
        Me.CodeTextBox58.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox58.NnsDecimal = 0
        Me.CodeTextBox58.NnsDefault = ""
        Me.CodeTextBox58.NnsErrValue = False
        Me.CodeTextBox58.NnsExitCheck = True
        Me.CodeTextBox58.NnsFormat = ""
        Me.CodeTextBox58.NnsMaxByte = 3
        Me.CodeTextBox58.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox58.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox58.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox58.NnsMsg = ""
        Me.CodeTextBox58.NnsNextFocus = True
        Me.CodeTextBox58.NnsOnlyChar = ""
        Me.CodeTextBox58.NnsSelAll = True
        Me.CodeTextBox58.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox58.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox58.TabIndex = 176
        Me.CodeTextBox58.Tag = "0"
        Me.CodeTextBox58.Text = "123"
        Me.CodeTextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox57
        '
        Me.CodeTextBox57.Location = New System.Drawing.Point(504, 429)
        Me.CodeTextBox57.Name = "CodeTextBox57"
        Me.CodeTextBox57.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox57.NnsDecimal = 0
        Me.CodeTextBox57.NnsDefault = ""
        Me.CodeTextBox57.NnsErrValue = False
        Me.CodeTextBox57.NnsExitCheck = True
        Me.CodeTextBox57.NnsFormat = ""
        Me.CodeTextBox57.NnsMaxByte = 3
        Me.CodeTextBox57.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox57.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox57.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox57.NnsMsg = ""
        Me.CodeTextBox57.NnsNextFocus = True
        Me.CodeTextBox57.NnsOnlyChar = ""
        Me.CodeTextBox57.NnsSelAll = True
        Me.CodeTextBox57.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox57.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox57.TabIndex = 173
        Me.CodeTextBox57.Tag = "0"
        Me.CodeTextBox57.Text = "123"
        Me.CodeTextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox56
        '
        Me.CodeTextBox56.Location = New System.Drawing.Point(504, 409)
        Me.CodeTextBox56.Name = "CodeTextBox56"
        Me.CodeTextBox56.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox56.NnsDecimal = 0
        Me.CodeTextBox56.NnsDefault = ""
        Me.CodeTextBox56.NnsErrValue = False
        Me.CodeTextBox56.NnsExitCheck = True
        Me.CodeTextBox56.NnsFormat = ""
        Me.CodeTextBox56.NnsMaxByte = 3
        Me.CodeTextBox56.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox56.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox56.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox56.NnsMsg = ""
        Me.CodeTextBox56.NnsNextFocus = True
        Me.CodeTextBox56.NnsOnlyChar = ""
        Me.CodeTextBox56.NnsSelAll = True
        Me.CodeTextBox56.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox56.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox56.TabIndex = 170
        Me.CodeTextBox56.Tag = "0"
        Me.CodeTextBox56.Text = "123"
        Me.CodeTextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox55
        '
        Me.CodeTextBox55.Location = New System.Drawing.Point(504, 389)
        Me.CodeTextBox55.Name = "CodeTextBox55"
        Me.CodeTextBox55.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox55.NnsDecimal = 0
        Me.CodeTextBox55.NnsDefault = ""
        Me.CodeTextBox55.NnsErrValue = False
        Me.CodeTextBox55.NnsExitCheck = True
        Me.CodeTextBox55.NnsFormat = ""
        Me.CodeTextBox55.NnsMaxByte = 3
        Me.CodeTextBox55.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox55.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox55.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox55.NnsMsg = ""
        Me.CodeTextBox55.NnsNextFocus = True
        Me.CodeTextBox55.NnsOnlyChar = ""
        Me.CodeTextBox55.NnsSelAll = True
        Me.CodeTextBox55.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox55.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox55.TabIndex = 167
        Me.CodeTextBox55.Tag = "0"
        Me.CodeTextBox55.Text = "123"
        Me.CodeTextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox54
        '
        Me.CodeTextBox54.Location = New System.Drawing.Point(504, 363)
        Me.CodeTextBox54.Name = "CodeTextBox54"
        Me.CodeTextBox54.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox54.NnsDecimal = 0
        Me.CodeTextBox54.NnsDefault = ""
        Me.CodeTextBox54.NnsErrValue = False
        Me.CodeTextBox54.NnsExitCheck = True
        Me.CodeTextBox54.NnsFormat = ""
        Me.CodeTextBox54.NnsMaxByte = 3
        Me.CodeTextBox54.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox54.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox54.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox54.NnsMsg = ""
        Me.CodeTextBox54.NnsNextFocus = True
        Me.CodeTextBox54.NnsOnlyChar = ""
        Me.CodeTextBox54.NnsSelAll = True
        Me.CodeTextBox54.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox54.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox54.TabIndex = 164
        Me.CodeTextBox54.Tag = "0"
        Me.CodeTextBox54.Text = "123"
        Me.CodeTextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox53
        '
        Me.CodeTextBox53.Location = New System.Drawing.Point(504, 343)
        Me.CodeTextBox53.Name = "CodeTextBox53"
        Me.CodeTextBox53.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox53.NnsDecimal = 0
        Me.CodeTextBox53.NnsDefault = ""
        Me.CodeTextBox53.NnsErrValue = False
        Me.CodeTextBox53.NnsExitCheck = True
        Me.CodeTextBox53.NnsFormat = ""
        Me.CodeTextBox53.NnsMaxByte = 3
        Me.CodeTextBox53.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox53.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox53.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox53.NnsMsg = ""
        Me.CodeTextBox53.NnsNextFocus = True
        Me.CodeTextBox53.NnsOnlyChar = ""
        Me.CodeTextBox53.NnsSelAll = True
        Me.CodeTextBox53.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox53.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox53.TabIndex = 161
        Me.CodeTextBox53.Tag = "0"
        Me.CodeTextBox53.Text = "123"
        Me.CodeTextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox52
        '
        Me.CodeTextBox52.Location = New System.Drawing.Point(504, 323)
        Me.CodeTextBox52.Name = "CodeTextBox52"
        Me.CodeTextBox52.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox52.NnsDecimal = 0
        Me.CodeTextBox52.NnsDefault = ""
        Me.CodeTextBox52.NnsErrValue = False
        Me.CodeTextBox52.NnsExitCheck = True
        Me.CodeTextBox52.NnsFormat = ""
        Me.CodeTextBox52.NnsMaxByte = 3
        Me.CodeTextBox52.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox52.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox52.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox52.NnsMsg = ""
        Me.CodeTextBox52.NnsNextFocus = True
        Me.CodeTextBox52.NnsOnlyChar = ""
        Me.CodeTextBox52.NnsSelAll = True
        Me.CodeTextBox52.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox52.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox52.TabIndex = 158
        Me.CodeTextBox52.Tag = "0"
        Me.CodeTextBox52.Text = "123"
        Me.CodeTextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox51
        '
        Me.CodeTextBox51.Location = New System.Drawing.Point(504, 303)
        Me.CodeTextBox51.Name = "CodeTextBox51"
        Me.CodeTextBox51.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox51.NnsDecimal = 0
        Me.CodeTextBox51.NnsDefault = ""
        Me.CodeTextBox51.NnsErrValue = False
        Me.CodeTextBox51.NnsExitCheck = True
        Me.CodeTextBox51.NnsFormat = ""
        Me.CodeTextBox51.NnsMaxByte = 3
        Me.CodeTextBox51.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox51.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox51.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox51.NnsMsg = ""
        Me.CodeTextBox51.NnsNextFocus = True
        Me.CodeTextBox51.NnsOnlyChar = ""
        Me.CodeTextBox51.NnsSelAll = True
        Me.CodeTextBox51.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox51.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox51.TabIndex = 155
        Me.CodeTextBox51.Tag = "0"
        Me.CodeTextBox51.Text = "123"
        Me.CodeTextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox50
        '
        Me.CodeTextBox50.Location = New System.Drawing.Point(504, 283)
        Me.CodeTextBox50.Name = "CodeTextBox50"
        Me.CodeTextBox50.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox50.NnsDecimal = 0
        Me.CodeTextBox50.NnsDefault = ""
        Me.CodeTextBox50.NnsErrValue = False
        Me.CodeTextBox50.NnsExitCheck = True
        Me.CodeTextBox50.NnsFormat = ""
        Me.CodeTextBox50.NnsMaxByte = 3
        Me.CodeTextBox50.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox50.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox50.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox50.NnsMsg = ""
        Me.CodeTextBox50.NnsNextFocus = True
        Me.CodeTextBox50.NnsOnlyChar = ""
        Me.CodeTextBox50.NnsSelAll = True
        Me.CodeTextBox50.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox50.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox50.TabIndex = 152
        Me.CodeTextBox50.Tag = "0"
        Me.CodeTextBox50.Text = "123"
        Me.CodeTextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox49
        '
        Me.CodeTextBox49.Location = New System.Drawing.Point(504, 263)
        Me.CodeTextBox49.Name = "CodeTextBox49"
        Me.CodeTextBox49.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox49.NnsDecimal = 0
        Me.CodeTextBox49.NnsDefault = ""
        Me.CodeTextBox49.NnsErrValue = False
        Me.CodeTextBox49.NnsExitCheck = True
        Me.CodeTextBox49.NnsFormat = ""
        Me.CodeTextBox49.NnsMaxByte = 3
        Me.CodeTextBox49.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox49.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox49.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox49.NnsMsg = ""
        Me.CodeTextBox49.NnsNextFocus = True
        Me.CodeTextBox49.NnsOnlyChar = ""
        Me.CodeTextBox49.NnsSelAll = True
        Me.CodeTextBox49.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox49.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox49.TabIndex = 149
        Me.CodeTextBox49.Tag = "0"
        Me.CodeTextBox49.Text = "123"
        Me.CodeTextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox48
        '
        Me.CodeTextBox48.Location = New System.Drawing.Point(504, 243)
        Me.CodeTextBox48.Name = "CodeTextBox48"
        Me.CodeTextBox48.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox48.NnsDecimal = 0
        Me.CodeTextBox48.NnsDefault = ""
        Me.CodeTextBox48.NnsErrValue = False
        Me.CodeTextBox48.NnsExitCheck = True
        Me.CodeTextBox48.NnsFormat = ""
        Me.CodeTextBox48.NnsMaxByte = 3
        Me.CodeTextBox48.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox48.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox48.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox48.NnsMsg = ""
        Me.CodeTextBox48.NnsNextFocus = True
        Me.CodeTextBox48.NnsOnlyChar = ""
        Me.CodeTextBox48.NnsSelAll = True
        Me.CodeTextBox48.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox48.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox48.TabIndex = 146
        Me.CodeTextBox48.Tag = "0"
        Me.CodeTextBox48.Text = "123"
        Me.CodeTextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox47
        '
        Me.CodeTextBox47.Location = New System.Drawing.Point(504, 223)
        Me.CodeTextBox47.Name = "CodeTextBox47"
        Me.CodeTextBox47.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox47.NnsDecimal = 0
        Me.CodeTextBox47.NnsDefault = ""
        Me.CodeTextBox47.NnsErrValue = False
        Me.CodeTextBox47.NnsExitCheck = True
        Me.CodeTextBox47.NnsFormat = ""
        Me.CodeTextBox47.NnsMaxByte = 3
        Me.CodeTextBox47.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox47.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox47.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox47.NnsMsg = ""
        Me.CodeTextBox47.NnsNextFocus = True
        Me.CodeTextBox47.NnsOnlyChar = ""
        Me.CodeTextBox47.NnsSelAll = True
        Me.CodeTextBox47.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox47.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox47.TabIndex = 143
        Me.CodeTextBox47.Tag = "0"
        Me.CodeTextBox47.Text = "123"
        Me.CodeTextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox46
        '
        Me.CodeTextBox46.Location = New System.Drawing.Point(504, 203)
        Me.CodeTextBox46.Name = "CodeTextBox46"
        Me.CodeTextBox46.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox46.NnsDecimal = 0
        Me.CodeTextBox46.NnsDefault = ""
        Me.CodeTextBox46.NnsErrValue = False
        Me.CodeTextBox46.NnsExitCheck = True
        Me.CodeTextBox46.NnsFormat = ""
        Me.CodeTextBox46.NnsMaxByte = 3
        Me.CodeTextBox46.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox46.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox46.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox46.NnsMsg = ""
        Me.CodeTextBox46.NnsNextFocus = True
        Me.CodeTextBox46.NnsOnlyChar = ""
        Me.CodeTextBox46.NnsSelAll = True
        Me.CodeTextBox46.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox46.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox46.TabIndex = 140
        Me.CodeTextBox46.Tag = "0"
        Me.CodeTextBox46.Text = "123"
        Me.CodeTextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox45
        '
        Me.CodeTextBox45.Location = New System.Drawing.Point(504, 183)
        Me.CodeTextBox45.Name = "CodeTextBox45"
        Me.CodeTextBox45.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox45.NnsDecimal = 0
        Me.CodeTextBox45.NnsDefault = ""
        Me.CodeTextBox45.NnsErrValue = False
        Me.CodeTextBox45.NnsExitCheck = True
        Me.CodeTextBox45.NnsFormat = ""
        Me.CodeTextBox45.NnsMaxByte = 3
        Me.CodeTextBox45.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox45.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox45.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox45.NnsMsg = ""
        Me.CodeTextBox45.NnsNextFocus = True
        Me.CodeTextBox45.NnsOnlyChar = ""
        Me.CodeTextBox45.NnsSelAll = True
        Me.CodeTextBox45.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox45.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox45.TabIndex = 137
        Me.CodeTextBox45.Tag = "0"
        Me.CodeTextBox45.Text = "123"
        Me.CodeTextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox44
        '
        Me.CodeTextBox44.Location = New System.Drawing.Point(302, 609)
        Me.CodeTextBox44.Name = "CodeTextBox44"
        Me.CodeTextBox44.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox44.NnsDecimal = 0
        Me.CodeTextBox44.NnsDefault = ""
        Me.CodeTextBox44.NnsErrValue = False
        Me.CodeTextBox44.NnsExitCheck = True
        Me.CodeTextBox44.NnsFormat = ""
        Me.CodeTextBox44.NnsMaxByte = 3
        Me.CodeTextBox44.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox44.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox44.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox44.NnsMsg = ""
        Me.CodeTextBox44.NnsNextFocus = True
        Me.CodeTextBox44.NnsOnlyChar = ""
        Me.CodeTextBox44.NnsSelAll = True
        Me.CodeTextBox44.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox44.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox44.TabIndex = 134
        Me.CodeTextBox44.Tag = "0"
        Me.CodeTextBox44.Text = "123"
        Me.CodeTextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox43
        '
        Me.CodeTextBox43.Location = New System.Drawing.Point(302, 589)
        Me.CodeTextBox43.Name = "CodeTextBox43"
        Me.CodeTextBox43.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox43.NnsDecimal = 0
        Me.CodeTextBox43.NnsDefault = ""
        Me.CodeTextBox43.NnsErrValue = False
        Me.CodeTextBox43.NnsExitCheck = True
        Me.CodeTextBox43.NnsFormat = ""
        Me.CodeTextBox43.NnsMaxByte = 3
        Me.CodeTextBox43.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CodeTextBox43.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CodeTextBox43.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.CodeTextBox43.NnsMsg = ""
        Me.CodeTextBox43.NnsNextFocus = True
        Me.CodeTextBox43.NnsOnlyChar = ""
        Me.CodeTextBox43.NnsSelAll = True
        Me.CodeTextBox43.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox43.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox43.TabIndex = 131
        Me.CodeTextBox43.Tag = "0"
        Me.CodeTextBox43.Text = "123"
        Me.CodeTextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox42
        '
        Me.CodeTextBox42.Location = New System.Drawing.Point(302, 569)
        Me.CodeTextBox42.Name = "CodeTextBox42"
        Me.CodeTextBox42.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.CodeTextBox42.NnsDecimal = 0
        Me.CodeTextBox42.NnsDefault = ""
        Me.CodeTextBox42.NnsErrValue = False
        Me.CodeTextBox42.NnsExitCheck = True
        Me.CodeTextBox42.NnsFormat = ""
        Me.CodeTextBox42.NnsMaxByte = 3
    End Sub
End Class
