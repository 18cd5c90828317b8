Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    '               NOTE: The following procedure is required by the Windows Form Designer
    '               It can be modified using the Windows Form Designer.  
    '               Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart4()
        '
        'TxtC24
        '
        Me.TxtC24.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC24.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC24.NnsMsg = ""
        Me.TxtC24.NnsNextFocus = True
        Me.TxtC24.NnsOnlyChar = ""
        Me.TxtC24.NnsSelAll = True
        Me.TxtC24.Nnsﾏｲﾅｽ = False
        Me.TxtC24.Size = New System.Drawing.Size(36, 19)
        Me.TxtC24.TabIndex = 74
        Me.TxtC24.Tag = "0"
        Me.TxtC24.Text = "123"
        Me.TxtC24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC23
        '
        Me.TxtC23.Location = New System.Drawing.Point(302, 183)
        Me.TxtC23.Name = "TxtC23"
        Me.TxtC23.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC23.NnsDecimal = 0
        Me.TxtC23.NnsDefault = ""
        Me.TxtC23.NnsErrValue = False
        Me.TxtC23.NnsExitCheck = True
        Me.TxtC23.NnsFormat = ""
        Me.TxtC23.NnsMaxByte = 3
        Me.TxtC23.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC23.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC23.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC23.NnsMsg = ""
        Me.TxtC23.NnsNextFocus = True
        Me.TxtC23.NnsOnlyChar = ""
        Me.TxtC23.NnsSelAll = True
        Me.TxtC23.Nnsﾏｲﾅｽ = False
        Me.TxtC23.Size = New System.Drawing.Size(36, 19)
        Me.TxtC23.TabIndex = 71
        Me.TxtC23.Tag = "0"
        Me.TxtC23.Text = "123"
        Me.TxtC23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC28
        '
        Me.TxtC28.Location = New System.Drawing.Point(302, 283)
        Me.TxtC28.Name = "TxtC28"
        Me.TxtC28.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC28.NnsDecimal = 0
        Me.TxtC28.NnsDefault = ""
        Me.TxtC28.NnsErrValue = False
        Me.TxtC28.NnsExitCheck = True
        Me.TxtC28.NnsFormat = ""
        Me.TxtC28.NnsMaxByte = 3
        Me.TxtC28.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC28.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC28.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC28.NnsMsg = ""
        Me.TxtC28.NnsNextFocus = True
        Me.TxtC28.NnsOnlyChar = ""
        Me.TxtC28.NnsSelAll = True
        Me.TxtC28.Nnsﾏｲﾅｽ = False
        Me.TxtC28.Size = New System.Drawing.Size(36, 19)
        Me.TxtC28.TabIndex = 86
        Me.TxtC28.Tag = "0"
        Me.TxtC28.Text = "123"
        Me.TxtC28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC27
        '
        Me.TxtC27.Location = New System.Drawing.Point(302, 263)
        Me.TxtC27.Name = "TxtC27"
        Me.TxtC27.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC27.NnsDecimal = 0
        Me.TxtC27.NnsDefault = ""
        Me.TxtC27.NnsErrValue = False
        Me.TxtC27.NnsExitCheck = True
        Me.TxtC27.NnsFormat = ""
        Me.TxtC27.NnsMaxByte = 3
        Me.TxtC27.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC27.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC27.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC27.NnsMsg = ""
        Me.TxtC27.NnsNextFocus = True
        Me.TxtC27.NnsOnlyChar = ""
        Me.TxtC27.NnsSelAll = True
        Me.TxtC27.Nnsﾏｲﾅｽ = False
        Me.TxtC27.Size = New System.Drawing.Size(36, 19)
        Me.TxtC27.TabIndex = 83
        Me.TxtC27.Tag = "0"
        Me.TxtC27.Text = "123"
        Me.TxtC27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC26
        '
        Me.TxtC26.Location = New System.Drawing.Point(302, 243)
        Me.TxtC26.Name = "TxtC26"
        Me.TxtC26.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC26.NnsDecimal = 0
        Me.TxtC26.NnsDefault = ""
        Me.TxtC26.NnsErrValue = False
        Me.TxtC26.NnsExitCheck = True
        Me.TxtC26.NnsFormat = ""
        Me.TxtC26.NnsMaxByte = 3
        Me.TxtC26.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC26.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC26.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC26.NnsMsg = ""
        Me.TxtC26.NnsNextFocus = True
        Me.TxtC26.NnsOnlyChar = ""
        Me.TxtC26.NnsSelAll = True
        Me.TxtC26.Nnsﾏｲﾅｽ = False
        Me.TxtC26.Size = New System.Drawing.Size(36, 19)
        Me.TxtC26.TabIndex = 80
        Me.TxtC26.Tag = "0"
        Me.TxtC26.Text = "123"
        Me.TxtC26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC25
        '
        Me.TxtC25.Location = New System.Drawing.Point(302, 223)
        Me.TxtC25.Name = "TxtC25"
        Me.TxtC25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC25.NnsDecimal = 0
        Me.TxtC25.NnsDefault = ""
        Me.TxtC25.NnsErrValue = False
        Me.TxtC25.NnsExitCheck = True
        Me.TxtC25.NnsFormat = ""
        Me.TxtC25.NnsMaxByte = 3
        Me.TxtC25.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC25.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC25.NnsMsg = ""
        Me.TxtC25.NnsNextFocus = True
        Me.TxtC25.NnsOnlyChar = ""
        Me.TxtC25.NnsSelAll = True
        Me.TxtC25.Nnsﾏｲﾅｽ = False
        Me.TxtC25.Size = New System.Drawing.Size(36, 19)
        Me.TxtC25.TabIndex = 77
        Me.TxtC25.Tag = "0"
        Me.TxtC25.Text = "123"
        Me.TxtC25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC30
        '
        Me.TxtC30.Location = New System.Drawing.Point(302, 323)
        Me.TxtC30.Name = "TxtC30"
        Me.TxtC30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC30.NnsDecimal = 0
        Me.TxtC30.NnsDefault = ""
        Me.TxtC30.NnsErrValue = False
        Me.TxtC30.NnsExitCheck = True
        Me.TxtC30.NnsFormat = ""
        Me.TxtC30.NnsMaxByte = 3
        Me.TxtC30.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC30.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC30.NnsMsg = ""
        Me.TxtC30.NnsNextFocus = True
        Me.TxtC30.NnsOnlyChar = ""
        Me.TxtC30.NnsSelAll = True
        Me.TxtC30.Nnsﾏｲﾅｽ = False
        Me.TxtC30.Size = New System.Drawing.Size(36, 19)
        Me.TxtC30.TabIndex = 92
        Me.TxtC30.Tag = "0"
        Me.TxtC30.Text = "123"
        Me.TxtC30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC29
        '
        Me.TxtC29.Location = New System.Drawing.Point(302, 303)
        Me.TxtC29.Name = "TxtC29"
        Me.TxtC29.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC29.NnsDecimal = 0
        Me.TxtC29.NnsDefault = ""
        Me.TxtC29.NnsErrValue = False
        Me.TxtC29.NnsExitCheck = True
        Me.TxtC29.NnsFormat = ""
        Me.TxtC29.NnsMaxByte = 3
        Me.TxtC29.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC29.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC29.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC29.NnsMsg = ""
        Me.TxtC29.NnsNextFocus = True
        Me.TxtC29.NnsOnlyChar = ""
        Me.TxtC29.NnsSelAll = True
        Me.TxtC29.Nnsﾏｲﾅｽ = False
        Me.TxtC29.Size = New System.Drawing.Size(36, 19)
        Me.TxtC29.TabIndex = 89
        Me.TxtC29.Tag = "0"
        Me.TxtC29.Text = "123"
        Me.TxtC29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC40
        '
        Me.TxtC40.Location = New System.Drawing.Point(302, 529)
        Me.TxtC40.Name = "TxtC40"
        Me.TxtC40.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC40.NnsDecimal = 0
        Me.TxtC40.NnsDefault = ""
        Me.TxtC40.NnsErrValue = False
        Me.TxtC40.NnsExitCheck = True
        Me.TxtC40.NnsFormat = ""
        Me.TxtC40.NnsMaxByte = 3
        Me.TxtC40.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC40.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC40.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC40.NnsMsg = ""
        Me.TxtC40.NnsNextFocus = True
        Me.TxtC40.NnsOnlyChar = ""
        Me.TxtC40.NnsSelAll = True
        Me.TxtC40.Nnsﾏｲﾅｽ = False
        Me.TxtC40.Size = New System.Drawing.Size(36, 19)
        Me.TxtC40.TabIndex = 122
        Me.TxtC40.Tag = "0"
        Me.TxtC40.Text = "123"
        Me.TxtC40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC39
        '
        Me.TxtC39.Location = New System.Drawing.Point(302, 509)
        Me.TxtC39.Name = "TxtC39"
        Me.TxtC39.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC39.NnsDecimal = 0
        Me.TxtC39.NnsDefault = ""
        Me.TxtC39.NnsErrValue = False
        Me.TxtC39.NnsExitCheck = True
        Me.TxtC39.NnsFormat = ""
        Me.TxtC39.NnsMaxByte = 3
        Me.TxtC39.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC39.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC39.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC39.NnsMsg = ""
        Me.TxtC39.NnsNextFocus = True
        Me.TxtC39.NnsOnlyChar = ""
        Me.TxtC39.NnsSelAll = True
        Me.TxtC39.Nnsﾏｲﾅｽ = False
        Me.TxtC39.Size = New System.Drawing.Size(36, 19)
        Me.TxtC39.TabIndex = 119
        Me.TxtC39.Tag = "0"
        Me.TxtC39.Text = "123"
        Me.TxtC39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC38
        '
        Me.TxtC38.Location = New System.Drawing.Point(302, 489)
        Me.TxtC38.Name = "TxtC38"
        Me.TxtC38.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC38.NnsDecimal = 0
        Me.TxtC38.NnsDefault = ""
        Me.TxtC38.NnsErrValue = False
        Me.TxtC38.NnsExitCheck = True
        Me.TxtC38.NnsFormat = ""
        Me.TxtC38.NnsMaxByte = 3
        Me.TxtC38.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC38.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC38.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC38.NnsMsg = ""
        Me.TxtC38.NnsNextFocus = True
        Me.TxtC38.NnsOnlyChar = ""
        Me.TxtC38.NnsSelAll = True
        Me.TxtC38.Nnsﾏｲﾅｽ = False
        Me.TxtC38.Size = New System.Drawing.Size(36, 19)
        Me.TxtC38.TabIndex = 116
        Me.TxtC38.Tag = "0"
        Me.TxtC38.Text = "123"
        Me.TxtC38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC37
        '
        Me.TxtC37.Location = New System.Drawing.Point(302, 469)
        Me.TxtC37.Name = "TxtC37"
        Me.TxtC37.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC37.NnsDecimal = 0
        Me.TxtC37.NnsDefault = ""
        Me.TxtC37.NnsErrValue = False
        Me.TxtC37.NnsExitCheck = True
        Me.TxtC37.NnsFormat = ""
        Me.TxtC37.NnsMaxByte = 3
        Me.TxtC37.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC37.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC37.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC37.NnsMsg = ""
        Me.TxtC37.NnsNextFocus = True
        Me.TxtC37.NnsOnlyChar = ""
        Me.TxtC37.NnsSelAll = True
        Me.TxtC37.Nnsﾏｲﾅｽ = False
        Me.TxtC37.Size = New System.Drawing.Size(36, 19)
        Me.TxtC37.TabIndex = 113
        Me.TxtC37.Tag = "0"
        Me.TxtC37.Text = "123"
        Me.TxtC37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC36
        '
        Me.TxtC36.Location = New System.Drawing.Point(302, 449)
        Me.TxtC36.Name = "TxtC36"
        Me.TxtC36.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC36.NnsDecimal = 0
        Me.TxtC36.NnsDefault = ""
        Me.TxtC36.NnsErrValue = False
        Me.TxtC36.NnsExitCheck = True
        Me.TxtC36.NnsFormat = ""
        Me.TxtC36.NnsMaxByte = 3
        Me.TxtC36.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC36.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC36.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC36.NnsMsg = ""
        Me.TxtC36.NnsNextFocus = True
        Me.TxtC36.NnsOnlyChar = ""
        Me.TxtC36.NnsSelAll = True
        Me.TxtC36.Nnsﾏｲﾅｽ = False
        Me.TxtC36.Size = New System.Drawing.Size(36, 19)
        Me.TxtC36.TabIndex = 110
        Me.TxtC36.Tag = "0"
        Me.TxtC36.Text = "123"
        Me.TxtC36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC35
        '
        Me.TxtC35.Location = New System.Drawing.Point(302, 429)
        Me.TxtC35.Name = "TxtC35"
        Me.TxtC35.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC35.NnsDecimal = 0
        Me.TxtC35.NnsDefault = ""
        Me.TxtC35.NnsErrValue = False
        Me.TxtC35.NnsExitCheck = True
        Me.TxtC35.NnsFormat = ""
        Me.TxtC35.NnsMaxByte = 3
        Me.TxtC35.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC35.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC35.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC35.NnsMsg = ""
        Me.TxtC35.NnsNextFocus = True
        Me.TxtC35.NnsOnlyChar = ""
        Me.TxtC35.NnsSelAll = True
        Me.TxtC35.Nnsﾏｲﾅｽ = False
        Me.TxtC35.Size = New System.Drawing.Size(36, 19)
        Me.TxtC35.TabIndex = 107
        Me.TxtC35.Tag = "0"
        Me.TxtC35.Text = "123"
        Me.TxtC35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC34
        '
        Me.TxtC34.Location = New System.Drawing.Point(302, 409)
        Me.TxtC34.Name = "TxtC34"
        Me.TxtC34.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC34.NnsDecimal = 0
        Me.TxtC34.NnsDefault = ""
        Me.TxtC34.NnsErrValue = False
        Me.TxtC34.NnsExitCheck = True
        Me.TxtC34.NnsFormat = ""
        Me.TxtC34.NnsMaxByte = 3
        Me.TxtC34.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC34.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC34.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC34.NnsMsg = ""
        Me.TxtC34.NnsNextFocus = True
        Me.TxtC34.NnsOnlyChar = ""
        Me.TxtC34.NnsSelAll = True
        Me.TxtC34.Nnsﾏｲﾅｽ = False
        Me.TxtC34.Size = New System.Drawing.Size(36, 19)
        Me.TxtC34.TabIndex = 104
        Me.TxtC34.Tag = "0"
        Me.TxtC34.Text = "123"
        Me.TxtC34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC33
        '
        Me.TxtC33.Location = New System.Drawing.Point(302, 389)
        Me.TxtC33.Name = "TxtC33"
        Me.TxtC33.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC33.NnsDecimal = 0
        Me.TxtC33.NnsDefault = ""
        Me.TxtC33.NnsErrValue = False
        Me.TxtC33.NnsExitCheck = True
        Me.TxtC33.NnsFormat = ""
        Me.TxtC33.NnsMaxByte = 3
        Me.TxtC33.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC33.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC33.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC33.NnsMsg = ""
        Me.TxtC33.NnsNextFocus = True
        Me.TxtC33.NnsOnlyChar = ""
        Me.TxtC33.NnsSelAll = True
        Me.TxtC33.Nnsﾏｲﾅｽ = False
        Me.TxtC33.Size = New System.Drawing.Size(36, 19)
        Me.TxtC33.TabIndex = 101
        Me.TxtC33.Tag = "0"
        Me.TxtC33.Text = "123"
        Me.TxtC33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC32
        '
        Me.TxtC32.Location = New System.Drawing.Point(302, 363)
        Me.TxtC32.Name = "TxtC32"
        Me.TxtC32.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC32.NnsDecimal = 0
        Me.TxtC32.NnsDefault = ""
        Me.TxtC32.NnsErrValue = False
        Me.TxtC32.NnsExitCheck = True
        Me.TxtC32.NnsFormat = ""
        Me.TxtC32.NnsMaxByte = 3
        Me.TxtC32.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC32.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC32.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC32.NnsMsg = ""
        Me.TxtC32.NnsNextFocus = True
        Me.TxtC32.NnsOnlyChar = ""
        Me.TxtC32.NnsSelAll = True
        Me.TxtC32.Nnsﾏｲﾅｽ = False
        Me.TxtC32.Size = New System.Drawing.Size(36, 19)
        Me.TxtC32.TabIndex = 98
        Me.TxtC32.Tag = "0"
        Me.TxtC32.Text = "123"
        Me.TxtC32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC31
        '
        Me.TxtC31.Location = New System.Drawing.Point(302, 343)
        Me.TxtC31.Name = "TxtC31"
        Me.TxtC31.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC31.NnsDecimal = 0
        Me.TxtC31.NnsDefault = ""
        Me.TxtC31.NnsErrValue = False
        Me.TxtC31.NnsExitCheck = True
        Me.TxtC31.NnsFormat = ""
        Me.TxtC31.NnsMaxByte = 3
        Me.TxtC31.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC31.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC31.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC31.NnsMsg = ""
        Me.TxtC31.NnsNextFocus = True
        Me.TxtC31.NnsOnlyChar = ""
        Me.TxtC31.NnsSelAll = True
        Me.TxtC31.Nnsﾏｲﾅｽ = False
        Me.TxtC31.Size = New System.Drawing.Size(36, 19)
        Me.TxtC31.TabIndex = 95
        Me.TxtC31.Tag = "0"
        Me.TxtC31.Text = "123"
        Me.TxtC31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC60
        '
        Me.TxtC60.Location = New System.Drawing.Point(504, 489)
        Me.TxtC60.Name = "TxtC60"
        Me.TxtC60.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC60.NnsDecimal = 0
        Me.TxtC60.NnsDefault = ""
        Me.TxtC60.NnsErrValue = False
        Me.TxtC60.NnsExitCheck = True
        Me.TxtC60.NnsFormat = ""
        Me.TxtC60.NnsMaxByte = 3
        Me.TxtC60.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC60.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC60.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC60.NnsMsg = ""
        Me.TxtC60.NnsNextFocus = True
        Me.TxtC60.NnsOnlyChar = ""
        Me.TxtC60.NnsSelAll = True
        Me.TxtC60.Nnsﾏｲﾅｽ = False
        Me.TxtC60.Size = New System.Drawing.Size(36, 19)
        Me.TxtC60.TabIndex = 182
        Me.TxtC60.Tag = "0"
        Me.TxtC60.Text = "123"
        Me.TxtC60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC59
        '
        Me.TxtC59.Location = New System.Drawing.Point(504, 469)
        Me.TxtC59.Name = "TxtC59"
        Me.TxtC59.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC59.NnsDecimal = 0
        Me.TxtC59.NnsDefault = ""
        Me.TxtC59.NnsErrValue = False
        Me.TxtC59.NnsExitCheck = True
        Me.TxtC59.NnsFormat = ""
        Me.TxtC59.NnsMaxByte = 3
        Me.TxtC59.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC59.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC59.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC59.NnsMsg = ""
        Me.TxtC59.NnsNextFocus = True
        Me.TxtC59.NnsOnlyChar = ""
        Me.TxtC59.NnsSelAll = True
        Me.TxtC59.Nnsﾏｲﾅｽ = False
        Me.TxtC59.Size = New System.Drawing.Size(36, 19)
        Me.TxtC59.TabIndex = 179
        Me.TxtC59.Tag = "0"
        Me.TxtC59.Text = "123"
        Me.TxtC59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC58
        '
        Me.TxtC58.Location = New System.Drawing.Point(504, 449)
        Me.TxtC58.Name = "TxtC58"
        Me.TxtC58.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC58.NnsDecimal = 0
        Me.TxtC58.NnsDefault = ""
        Me.TxtC58.NnsErrValue = False
        Me.TxtC58.NnsExitCheck = True
        Me.TxtC58.NnsFormat = ""
        Me.TxtC58.NnsMaxByte = 3
        Me.TxtC58.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC58.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC58.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC58.NnsMsg = ""
        Me.TxtC58.NnsNextFocus = True
        Me.TxtC58.NnsOnlyChar = ""
        Me.TxtC58.NnsSelAll = True
        Me.TxtC58.Nnsﾏｲﾅｽ = False
        Me.TxtC58.Size = New System.Drawing.Size(36, 19)
        Me.TxtC58.TabIndex = 176
        Me.TxtC58.Tag = "0"
        Me.TxtC58.Text = "123"
        Me.TxtC58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC57
        '
        Me.TxtC57.Location = New System.Drawing.Point(504, 429)
        Me.TxtC57.Name = "TxtC57"
        Me.TxtC57.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC57.NnsDecimal = 0
        Me.TxtC57.NnsDefault = ""
        Me.TxtC57.NnsErrValue = False
        Me.TxtC57.NnsExitCheck = True
        Me.TxtC57.NnsFormat = ""
        Me.TxtC57.NnsMaxByte = 3
        Me.TxtC57.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC57.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC57.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC57.NnsMsg = ""
        Me.TxtC57.NnsNextFocus = True
        Me.TxtC57.NnsOnlyChar = ""
        Me.TxtC57.NnsSelAll = True
        Me.TxtC57.Nnsﾏｲﾅｽ = False
        Me.TxtC57.Size = New System.Drawing.Size(36, 19)
        Me.TxtC57.TabIndex = 173
        Me.TxtC57.Tag = "0"
        Me.TxtC57.Text = "123"
        Me.TxtC57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC56
        '
        Me.TxtC56.Location = New System.Drawing.Point(504, 409)
        Me.TxtC56.Name = "TxtC56"
        Me.TxtC56.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC56.NnsDecimal = 0
        Me.TxtC56.NnsDefault = ""
        Me.TxtC56.NnsErrValue = False
        Me.TxtC56.NnsExitCheck = True
        Me.TxtC56.NnsFormat = ""
        Me.TxtC56.NnsMaxByte = 3
        Me.TxtC56.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC56.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC56.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC56.NnsMsg = ""
        Me.TxtC56.NnsNextFocus = True
        Me.TxtC56.NnsOnlyChar = ""
        Me.TxtC56.NnsSelAll = True
        Me.TxtC56.Nnsﾏｲﾅｽ = False
        Me.TxtC56.Size = New System.Drawing.Size(36, 19)
        Me.TxtC56.TabIndex = 170
        Me.TxtC56.Tag = "0"
        Me.TxtC56.Text = "123"
        Me.TxtC56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC55
        '
        Me.TxtC55.Location = New System.Drawing.Point(504, 389)
        Me.TxtC55.Name = "TxtC55"
        Me.TxtC55.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC55.NnsDecimal = 0
        Me.TxtC55.NnsDefault = ""
        Me.TxtC55.NnsErrValue = False
        Me.TxtC55.NnsExitCheck = True
        Me.TxtC55.NnsFormat = ""
        Me.TxtC55.NnsMaxByte = 3
        Me.TxtC55.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC55.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC55.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC55.NnsMsg = ""
        Me.TxtC55.NnsNextFocus = True
        Me.TxtC55.NnsOnlyChar = ""
        Me.TxtC55.NnsSelAll = True
        Me.TxtC55.Nnsﾏｲﾅｽ = False
        Me.TxtC55.Size = New System.Drawing.Size(36, 19)
        Me.TxtC55.TabIndex = 167
        Me.TxtC55.Tag = "0"
        Me.TxtC55.Text = "123"
        Me.TxtC55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC54
        '
        Me.TxtC54.Location = New System.Drawing.Point(504, 363)
        Me.TxtC54.Name = "TxtC54"
        Me.TxtC54.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC54.NnsDecimal = 0
        Me.TxtC54.NnsDefault = ""
        Me.TxtC54.NnsErrValue = False
        Me.TxtC54.NnsExitCheck = True
        Me.TxtC54.NnsFormat = ""
        Me.TxtC54.NnsMaxByte = 3
        Me.TxtC54.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC54.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC54.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC54.NnsMsg = ""
        Me.TxtC54.NnsNextFocus = True
        Me.TxtC54.NnsOnlyChar = ""
        Me.TxtC54.NnsSelAll = True
        Me.TxtC54.Nnsﾏｲﾅｽ = False
        Me.TxtC54.Size = New System.Drawing.Size(36, 19)
        Me.TxtC54.TabIndex = 164
        Me.TxtC54.Tag = "0"
        Me.TxtC54.Text = "123"
        Me.TxtC54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC53
        '
        Me.TxtC53.Location = New System.Drawing.Point(504, 343)
        Me.TxtC53.Name = "TxtC53"
        Me.TxtC53.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC53.NnsDecimal = 0
        Me.TxtC53.NnsDefault = ""
        Me.TxtC53.NnsErrValue = False
        Me.TxtC53.NnsExitCheck = True
        Me.TxtC53.NnsFormat = ""
        Me.TxtC53.NnsMaxByte = 3
        Me.TxtC53.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC53.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC53.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC53.NnsMsg = ""
        Me.TxtC53.NnsNextFocus = True
        Me.TxtC53.NnsOnlyChar = ""
        Me.TxtC53.NnsSelAll = True
        Me.TxtC53.Nnsﾏｲﾅｽ = False
        Me.TxtC53.Size = New System.Drawing.Size(36, 19)
        Me.TxtC53.TabIndex = 161
        Me.TxtC53.Tag = "0"
        Me.TxtC53.Text = "123"
        Me.TxtC53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC52
        '
        Me.TxtC52.Location = New System.Drawing.Point(504, 323)
        Me.TxtC52.Name = "TxtC52"
        Me.TxtC52.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC52.NnsDecimal = 0
        Me.TxtC52.NnsDefault = ""
        Me.TxtC52.NnsErrValue = False
        Me.TxtC52.NnsExitCheck = True
        Me.TxtC52.NnsFormat = ""
        Me.TxtC52.NnsMaxByte = 3
        Me.TxtC52.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC52.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC52.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC52.NnsMsg = ""
        Me.TxtC52.NnsNextFocus = True
        Me.TxtC52.NnsOnlyChar = ""
        Me.TxtC52.NnsSelAll = True
        Me.TxtC52.Nnsﾏｲﾅｽ = False
        Me.TxtC52.Size = New System.Drawing.Size(36, 19)
        Me.TxtC52.TabIndex = 158
        Me.TxtC52.Tag = "0"
        Me.TxtC52.Text = "123"
        Me.TxtC52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC51
        '
        Me.TxtC51.Location = New System.Drawing.Point(504, 303)
        Me.TxtC51.Name = "TxtC51"
        Me.TxtC51.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC51.NnsDecimal = 0
        Me.TxtC51.NnsDefault = ""
        Me.TxtC51.NnsErrValue = False
        Me.TxtC51.NnsExitCheck = True
        Me.TxtC51.NnsFormat = ""
        Me.TxtC51.NnsMaxByte = 3
        Me.TxtC51.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC51.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC51.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC51.NnsMsg = ""
        Me.TxtC51.NnsNextFocus = True
        Me.TxtC51.NnsOnlyChar = ""
        Me.TxtC51.NnsSelAll = True
        Me.TxtC51.Nnsﾏｲﾅｽ = False
        Me.TxtC51.Size = New System.Drawing.Size(36, 19)
        Me.TxtC51.TabIndex = 155
        Me.TxtC51.Tag = "0"
        Me.TxtC51.Text = "123"
        Me.TxtC51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC50
        '
        Me.TxtC50.Location = New System.Drawing.Point(504, 283)
        Me.TxtC50.Name = "TxtC50"
        Me.TxtC50.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC50.NnsDecimal = 0
        Me.TxtC50.NnsDefault = ""
        Me.TxtC50.NnsErrValue = False
        Me.TxtC50.NnsExitCheck = True
        Me.TxtC50.NnsFormat = ""
        Me.TxtC50.NnsMaxByte = 3
        Me.TxtC50.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC50.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC50.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC50.NnsMsg = ""
        Me.TxtC50.NnsNextFocus = True
        Me.TxtC50.NnsOnlyChar = ""
        Me.TxtC50.NnsSelAll = True
        Me.TxtC50.Nnsﾏｲﾅｽ = False
        Me.TxtC50.Size = New System.Drawing.Size(36, 19)
        Me.TxtC50.TabIndex = 152
        Me.TxtC50.Tag = "0"
        Me.TxtC50.Text = "123"
        Me.TxtC50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC49
        '
        Me.TxtC49.Location = New System.Drawing.Point(504, 263)
        Me.TxtC49.Name = "TxtC49"
        Me.TxtC49.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC49.NnsDecimal = 0
        Me.TxtC49.NnsDefault = ""
        Me.TxtC49.NnsErrValue = False
        Me.TxtC49.NnsExitCheck = True
        Me.TxtC49.NnsFormat = ""
        Me.TxtC49.NnsMaxByte = 3
        Me.TxtC49.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC49.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC49.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC49.NnsMsg = ""
        Me.TxtC49.NnsNextFocus = True
        Me.TxtC49.NnsOnlyChar = ""
        Me.TxtC49.NnsSelAll = True
        Me.TxtC49.Nnsﾏｲﾅｽ = False
        Me.TxtC49.Size = New System.Drawing.Size(36, 19)
        Me.TxtC49.TabIndex = 149
        Me.TxtC49.Tag = "0"
        Me.TxtC49.Text = "123"
        Me.TxtC49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC48
        '
        Me.TxtC48.Location = New System.Drawing.Point(504, 243)
        Me.TxtC48.Name = "TxtC48"
        Me.TxtC48.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC48.NnsDecimal = 0
        Me.TxtC48.NnsDefault = ""
        Me.TxtC48.NnsErrValue = False
        Me.TxtC48.NnsExitCheck = True
        Me.TxtC48.NnsFormat = ""
        Me.TxtC48.NnsMaxByte = 3
        Me.TxtC48.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC48.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC48.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC48.NnsMsg = ""
        Me.TxtC48.NnsNextFocus = True
        Me.TxtC48.NnsOnlyChar = ""
        Me.TxtC48.NnsSelAll = True
        Me.TxtC48.Nnsﾏｲﾅｽ = False
        Me.TxtC48.Size = New System.Drawing.Size(36, 19)
        Me.TxtC48.TabIndex = 146
        Me.TxtC48.Tag = "0"
        Me.TxtC48.Text = "123"
        Me.TxtC48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC47
        '
        Me.TxtC47.Location = New System.Drawing.Point(504, 223)
        Me.TxtC47.Name = "TxtC47"
        Me.TxtC47.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC47.NnsDecimal = 0
        Me.TxtC47.NnsDefault = ""
        Me.TxtC47.NnsErrValue = False
        Me.TxtC47.NnsExitCheck = True
        Me.TxtC47.NnsFormat = ""
        Me.TxtC47.NnsMaxByte = 3
        Me.TxtC47.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC47.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC47.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC47.NnsMsg = ""
        Me.TxtC47.NnsNextFocus = True
        Me.TxtC47.NnsOnlyChar = ""
        Me.TxtC47.NnsSelAll = True
        Me.TxtC47.Nnsﾏｲﾅｽ = False
        Me.TxtC47.Size = New System.Drawing.Size(36, 19)
        Me.TxtC47.TabIndex = 143
        Me.TxtC47.Tag = "0"
        Me.TxtC47.Text = "123"
        Me.TxtC47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC46
        '
        Me.TxtC46.Location = New System.Drawing.Point(504, 203)
        Me.TxtC46.Name = "TxtC46"
        Me.TxtC46.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC46.NnsDecimal = 0
        Me.TxtC46.NnsDefault = ""
        Me.TxtC46.NnsErrValue = False
        Me.TxtC46.NnsExitCheck = True
        Me.TxtC46.NnsFormat = ""
        Me.TxtC46.NnsMaxByte = 3
        Me.TxtC46.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC46.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC46.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC46.NnsMsg = ""
        Me.TxtC46.NnsNextFocus = True
        Me.TxtC46.NnsOnlyChar = ""
        Me.TxtC46.NnsSelAll = True
        Me.TxtC46.Nnsﾏｲﾅｽ = False
        Me.TxtC46.Size = New System.Drawing.Size(36, 19)
        Me.TxtC46.TabIndex = 140
        Me.TxtC46.Tag = "0"
        Me.TxtC46.Text = "123"
        Me.TxtC46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC45
        '
        Me.TxtC45.Location = New System.Drawing.Point(504, 183)
        Me.TxtC45.Name = "TxtC45"
        Me.TxtC45.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC45.NnsDecimal = 0
        Me.TxtC45.NnsDefault = ""
        Me.TxtC45.NnsErrValue = False
        Me.TxtC45.NnsExitCheck = True
        Me.TxtC45.NnsFormat = ""
        Me.TxtC45.NnsMaxByte = 3
        Me.TxtC45.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC45.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC45.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC45.NnsMsg = ""
        Me.TxtC45.NnsNextFocus = True
        Me.TxtC45.NnsOnlyChar = ""
        Me.TxtC45.NnsSelAll = True
        Me.TxtC45.Nnsﾏｲﾅｽ = False
        Me.TxtC45.Size = New System.Drawing.Size(36, 19)
        Me.TxtC45.TabIndex = 137
        Me.TxtC45.Tag = "0"
        Me.TxtC45.Text = "123"
        Me.TxtC45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC44
        '
        Me.TxtC44.Location = New System.Drawing.Point(302, 609)
        Me.TxtC44.Name = "TxtC44"
        Me.TxtC44.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC44.NnsDecimal = 0
        Me.TxtC44.NnsDefault = ""
        Me.TxtC44.NnsErrValue = False
        Me.TxtC44.NnsExitCheck = True
        Me.TxtC44.NnsFormat = ""
        Me.TxtC44.NnsMaxByte = 3
        Me.TxtC44.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC44.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC44.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC44.NnsMsg = ""
        Me.TxtC44.NnsNextFocus = True
        Me.TxtC44.NnsOnlyChar = ""
        Me.TxtC44.NnsSelAll = True
        Me.TxtC44.Nnsﾏｲﾅｽ = False
        Me.TxtC44.Size = New System.Drawing.Size(36, 19)
        Me.TxtC44.TabIndex = 134
        Me.TxtC44.Tag = "0"
        Me.TxtC44.Text = "123"
        Me.TxtC44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC43
        '
        Me.TxtC43.Location = New System.Drawing.Point(302, 589)
        Me.TxtC43.Name = "TxtC43"
        Me.TxtC43.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC43.NnsDecimal = 0
        Me.TxtC43.NnsDefault = ""
        Me.TxtC43.NnsErrValue = False
        Me.TxtC43.NnsExitCheck = True
        Me.TxtC43.NnsFormat = ""
        Me.TxtC43.NnsMaxByte = 3
        Me.TxtC43.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC43.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC43.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.TxtC43.NnsMsg = ""
        Me.TxtC43.NnsNextFocus = True
        Me.TxtC43.NnsOnlyChar = ""
        Me.TxtC43.NnsSelAll = True
        Me.TxtC43.Nnsﾏｲﾅｽ = False
        Me.TxtC43.Size = New System.Drawing.Size(36, 19)
        Me.TxtC43.TabIndex = 131
        Me.TxtC43.Tag = "0"
        Me.TxtC43.Text = "123"
        Me.TxtC43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC42
        '
        Me.TxtC42.Location = New System.Drawing.Point(302, 569)
        Me.TxtC42.Name = "TxtC42"
        Me.TxtC42.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.TxtC42.NnsDecimal = 0
        Me.TxtC42.NnsDefault = ""
        Me.TxtC42.NnsErrValue = False
        Me.TxtC42.NnsExitCheck = True
        Me.TxtC42.NnsFormat = ""
        Me.TxtC42.NnsMaxByte = 3
    End Sub
End Class
