Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'lblM38
        '
        Me.lblM38.Size = New System.Drawing.Size(88, 16)
        Me.lblM38.TabIndex = 80
        Me.lblM38.Tag = "0"
        Me.lblM38.Text = "名称 :"
        Me.lblM38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM37
        '
        Me.lblM37.AutoEllipsis = True
        Me.lblM37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM37.Location = New System.Drawing.Point(194, 472)
        Me.lblM37.Name = "lblM37"
        Me.lblM37.Size = New System.Drawing.Size(88, 16)
        Me.lblM37.TabIndex = 79
        Me.lblM37.Tag = "0"
        Me.lblM37.Text = "名称 :"
        Me.lblM37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM36
        '
        Me.lblM36.AutoEllipsis = True
        Me.lblM36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM36.Location = New System.Drawing.Point(194, 452)
        Me.lblM36.Name = "lblM36"
        Me.lblM36.Size = New System.Drawing.Size(88, 16)
        Me.lblM36.TabIndex = 78
        Me.lblM36.Tag = "0"
        Me.lblM36.Text = "名称 :"
        Me.lblM36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM35
        '
        Me.lblM35.AutoEllipsis = True
        Me.lblM35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM35.Location = New System.Drawing.Point(194, 432)
        Me.lblM35.Name = "lblM35"
        Me.lblM35.Size = New System.Drawing.Size(88, 16)
        Me.lblM35.TabIndex = 77
        Me.lblM35.Tag = "0"
        Me.lblM35.Text = "名称 :"
        Me.lblM35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM34
        '
        Me.lblM34.AutoEllipsis = True
        Me.lblM34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM34.Location = New System.Drawing.Point(194, 412)
        Me.lblM34.Name = "lblM34"
        Me.lblM34.Size = New System.Drawing.Size(88, 16)
        Me.lblM34.TabIndex = 76
        Me.lblM34.Tag = "0"
        Me.lblM34.Text = "名称 :"
        Me.lblM34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM33
        '
        Me.lblM33.AutoEllipsis = True
        Me.lblM33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM33.Location = New System.Drawing.Point(194, 392)
        Me.lblM33.Name = "lblM33"
        Me.lblM33.Size = New System.Drawing.Size(88, 16)
        Me.lblM33.TabIndex = 75
        Me.lblM33.Tag = "0"
        Me.lblM33.Text = "名称 :"
        Me.lblM33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM32
        '
        Me.lblM32.AutoEllipsis = True
        Me.lblM32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM32.Location = New System.Drawing.Point(194, 366)
        Me.lblM32.Name = "lblM32"
        Me.lblM32.Size = New System.Drawing.Size(88, 16)
        Me.lblM32.TabIndex = 74
        Me.lblM32.Tag = "0"
        Me.lblM32.Text = "名称 :"
        Me.lblM32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM31
        '
        Me.lblM31.AutoEllipsis = True
        Me.lblM31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM31.Location = New System.Drawing.Point(194, 346)
        Me.lblM31.Name = "lblM31"
        Me.lblM31.Size = New System.Drawing.Size(88, 16)
        Me.lblM31.TabIndex = 73
        Me.lblM31.Tag = "0"
        Me.lblM31.Text = "名称 :"
        Me.lblM31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM30
        '
        Me.lblM30.AutoEllipsis = True
        Me.lblM30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM30.Location = New System.Drawing.Point(194, 326)
        Me.lblM30.Name = "lblM30"
        Me.lblM30.Size = New System.Drawing.Size(88, 16)
        Me.lblM30.TabIndex = 72
        Me.lblM30.Tag = "0"
        Me.lblM30.Text = "名称 :"
        Me.lblM30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM29
        '
        Me.lblM29.AutoEllipsis = True
        Me.lblM29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM29.Location = New System.Drawing.Point(194, 306)
        Me.lblM29.Name = "lblM29"
        Me.lblM29.Size = New System.Drawing.Size(88, 16)
        Me.lblM29.TabIndex = 71
        Me.lblM29.Tag = "0"
        Me.lblM29.Text = "名称 :"
        Me.lblM29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM28
        '
        Me.lblM28.AutoEllipsis = True
        Me.lblM28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM28.Location = New System.Drawing.Point(194, 286)
        Me.lblM28.Name = "lblM28"
        Me.lblM28.Size = New System.Drawing.Size(88, 16)
        Me.lblM28.TabIndex = 70
        Me.lblM28.Tag = "0"
        Me.lblM28.Text = "名称 :"
        Me.lblM28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM27
        '
        Me.lblM27.AutoEllipsis = True
        Me.lblM27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM27.Location = New System.Drawing.Point(194, 266)
        Me.lblM27.Name = "lblM27"
        Me.lblM27.Size = New System.Drawing.Size(88, 16)
        Me.lblM27.TabIndex = 69
        Me.lblM27.Tag = "0"
        Me.lblM27.Text = "名称 :"
        Me.lblM27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM26
        '
        Me.lblM26.AutoEllipsis = True
        Me.lblM26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM26.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM26.Location = New System.Drawing.Point(194, 246)
        Me.lblM26.Name = "lblM26"
        Me.lblM26.Size = New System.Drawing.Size(88, 16)
        Me.lblM26.TabIndex = 68
        Me.lblM26.Tag = "0"
        Me.lblM26.Text = "名称 :"
        Me.lblM26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM25
        '
        Me.lblM25.AutoEllipsis = True
        Me.lblM25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM25.Location = New System.Drawing.Point(194, 226)
        Me.lblM25.Name = "lblM25"
        Me.lblM25.Size = New System.Drawing.Size(88, 16)
        Me.lblM25.TabIndex = 67
        Me.lblM25.Tag = "0"
        Me.lblM25.Text = "名称 :"
        Me.lblM25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM24
        '
        Me.lblM24.AutoEllipsis = True
        Me.lblM24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM24.Location = New System.Drawing.Point(194, 206)
        Me.lblM24.Name = "lblM24"
        Me.lblM24.Size = New System.Drawing.Size(88, 16)
        Me.lblM24.TabIndex = 66
        Me.lblM24.Tag = "0"
        Me.lblM24.Text = "名称 :"
        Me.lblM24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM23
        '
        Me.lblM23.AutoEllipsis = True
        Me.lblM23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM23.Location = New System.Drawing.Point(194, 186)
        Me.lblM23.Name = "lblM23"
        Me.lblM23.Size = New System.Drawing.Size(88, 16)
        Me.lblM23.TabIndex = 65
        Me.lblM23.Tag = "0"
        Me.lblM23.Text = "名称 :"
        Me.lblM23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM22
        '
        Me.lblM22.AutoEllipsis = True
        Me.lblM22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM22.Location = New System.Drawing.Point(-4, 612)
        Me.lblM22.Name = "lblM22"
        Me.lblM22.Size = New System.Drawing.Size(88, 16)
        Me.lblM22.TabIndex = 64
        Me.lblM22.Tag = "0"
        Me.lblM22.Text = "名称 :"
        Me.lblM22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM60
        '
        Me.lblM60.AutoEllipsis = True
        Me.lblM60.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM60.Location = New System.Drawing.Point(396, 492)
        Me.lblM60.Name = "lblM60"
        Me.lblM60.Size = New System.Drawing.Size(88, 16)
        Me.lblM60.TabIndex = 101
        Me.lblM60.Tag = "0"
        Me.lblM60.Text = "名称 :"
        Me.lblM60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM59
        '
        Me.lblM59.AutoEllipsis = True
        Me.lblM59.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM59.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM59.Location = New System.Drawing.Point(396, 472)
        Me.lblM59.Name = "lblM59"
        Me.lblM59.Size = New System.Drawing.Size(88, 16)
        Me.lblM59.TabIndex = 100
        Me.lblM59.Tag = "0"
        Me.lblM59.Text = "名称 :"
        Me.lblM59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM58
        '
        Me.lblM58.AutoEllipsis = True
        Me.lblM58.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM58.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM58.Location = New System.Drawing.Point(396, 452)
        Me.lblM58.Name = "lblM58"
        Me.lblM58.Size = New System.Drawing.Size(88, 16)
        Me.lblM58.TabIndex = 99
        Me.lblM58.Tag = "0"
        Me.lblM58.Text = "名称 :"
        Me.lblM58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM57
        '
        Me.lblM57.AutoEllipsis = True
        Me.lblM57.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM57.Location = New System.Drawing.Point(396, 432)
        Me.lblM57.Name = "lblM57"
        Me.lblM57.Size = New System.Drawing.Size(88, 16)
        Me.lblM57.TabIndex = 98
        Me.lblM57.Tag = "0"
        Me.lblM57.Text = "名称 :"
        Me.lblM57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM56
        '
        Me.lblM56.AutoEllipsis = True
        Me.lblM56.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM56.Location = New System.Drawing.Point(396, 412)
        Me.lblM56.Name = "lblM56"
        Me.lblM56.Size = New System.Drawing.Size(88, 16)
        Me.lblM56.TabIndex = 97
        Me.lblM56.Tag = "0"
        Me.lblM56.Text = "名称 :"
        Me.lblM56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM55
        '
        Me.lblM55.AutoEllipsis = True
        Me.lblM55.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM55.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM55.Location = New System.Drawing.Point(396, 392)
        Me.lblM55.Name = "lblM55"
        Me.lblM55.Size = New System.Drawing.Size(88, 16)
        Me.lblM55.TabIndex = 96
        Me.lblM55.Tag = "0"
        Me.lblM55.Text = "名称 :"
        Me.lblM55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM54
        '
        Me.lblM54.AutoEllipsis = True
        Me.lblM54.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM54.Location = New System.Drawing.Point(396, 366)
        Me.lblM54.Name = "lblM54"
        Me.lblM54.Size = New System.Drawing.Size(88, 16)
        Me.lblM54.TabIndex = 95
        Me.lblM54.Tag = "0"
        Me.lblM54.Text = "名称 :"
        Me.lblM54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM53
        '
        Me.lblM53.AutoEllipsis = True
        Me.lblM53.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM53.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM53.Location = New System.Drawing.Point(396, 346)
        Me.lblM53.Name = "lblM53"
        Me.lblM53.Size = New System.Drawing.Size(88, 16)
        Me.lblM53.TabIndex = 94
        Me.lblM53.Tag = "0"
        Me.lblM53.Text = "名称 :"
        Me.lblM53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM52
        '
        Me.lblM52.AutoEllipsis = True
        Me.lblM52.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM52.Location = New System.Drawing.Point(396, 326)
        Me.lblM52.Name = "lblM52"
        Me.lblM52.Size = New System.Drawing.Size(88, 16)
        Me.lblM52.TabIndex = 93
        Me.lblM52.Tag = "0"
        Me.lblM52.Text = "名称 :"
        Me.lblM52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM51
        '
        Me.lblM51.AutoEllipsis = True
        Me.lblM51.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM51.Location = New System.Drawing.Point(396, 306)
        Me.lblM51.Name = "lblM51"
        Me.lblM51.Size = New System.Drawing.Size(88, 16)
        Me.lblM51.TabIndex = 92
        Me.lblM51.Tag = "0"
        Me.lblM51.Text = "名称 :"
        Me.lblM51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM50
        '
        Me.lblM50.AutoEllipsis = True
        Me.lblM50.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM50.Location = New System.Drawing.Point(396, 286)
        Me.lblM50.Name = "lblM50"
        Me.lblM50.Size = New System.Drawing.Size(88, 16)
        Me.lblM50.TabIndex = 91
        Me.lblM50.Tag = "0"
        Me.lblM50.Text = "名称 :"
        Me.lblM50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM49
        '
        Me.lblM49.AutoEllipsis = True
        Me.lblM49.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM49.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM49.Location = New System.Drawing.Point(396, 266)
        Me.lblM49.Name = "lblM49"
        Me.lblM49.Size = New System.Drawing.Size(88, 16)
        Me.lblM49.TabIndex = 90
        Me.lblM49.Tag = "0"
        Me.lblM49.Text = "名称 :"
        Me.lblM49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM48
        '
        Me.lblM48.AutoEllipsis = True
        Me.lblM48.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM48.Location = New System.Drawing.Point(396, 246)
        Me.lblM48.Name = "lblM48"
        Me.lblM48.Size = New System.Drawing.Size(88, 16)
        Me.lblM48.TabIndex = 89
        Me.lblM48.Tag = "0"
        Me.lblM48.Text = "名称 :"
        Me.lblM48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM47
        '
        Me.lblM47.AutoEllipsis = True
        Me.lblM47.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM47.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM47.Location = New System.Drawing.Point(396, 226)
        Me.lblM47.Name = "lblM47"
        Me.lblM47.Size = New System.Drawing.Size(88, 16)
        Me.lblM47.TabIndex = 88
        Me.lblM47.Tag = "0"
        Me.lblM47.Text = "名称 :"
        Me.lblM47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM46
        '
        Me.lblM46.AutoEllipsis = True
        Me.lblM46.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM46.Location = New System.Drawing.Point(396, 206)
        Me.lblM46.Name = "lblM46"
        Me.lblM46.Size = New System.Drawing.Size(88, 16)
        Me.lblM46.TabIndex = 87
        Me.lblM46.Tag = "0"
        Me.lblM46.Text = "名称 :"
        Me.lblM46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM45
        '
        Me.lblM45.AutoEllipsis = True
        Me.lblM45.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM45.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM45.Location = New System.Drawing.Point(396, 186)
        Me.lblM45.Name = "lblM45"
        Me.lblM45.Size = New System.Drawing.Size(88, 16)
        Me.lblM45.TabIndex = 86
        Me.lblM45.Tag = "0"
        Me.lblM45.Text = "名称 :"
        Me.lblM45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM44
        '
        Me.lblM44.AutoEllipsis = True
        Me.lblM44.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM44.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM44.Location = New System.Drawing.Point(194, 612)
        Me.lblM44.Name = "lblM44"
        Me.lblM44.Size = New System.Drawing.Size(88, 16)
        Me.lblM44.TabIndex = 85
        Me.lblM44.Tag = "0"
        Me.lblM44.Text = "名称 :"
        Me.lblM44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM43
        '
        Me.lblM43.AutoEllipsis = True
        Me.lblM43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM43.Location = New System.Drawing.Point(194, 592)
        Me.lblM43.Name = "lblM43"
        Me.lblM43.Size = New System.Drawing.Size(88, 16)
        Me.lblM43.TabIndex = 84
        Me.lblM43.Tag = "0"
        Me.lblM43.Text = "名称 :"
        Me.lblM43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM42
        '
        Me.lblM42.AutoEllipsis = True
        Me.lblM42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM42.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM42.Location = New System.Drawing.Point(194, 572)
        Me.lblM42.Name = "lblM42"
        Me.lblM42.Size = New System.Drawing.Size(88, 16)
        Me.lblM42.TabIndex = 83
        Me.lblM42.Tag = "0"
        Me.lblM42.Text = "名称 :"
        Me.lblM42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM80
        '
        Me.lblM80.AutoEllipsis = True
        Me.lblM80.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM80.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM80.Location = New System.Drawing.Point(598, 452)
        Me.lblM80.Name = "lblM80"
        Me.lblM80.Size = New System.Drawing.Size(90, 16)
        Me.lblM80.TabIndex = 120
        Me.lblM80.Tag = "0"
        Me.lblM80.Text = "名称 :"
        Me.lblM80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM79
        '
        Me.lblM79.AutoEllipsis = True
        Me.lblM79.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM79.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM79.Location = New System.Drawing.Point(598, 432)
        Me.lblM79.Name = "lblM79"
        Me.lblM79.Size = New System.Drawing.Size(90, 16)
        Me.lblM79.TabIndex = 119
        Me.lblM79.Tag = "0"
        Me.lblM79.Text = "名称 :"
        Me.lblM79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM78
        '
        Me.lblM78.AutoEllipsis = True
        Me.lblM78.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM78.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM78.Location = New System.Drawing.Point(598, 412)
        Me.lblM78.Name = "lblM78"
        Me.lblM78.Size = New System.Drawing.Size(90, 16)
        Me.lblM78.TabIndex = 118
        Me.lblM78.Tag = "0"
        Me.lblM78.Text = "名称 :"
        Me.lblM78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM77
        '
        Me.lblM77.AutoEllipsis = True
        Me.lblM77.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM77.Location = New System.Drawing.Point(598, 392)
        Me.lblM77.Name = "lblM77"
        Me.lblM77.Size = New System.Drawing.Size(90, 16)
        Me.lblM77.TabIndex = 117
        Me.lblM77.Tag = "0"
        Me.lblM77.Text = "名称 :"
        Me.lblM77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM76
        '
        Me.lblM76.AutoEllipsis = True
        Me.lblM76.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM76.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM76.Location = New System.Drawing.Point(598, 366)
        Me.lblM76.Name = "lblM76"
        Me.lblM76.Size = New System.Drawing.Size(90, 16)
        Me.lblM76.TabIndex = 116
        Me.lblM76.Tag = "0"
        Me.lblM76.Text = "名称 :"
        Me.lblM76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM75
        '
        Me.lblM75.AutoEllipsis = True
        Me.lblM75.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM75.Location = New System.Drawing.Point(598, 346)
        Me.lblM75.Name = "lblM75"
        Me.lblM75.Size = New System.Drawing.Size(90, 16)
        Me.lblM75.TabIndex = 115
        Me.lblM75.Tag = "0"
        Me.lblM75.Text = "名称 :"
        Me.lblM75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM74
        '
        Me.lblM74.AutoEllipsis = True
        Me.lblM74.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM74.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM74.Location = New System.Drawing.Point(598, 326)
        Me.lblM74.Name = "lblM74"
        Me.lblM74.Size = New System.Drawing.Size(90, 16)
        Me.lblM74.TabIndex = 114
        Me.lblM74.Tag = "0"
        Me.lblM74.Text = "名称 :"
        Me.lblM74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM73
        '
        Me.lblM73.AutoEllipsis = True
        Me.lblM73.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM73.Location = New System.Drawing.Point(598, 306)
        Me.lblM73.Name = "lblM73"
        Me.lblM73.Size = New System.Drawing.Size(90, 16)
        Me.lblM73.TabIndex = 113
        Me.lblM73.Tag = "0"
        Me.lblM73.Text = "名称 :"
        Me.lblM73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM72
        '
        Me.lblM72.AutoEllipsis = True
        Me.lblM72.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM72.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM72.Location = New System.Drawing.Point(598, 286)
        Me.lblM72.Name = "lblM72"
        Me.lblM72.Size = New System.Drawing.Size(90, 16)
        Me.lblM72.TabIndex = 112
        Me.lblM72.Tag = "0"
        Me.lblM72.Text = "名称 :"
        Me.lblM72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM71
        '
        Me.lblM71.AutoEllipsis = True
        Me.lblM71.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM71.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM71.Location = New System.Drawing.Point(598, 266)
        Me.lblM71.Name = "lblM71"
        Me.lblM71.Size = New System.Drawing.Size(90, 16)
        Me.lblM71.TabIndex = 111
        Me.lblM71.Tag = "0"
        Me.lblM71.Text = "名称 :"
        Me.lblM71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM70
        '
        Me.lblM70.AutoEllipsis = True
        Me.lblM70.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM70.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM70.Location = New System.Drawing.Point(600, 246)
        Me.lblM70.Name = "lblM70"
        Me.lblM70.Size = New System.Drawing.Size(88, 16)
        Me.lblM70.TabIndex = 110
        Me.lblM70.Tag = "0"
        Me.lblM70.Text = "名称 :"
        Me.lblM70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM69
        '
        Me.lblM69.AutoEllipsis = True
        Me.lblM69.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM69.Location = New System.Drawing.Point(600, 226)
        Me.lblM69.Name = "lblM69"
        Me.lblM69.Size = New System.Drawing.Size(88, 16)
        Me.lblM69.TabIndex = 109
        Me.lblM69.Tag = "0"
        Me.lblM69.Text = "名称 :"
        Me.lblM69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM68
        '
        Me.lblM68.AutoEllipsis = True
        Me.lblM68.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM68.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM68.Location = New System.Drawing.Point(600, 206)
        Me.lblM68.Name = "lblM68"
        Me.lblM68.Size = New System.Drawing.Size(88, 16)
        Me.lblM68.TabIndex = 108
        Me.lblM68.Tag = "0"
        Me.lblM68.Text = "名称 :"
        Me.lblM68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM67
        '
        Me.lblM67.AutoEllipsis = True
        Me.lblM67.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM67.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM67.Location = New System.Drawing.Point(600, 186)
        Me.lblM67.Name = "lblM67"
        Me.lblM67.Size = New System.Drawing.Size(88, 16)
        Me.lblM67.TabIndex = 107
        Me.lblM67.Tag = "0"
        Me.lblM67.Text = "名称 :"
        Me.lblM67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM66
        '
        Me.lblM66.AutoEllipsis = True
        Me.lblM66.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM66.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM66.Location = New System.Drawing.Point(396, 612)
        Me.lblM66.Name = "lblM66"
        Me.lblM66.Size = New System.Drawing.Size(88, 16)
        Me.lblM66.TabIndex = 106
        Me.lblM66.Tag = "0"
        Me.lblM66.Text = "名称 :"
        Me.lblM66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM65
        '
        Me.lblM65.AutoEllipsis = True
        Me.lblM65.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM65.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM65.Location = New System.Drawing.Point(396, 592)
        Me.lblM65.Name = "lblM65"
        Me.lblM65.Size = New System.Drawing.Size(88, 16)
        Me.lblM65.TabIndex = 105
        Me.lblM65.Tag = "0"
        Me.lblM65.Text = "名称 :"
        Me.lblM65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM64
        '
        Me.lblM64.AutoEllipsis = True
        Me.lblM64.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM64.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM64.Location = New System.Drawing.Point(396, 572)
        Me.lblM64.Name = "lblM64"
        Me.lblM64.Size = New System.Drawing.Size(88, 16)
        Me.lblM64.TabIndex = 104
        Me.lblM64.Tag = "0"
        Me.lblM64.Text = "名称 :"
        Me.lblM64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM63
        '
        Me.lblM63.AutoEllipsis = True
        Me.lblM63.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM63.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM63.Location = New System.Drawing.Point(396, 551)
        Me.lblM63.Name = "lblM63"
        Me.lblM63.Size = New System.Drawing.Size(88, 16)
        Me.lblM63.TabIndex = 103
        Me.lblM63.Tag = "0"
        Me.lblM63.Text = "名称 :"
        Me.lblM63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM62
        '
        Me.lblM62.AutoEllipsis = True
        Me.lblM62.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM62.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM62.Location = New System.Drawing.Point(396, 532)
        Me.lblM62.Name = "lblM62"
        Me.lblM62.Size = New System.Drawing.Size(88, 16)
        Me.lblM62.TabIndex = 102
        Me.lblM62.Tag = "0"
        Me.lblM62.Text = "名称 :"
        Me.lblM62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkM02
        '
        Me.ChkM02.AutoSize = True
        Me.ChkM02.CausesValidation = False
        Me.ChkM02.Location = New System.Drawing.Point(146, 188)
        Me.ChkM02.Name = "ChkM02"
        Me.ChkM02.Size = New System.Drawing.Size(15, 14)
        Me.ChkM02.TabIndex = 9
        Me.ChkM02.Tag = "0"
        Me.ChkM02.UseVisualStyleBackColor = True
        '
        'ChkT02
        '
        Me.ChkT02.AutoSize = True
        Me.ChkT02.CausesValidation = False
        Me.ChkT02.Location = New System.Drawing.Point(88, 188)
        Me.ChkT02.Name = "ChkT02"
        Me.ChkT02.Size = New System.Drawing.Size(15, 14)
        Me.ChkT02.TabIndex = 7
        Me.ChkT02.Tag = "0"
        Me.ChkT02.UseVisualStyleBackColor = True
        '
        'ChkM04
        '
        Me.ChkM04.AutoSize = True
        Me.ChkM04.Location = New System.Drawing.Point(146, 248)
        Me.ChkM04.Name = "ChkM04"
        Me.ChkM04.Size = New System.Drawing.Size(15, 14)
        Me.ChkM04.TabIndex = 15
        Me.ChkM04.Tag = "0"
        Me.ChkM04.UseVisualStyleBackColor = True
        '
        'ChkT04
        '
        Me.ChkT04.AutoSize = True
        Me.ChkT04.Location = New System.Drawing.Point(88, 248)
        Me.ChkT04.Name = "ChkT04"
        Me.ChkT04.Size = New System.Drawing.Size(15, 14)
        Me.ChkT04.TabIndex = 13
        Me.ChkT04.Tag = "0"
        Me.ChkT04.UseVisualStyleBackColor = True
        '
        'ChkM03
        '
        Me.ChkM03.AutoSize = True
        Me.ChkM03.Location = New System.Drawing.Point(146, 208)
        Me.ChkM03.Name = "ChkM03"
        Me.ChkM03.Size = New System.Drawing.Size(15, 14)
        Me.ChkM03.TabIndex = 12
        Me.ChkM03.Tag = "0"
        Me.ChkM03.UseVisualStyleBackColor = True
        '
        'ChkT03
        '
        Me.ChkT03.AutoSize = True
        Me.ChkT03.Checked = True
        Me.ChkT03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkT03.Enabled = False
        Me.ChkT03.Location = New System.Drawing.Point(88, 208)
        Me.ChkT03.Name = "ChkT03"
        Me.ChkT03.Size = New System.Drawing.Size(15, 14)
        Me.ChkT03.TabIndex = 10
        Me.ChkT03.Tag = "0"
        Me.ChkT03.UseVisualStyleBackColor = True
        '
        'ChkM08
        '
        Me.ChkM08.AutoSize = True
        Me.ChkM08.Location = New System.Drawing.Point(146, 328)
        Me.ChkM08.Name = "ChkM08"
        Me.ChkM08.Size = New System.Drawing.Size(15, 14)
        Me.ChkM08.TabIndex = 27
        Me.ChkM08.Tag = "0"
        Me.ChkM08.UseVisualStyleBackColor = True
        '
        'ChkT08
        '
        Me.ChkT08.AutoSize = True
        Me.ChkT08.Location = New System.Drawing.Point(88, 328)
        Me.ChkT08.Name = "ChkT08"
        Me.ChkT08.Size = New System.Drawing.Size(15, 14)
        Me.ChkT08.TabIndex = 25
        Me.ChkT08.Tag = "0"
        Me.ChkT08.UseVisualStyleBackColor = True
        '
        'ChkM07
        '
        Me.ChkM07.AutoSize = True
        Me.ChkM07.Location = New System.Drawing.Point(146, 308)
        Me.ChkM07.Name = "ChkM07"
        Me.ChkM07.Size = New System.Drawing.Size(15, 14)
        Me.ChkM07.TabIndex = 24
        Me.ChkM07.Tag = "0"
        Me.ChkM07.UseVisualStyleBackColor = True
        Me.ChkM07.Visible = False
        '
        'ChkT07
        '
        Me.ChkT07.AutoSize = True
        Me.ChkT07.Location = New System.Drawing.Point(88, 308)
        Me.ChkT07.Name = "ChkT07"
        Me.ChkT07.Size = New System.Drawing.Size(15, 14)
        Me.ChkT07.TabIndex = 22
        Me.ChkT07.Tag = "0"
        Me.ChkT07.UseVisualStyleBackColor = True
        '
        'ChkM06
        '
        Me.ChkM06.AutoSize = True
        Me.ChkM06.Location = New System.Drawing.Point(146, 288)
        Me.ChkM06.Name = "ChkM06"
        Me.ChkM06.Size = New System.Drawing.Size(15, 14)
        Me.ChkM06.TabIndex = 21
        Me.ChkM06.Tag = "0"
        Me.ChkM06.UseVisualStyleBackColor = True
        Me.ChkM06.Visible = False
        '
        'ChkT06
        '
        Me.ChkT06.AutoSize = True
        Me.ChkT06.Location = New System.Drawing.Point(88, 288)
        Me.ChkT06.Name = "ChkT06"
        Me.ChkT06.Size = New System.Drawing.Size(15, 14)
        Me.ChkT06.TabIndex = 19
        Me.ChkT06.Tag = "0"
        Me.ChkT06.UseVisualStyleBackColor = True
        '
        'ChkM05
        '
        Me.ChkM05.AutoSize = True
        Me.ChkM05.Location = New System.Drawing.Point(146, 268)
        Me.ChkM05.Name = "ChkM05"
        Me.ChkM05.Size = New System.Drawing.Size(15, 14)
        Me.ChkM05.TabIndex = 18
        Me.ChkM05.Tag = "0"
        Me.ChkM05.UseVisualStyleBackColor = True
        Me.ChkM05.Visible = False
        '
        'ChkT05
        '
        Me.ChkT05.AutoSize = True
        Me.ChkT05.Location = New System.Drawing.Point(88, 268)
        Me.ChkT05.Name = "ChkT05"
        Me.ChkT05.Size = New System.Drawing.Size(15, 14)
        Me.ChkT05.TabIndex = 16
        Me.ChkT05.Tag = "0"
        Me.ChkT05.UseVisualStyleBackColor = True
        '
        'ChkM16
        '
        Me.ChkM16.AutoSize = True
        Me.ChkM16.Location = New System.Drawing.Point(146, 494)
        Me.ChkM16.Name = "ChkM16"
        Me.ChkM16.Size = New System.Drawing.Size(15, 14)
        Me.ChkM16.TabIndex = 51
        Me.ChkM16.Tag = "0"
        Me.ChkM16.UseVisualStyleBackColor = True
        Me.ChkM16.Visible = False
        '
        'ChkT16
        '
        Me.ChkT16.AutoSize = True
        Me.ChkT16.Location = New System.Drawing.Point(88, 494)
        Me.ChkT16.Name = "ChkT16"
        Me.ChkT16.Size = New System.Drawing.Size(15, 14)
        Me.ChkT16.TabIndex = 49
        Me.ChkT16.Tag = "0"
        Me.ChkT16.UseVisualStyleBackColor = True
        '
        'ChkM15
        '
        Me.ChkM15.AutoSize = True
        Me.ChkM15.Location = New System.Drawing.Point(146, 474)
        Me.ChkM15.Name = "ChkM15"
        Me.ChkM15.Size = New System.Drawing.Size(15, 14)
        Me.ChkM15.TabIndex = 48
        Me.ChkM15.Tag = "0"
        Me.ChkM15.UseVisualStyleBackColor = True
        Me.ChkM15.Visible = False
        '
        'ChkT15
        '
        Me.ChkT15.AutoSize = True
        Me.ChkT15.Location = New System.Drawing.Point(88, 474)
        Me.ChkT15.Name = "ChkT15"
        Me.ChkT15.Size = New System.Drawing.Size(15, 14)
        Me.ChkT15.TabIndex = 46
        Me.ChkT15.Tag = "0"
        Me.ChkT15.UseVisualStyleBackColor = True
        '
        'ChkM14
        '
        Me.ChkM14.AutoSize = True
        Me.ChkM14.Location = New System.Drawing.Point(146, 454)
        Me.ChkM14.Name = "ChkM14"
        Me.ChkM14.Size = New System.Drawing.Size(15, 14)
        Me.ChkM14.TabIndex = 45
        Me.ChkM14.Tag = "0"
        Me.ChkM14.UseVisualStyleBackColor = True
        Me.ChkM14.Visible = False
        '
        'ChkT14
        '
        Me.ChkT14.AutoSize = True
        Me.ChkT14.Location = New System.Drawing.Point(88, 454)
        Me.ChkT14.Name = "ChkT14"
        Me.ChkT14.Size = New System.Drawing.Size(15, 14)
        Me.ChkT14.TabIndex = 43
        Me.ChkT14.Tag = "0"
        Me.ChkT14.UseVisualStyleBackColor = True
        '
        'ChkM13
        '
        Me.ChkM13.AutoSize = True
        Me.ChkM13.Location = New System.Drawing.Point(146, 434)
        Me.ChkM13.Name = "ChkM13"
        Me.ChkM13.Size = New System.Drawing.Size(15, 14)
        Me.ChkM13.TabIndex = 42
        Me.ChkM13.Tag = "0"
        Me.ChkM13.UseVisualStyleBackColor = True
        Me.ChkM13.Visible = False
        '
        'ChkT13
        '
        Me.ChkT13.AutoSize = True
        Me.ChkT13.Location = New System.Drawing.Point(88, 434)
        Me.ChkT13.Name = "ChkT13"
        Me.ChkT13.Size = New System.Drawing.Size(15, 14)
        Me.ChkT13.TabIndex = 40
        Me.ChkT13.Tag = "0"
        Me.ChkT13.UseVisualStyleBackColor = True
        '
        'ChkM12
        '
        Me.ChkM12.AutoSize = True
        Me.ChkM12.Location = New System.Drawing.Point(146, 414)
        Me.ChkM12.Name = "ChkM12"
        Me.ChkM12.Size = New System.Drawing.Size(15, 14)
        Me.ChkM12.TabIndex = 39
        Me.ChkM12.Tag = "0"
        Me.ChkM12.UseVisualStyleBackColor = True
        '
        'ChkT12
        '
        Me.ChkT12.AutoSize = True
        Me.ChkT12.Location = New System.Drawing.Point(88, 414)
        Me.ChkT12.Name = "ChkT12"
        Me.ChkT12.Size = New System.Drawing.Size(15, 14)
        Me.ChkT12.TabIndex = 37
        Me.ChkT12.Tag = "0"
        Me.ChkT12.UseVisualStyleBackColor = True
        '
        'ChkM11
        '
        Me.ChkM11.AutoSize = True
        Me.ChkM11.Location = New System.Drawing.Point(146, 394)
        Me.ChkM11.Name = "ChkM11"
        Me.ChkM11.Size = New System.Drawing.Size(15, 14)
        Me.ChkM11.TabIndex = 36
        Me.ChkM11.Tag = "0"
        Me.ChkM11.UseVisualStyleBackColor = True
        Me.ChkM11.Visible = False
        '
        'ChkT11
        '
        Me.ChkT11.AutoSize = True
        Me.ChkT11.Location = New System.Drawing.Point(88, 394)
        Me.ChkT11.Name = "ChkT11"
        Me.ChkT11.Size = New System.Drawing.Size(15, 14)
        Me.ChkT11.TabIndex = 34
        Me.ChkT11.Tag = "0"
        Me.ChkT11.UseVisualStyleBackColor = True
        '
        'ChkM10
        '
        Me.ChkM10.AutoSize = True
        Me.ChkM10.Location = New System.Drawing.Point(146, 368)
        Me.ChkM10.Name = "ChkM10"
        Me.ChkM10.Size = New System.Drawing.Size(15, 14)
        Me.ChkM10.TabIndex = 33
        Me.ChkM10.Tag = "0"
        Me.ChkM10.UseVisualStyleBackColor = True
        '
        'ChkT10
        '
        Me.ChkT10.AutoSize = True
        Me.ChkT10.Location = New System.Drawing.Point(88, 368)
        Me.ChkT10.Name = "ChkT10"
        Me.ChkT10.Size = New System.Drawing.Size(15, 14)
        Me.ChkT10.TabIndex = 31
        Me.ChkT10.Tag = "0"
        Me.ChkT10.UseVisualStyleBackColor = True
        '
        'ChkM09
        '
        Me.ChkM09.AutoSize = True
        Me.ChkM09.Location = New System.Drawing.Point(146, 348)
        Me.ChkM09.Name = "ChkM09"
        Me.ChkM09.Size = New System.Drawing.Size(15, 14)
        Me.ChkM09.TabIndex = 30
        Me.ChkM09.Tag = "0"
        Me.ChkM09.UseVisualStyleBackColor = True
        '
        'ChkT09
        '
        Me.ChkT09.AutoSize = True
        Me.ChkT09.Location = New System.Drawing.Point(88, 348)
        Me.ChkT09.Name = "ChkT09"
        Me.ChkT09.Size = New System.Drawing.Size(15, 14)
        Me.ChkT09.TabIndex = 28
        Me.ChkT09.Tag = "0"
        Me.ChkT09.UseVisualStyleBackColor = True
        '
        'ChkM20
        '
        Me.ChkM20.AutoSize = True
        Me.ChkM20.Location = New System.Drawing.Point(146, 574)
        Me.ChkM20.Name = "ChkM20"
        Me.ChkM20.Size = New System.Drawing.Size(15, 14)
        Me.ChkM20.TabIndex = 63
        Me.ChkM20.Tag = "0"
        Me.ChkM20.UseVisualStyleBackColor = True
        Me.ChkM20.Visible = False
        '
        'ChkT20
        '
        Me.ChkT20.AutoSize = True
        Me.ChkT20.Location = New System.Drawing.Point(88, 574)
        Me.ChkT20.Name = "ChkT20"
        Me.ChkT20.Size = New System.Drawing.Size(15, 14)
        Me.ChkT20.TabIndex = 61
        Me.ChkT20.Tag = "0"
        Me.ChkT20.UseVisualStyleBackColor = True
        '
        'ChkM19
        '
        Me.ChkM19.AutoSize = True
        Me.ChkM19.Location = New System.Drawing.Point(146, 553)
        Me.ChkM19.Name = "ChkM19"
        Me.ChkM19.Size = New System.Drawing.Size(15, 14)
        Me.ChkM19.TabIndex = 60
        Me.ChkM19.Tag = "0"
        Me.ChkM19.UseVisualStyleBackColor = True
        Me.ChkM19.Visible = False
        '
        'ChkT19
        '
        Me.ChkT19.AutoSize = True
        Me.ChkT19.Location = New System.Drawing.Point(88, 553)
        Me.ChkT19.Name = "ChkT19"
        Me.ChkT19.Size = New System.Drawing.Size(15, 14)
        Me.ChkT19.TabIndex = 58
        Me.ChkT19.Tag = "0"
        Me.ChkT19.UseVisualStyleBackColor = True
        '
        'ChkM18
        '
        Me.ChkM18.AutoSize = True
        Me.ChkM18.Location = New System.Drawing.Point(146, 534)
        Me.ChkM18.Name = "ChkM18"
        Me.ChkM18.Size = New System.Drawing.Size(15, 14)
        Me.ChkM18.TabIndex = 57
        Me.ChkM18.Tag = "0"
        Me.ChkM18.UseVisualStyleBackColor = True
        Me.ChkM18.Visible = False
        '
        'ChkT18
        '
        Me.ChkT18.AutoSize = True
        Me.ChkT18.Location = New System.Drawing.Point(88, 534)
        Me.ChkT18.Name = "ChkT18"
        Me.ChkT18.Size = New System.Drawing.Size(15, 14)
        Me.ChkT18.TabIndex = 55
        Me.ChkT18.Tag = "0"
        Me.ChkT18.UseVisualStyleBackColor = True
        '
        'ChkM17
        '
        Me.ChkM17.AutoSize = True
        Me.ChkM17.Location = New System.Drawing.Point(146, 514)
        Me.ChkM17.Name = "ChkM17"
        Me.ChkM17.Size = New System.Drawing.Size(15, 14)
        Me.ChkM17.TabIndex = 54
        Me.ChkM17.Tag = "0"
        Me.ChkM17.UseVisualStyleBackColor = True
        Me.ChkM17.Visible = False
        '
        'ChkT17
        '
        Me.ChkT17.AutoSize = True
        Me.ChkT17.Location = New System.Drawing.Point(88, 514)
        Me.ChkT17.Name = "ChkT17"
        Me.ChkT17.Size = New System.Drawing.Size(15, 14)
        Me.ChkT17.TabIndex = 52
        Me.ChkT17.Tag = "0"
        Me.ChkT17.UseVisualStyleBackColor = True
        '
        'ChkM40
        '
        Me.ChkM40.AutoSize = True
        Me.ChkM40.Location = New System.Drawing.Point(342, 534)
        Me.ChkM40.Name = "ChkM40"
        Me.ChkM40.Size = New System.Drawing.Size(15, 14)
        Me.ChkM40.TabIndex = 123
        Me.ChkM40.Tag = "0"
        Me.ChkM40.UseVisualStyleBackColor = True
        Me.ChkM40.Visible = False
        '
        'ChkT40
        '
        Me.ChkT40.AutoSize = True
        Me.ChkT40.Location = New System.Drawing.Point(286, 534)
        Me.ChkT40.Name = "ChkT40"
        Me.ChkT40.Size = New System.Drawing.Size(15, 14)
        Me.ChkT40.TabIndex = 121
        Me.ChkT40.Tag = "0"
        Me.ChkT40.UseVisualStyleBackColor = True
        '
        'ChkM39
        '
        Me.ChkM39.AutoSize = True
        Me.ChkM39.Location = New System.Drawing.Point(342, 514)
        Me.ChkM39.Name = "ChkM39"
        Me.ChkM39.Size = New System.Drawing.Size(15, 14)
        Me.ChkM39.TabIndex = 120
        Me.ChkM39.Tag = "0"
        Me.ChkM39.UseVisualStyleBackColor = True
        Me.ChkM39.Visible = False
        '
        'ChkT39
        '
        Me.ChkT39.AutoSize = True
        Me.ChkT39.Location = New System.Drawing.Point(286, 514)
        Me.ChkT39.Name = "ChkT39"
        Me.ChkT39.Size = New System.Drawing.Size(15, 14)
        Me.ChkT39.TabIndex = 118
        Me.ChkT39.Tag = "0"
        Me.ChkT39.UseVisualStyleBackColor = True
        '
        'ChkM38
        '
        Me.ChkM38.AutoSize = True
        Me.ChkM38.Location = New System.Drawing.Point(342, 494)
        Me.ChkM38.Name = "ChkM38"
        Me.ChkM38.Size = New System.Drawing.Size(15, 14)
        Me.ChkM38.TabIndex = 117
        Me.ChkM38.Tag = "0"
    End Sub

End Class
