Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'MeasureLabel38
        '
        Me.MeasureLabel38.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel38.TabIndex = 80
        Me.MeasureLabel38.Tag = "0"
        Me.MeasureLabel38.Text = "名称 :"
        Me.MeasureLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel37
        '
        Me.MeasureLabel37.AutoEllipsis = True
        Me.MeasureLabel37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel37.Location = New System.Drawing.Point(194, 472)
        Me.MeasureLabel37.Name = "lblM37"
        Me.MeasureLabel37.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel37.TabIndex = 79
        Me.MeasureLabel37.Tag = "0"
        Me.MeasureLabel37.Text = "名称 :"
        Me.MeasureLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel36
        '
        Me.MeasureLabel36.AutoEllipsis = True
        Me.MeasureLabel36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel36.Location = New System.Drawing.Point(194, 452)
        Me.MeasureLabel36.Name = "lblM36"
        Me.MeasureLabel36.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel36.TabIndex = 78
        Me.MeasureLabel36.Tag = "0"
        Me.MeasureLabel36.Text = "名称 :"
        Me.MeasureLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel35
        '
        Me.MeasureLabel35.AutoEllipsis = True
        Me.MeasureLabel35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel35.Location = New System.Drawing.Point(194, 432)
        Me.MeasureLabel35.Name = "lblM35"
        Me.MeasureLabel35.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel35.TabIndex = 77
        Me.MeasureLabel35.Tag = "0"
        Me.MeasureLabel35.Text = "名称 :"
        Me.MeasureLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel34
        '
        Me.MeasureLabel34.AutoEllipsis = True
        Me.MeasureLabel34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel34.Location = New System.Drawing.Point(194, 412)
        Me.MeasureLabel34.Name = "lblM34"
        Me.MeasureLabel34.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel34.TabIndex = 76
        Me.MeasureLabel34.Tag = "0"
        Me.MeasureLabel34.Text = "名称 :"
        Me.MeasureLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel33
        '
        Me.MeasureLabel33.AutoEllipsis = True
        Me.MeasureLabel33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel33.Location = New System.Drawing.Point(194, 392)
        Me.MeasureLabel33.Name = "lblM33"
        Me.MeasureLabel33.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel33.TabIndex = 75
        Me.MeasureLabel33.Tag = "0"
        Me.MeasureLabel33.Text = "名称 :"
        Me.MeasureLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel32
        '
        Me.MeasureLabel32.AutoEllipsis = True
        Me.MeasureLabel32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel32.Location = New System.Drawing.Point(194, 366)
        Me.MeasureLabel32.Name = "lblM32"
        Me.MeasureLabel32.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel32.TabIndex = 74
        Me.MeasureLabel32.Tag = "0"
        Me.MeasureLabel32.Text = "名称 :"
        Me.MeasureLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel31
        '
        Me.MeasureLabel31.AutoEllipsis = True
        Me.MeasureLabel31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel31.Location = New System.Drawing.Point(194, 346)
        Me.MeasureLabel31.Name = "lblM31"
        Me.MeasureLabel31.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel31.TabIndex = 73
        Me.MeasureLabel31.Tag = "0"
        Me.MeasureLabel31.Text = "名称 :"
        Me.MeasureLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel30
        '
        Me.MeasureLabel30.AutoEllipsis = True
        Me.MeasureLabel30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel30.Location = New System.Drawing.Point(194, 326)
        Me.MeasureLabel30.Name = "lblM30"
        Me.MeasureLabel30.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel30.TabIndex = 72
        Me.MeasureLabel30.Tag = "0"
        Me.MeasureLabel30.Text = "名称 :"
        Me.MeasureLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel29
        '
        Me.MeasureLabel29.AutoEllipsis = True
        Me.MeasureLabel29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel29.Location = New System.Drawing.Point(194, 306)
        Me.MeasureLabel29.Name = "lblM29"
        Me.MeasureLabel29.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel29.TabIndex = 71
        Me.MeasureLabel29.Tag = "0"
        Me.MeasureLabel29.Text = "名称 :"
        Me.MeasureLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel28
        '
        Me.MeasureLabel28.AutoEllipsis = True
        Me.MeasureLabel28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel28.Location = New System.Drawing.Point(194, 286)
        Me.MeasureLabel28.Name = "lblM28"
        Me.MeasureLabel28.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel28.TabIndex = 70
        Me.MeasureLabel28.Tag = "0"
        Me.MeasureLabel28.Text = "名称 :"
        Me.MeasureLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel27
        '
        Me.MeasureLabel27.AutoEllipsis = True
        Me.MeasureLabel27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel27.Location = New System.Drawing.Point(194, 266)
        Me.MeasureLabel27.Name = "lblM27"
        Me.MeasureLabel27.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel27.TabIndex = 69
        Me.MeasureLabel27.Tag = "0"
        Me.MeasureLabel27.Text = "名称 :"
        Me.MeasureLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel26
        '
        Me.MeasureLabel26.AutoEllipsis = True
        Me.MeasureLabel26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel26.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel26.Location = New System.Drawing.Point(194, 246)
        Me.MeasureLabel26.Name = "lblM26"
        Me.MeasureLabel26.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel26.TabIndex = 68
        Me.MeasureLabel26.Tag = "0"
        Me.MeasureLabel26.Text = "名称 :"
        Me.MeasureLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel25
        '
        Me.MeasureLabel25.AutoEllipsis = True
        Me.MeasureLabel25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel25.Location = New System.Drawing.Point(194, 226)
        Me.MeasureLabel25.Name = "lblM25"
        Me.MeasureLabel25.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel25.TabIndex = 67
        Me.MeasureLabel25.Tag = "0"
        Me.MeasureLabel25.Text = "名称 :"
        Me.MeasureLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel24
        '
        Me.MeasureLabel24.AutoEllipsis = True
        Me.MeasureLabel24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel24.Location = New System.Drawing.Point(194, 206)
        Me.MeasureLabel24.Name = "lblM24"
        Me.MeasureLabel24.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel24.TabIndex = 66
        Me.MeasureLabel24.Tag = "0"
        Me.MeasureLabel24.Text = "名称 :"
        Me.MeasureLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel23
        '
        Me.MeasureLabel23.AutoEllipsis = True
        Me.MeasureLabel23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel23.Location = New System.Drawing.Point(194, 186)
        Me.MeasureLabel23.Name = "lblM23"
        Me.MeasureLabel23.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel23.TabIndex = 65
        Me.MeasureLabel23.Tag = "0"
        Me.MeasureLabel23.Text = "名称 :"
        Me.MeasureLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel22
        '
        Me.MeasureLabel22.AutoEllipsis = True
        Me.MeasureLabel22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel22.Location = New System.Drawing.Point(-4, 612)
        Me.MeasureLabel22.Name = "lblM22"
        Me.MeasureLabel22.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel22.TabIndex = 64
        Me.MeasureLabel22.Tag = "0"
        Me.MeasureLabel22.Text = "名称 :"
        Me.MeasureLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel60
        '
        Me.MeasureLabel60.AutoEllipsis = True
        Me.MeasureLabel60.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel60.Location = New System.Drawing.Point(396, 492)
        Me.MeasureLabel60.Name = "lblM60"
        Me.MeasureLabel60.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel60.TabIndex = 101
        Me.MeasureLabel60.Tag = "0"
        Me.MeasureLabel60.Text = "名称 :"
        Me.MeasureLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel59
        '
        Me.MeasureLabel59.AutoEllipsis = True
        Me.MeasureLabel59.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel59.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel59.Location = New System.Drawing.Point(396, 472)
        Me.MeasureLabel59.Name = "lblM59"
        Me.MeasureLabel59.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel59.TabIndex = 100
        Me.MeasureLabel59.Tag = "0"
        Me.MeasureLabel59.Text = "名称 :"
        Me.MeasureLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel58
        '
        Me.MeasureLabel58.AutoEllipsis = True
        Me.MeasureLabel58.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel58.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel58.Location = New System.Drawing.Point(396, 452)
        Me.MeasureLabel58.Name = "lblM58"
        Me.MeasureLabel58.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel58.TabIndex = 99
        Me.MeasureLabel58.Tag = "0"
        Me.MeasureLabel58.Text = "名称 :"
        Me.MeasureLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel57
        '
        Me.MeasureLabel57.AutoEllipsis = True
        Me.MeasureLabel57.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel57.Location = New System.Drawing.Point(396, 432)
        Me.MeasureLabel57.Name = "lblM57"
        Me.MeasureLabel57.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel57.TabIndex = 98
        Me.MeasureLabel57.Tag = "0"
        Me.MeasureLabel57.Text = "名称 :"
        Me.MeasureLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel56
        '
        Me.MeasureLabel56.AutoEllipsis = True
        Me.MeasureLabel56.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel56.Location = New System.Drawing.Point(396, 412)
        Me.MeasureLabel56.Name = "lblM56"
        Me.MeasureLabel56.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel56.TabIndex = 97
        Me.MeasureLabel56.Tag = "0"
        Me.MeasureLabel56.Text = "名称 :"
        Me.MeasureLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel55
        '
        Me.MeasureLabel55.AutoEllipsis = True
        Me.MeasureLabel55.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel55.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel55.Location = New System.Drawing.Point(396, 392)
        Me.MeasureLabel55.Name = "lblM55"
        Me.MeasureLabel55.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel55.TabIndex = 96
        Me.MeasureLabel55.Tag = "0"
        Me.MeasureLabel55.Text = "名称 :"
        Me.MeasureLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel54
        '
        Me.MeasureLabel54.AutoEllipsis = True
        Me.MeasureLabel54.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel54.Location = New System.Drawing.Point(396, 366)
        Me.MeasureLabel54.Name = "lblM54"
        Me.MeasureLabel54.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel54.TabIndex = 95
        Me.MeasureLabel54.Tag = "0"
        Me.MeasureLabel54.Text = "名称 :"
        Me.MeasureLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel53
        '
        Me.MeasureLabel53.AutoEllipsis = True
        Me.MeasureLabel53.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel53.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel53.Location = New System.Drawing.Point(396, 346)
        Me.MeasureLabel53.Name = "lblM53"
        Me.MeasureLabel53.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel53.TabIndex = 94
        Me.MeasureLabel53.Tag = "0"
        Me.MeasureLabel53.Text = "名称 :"
        Me.MeasureLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel52
        '
        Me.MeasureLabel52.AutoEllipsis = True
        Me.MeasureLabel52.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel52.Location = New System.Drawing.Point(396, 326)
        Me.MeasureLabel52.Name = "lblM52"
        Me.MeasureLabel52.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel52.TabIndex = 93
        Me.MeasureLabel52.Tag = "0"
        Me.MeasureLabel52.Text = "名称 :"
        Me.MeasureLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel51
        '
        Me.MeasureLabel51.AutoEllipsis = True
        Me.MeasureLabel51.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel51.Location = New System.Drawing.Point(396, 306)
        Me.MeasureLabel51.Name = "lblM51"
        Me.MeasureLabel51.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel51.TabIndex = 92
        Me.MeasureLabel51.Tag = "0"
        Me.MeasureLabel51.Text = "名称 :"
        Me.MeasureLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel50
        '
        Me.MeasureLabel50.AutoEllipsis = True
        Me.MeasureLabel50.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel50.Location = New System.Drawing.Point(396, 286)
        Me.MeasureLabel50.Name = "lblM50"
        Me.MeasureLabel50.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel50.TabIndex = 91
        Me.MeasureLabel50.Tag = "0"
        Me.MeasureLabel50.Text = "名称 :"
        Me.MeasureLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel49
        '
        Me.MeasureLabel49.AutoEllipsis = True
        Me.MeasureLabel49.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel49.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel49.Location = New System.Drawing.Point(396, 266)
        Me.MeasureLabel49.Name = "lblM49"
        Me.MeasureLabel49.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel49.TabIndex = 90
        Me.MeasureLabel49.Tag = "0"
        Me.MeasureLabel49.Text = "名称 :"
        Me.MeasureLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel48
        '
        Me.MeasureLabel48.AutoEllipsis = True
        Me.MeasureLabel48.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel48.Location = New System.Drawing.Point(396, 246)
        Me.MeasureLabel48.Name = "lblM48"
        Me.MeasureLabel48.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel48.TabIndex = 89
        Me.MeasureLabel48.Tag = "0"
        Me.MeasureLabel48.Text = "名称 :"
        Me.MeasureLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel47
        '
        Me.MeasureLabel47.AutoEllipsis = True
        Me.MeasureLabel47.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel47.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel47.Location = New System.Drawing.Point(396, 226)
        Me.MeasureLabel47.Name = "lblM47"
        Me.MeasureLabel47.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel47.TabIndex = 88
        Me.MeasureLabel47.Tag = "0"
        Me.MeasureLabel47.Text = "名称 :"
        Me.MeasureLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel46
        '
        Me.MeasureLabel46.AutoEllipsis = True
        Me.MeasureLabel46.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel46.Location = New System.Drawing.Point(396, 206)
        Me.MeasureLabel46.Name = "lblM46"
        Me.MeasureLabel46.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel46.TabIndex = 87
        Me.MeasureLabel46.Tag = "0"
        Me.MeasureLabel46.Text = "名称 :"
        Me.MeasureLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel45
        '
        Me.MeasureLabel45.AutoEllipsis = True
        Me.MeasureLabel45.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel45.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel45.Location = New System.Drawing.Point(396, 186)
        Me.MeasureLabel45.Name = "lblM45"
        Me.MeasureLabel45.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel45.TabIndex = 86
        Me.MeasureLabel45.Tag = "0"
        Me.MeasureLabel45.Text = "名称 :"
        Me.MeasureLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel44
        '
        Me.MeasureLabel44.AutoEllipsis = True
        Me.MeasureLabel44.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel44.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel44.Location = New System.Drawing.Point(194, 612)
        Me.MeasureLabel44.Name = "lblM44"
        Me.MeasureLabel44.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel44.TabIndex = 85
        Me.MeasureLabel44.Tag = "0"
        Me.MeasureLabel44.Text = "名称 :"
        Me.MeasureLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel43
        '
        Me.MeasureLabel43.AutoEllipsis = True
        Me.MeasureLabel43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel43.Location = New System.Drawing.Point(194, 592)
        Me.MeasureLabel43.Name = "lblM43"
        Me.MeasureLabel43.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel43.TabIndex = 84
        Me.MeasureLabel43.Tag = "0"
        Me.MeasureLabel43.Text = "名称 :"
        Me.MeasureLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel42
        '
        Me.MeasureLabel42.AutoEllipsis = True
        Me.MeasureLabel42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel42.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel42.Location = New System.Drawing.Point(194, 572)
        Me.MeasureLabel42.Name = "lblM42"
        Me.MeasureLabel42.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel42.TabIndex = 83
        Me.MeasureLabel42.Tag = "0"
        Me.MeasureLabel42.Text = "名称 :"
        Me.MeasureLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel80
        '
        Me.MeasureLabel80.AutoEllipsis = True
        Me.MeasureLabel80.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel80.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel80.Location = New System.Drawing.Point(598, 452)
        Me.MeasureLabel80.Name = "lblM80"
        Me.MeasureLabel80.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel80.TabIndex = 120
        Me.MeasureLabel80.Tag = "0"
        Me.MeasureLabel80.Text = "名称 :"
        Me.MeasureLabel80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel79
        '
        Me.MeasureLabel79.AutoEllipsis = True
        Me.MeasureLabel79.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel79.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel79.Location = New System.Drawing.Point(598, 432)
        Me.MeasureLabel79.Name = "lblM79"
        Me.MeasureLabel79.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel79.TabIndex = 119
        Me.MeasureLabel79.Tag = "0"
        Me.MeasureLabel79.Text = "名称 :"
        Me.MeasureLabel79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel78
        '
        Me.MeasureLabel78.AutoEllipsis = True
        Me.MeasureLabel78.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel78.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel78.Location = New System.Drawing.Point(598, 412)
        Me.MeasureLabel78.Name = "lblM78"
        Me.MeasureLabel78.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel78.TabIndex = 118
        Me.MeasureLabel78.Tag = "0"
        Me.MeasureLabel78.Text = "名称 :"
        Me.MeasureLabel78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel77
        '
        Me.MeasureLabel77.AutoEllipsis = True
        Me.MeasureLabel77.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel77.Location = New System.Drawing.Point(598, 392)
        Me.MeasureLabel77.Name = "lblM77"
        Me.MeasureLabel77.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel77.TabIndex = 117
        Me.MeasureLabel77.Tag = "0"
        Me.MeasureLabel77.Text = "名称 :"
        Me.MeasureLabel77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel76
        '
        Me.MeasureLabel76.AutoEllipsis = True
        Me.MeasureLabel76.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel76.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel76.Location = New System.Drawing.Point(598, 366)
        Me.MeasureLabel76.Name = "lblM76"
        Me.MeasureLabel76.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel76.TabIndex = 116
        Me.MeasureLabel76.Tag = "0"
        Me.MeasureLabel76.Text = "名称 :"
        Me.MeasureLabel76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel75
        '
        Me.MeasureLabel75.AutoEllipsis = True
        Me.MeasureLabel75.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel75.Location = New System.Drawing.Point(598, 346)
        Me.MeasureLabel75.Name = "lblM75"
        Me.MeasureLabel75.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel75.TabIndex = 115
        Me.MeasureLabel75.Tag = "0"
        Me.MeasureLabel75.Text = "名称 :"
        Me.MeasureLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel74
        '
        Me.MeasureLabel74.AutoEllipsis = True
        Me.MeasureLabel74.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel74.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel74.Location = New System.Drawing.Point(598, 326)
        Me.MeasureLabel74.Name = "lblM74"
        Me.MeasureLabel74.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel74.TabIndex = 114
        Me.MeasureLabel74.Tag = "0"
        Me.MeasureLabel74.Text = "名称 :"
        Me.MeasureLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel73
        '
        Me.MeasureLabel73.AutoEllipsis = True
        Me.MeasureLabel73.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel73.Location = New System.Drawing.Point(598, 306)
        Me.MeasureLabel73.Name = "lblM73"
        Me.MeasureLabel73.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel73.TabIndex = 113
        Me.MeasureLabel73.Tag = "0"
        Me.MeasureLabel73.Text = "名称 :"
        Me.MeasureLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel72
        '
        Me.MeasureLabel72.AutoEllipsis = True
        Me.MeasureLabel72.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel72.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel72.Location = New System.Drawing.Point(598, 286)
        Me.MeasureLabel72.Name = "lblM72"
        Me.MeasureLabel72.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel72.TabIndex = 112
        Me.MeasureLabel72.Tag = "0"
        Me.MeasureLabel72.Text = "名称 :"
        Me.MeasureLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel71
        '
        Me.MeasureLabel71.AutoEllipsis = True
        Me.MeasureLabel71.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel71.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel71.Location = New System.Drawing.Point(598, 266)
        Me.MeasureLabel71.Name = "lblM71"
        Me.MeasureLabel71.Size = New System.Drawing.Size(90, 16)
        Me.MeasureLabel71.TabIndex = 111
        Me.MeasureLabel71.Tag = "0"
        Me.MeasureLabel71.Text = "名称 :"
        Me.MeasureLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel70
        '
        Me.MeasureLabel70.AutoEllipsis = True
        Me.MeasureLabel70.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel70.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel70.Location = New System.Drawing.Point(600, 246)
        Me.MeasureLabel70.Name = "lblM70"
        Me.MeasureLabel70.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel70.TabIndex = 110
        Me.MeasureLabel70.Tag = "0"
        Me.MeasureLabel70.Text = "名称 :"
        Me.MeasureLabel70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel69
        '
        Me.MeasureLabel69.AutoEllipsis = True
        Me.MeasureLabel69.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel69.Location = New System.Drawing.Point(600, 226)
        Me.MeasureLabel69.Name = "lblM69"
        Me.MeasureLabel69.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel69.TabIndex = 109
        Me.MeasureLabel69.Tag = "0"
        Me.MeasureLabel69.Text = "名称 :"
        Me.MeasureLabel69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel68
        '
        Me.MeasureLabel68.AutoEllipsis = True
        Me.MeasureLabel68.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel68.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel68.Location = New System.Drawing.Point(600, 206)
        Me.MeasureLabel68.Name = "lblM68"
        Me.MeasureLabel68.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel68.TabIndex = 108
        Me.MeasureLabel68.Tag = "0"
        Me.MeasureLabel68.Text = "名称 :"
        Me.MeasureLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel67
        '
        Me.MeasureLabel67.AutoEllipsis = True
        Me.MeasureLabel67.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel67.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel67.Location = New System.Drawing.Point(600, 186)
        Me.MeasureLabel67.Name = "lblM67"
        Me.MeasureLabel67.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel67.TabIndex = 107
        Me.MeasureLabel67.Tag = "0"
        Me.MeasureLabel67.Text = "名称 :"
        Me.MeasureLabel67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel66
        '
        Me.MeasureLabel66.AutoEllipsis = True
        Me.MeasureLabel66.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel66.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel66.Location = New System.Drawing.Point(396, 612)
        Me.MeasureLabel66.Name = "lblM66"
        Me.MeasureLabel66.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel66.TabIndex = 106
        Me.MeasureLabel66.Tag = "0"
        Me.MeasureLabel66.Text = "名称 :"
        Me.MeasureLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel65
        '
        Me.MeasureLabel65.AutoEllipsis = True
        Me.MeasureLabel65.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel65.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel65.Location = New System.Drawing.Point(396, 592)
        Me.MeasureLabel65.Name = "lblM65"
        Me.MeasureLabel65.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel65.TabIndex = 105
        Me.MeasureLabel65.Tag = "0"
        Me.MeasureLabel65.Text = "名称 :"
        Me.MeasureLabel65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel64
        '
        Me.MeasureLabel64.AutoEllipsis = True
        Me.MeasureLabel64.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel64.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel64.Location = New System.Drawing.Point(396, 572)
        Me.MeasureLabel64.Name = "lblM64"
        Me.MeasureLabel64.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel64.TabIndex = 104
        Me.MeasureLabel64.Tag = "0"
        Me.MeasureLabel64.Text = "名称 :"
        Me.MeasureLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel63
        '
        Me.MeasureLabel63.AutoEllipsis = True
        Me.MeasureLabel63.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel63.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel63.Location = New System.Drawing.Point(396, 551)
        Me.MeasureLabel63.Name = "lblM63"
        Me.MeasureLabel63.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel63.TabIndex = 103
        Me.MeasureLabel63.Tag = "0"
        Me.MeasureLabel63.Text = "名称 :"
        Me.MeasureLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel62
        '
        Me.MeasureLabel62.AutoEllipsis = True
        Me.MeasureLabel62.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel62.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel62.Location = New System.Drawing.Point(396, 532)
        Me.MeasureLabel62.Name = "lblM62"
        Me.MeasureLabel62.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel62.TabIndex = 102
        Me.MeasureLabel62.Tag = "0"
        Me.MeasureLabel62.Text = "名称 :"
        Me.MeasureLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureCheckBox02
        '
        Me.MeasureCheckBox02.AutoSize = True
        Me.MeasureCheckBox02.CausesValidation = False
        Me.MeasureCheckBox02.Location = New System.Drawing.Point(146, 188)
        Me.MeasureCheckBox02.Name = "ChkM02"
        Me.MeasureCheckBox02.Size = New System.Drawing.Size(15, 14)
        Me.MeasureCheckBox02.TabIndex = 9
        Me.MeasureCheckBox02.Tag = "0"
        Me.MeasureCheckBox02.UseVisualStyleBackColor = True
        '
        'TestCheckBox02
        '
        Me.TestCheckBox02.AutoSize = True
        Me.TestCheckBox02.CausesValidation = False
        Me.TestCheckBox02.Location = New System.Drawing.Point(88, 188)
        Me.TestCheckBox02.Name = "ChkT02"
        Me.TestCheckBox02.Size = New System.Drawing.Size(15, 14)
        Me.TestCheckBox02.TabIndex = 7
        Me.TestCheckBox02.Tag = "0"
        Me.TestCheckBox02.UseVisualStyleBackColor = True
        '
        'MeasureCheckBox04
        '
        Me.MeasureCheckBox04.AutoSize = True
        Me.MeasureCheckBox04.Location = New System.Drawing.Point(146, 248)
        Me.MeasureCheckBox04.Name = "ChkM04"
        Me.MeasureCheckBox04.Size = New System.Drawing.Size(15, 14)
        Me.MeasureCheckBox04.TabIndex = 15
        Me.MeasureCheckBox04.Tag = "0"
        Me.MeasureCheckBox04.UseVisualStyleBackColor = True
        '
        'TestCheckBox04
        '
        Me.TestCheckBox04.AutoSize = True
        Me.TestCheckBox04.Location = New System.Drawing.Point(88, 248)
        Me.TestCheckBox04.Name = "ChkT04"
        Me.TestCheckBox04.Size = New System.Drawing.Size(15, 14)
        Me.TestCheckBox04.TabIndex = 13
        Me.TestCheckBox04.Tag = "0"
        Me.TestCheckBox04.UseVisualStyleBackColor = True
        '
        'MeasureCheckBox03
        '
        Me.MeasureCheckBox03.AutoSize = True
        Me.MeasureCheckBox03.Location = New System.Drawing.Point(146, 208)
        Me.MeasureCheckBox03.Name = "ChkM03"
        Me.MeasureCheckBox03.Size = New System.Drawing.Size(15, 14)
        Me.MeasureCheckBox03.TabIndex = 12
        Me.MeasureCheckBox03.Tag = "0"
        Me.MeasureCheckBox03.UseVisualStyleBackColor = True
        '
        'TestCheckBox03
        '
        Me.TestCheckBox03.AutoSize = True
        Me.TestCheckBox03.Checked = True
        Me.TestCheckBox03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TestCheckBox03.Enabled = False
        Me.TestCheckBox03.Location = New System.Drawing.Point(88, 208)
        Me.TestCheckBox03.Name = "ChkT03"
        Me.TestCheckBox03.Size = New System.Drawing.Size(15, 14)
        Me.TestCheckBox03.TabIndex = 10
        Me.TestCheckBox03.Tag = "0"
        Me.TestCheckBox03.UseVisualStyleBackColor = True
        '
        'MeasureCheckBox08
        '
        Me.MeasureCheckBox08.AutoSize = True
        Me.MeasureCheckBox08.Location = New System.Drawing.Point(146, 328)
        Me.MeasureCheckBox08.Name = "ChkM08"
        Me.MeasureCheckBox08.Size = New System.Drawing.Size(15, 14)
        Me.MeasureCheckBox08.TabIndex = 27
        Me.MeasureCheckBox08.Tag = "0"
        Me.MeasureCheckBox08.UseVisualStyleBackColor = True
        '
        'TestCheckBox08
        '
        Me.TestCheckBox08.AutoSize = True
        Me.TestCheckBox08.Location = New System.Drawing.Point(88, 328)
        Me.TestCheckBox08.Name = "ChkT08"
        Me.TestCheckBox08.Size = New System.Drawing.Size(15, 14)
        Me.TestCheckBox08.TabIndex = 25
        Me.TestCheckBox08.Tag = "0"
        Me.TestCheckBox08.UseVisualStyleBackColor = True
        '
        'MeasureCheckBox07
        '
        Me.MeasureCheckBox07.AutoSize = True
        Me.MeasureCheckBox07.Location = New System.Drawing.Point(146, 308)
        Me.MeasureCheckBox07.Name = "ChkM07"
        Me.MeasureCheckBox07.Size = New System.Drawing.Size(15, 14)
        Me.MeasureCheckBox07.TabIndex = 24
        Me.MeasureCheckBox07.Tag = "0"
        Me.MeasureCheckBox07.UseVisualStyleBackColor = True
        Me.MeasureCheckBox07.Visible = False
        '
        'TestCheckBox07
        '
        Me.TestCheckBox07.AutoSize = True
        Me.TestCheckBox07.Location = New System.Drawing.Point(88, 308)
        Me.TestCheckBox07.Name = "ChkT07"
        Me.TestCheckBox07.Size = New System.Drawing.Size(15, 14)
        Me.TestCheckBox07.TabIndex = 22
        Me.TestCheckBox07.Tag = "0"
        Me.TestCheckBox07.UseVisualStyleBackColor = True
        '
        'MCheckBox06
        '
        Me.MCheckBox06.AutoSize = True
        Me.MCheckBox06.Location = New System.Drawing.Point(146, 288)
        Me.MCheckBox06.Name = "ChkM06"
        Me.MCheckBox06.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox06.TabIndex = 21
        Me.MCheckBox06.Tag = "0"
        Me.MCheckBox06.UseVisualStyleBackColor = True
        Me.MCheckBox06.Visible = False
        '
        'TCheckBox06
        '
        Me.TCheckBox06.AutoSize = True
        Me.TCheckBox06.Location = New System.Drawing.Point(88, 288)
        Me.TCheckBox06.Name = "ChkT06"
        Me.TCheckBox06.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox06.TabIndex = 19
        Me.TCheckBox06.Tag = "0"
        Me.TCheckBox06.UseVisualStyleBackColor = True
        '
        'MCheckBox05
        '
        Me.MCheckBox05.AutoSize = True
        Me.MCheckBox05.Location = New System.Drawing.Point(146, 268)
        Me.MCheckBox05.Name = "ChkM05"
        Me.MCheckBox05.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox05.TabIndex = 18
        Me.MCheckBox05.Tag = "0"
        Me.MCheckBox05.UseVisualStyleBackColor = True
        Me.MCheckBox05.Visible = False
        '
        'TCheckBox05
        '
        Me.TCheckBox05.AutoSize = True
        Me.TCheckBox05.Location = New System.Drawing.Point(88, 268)
        Me.TCheckBox05.Name = "ChkT05"
        Me.TCheckBox05.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox05.TabIndex = 16
        Me.TCheckBox05.Tag = "0"
        Me.TCheckBox05.UseVisualStyleBackColor = True
        '
        'MCheckBox16
        '
        Me.MCheckBox16.AutoSize = True
        Me.MCheckBox16.Location = New System.Drawing.Point(146, 494)
        Me.MCheckBox16.Name = "ChkM16"
        Me.MCheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox16.TabIndex = 51
        Me.MCheckBox16.Tag = "0"
        Me.MCheckBox16.UseVisualStyleBackColor = True
        Me.MCheckBox16.Visible = False
        '
        'TCheckBox16
        '
        Me.TCheckBox16.AutoSize = True
        Me.TCheckBox16.Location = New System.Drawing.Point(88, 494)
        Me.TCheckBox16.Name = "ChkT16"
        Me.TCheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox16.TabIndex = 49
        Me.TCheckBox16.Tag = "0"
        Me.TCheckBox16.UseVisualStyleBackColor = True
        '
        'MCheckBox15
        '
        Me.MCheckBox15.AutoSize = True
        Me.MCheckBox15.Location = New System.Drawing.Point(146, 474)
        Me.MCheckBox15.Name = "ChkM15"
        Me.MCheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox15.TabIndex = 48
        Me.MCheckBox15.Tag = "0"
        Me.MCheckBox15.UseVisualStyleBackColor = True
        Me.MCheckBox15.Visible = False
        '
        'TCheckBox15
        '
        Me.TCheckBox15.AutoSize = True
        Me.TCheckBox15.Location = New System.Drawing.Point(88, 474)
        Me.TCheckBox15.Name = "ChkT15"
        Me.TCheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox15.TabIndex = 46
        Me.TCheckBox15.Tag = "0"
        Me.TCheckBox15.UseVisualStyleBackColor = True
        '
        'MCheckBox14
        '
        Me.MCheckBox14.AutoSize = True
        Me.MCheckBox14.Location = New System.Drawing.Point(146, 454)
        Me.MCheckBox14.Name = "ChkM14"
        Me.MCheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox14.TabIndex = 45
        Me.MCheckBox14.Tag = "0"
        Me.MCheckBox14.UseVisualStyleBackColor = True
        Me.MCheckBox14.Visible = False
        '
        'TCheckBox14
        '
        Me.TCheckBox14.AutoSize = True
        Me.TCheckBox14.Location = New System.Drawing.Point(88, 454)
        Me.TCheckBox14.Name = "ChkT14"
        Me.TCheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox14.TabIndex = 43
        Me.TCheckBox14.Tag = "0"
        Me.TCheckBox14.UseVisualStyleBackColor = True
        '
        'MCheckBox13
        '
        Me.MCheckBox13.AutoSize = True
        Me.MCheckBox13.Location = New System.Drawing.Point(146, 434)
        Me.MCheckBox13.Name = "ChkM13"
        Me.MCheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox13.TabIndex = 42
        Me.MCheckBox13.Tag = "0"
        Me.MCheckBox13.UseVisualStyleBackColor = True
        Me.MCheckBox13.Visible = False
        '
        'TCheckBox13
        '
        Me.TCheckBox13.AutoSize = True
        Me.TCheckBox13.Location = New System.Drawing.Point(88, 434)
        Me.TCheckBox13.Name = "ChkT13"
        Me.TCheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox13.TabIndex = 40
        Me.TCheckBox13.Tag = "0"
        Me.TCheckBox13.UseVisualStyleBackColor = True
        '
        'MCheckBox12
        '
        Me.MCheckBox12.AutoSize = True
        Me.MCheckBox12.Location = New System.Drawing.Point(146, 414)
        Me.MCheckBox12.Name = "ChkM12"
        Me.MCheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox12.TabIndex = 39
        Me.MCheckBox12.Tag = "0"
        Me.MCheckBox12.UseVisualStyleBackColor = True
        '
        'TCheckBox12
        '
        Me.TCheckBox12.AutoSize = True
        Me.TCheckBox12.Location = New System.Drawing.Point(88, 414)
        Me.TCheckBox12.Name = "ChkT12"
        Me.TCheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox12.TabIndex = 37
        Me.TCheckBox12.Tag = "0"
        Me.TCheckBox12.UseVisualStyleBackColor = True
        '
        'MCheckBox11
        '
        Me.MCheckBox11.AutoSize = True
        Me.MCheckBox11.Location = New System.Drawing.Point(146, 394)
        Me.MCheckBox11.Name = "ChkM11"
        Me.MCheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox11.TabIndex = 36
        Me.MCheckBox11.Tag = "0"
        Me.MCheckBox11.UseVisualStyleBackColor = True
        Me.MCheckBox11.Visible = False
        '
        'TCheckBox11
        '
        Me.TCheckBox11.AutoSize = True
        Me.TCheckBox11.Location = New System.Drawing.Point(88, 394)
        Me.TCheckBox11.Name = "ChkT11"
        Me.TCheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox11.TabIndex = 34
        Me.TCheckBox11.Tag = "0"
        Me.TCheckBox11.UseVisualStyleBackColor = True
        '
        'MCheckBox10
        '
        Me.MCheckBox10.AutoSize = True
        Me.MCheckBox10.Location = New System.Drawing.Point(146, 368)
        Me.MCheckBox10.Name = "ChkM10"
        Me.MCheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox10.TabIndex = 33
        Me.MCheckBox10.Tag = "0"
        Me.MCheckBox10.UseVisualStyleBackColor = True
        '
        'TCheckBox10
        '
        Me.TCheckBox10.AutoSize = True
        Me.TCheckBox10.Location = New System.Drawing.Point(88, 368)
        Me.TCheckBox10.Name = "ChkT10"
        Me.TCheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox10.TabIndex = 31
        Me.TCheckBox10.Tag = "0"
        Me.TCheckBox10.UseVisualStyleBackColor = True
        '
        'MCheckBox09
        '
        Me.MCheckBox09.AutoSize = True
        Me.MCheckBox09.Location = New System.Drawing.Point(146, 348)
        Me.MCheckBox09.Name = "ChkM09"
        Me.MCheckBox09.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox09.TabIndex = 30
        Me.MCheckBox09.Tag = "0"
        Me.MCheckBox09.UseVisualStyleBackColor = True
        '
        'TCheckBox09
        '
        Me.TCheckBox09.AutoSize = True
        Me.TCheckBox09.Location = New System.Drawing.Point(88, 348)
        Me.TCheckBox09.Name = "ChkT09"
        Me.TCheckBox09.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox09.TabIndex = 28
        Me.TCheckBox09.Tag = "0"
        Me.TCheckBox09.UseVisualStyleBackColor = True
        '
        'MCheckBox20
        '
        Me.MCheckBox20.AutoSize = True
        Me.MCheckBox20.Location = New System.Drawing.Point(146, 574)
        Me.MCheckBox20.Name = "ChkM20"
        Me.MCheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox20.TabIndex = 63
        Me.MCheckBox20.Tag = "0"
        Me.MCheckBox20.UseVisualStyleBackColor = True
        Me.MCheckBox20.Visible = False
        '
        'TCheckBox20
        '
        Me.TCheckBox20.AutoSize = True
        Me.TCheckBox20.Location = New System.Drawing.Point(88, 574)
        Me.TCheckBox20.Name = "ChkT20"
        Me.TCheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox20.TabIndex = 61
        Me.TCheckBox20.Tag = "0"
        Me.TCheckBox20.UseVisualStyleBackColor = True
        '
        'MCheckBox19
        '
        Me.MCheckBox19.AutoSize = True
        Me.MCheckBox19.Location = New System.Drawing.Point(146, 553)
        Me.MCheckBox19.Name = "ChkM19"
        Me.MCheckBox19.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox19.TabIndex = 60
        Me.MCheckBox19.Tag = "0"
        Me.MCheckBox19.UseVisualStyleBackColor = True
        Me.MCheckBox19.Visible = False
        '
        'TCheckBox19
        '
        Me.TCheckBox19.AutoSize = True
        Me.TCheckBox19.Location = New System.Drawing.Point(88, 553)
        Me.TCheckBox19.Name = "ChkT19"
        Me.TCheckBox19.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox19.TabIndex = 58
        Me.TCheckBox19.Tag = "0"
        Me.TCheckBox19.UseVisualStyleBackColor = True
        '
        'MCheckBox18
        '
        Me.MCheckBox18.AutoSize = True
        Me.MCheckBox18.Location = New System.Drawing.Point(146, 534)
        Me.MCheckBox18.Name = "ChkM18"
        Me.MCheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox18.TabIndex = 57
        Me.MCheckBox18.Tag = "0"
        Me.MCheckBox18.UseVisualStyleBackColor = True
        Me.MCheckBox18.Visible = False
        '
        'TCheckBox18
        '
        Me.TCheckBox18.AutoSize = True
        Me.TCheckBox18.Location = New System.Drawing.Point(88, 534)
        Me.TCheckBox18.Name = "ChkT18"
        Me.TCheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox18.TabIndex = 55
        Me.TCheckBox18.Tag = "0"
        Me.TCheckBox18.UseVisualStyleBackColor = True
        '
        'MCheckBox17
        '
        Me.MCheckBox17.AutoSize = True
        Me.MCheckBox17.Location = New System.Drawing.Point(146, 514)
        Me.MCheckBox17.Name = "ChkM17"
        Me.MCheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox17.TabIndex = 54
        Me.MCheckBox17.Tag = "0"
        Me.MCheckBox17.UseVisualStyleBackColor = True
        Me.MCheckBox17.Visible = False
        '
        'TCheckBox17
        '
        Me.TCheckBox17.AutoSize = True
        Me.TCheckBox17.Location = New System.Drawing.Point(88, 514)
        Me.TCheckBox17.Name = "ChkT17"
        Me.TCheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox17.TabIndex = 52
        Me.TCheckBox17.Tag = "0"
        Me.TCheckBox17.UseVisualStyleBackColor = True
        '
        'MCheckBox40
        '
        Me.MCheckBox40.AutoSize = True
        Me.MCheckBox40.Location = New System.Drawing.Point(342, 534)
        Me.MCheckBox40.Name = "ChkM40"
        Me.MCheckBox40.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox40.TabIndex = 123
        Me.MCheckBox40.Tag = "0"
        Me.MCheckBox40.UseVisualStyleBackColor = True
        Me.MCheckBox40.Visible = False
        '
        'TCheckBox40
        '
        Me.TCheckBox40.AutoSize = True
        Me.TCheckBox40.Location = New System.Drawing.Point(286, 534)
        Me.TCheckBox40.Name = "ChkT40"
        Me.TCheckBox40.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox40.TabIndex = 121
        Me.TCheckBox40.Tag = "0"
        Me.TCheckBox40.UseVisualStyleBackColor = True
        '
        'MCheckBox39
        '
        Me.MCheckBox39.AutoSize = True
        Me.MCheckBox39.Location = New System.Drawing.Point(342, 514)
        Me.MCheckBox39.Name = "ChkM39"
        Me.MCheckBox39.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox39.TabIndex = 120
        Me.MCheckBox39.Tag = "0"
        Me.MCheckBox39.UseVisualStyleBackColor = True
        Me.MCheckBox39.Visible = False
        '
        'TCheckBox39
        '
        Me.TCheckBox39.AutoSize = True
        Me.TCheckBox39.Location = New System.Drawing.Point(286, 514)
        Me.TCheckBox39.Name = "ChkT39"
        Me.TCheckBox39.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox39.TabIndex = 118
        Me.TCheckBox39.Tag = "0"
        Me.TCheckBox39.UseVisualStyleBackColor = True
        '
        'MCheckBox38
        '
        Me.MCheckBox38.AutoSize = True
        Me.MCheckBox38.Location = New System.Drawing.Point(342, 494)
        Me.MCheckBox38.Name = "ChkM38"
        Me.MCheckBox38.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox38.TabIndex = 117
        Me.MCheckBox38.Tag = "0"
    End Sub

End Class
