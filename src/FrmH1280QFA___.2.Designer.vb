Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'MCheckBox38
        '
        Me.MCheckBox38.UseVisualStyleBackColor = True
        Me.MCheckBox38.Visible = False
        '
        'TCheckBox38
        '
        Me.TCheckBox38.AutoSize = True
        Me.TCheckBox38.Location = New System.Drawing.Point(286, 494)
        Me.TCheckBox38.Name = "ChkT38"
        Me.TCheckBox38.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox38.TabIndex = 115
        Me.TCheckBox38.Tag = "0"
        Me.TCheckBox38.UseVisualStyleBackColor = True
        '
        'MCheckBox37
        '
        Me.MCheckBox37.AutoSize = True
        Me.MCheckBox37.Location = New System.Drawing.Point(342, 474)
        Me.MCheckBox37.Name = "ChkM37"
        Me.MCheckBox37.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox37.TabIndex = 114
        Me.MCheckBox37.Tag = "0"
        Me.MCheckBox37.UseVisualStyleBackColor = True
        Me.MCheckBox37.Visible = False
        '
        'TCheckBox37
        '
        Me.TCheckBox37.AutoSize = True
        Me.TCheckBox37.Location = New System.Drawing.Point(286, 474)
        Me.TCheckBox37.Name = "ChkT37"
        Me.TCheckBox37.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox37.TabIndex = 112
        Me.TCheckBox37.Tag = "0"
        Me.TCheckBox37.UseVisualStyleBackColor = True
        '
        'MCheckBox36
        '
        Me.MCheckBox36.AutoSize = True
        Me.MCheckBox36.Location = New System.Drawing.Point(342, 454)
        Me.MCheckBox36.Name = "ChkM36"
        Me.MCheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox36.TabIndex = 111
        Me.MCheckBox36.Tag = "0"
        Me.MCheckBox36.UseVisualStyleBackColor = True
        Me.MCheckBox36.Visible = False
        '
        'TCheckBox36
        '
        Me.TCheckBox36.AutoSize = True
        Me.TCheckBox36.Location = New System.Drawing.Point(286, 454)
        Me.TCheckBox36.Name = "ChkT36"
        Me.TCheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox36.TabIndex = 109
        Me.TCheckBox36.Tag = "0"
        Me.TCheckBox36.UseVisualStyleBackColor = True
        '
        'MCheckBox35
        '
        Me.MCheckBox35.AutoSize = True
        Me.MCheckBox35.Location = New System.Drawing.Point(342, 434)
        Me.MCheckBox35.Name = "ChkM35"
        Me.MCheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox35.TabIndex = 108
        Me.MCheckBox35.Tag = "0"
        Me.MCheckBox35.UseVisualStyleBackColor = True
        Me.MCheckBox35.Visible = False
        '
        'TCheckBox35
        '
        Me.TCheckBox35.AutoSize = True
        Me.TCheckBox35.Location = New System.Drawing.Point(286, 434)
        Me.TCheckBox35.Name = "ChkT35"
        Me.TCheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox35.TabIndex = 106
        Me.TCheckBox35.Tag = "0"
        Me.TCheckBox35.UseVisualStyleBackColor = True
        '
        'MCheckBox34
        '
        Me.MCheckBox34.AutoSize = True
        Me.MCheckBox34.Location = New System.Drawing.Point(342, 414)
        Me.MCheckBox34.Name = "ChkM34"
        Me.MCheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox34.TabIndex = 105
        Me.MCheckBox34.Tag = "0"
        Me.MCheckBox34.UseVisualStyleBackColor = True
        Me.MCheckBox34.Visible = False
        '
        'TCheckBox34
        '
        Me.TCheckBox34.AutoSize = True
        Me.TCheckBox34.Location = New System.Drawing.Point(286, 414)
        Me.TCheckBox34.Name = "ChkT34"
        Me.TCheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox34.TabIndex = 103
        Me.TCheckBox34.Tag = "0"
        Me.TCheckBox34.UseVisualStyleBackColor = True
        '
        'MCheckBox33
        '
        Me.MCheckBox33.AutoSize = True
        Me.MCheckBox33.Location = New System.Drawing.Point(342, 394)
        Me.MCheckBox33.Name = "ChkM33"
        Me.MCheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox33.TabIndex = 102
        Me.MCheckBox33.Tag = "0"
        Me.MCheckBox33.UseVisualStyleBackColor = True
        Me.MCheckBox33.Visible = False
        '
        'TCheckBox33
        '
        Me.TCheckBox33.AutoSize = True
        Me.TCheckBox33.Location = New System.Drawing.Point(286, 394)
        Me.TCheckBox33.Name = "ChkT33"
        Me.TCheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox33.TabIndex = 100
        Me.TCheckBox33.Tag = "0"
        Me.TCheckBox33.UseVisualStyleBackColor = True
        '
        'MCheckBox32
        '
        Me.MCheckBox32.AutoSize = True
        Me.MCheckBox32.Location = New System.Drawing.Point(342, 368)
        Me.MCheckBox32.Name = "ChkM32"
        Me.MCheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox32.TabIndex = 99
        Me.MCheckBox32.Tag = "0"
        Me.MCheckBox32.UseVisualStyleBackColor = True
        '
        'TCheckBox32
        '
        Me.TCheckBox32.AutoSize = True
        Me.TCheckBox32.Location = New System.Drawing.Point(286, 368)
        Me.TCheckBox32.Name = "ChkT32"
        Me.TCheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox32.TabIndex = 97
        Me.TCheckBox32.Tag = "0"
        Me.TCheckBox32.UseVisualStyleBackColor = True
        '
        'MCheckBox31
        '
        Me.MCheckBox31.AutoSize = True
        Me.MCheckBox31.Location = New System.Drawing.Point(342, 348)
        Me.MCheckBox31.Name = "ChkM31"
        Me.MCheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox31.TabIndex = 96
        Me.MCheckBox31.Tag = "0"
        Me.MCheckBox31.UseVisualStyleBackColor = True
        Me.MCheckBox31.Visible = False
        '
        'TCheckBox31
        '
        Me.TCheckBox31.AutoSize = True
        Me.TCheckBox31.Location = New System.Drawing.Point(286, 348)
        Me.TCheckBox31.Name = "ChkT31"
        Me.TCheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox31.TabIndex = 94
        Me.TCheckBox31.Tag = "0"
        Me.TCheckBox31.UseVisualStyleBackColor = True
        '
        'MCheckBox30
        '
        Me.MCheckBox30.AutoSize = True
        Me.MCheckBox30.Location = New System.Drawing.Point(342, 328)
        Me.MCheckBox30.Name = "ChkM30"
        Me.MCheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox30.TabIndex = 93
        Me.MCheckBox30.Tag = "0"
        Me.MCheckBox30.UseVisualStyleBackColor = True
        Me.MCheckBox30.Visible = False
        '
        'TCheckBox30
        '
        Me.TCheckBox30.AutoSize = True
        Me.TCheckBox30.Location = New System.Drawing.Point(286, 328)
        Me.TCheckBox30.Name = "ChkT30"
        Me.TCheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox30.TabIndex = 91
        Me.TCheckBox30.Tag = "0"
        Me.TCheckBox30.UseVisualStyleBackColor = True
        '
        'MCheckBox29
        '
        Me.MCheckBox29.AutoSize = True
        Me.MCheckBox29.Location = New System.Drawing.Point(342, 308)
        Me.MCheckBox29.Name = "ChkM29"
        Me.MCheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox29.TabIndex = 90
        Me.MCheckBox29.Tag = "0"
        Me.MCheckBox29.UseVisualStyleBackColor = True
        Me.MCheckBox29.Visible = False
        '
        'TCheckBox29
        '
        Me.TCheckBox29.AutoSize = True
        Me.TCheckBox29.Location = New System.Drawing.Point(286, 308)
        Me.TCheckBox29.Name = "ChkT29"
        Me.TCheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox29.TabIndex = 88
        Me.TCheckBox29.Tag = "0"
        Me.TCheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(342, 288)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 87
        Me.CheckBox28.Tag = "0"
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.CheckBox28.Visible = False
        '
        'TCheckBox28
        '
        Me.TCheckBox28.AutoSize = True
        Me.TCheckBox28.Location = New System.Drawing.Point(286, 288)
        Me.TCheckBox28.Name = "ChkT28"
        Me.TCheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox28.TabIndex = 85
        Me.TCheckBox28.Tag = "0"
        Me.TCheckBox28.UseVisualStyleBackColor = True
        '
        'MCheckBox27
        '
        Me.MCheckBox27.AutoSize = True
        Me.MCheckBox27.Location = New System.Drawing.Point(342, 268)
        Me.MCheckBox27.Name = "ChkM27"
        Me.MCheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox27.TabIndex = 84
        Me.MCheckBox27.Tag = "0"
        Me.MCheckBox27.UseVisualStyleBackColor = True
        '
        'TCheckBox27
        '
        Me.TCheckBox27.AutoSize = True
        Me.TCheckBox27.Location = New System.Drawing.Point(286, 268)
        Me.TCheckBox27.Name = "ChkT27"
        Me.TCheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox27.TabIndex = 82
        Me.TCheckBox27.Tag = "0"
        Me.TCheckBox27.UseVisualStyleBackColor = True
        '
        'MCheckBox26
        '
        Me.MCheckBox26.AutoSize = True
        Me.MCheckBox26.Location = New System.Drawing.Point(342, 248)
        Me.MCheckBox26.Name = "ChkM26"
        Me.MCheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox26.TabIndex = 81
        Me.MCheckBox26.Tag = "0"
        Me.MCheckBox26.UseVisualStyleBackColor = True
        Me.MCheckBox26.Visible = False
        '
        'TCheckBox26
        '
        Me.TCheckBox26.AutoSize = True
        Me.TCheckBox26.Location = New System.Drawing.Point(286, 248)
        Me.TCheckBox26.Name = "ChkT26"
        Me.TCheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox26.TabIndex = 79
        Me.TCheckBox26.Tag = "0"
        Me.TCheckBox26.UseVisualStyleBackColor = True
        '
        'MCheckBox25
        '
        Me.MCheckBox25.AutoSize = True
        Me.MCheckBox25.Location = New System.Drawing.Point(342, 228)
        Me.MCheckBox25.Name = "ChkM25"
        Me.MCheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox25.TabIndex = 78
        Me.MCheckBox25.Tag = "0"
        Me.MCheckBox25.UseVisualStyleBackColor = True
        '
        'TCheckBox25
        '
        Me.TCheckBox25.AutoSize = True
        Me.TCheckBox25.Location = New System.Drawing.Point(286, 228)
        Me.TCheckBox25.Name = "ChkT25"
        Me.TCheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox25.TabIndex = 76
        Me.TCheckBox25.Tag = "0"
        Me.TCheckBox25.UseVisualStyleBackColor = True
        '
        'MCheckBox24
        '
        Me.MCheckBox24.AutoSize = True
        Me.MCheckBox24.Location = New System.Drawing.Point(342, 208)
        Me.MCheckBox24.Name = "ChkM24"
        Me.MCheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox24.TabIndex = 75
        Me.MCheckBox24.Tag = "0"
        Me.MCheckBox24.UseVisualStyleBackColor = True
        '
        'TCheckBox24
        '
        Me.TCheckBox24.AutoSize = True
        Me.TCheckBox24.Location = New System.Drawing.Point(286, 208)
        Me.TCheckBox24.Name = "ChkT24"
        Me.TCheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox24.TabIndex = 73
        Me.TCheckBox24.Tag = "0"
        Me.TCheckBox24.UseVisualStyleBackColor = True
        '
        'MCheckBox23
        '
        Me.MCheckBox23.AutoSize = True
        Me.MCheckBox23.Location = New System.Drawing.Point(342, 188)
        Me.MCheckBox23.Name = "ChkM23"
        Me.MCheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox23.TabIndex = 72
        Me.MCheckBox23.Tag = "0"
        Me.MCheckBox23.UseVisualStyleBackColor = True
        Me.MCheckBox23.Visible = False
        '
        'TCheckBox23
        '
        Me.TCheckBox23.AutoSize = True
        Me.TCheckBox23.Location = New System.Drawing.Point(286, 188)
        Me.TCheckBox23.Name = "ChkT23"
        Me.TCheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox23.TabIndex = 70
        Me.TCheckBox23.Tag = "0"
        Me.TCheckBox23.UseVisualStyleBackColor = True
        '
        'MCheckBox22
        '
        Me.MCheckBox22.AutoSize = True
        Me.MCheckBox22.Location = New System.Drawing.Point(146, 614)
        Me.MCheckBox22.Name = "ChkM22"
        Me.MCheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox22.TabIndex = 69
        Me.MCheckBox22.Tag = "0"
        Me.MCheckBox22.UseVisualStyleBackColor = True
        Me.MCheckBox22.Visible = False
        '
        'TCheckBox22
        '
        Me.TCheckBox22.AutoSize = True
        Me.TCheckBox22.Location = New System.Drawing.Point(88, 614)
        Me.TCheckBox22.Name = "ChkT22"
        Me.TCheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox22.TabIndex = 67
        Me.TCheckBox22.Tag = "0"
        Me.TCheckBox22.UseVisualStyleBackColor = True
        '
        'MCheckBox60
        '
        Me.MCheckBox60.AutoSize = True
        Me.MCheckBox60.Location = New System.Drawing.Point(544, 494)
        Me.MCheckBox60.Name = "ChkM60"
        Me.MCheckBox60.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox60.TabIndex = 183
        Me.MCheckBox60.Tag = "0"
        Me.MCheckBox60.UseVisualStyleBackColor = True
        Me.MCheckBox60.Visible = False
        '
        'TCheckBox60
        '
        Me.TCheckBox60.AutoSize = True
        Me.TCheckBox60.Location = New System.Drawing.Point(488, 494)
        Me.TCheckBox60.Name = "ChkT60"
        Me.TCheckBox60.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox60.TabIndex = 181
        Me.TCheckBox60.Tag = "0"
        Me.TCheckBox60.UseVisualStyleBackColor = True
        '
        'MCheckBox59
        '
        Me.MCheckBox59.AutoSize = True
        Me.MCheckBox59.Location = New System.Drawing.Point(544, 474)
        Me.MCheckBox59.Name = "ChkM59"
        Me.MCheckBox59.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox59.TabIndex = 180
        Me.MCheckBox59.Tag = "0"
        Me.MCheckBox59.UseVisualStyleBackColor = True
        '
        'TCheckBox59
        '
        Me.TCheckBox59.AutoSize = True
        Me.TCheckBox59.Location = New System.Drawing.Point(488, 474)
        Me.TCheckBox59.Name = "ChkT59"
        Me.TCheckBox59.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox59.TabIndex = 178
        Me.TCheckBox59.Tag = "0"
        Me.TCheckBox59.UseVisualStyleBackColor = True
        '
        'MCheckBox58
        '
        Me.MCheckBox58.AutoSize = True
        Me.MCheckBox58.Location = New System.Drawing.Point(544, 454)
        Me.MCheckBox58.Name = "ChkM58"
        Me.MCheckBox58.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox58.TabIndex = 177
        Me.MCheckBox58.Tag = "0"
        Me.MCheckBox58.UseVisualStyleBackColor = True
        '
        'TCheckBox58
        '
        Me.TCheckBox58.AutoSize = True
        Me.TCheckBox58.Location = New System.Drawing.Point(488, 454)
        Me.TCheckBox58.Name = "ChkT58"
        Me.TCheckBox58.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox58.TabIndex = 175
        Me.TCheckBox58.Tag = "0"
        Me.TCheckBox58.UseVisualStyleBackColor = True
        '
        'MCheckBox57
        '
        Me.MCheckBox57.AutoSize = True
        Me.MCheckBox57.Location = New System.Drawing.Point(544, 434)
        Me.MCheckBox57.Name = "ChkM57"
        Me.MCheckBox57.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox57.TabIndex = 174
        Me.MCheckBox57.Tag = "0"
        Me.MCheckBox57.UseVisualStyleBackColor = True
        '
        'TCheckBox57
        '
        Me.TCheckBox57.AutoSize = True
        Me.TCheckBox57.Location = New System.Drawing.Point(488, 434)
        Me.TCheckBox57.Name = "ChkT57"
        Me.TCheckBox57.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox57.TabIndex = 172
        Me.TCheckBox57.Tag = "0"
        Me.TCheckBox57.UseVisualStyleBackColor = True
        '
        'MCheckBox56
        '
        Me.MCheckBox56.AutoSize = True
        Me.MCheckBox56.Location = New System.Drawing.Point(544, 414)
        Me.MCheckBox56.Name = "ChkM56"
        Me.MCheckBox56.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox56.TabIndex = 171
        Me.MCheckBox56.Tag = "0"
        Me.MCheckBox56.UseVisualStyleBackColor = True
        '
        'TCheckBox56
        '
        Me.TCheckBox56.AutoSize = True
        Me.TCheckBox56.Location = New System.Drawing.Point(488, 414)
        Me.TCheckBox56.Name = "ChkT56"
        Me.TCheckBox56.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox56.TabIndex = 169
        Me.TCheckBox56.Tag = "0"
        Me.TCheckBox56.UseVisualStyleBackColor = True
        '
        'MCheckBox55
        '
        Me.MCheckBox55.AutoSize = True
        Me.MCheckBox55.Location = New System.Drawing.Point(544, 394)
        Me.MCheckBox55.Name = "ChkM55"
        Me.MCheckBox55.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox55.TabIndex = 168
        Me.MCheckBox55.Tag = "0"
        Me.MCheckBox55.UseVisualStyleBackColor = True
        '
        'TCheckBox55
        '
        Me.TCheckBox55.AutoSize = True
        Me.TCheckBox55.Location = New System.Drawing.Point(488, 394)
        Me.TCheckBox55.Name = "ChkT55"
        Me.TCheckBox55.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox55.TabIndex = 166
        Me.TCheckBox55.Tag = "0"
        Me.TCheckBox55.UseVisualStyleBackColor = True
        '
        'MCheckBox54
        '
        Me.MCheckBox54.AutoSize = True
        Me.MCheckBox54.Location = New System.Drawing.Point(544, 368)
        Me.MCheckBox54.Name = "ChkM54"
        Me.MCheckBox54.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox54.TabIndex = 165
        Me.MCheckBox54.Tag = "0"
        Me.MCheckBox54.UseVisualStyleBackColor = True
        '
        'TCheckBox54
        '
        Me.TCheckBox54.AutoSize = True
        Me.TCheckBox54.Location = New System.Drawing.Point(488, 366)
        Me.TCheckBox54.Name = "ChkT54"
        Me.TCheckBox54.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox54.TabIndex = 163
        Me.TCheckBox54.Tag = "0"
        Me.TCheckBox54.UseVisualStyleBackColor = True
        '
        'MCheckBox53
        '
        Me.MCheckBox53.AutoSize = True
        Me.MCheckBox53.Location = New System.Drawing.Point(544, 348)
        Me.MCheckBox53.Name = "ChkM53"
        Me.MCheckBox53.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox53.TabIndex = 162
        Me.MCheckBox53.Tag = "0"
        Me.MCheckBox53.UseVisualStyleBackColor = True
        Me.MCheckBox53.Visible = False
        '
        'TCheckBox53
        '
        Me.TCheckBox53.AutoSize = True
        Me.TCheckBox53.Location = New System.Drawing.Point(488, 348)
        Me.TCheckBox53.Name = "ChkT53"
        Me.TCheckBox53.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox53.TabIndex = 160
        Me.TCheckBox53.Tag = "0"
        Me.TCheckBox53.UseVisualStyleBackColor = True
        '
        'MCheckBox52
        '
        Me.MCheckBox52.AutoSize = True
        Me.MCheckBox52.Location = New System.Drawing.Point(544, 328)
        Me.MCheckBox52.Name = "ChkM52"
        Me.MCheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox52.TabIndex = 159
        Me.MCheckBox52.Tag = "0"
        Me.MCheckBox52.UseVisualStyleBackColor = True
        Me.MCheckBox52.Visible = False
        '
        'TCheckBox52
        '
        Me.TCheckBox52.AutoSize = True
        Me.TCheckBox52.Location = New System.Drawing.Point(488, 328)
        Me.TCheckBox52.Name = "ChkT52"
        Me.TCheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox52.TabIndex = 157
        Me.TCheckBox52.Tag = "0"
        Me.TCheckBox52.UseVisualStyleBackColor = True
        '
        'MCheckBox51
        '
        Me.MCheckBox51.AutoSize = True
        Me.MCheckBox51.Location = New System.Drawing.Point(544, 308)
        Me.MCheckBox51.Name = "ChkM51"
        Me.MCheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox51.TabIndex = 156
        Me.MCheckBox51.Tag = "0"
        Me.MCheckBox51.UseVisualStyleBackColor = True
        Me.MCheckBox51.Visible = False
        '
        'TCheckBox51
        '
        Me.TCheckBox51.AutoSize = True
        Me.TCheckBox51.Location = New System.Drawing.Point(488, 308)
        Me.TCheckBox51.Name = "ChkT51"
        Me.TCheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox51.TabIndex = 154
        Me.TCheckBox51.Tag = "0"
        Me.TCheckBox51.UseVisualStyleBackColor = True
        '
        'MCheckBox50
        '
        Me.MCheckBox50.AutoSize = True
        Me.MCheckBox50.Location = New System.Drawing.Point(544, 288)
        Me.MCheckBox50.Name = "ChkM50"
        Me.MCheckBox50.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox50.TabIndex = 153
        Me.MCheckBox50.Tag = "0"
        Me.MCheckBox50.UseVisualStyleBackColor = True
        Me.MCheckBox50.Visible = False
        '
        'TCheckBox50
        '
        Me.TCheckBox50.AutoSize = True
        Me.TCheckBox50.Location = New System.Drawing.Point(488, 288)
        Me.TCheckBox50.Name = "ChkT50"
        Me.TCheckBox50.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox50.TabIndex = 151
        Me.TCheckBox50.Tag = "0"
        Me.TCheckBox50.UseVisualStyleBackColor = True
        '
        'MCheckBox49
        '
        Me.MCheckBox49.AutoSize = True
        Me.MCheckBox49.Location = New System.Drawing.Point(544, 268)
        Me.MCheckBox49.Name = "ChkM49"
        Me.MCheckBox49.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox49.TabIndex = 150
        Me.MCheckBox49.Tag = "0"
        Me.MCheckBox49.UseVisualStyleBackColor = True
        Me.MCheckBox49.Visible = False
        '
        'TCheckBox49
        '
        Me.TCheckBox49.AutoSize = True
        Me.TCheckBox49.Location = New System.Drawing.Point(488, 268)
        Me.TCheckBox49.Name = "ChkT49"
        Me.TCheckBox49.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox49.TabIndex = 148
        Me.TCheckBox49.Tag = "0"
        Me.TCheckBox49.UseVisualStyleBackColor = True
        '
        'MCheckBox48
        '
        Me.MCheckBox48.AutoSize = True
        Me.MCheckBox48.Location = New System.Drawing.Point(544, 248)
        Me.MCheckBox48.Name = "ChkM48"
        Me.MCheckBox48.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox48.TabIndex = 147
        Me.MCheckBox48.Tag = "0"
        Me.MCheckBox48.UseVisualStyleBackColor = True
        Me.MCheckBox48.Visible = False
        '
        'TCheckBox48
        '
        Me.TCheckBox48.AutoSize = True
        Me.TCheckBox48.Location = New System.Drawing.Point(488, 248)
        Me.TCheckBox48.Name = "ChkT48"
        Me.TCheckBox48.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox48.TabIndex = 145
        Me.TCheckBox48.Tag = "0"
        Me.TCheckBox48.UseVisualStyleBackColor = True
        '
        'MCheckBox47
        '
        Me.MCheckBox47.AutoSize = True
        Me.MCheckBox47.Location = New System.Drawing.Point(544, 228)
        Me.MCheckBox47.Name = "ChkM47"
        Me.MCheckBox47.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox47.TabIndex = 144
        Me.MCheckBox47.Tag = "0"
        Me.MCheckBox47.UseVisualStyleBackColor = True
        Me.MCheckBox47.Visible = False
        '
        'TCheckBox47
        '
        Me.TCheckBox47.AutoSize = True
        Me.TCheckBox47.Location = New System.Drawing.Point(488, 228)
        Me.TCheckBox47.Name = "ChkT47"
        Me.TCheckBox47.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox47.TabIndex = 142
        Me.TCheckBox47.Tag = "0"
        Me.TCheckBox47.UseVisualStyleBackColor = True
        '
        'MCheckBox46
        '
        Me.MCheckBox46.AutoSize = True
        Me.MCheckBox46.Location = New System.Drawing.Point(544, 208)
        Me.MCheckBox46.Name = "ChkM46"
        Me.MCheckBox46.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox46.TabIndex = 141
        Me.MCheckBox46.Tag = "0"
        Me.MCheckBox46.UseVisualStyleBackColor = True
        '
        'TCheckBox46
        '
        Me.TCheckBox46.AutoSize = True
        Me.TCheckBox46.Location = New System.Drawing.Point(488, 208)
        Me.TCheckBox46.Name = "ChkT46"
        Me.TCheckBox46.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox46.TabIndex = 139
        Me.TCheckBox46.Tag = "0"
        Me.TCheckBox46.UseVisualStyleBackColor = True
        '
        'MCheckBox45
        '
        Me.MCheckBox45.AutoSize = True
        Me.MCheckBox45.Location = New System.Drawing.Point(544, 188)
        Me.MCheckBox45.Name = "ChkM45"
        Me.MCheckBox45.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox45.TabIndex = 138
        Me.MCheckBox45.Tag = "0"
        Me.MCheckBox45.UseVisualStyleBackColor = True
        Me.MCheckBox45.Visible = False
        '
        'TCheckBox45
        '
        Me.TCheckBox45.AutoSize = True
        Me.TCheckBox45.Location = New System.Drawing.Point(488, 188)
        Me.TCheckBox45.Name = "ChkT45"
        Me.TCheckBox45.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox45.TabIndex = 136
        Me.TCheckBox45.Tag = "0"
        Me.TCheckBox45.UseVisualStyleBackColor = True
        '
        'MCheckBox44
        '
        Me.MCheckBox44.AutoSize = True
        Me.MCheckBox44.Location = New System.Drawing.Point(342, 614)
        Me.MCheckBox44.Name = "ChkM44"
        Me.MCheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox44.TabIndex = 135
        Me.MCheckBox44.Tag = "0"
        Me.MCheckBox44.UseVisualStyleBackColor = True
        Me.MCheckBox44.Visible = False
        '
        'TCheckBox44
        '
        Me.TCheckBox44.AutoSize = True
        Me.TCheckBox44.Location = New System.Drawing.Point(286, 614)
        Me.TCheckBox44.Name = "ChkT44"
        Me.TCheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox44.TabIndex = 133
        Me.TCheckBox44.Tag = "0"
        Me.TCheckBox44.UseVisualStyleBackColor = True
        '
        'MCheckBox43
        '
        Me.MCheckBox43.AutoSize = True
        Me.MCheckBox43.Location = New System.Drawing.Point(342, 594)
        Me.MCheckBox43.Name = "ChkM43"
        Me.MCheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox43.TabIndex = 132
        Me.MCheckBox43.Tag = "0"
        Me.MCheckBox43.UseVisualStyleBackColor = True
        Me.MCheckBox43.Visible = False
        '
        'TCheckBox43
        '
        Me.TCheckBox43.AutoSize = True
        Me.TCheckBox43.Location = New System.Drawing.Point(286, 594)
        Me.TCheckBox43.Name = "ChkT43"
        Me.TCheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox43.TabIndex = 130
        Me.TCheckBox43.Tag = "0"
        Me.TCheckBox43.UseVisualStyleBackColor = True
        '
        'MCheckBox42
        '
        Me.MCheckBox42.AutoSize = True
        Me.MCheckBox42.Location = New System.Drawing.Point(342, 574)
        Me.MCheckBox42.Name = "ChkM42"
        Me.MCheckBox42.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox42.TabIndex = 129
        Me.MCheckBox42.Tag = "0"
        Me.MCheckBox42.UseVisualStyleBackColor = True
        Me.MCheckBox42.Visible = False
        '
        'TCheckBox42
        '
        Me.TCheckBox42.AutoSize = True
        Me.TCheckBox42.Location = New System.Drawing.Point(286, 574)
        Me.TCheckBox42.Name = "ChkT42"
        Me.TCheckBox42.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox42.TabIndex = 127
        Me.TCheckBox42.Tag = "0"
        Me.TCheckBox42.UseVisualStyleBackColor = True
        '
        'MCheckBox80
        '
        Me.MCheckBox80.AutoSize = True
        Me.MCheckBox80.Location = New System.Drawing.Point(748, 454)
        Me.MCheckBox80.Name = "ChkM80"
        Me.MCheckBox80.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox80.TabIndex = 244
        Me.MCheckBox80.Tag = "0"
        Me.MCheckBox80.UseVisualStyleBackColor = True
        Me.MCheckBox80.Visible = False
        '
        'TCheckBox80
        '
        Me.TCheckBox80.AutoSize = True
        Me.TCheckBox80.Location = New System.Drawing.Point(692, 454)
        Me.TCheckBox80.Name = "ChkT80"
        Me.TCheckBox80.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox80.TabIndex = 242
        Me.TCheckBox80.Tag = "0"
        Me.TCheckBox80.UseVisualStyleBackColor = True
        '
        'MCheckBox79
        '
        Me.MCheckBox79.AutoSize = True
        Me.MCheckBox79.Location = New System.Drawing.Point(748, 434)
        Me.MCheckBox79.Name = "ChkM79"
        Me.MCheckBox79.Size = New System.Drawing.Size(15, 14)
        Me.MCheckBox79.TabIndex = 241
        Me.MCheckBox79.Tag = "0"
        Me.MCheckBox79.UseVisualStyleBackColor = True
        Me.MCheckBox79.Visible = False
        '
        'TCheckBox79
        '
        Me.TCheckBox79.AutoSize = True
        Me.TCheckBox79.Location = New System.Drawing.Point(692, 434)
        Me.TCheckBox79.Name = "ChkT79"
        Me.TCheckBox79.Size = New System.Drawing.Size(15, 14)
        Me.TCheckBox79.TabIndex = 239
        Me.TCheckBox79.Tag = "0"
        Me.TCheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBoxM78
        '
        Me.CheckBoxM78.AutoSize = True
        Me.CheckBoxM78.Location = New System.Drawing.Point(748, 414)
        Me.CheckBoxM78.Name = "ChkM78"
        Me.CheckBoxM78.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM78.TabIndex = 238
        Me.CheckBoxM78.Tag = "0"
        Me.CheckBoxM78.UseVisualStyleBackColor = True
        Me.CheckBoxM78.Visible = False
        '
        'CheckBoxT78
        '
        Me.CheckBoxT78.AutoSize = True
        Me.CheckBoxT78.Location = New System.Drawing.Point(692, 414)
        Me.CheckBoxT78.Name = "ChkT78"
        Me.CheckBoxT78.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT78.TabIndex = 236
        Me.CheckBoxT78.Tag = "0"
        Me.CheckBoxT78.UseVisualStyleBackColor = True
        '
        'CheckBoxM77
        '
        Me.CheckBoxM77.AutoSize = True
        Me.CheckBoxM77.Location = New System.Drawing.Point(748, 394)
        Me.CheckBoxM77.Name = "ChkM77"
        Me.CheckBoxM77.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM77.TabIndex = 235
        Me.CheckBoxM77.Tag = "0"
        Me.CheckBoxM77.UseVisualStyleBackColor = True
        Me.CheckBoxM77.Visible = False
        '
        'CheckBoxT77
        '
        Me.CheckBoxT77.AutoSize = True
        Me.CheckBoxT77.Location = New System.Drawing.Point(692, 394)
        Me.CheckBoxT77.Name = "ChkT77"
        Me.CheckBoxT77.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT77.TabIndex = 233
        Me.CheckBoxT77.Tag = "0"
        Me.CheckBoxT77.UseVisualStyleBackColor = True
        '
        'CheckBoxM76
        '
        Me.CheckBoxM76.AutoSize = True
        Me.CheckBoxM76.Location = New System.Drawing.Point(748, 368)
        Me.CheckBoxM76.Name = "ChkM76"
        Me.CheckBoxM76.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM76.TabIndex = 232
        Me.CheckBoxM76.Tag = "0"
        Me.CheckBoxM76.UseVisualStyleBackColor = True
        Me.CheckBoxM76.Visible = False
        '
        'CheckBoxT76
        '
        Me.CheckBoxT76.AutoSize = True
        Me.CheckBoxT76.Location = New System.Drawing.Point(692, 368)
        Me.CheckBoxT76.Name = "ChkT76"
        Me.CheckBoxT76.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT76.TabIndex = 230
        Me.CheckBoxT76.Tag = "0"
        Me.CheckBoxT76.UseVisualStyleBackColor = True
        '
        'CheckBoxM75
        '
        Me.CheckBoxM75.AutoSize = True
        Me.CheckBoxM75.Location = New System.Drawing.Point(748, 348)
        Me.CheckBoxM75.Name = "ChkM75"
        Me.CheckBoxM75.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM75.TabIndex = 229
        Me.CheckBoxM75.Tag = "0"
        Me.CheckBoxM75.UseVisualStyleBackColor = True
        '
        'CheckBoxT75
        '
        Me.CheckBoxT75.AutoSize = True
        Me.CheckBoxT75.Location = New System.Drawing.Point(692, 348)
        Me.CheckBoxT75.Name = "ChkT75"
        Me.CheckBoxT75.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT75.TabIndex = 227
        Me.CheckBoxT75.Tag = "0"
        Me.CheckBoxT75.UseVisualStyleBackColor = True
        '
        'CheckBoxM74
        '
        Me.CheckBoxM74.AutoSize = True
        Me.CheckBoxM74.Location = New System.Drawing.Point(748, 328)
        Me.CheckBoxM74.Name = "ChkM74"
        Me.CheckBoxM74.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM74.TabIndex = 226
        Me.CheckBoxM74.Tag = "0"
        Me.CheckBoxM74.UseVisualStyleBackColor = True
        Me.CheckBoxM74.Visible = False
        '
        'CheckBoxT74
        '
        Me.CheckBoxT74.AutoSize = True
        Me.CheckBoxT74.Location = New System.Drawing.Point(692, 328)
        Me.CheckBoxT74.Name = "ChkT74"
        Me.CheckBoxT74.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT74.TabIndex = 224
        Me.CheckBoxT74.Tag = "0"
        Me.CheckBoxT74.UseVisualStyleBackColor = True
        '
        'CheckBoxM73
        '
        Me.CheckBoxM73.AutoSize = True
        Me.CheckBoxM73.Location = New System.Drawing.Point(748, 308)
        Me.CheckBoxM73.Name = "ChkM73"
        Me.CheckBoxM73.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM73.TabIndex = 223
        Me.CheckBoxM73.Tag = "0"
        Me.CheckBoxM73.UseVisualStyleBackColor = True
        Me.CheckBoxM73.Visible = False
        '
        'CheckBoxT73
        '
        Me.CheckBoxT73.AutoSize = True
        Me.CheckBoxT73.Location = New System.Drawing.Point(692, 308)
        Me.CheckBoxT73.Name = "ChkT73"
        Me.CheckBoxT73.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT73.TabIndex = 221
        Me.CheckBoxT73.Tag = "0"
        Me.CheckBoxT73.UseVisualStyleBackColor = True
        '
        'CheckBoxM72
        '
        Me.CheckBoxM72.AutoSize = True
        Me.CheckBoxM72.Location = New System.Drawing.Point(748, 288)
        Me.CheckBoxM72.Name = "ChkM72"
        Me.CheckBoxM72.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM72.TabIndex = 220
        Me.CheckBoxM72.Tag = "0"
        Me.CheckBoxM72.UseVisualStyleBackColor = True
        Me.CheckBoxM72.Visible = False
        '
        'CheckBoxT72
        '
        Me.CheckBoxT72.AutoSize = True
        Me.CheckBoxT72.Location = New System.Drawing.Point(692, 288)
        Me.CheckBoxT72.Name = "ChkT72"
        Me.CheckBoxT72.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT72.TabIndex = 218
        Me.CheckBoxT72.Tag = "0"
        Me.CheckBoxT72.UseVisualStyleBackColor = True
        '
        'CheckBoxM71
        '
        Me.CheckBoxM71.AutoSize = True
        Me.CheckBoxM71.Location = New System.Drawing.Point(748, 268)
        Me.CheckBoxM71.Name = "ChkM71"
        Me.CheckBoxM71.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM71.TabIndex = 217
        Me.CheckBoxM71.Tag = "0"
        Me.CheckBoxM71.UseVisualStyleBackColor = True
        Me.CheckBoxM71.Visible = False
        '
        'CheckBoxT71
        '
        Me.CheckBoxT71.AutoSize = True
        Me.CheckBoxT71.Location = New System.Drawing.Point(692, 268)
        Me.CheckBoxT71.Name = "ChkT71"
        Me.CheckBoxT71.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT71.TabIndex = 215
        Me.CheckBoxT71.Tag = "0"
        Me.CheckBoxT71.UseVisualStyleBackColor = True
        '
        'CheckBoxM70
        '
        Me.CheckBoxM70.AutoSize = True
        Me.CheckBoxM70.Location = New System.Drawing.Point(748, 248)
        Me.CheckBoxM70.Name = "ChkM70"
        Me.CheckBoxM70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM70.TabIndex = 214
        Me.CheckBoxM70.Tag = "0"
        Me.CheckBoxM70.UseVisualStyleBackColor = True
        Me.CheckBoxM70.Visible = False
        '
        'CheckBoxT70
        '
        Me.CheckBoxT70.AutoSize = True
        Me.CheckBoxT70.Location = New System.Drawing.Point(692, 248)
        Me.CheckBoxT70.Name = "ChkT70"
        Me.CheckBoxT70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT70.TabIndex = 212
        Me.CheckBoxT70.Tag = "0"
        Me.CheckBoxT70.UseVisualStyleBackColor = True
        '
        'CheckBoxM69
        '
        Me.CheckBoxM69.AutoSize = True
        Me.CheckBoxM69.Location = New System.Drawing.Point(748, 228)
        Me.CheckBoxM69.Name = "ChkM69"
        Me.CheckBoxM69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM69.TabIndex = 211
        Me.CheckBoxM69.Tag = "0"
        Me.CheckBoxM69.UseVisualStyleBackColor = True
        '
        'CheckBoxT69
        '
        Me.CheckBoxT69.AutoSize = True
        Me.CheckBoxT69.Location = New System.Drawing.Point(692, 228)
        Me.CheckBoxT69.Name = "ChkT69"
        Me.CheckBoxT69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT69.TabIndex = 209
        Me.CheckBoxT69.Tag = "0"
        Me.CheckBoxT69.UseVisualStyleBackColor = True
        '
        'CheckBoxM68
        '
        Me.CheckBoxM68.AutoSize = True
        Me.CheckBoxM68.Location = New System.Drawing.Point(748, 208)
        Me.CheckBoxM68.Name = "ChkM68"
        Me.CheckBoxM68.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM68.TabIndex = 208
        Me.CheckBoxM68.Tag = "0"
        Me.CheckBoxM68.UseVisualStyleBackColor = True
        Me.CheckBoxM68.Visible = False
        '
        'CheckBoxT68
        '
        Me.CheckBoxT68.AutoSize = True
        Me.CheckBoxT68.Location = New System.Drawing.Point(692, 208)
        Me.CheckBoxT68.Name = "ChkT68"
        Me.CheckBoxT68.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT68.TabIndex = 206
        Me.CheckBoxT68.Tag = "0"
        Me.CheckBoxT68.UseVisualStyleBackColor = True
        '
        'CheckBoxM67
        '
        Me.CheckBoxM67.AutoSize = True
        Me.CheckBoxM67.Location = New System.Drawing.Point(748, 188)
        Me.CheckBoxM67.Name = "ChkM67"
        Me.CheckBoxM67.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM67.TabIndex = 205
        Me.CheckBoxM67.Tag = "0"
        Me.CheckBoxM67.UseVisualStyleBackColor = True
        '
        'CheckBoxT67
        '
        Me.CheckBoxT67.AutoSize = True
        Me.CheckBoxT67.Location = New System.Drawing.Point(692, 188)
        Me.CheckBoxT67.Name = "ChkT67"
        Me.CheckBoxT67.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT67.TabIndex = 203
        Me.CheckBoxT67.Tag = "0"
        Me.CheckBoxT67.UseVisualStyleBackColor = True
        '
        'CheckBoxM66
        '
        Me.CheckBoxM66.AutoSize = True
        Me.CheckBoxM66.Location = New System.Drawing.Point(544, 614)
        Me.CheckBoxM66.Name = "ChkM66"
        Me.CheckBoxM66.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM66.TabIndex = 202
        Me.CheckBoxM66.Tag = "0"
        Me.CheckBoxM66.UseVisualStyleBackColor = True
        '
        'CheckBoxT66
        '
        Me.CheckBoxT66.AutoSize = True
        Me.CheckBoxT66.Location = New System.Drawing.Point(488, 614)
        Me.CheckBoxT66.Name = "ChkT66"
        Me.CheckBoxT66.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT66.TabIndex = 200
        Me.CheckBoxT66.Tag = "0"
        Me.CheckBoxT66.UseVisualStyleBackColor = True
        '
        'CheckBoxM65
        '
        Me.CheckBoxM65.AutoSize = True
        Me.CheckBoxM65.Location = New System.Drawing.Point(544, 594)
        Me.CheckBoxM65.Name = "ChkM65"
        Me.CheckBoxM65.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM65.TabIndex = 199
        Me.CheckBoxM65.Tag = "0"
        Me.CheckBoxM65.UseVisualStyleBackColor = True
        '
        'CheckBoxT65
        '
        Me.CheckBoxT65.AutoSize = True
        Me.CheckBoxT65.Location = New System.Drawing.Point(488, 594)
        Me.CheckBoxT65.Name = "ChkT65"
        Me.CheckBoxT65.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT65.TabIndex = 197
        Me.CheckBoxT65.Tag = "0"
        Me.CheckBoxT65.UseVisualStyleBackColor = True
        '
        'CheckBoxM64
        '
        Me.CheckBoxM64.AutoSize = True
        Me.CheckBoxM64.Location = New System.Drawing.Point(544, 574)
        Me.CheckBoxM64.Name = "ChkM64"
        Me.CheckBoxM64.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM64.TabIndex = 196
        Me.CheckBoxM64.Tag = "0"
        Me.CheckBoxM64.UseVisualStyleBackColor = True
        '
        'CheckBoxT64
        '
        Me.CheckBoxT64.AutoSize = True
        Me.CheckBoxT64.Location = New System.Drawing.Point(488, 574)
        Me.CheckBoxT64.Name = "ChkT64"
        Me.CheckBoxT64.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT64.TabIndex = 194
        Me.CheckBoxT64.Tag = "0"
        Me.CheckBoxT64.UseVisualStyleBackColor = True
        '
        'CheckBoxM63
        '
        Me.CheckBoxM63.AutoSize = True
        Me.CheckBoxM63.Location = New System.Drawing.Point(544, 553)
        Me.CheckBoxM63.Name = "ChkM63"
        Me.CheckBoxM63.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM63.TabIndex = 193
        Me.CheckBoxM63.Tag = "0"
        Me.CheckBoxM63.UseVisualStyleBackColor = True
        '
        'CheckBoxT63
        '
        Me.CheckBoxT63.AutoSize = True
        Me.CheckBoxT63.Location = New System.Drawing.Point(488, 553)
        Me.CheckBoxT63.Name = "ChkT63"
        Me.CheckBoxT63.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT63.TabIndex = 191
        Me.CheckBoxT63.Tag = "0"
        Me.CheckBoxT63.UseVisualStyleBackColor = True
        '
        'CheckBoxM62
        '
        Me.CheckBoxM62.AutoSize = True
        Me.CheckBoxM62.Location = New System.Drawing.Point(544, 534)
        Me.CheckBoxM62.Name = "ChkM62"
        Me.CheckBoxM62.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxM62.TabIndex = 190
        Me.CheckBoxM62.Tag = "0"
        Me.CheckBoxM62.UseVisualStyleBackColor = True
        '
        'CheckBoxT62
        '
        Me.CheckBoxT62.AutoSize = True
        Me.CheckBoxT62.Location = New System.Drawing.Point(488, 534)
        Me.CheckBoxT62.Name = "ChkT62"
        Me.CheckBoxT62.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxT62.TabIndex = 188
        Me.CheckBoxT62.Tag = "0"
        Me.CheckBoxT62.UseVisualStyleBackColor = True
        '
        'ChkHeder
        '
        Me.ChkHeder.AutoSize = True
        Me.ChkHeder.Location = New System.Drawing.Point(96, 144)
        Me.ChkHeder.Name = "ChkHeder"
        Me.ChkHeder.Size = New System.Drawing.Size(87, 16)
        Me.ChkHeder.TabIndex = 3
        Me.ChkHeder.Tag = "0"
        Me.ChkHeder.Text = " 行があります"
        Me.ChkHeder.UseVisualStyleBackColor = True
        '
        'ChkSyobetu
        '
        Me.ChkSyobetu.AutoSize = True
        Me.ChkSyobetu.Location = New System.Drawing.Point(96, 124)
        Me.ChkSyobetu.Name = "ChkSyobetu"
        Me.ChkSyobetu.Size = New System.Drawing.Size(87, 16)
        Me.ChkSyobetu.TabIndex = 1
        Me.ChkSyobetu.Tag = "0"
        Me.ChkSyobetu.Text = " 行があります"
        Me.ChkSyobetu.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(216, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 352
        Me.Label3.Tag = "0"
        Me.Label3.Text = "種別確認 :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(96, 104)
        Me.txtName.Name = "txtName"
        Me.txtName.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtName.NnsDecimal = CType(0, Short)
        Me.txtName.NnsDefault = ""
        Me.txtName.NnsErrValue = False
        Me.txtName.NnsExitCheck = True
        Me.txtName.NnsFormat = ""
        Me.txtName.NnsMaxByte = CType(50, Short)
        Me.txtName.NnsMaxValue = CType(99999999, Decimal)
        Me.txtName.NnsMinValue = CType(0, Decimal)
        Me.txtName.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtName.NnsMsg = ""
        Me.txtName.NnsNextFocus = True
        Me.txtName.NnsOnlyChar = ""
        Me.txtName.NnsSelAll = True
        Me.txtName.Nnsﾏｲﾅｽ = False
        Me.txtName.Size = New System.Drawing.Size(300, 19)
        Me.txtName.TabIndex = 0
        Me.txtName.Tag = "0"
        Me.txtName.Text = "1234567890123456789012345678901234567890"
        '
        'txtSyubetu_Nm
        '
        Me.txtSyubetu_Nm.Location = New System.Drawing.Point(304, 124)
        Me.txtSyubetu_Nm.Name = "txtSyubetu_Nm"
        Me.txtSyubetu_Nm.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSyubetu_Nm.NnsDecimal = CType(0, Short)
        Me.txtSyubetu_Nm.NnsDefault = ""
        Me.txtSyubetu_Nm.NnsErrValue = False
        Me.txtSyubetu_Nm.NnsExitCheck = True
        Me.txtSyubetu_Nm.NnsFormat = ""
        Me.txtSyubetu_Nm.NnsMaxByte = CType(10, Short)
        Me.txtSyubetu_Nm.NnsMaxValue = CType(99999999, Decimal)
        Me.txtSyubetu_Nm.NnsMinValue = CType(0, Decimal)
        Me.txtSyubetu_Nm.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSyubetu_Nm.NnsMsg = ""
        Me.txtSyubetu_Nm.NnsNextFocus = True
        Me.txtSyubetu_Nm.NnsOnlyChar = ""
        Me.txtSyubetu_Nm.NnsSelAll = True
        Me.txtSyubetu_Nm.Nnsﾏｲﾅｽ = False
        Me.txtSyubetu_Nm.Size = New System.Drawing.Size(92, 19)
        Me.txtSyubetu_Nm.TabIndex = 2
        Me.txtSyubetu_Nm.Tag = "0"
        '
        'CodeTextBox21
        '
        Me.CodeTextBox21.Location = New System.Drawing.Point(106, 589)
        Me.CodeTextBox21.Name = "TxtC21"
        Me.CodeTextBox21.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.CodeTextBox21.NnsDecimal = CType(0, Short)
        Me.CodeTextBox21.NnsDefault = ""
        Me.CodeTextBox21.NnsErrValue = False
        Me.CodeTextBox21.NnsExitCheck = True
        Me.CodeTextBox21.NnsFormat = ""
        Me.CodeTextBox21.NnsMaxByte = CType(3, Short)
        Me.CodeTextBox21.NnsMaxValue = CType(999, Decimal)
        Me.CodeTextBox21.NnsMinValue = CType(0, Decimal)
        Me.CodeTextBox21.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.CodeTextBox21.NnsMsg = ""
        Me.CodeTextBox21.NnsNextFocus = True
        Me.CodeTextBox21.NnsOnlyChar = ""
        Me.CodeTextBox21.NnsSelAll = True
        Me.CodeTextBox21.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox21.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox21.TabIndex = 65
        Me.CodeTextBox21.Tag = "0"
        Me.CodeTextBox21.Text = "123"
        Me.CodeTextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox22
        '
        Me.CodeTextBox22.Location = New System.Drawing.Point(106, 609)
        Me.CodeTextBox22.Name = "TxtC22"
        Me.CodeTextBox22.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.CodeTextBox22.NnsDecimal = CType(0, Short)
        Me.CodeTextBox22.NnsDefault = ""
        Me.CodeTextBox22.NnsErrValue = False
        Me.CodeTextBox22.NnsExitCheck = True
        Me.CodeTextBox22.NnsFormat = ""
        Me.CodeTextBox22.NnsMaxByte = CType(3, Short)
        Me.CodeTextBox22.NnsMaxValue = CType(999, Decimal)
        Me.CodeTextBox22.NnsMinValue = CType(0, Decimal)
        Me.CodeTextBox22.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.CodeTextBox22.NnsMsg = ""
        Me.CodeTextBox22.NnsNextFocus = True
        Me.CodeTextBox22.NnsOnlyChar = ""
        Me.CodeTextBox22.NnsSelAll = True
        Me.CodeTextBox22.Nnsﾏｲﾅｽ = False
        Me.CodeTextBox22.Size = New System.Drawing.Size(36, 19)
        Me.CodeTextBox22.TabIndex = 68
        Me.CodeTextBox22.Tag = "0"
        Me.CodeTextBox22.Text = "123"
        Me.CodeTextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CodeTextBox24
        '
        Me.CodeTextBox24.Location = New System.Drawing.Point(302, 203)
        Me.CodeTextBox24.Name = "TxtC24"
        Me.CodeTextBox24.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.CodeTextBox24.NnsDecimal = CType(0, Short)
        Me.CodeTextBox24.NnsDefault = ""
        Me.CodeTextBox24.NnsErrValue = False
        Me.CodeTextBox24.NnsExitCheck = True
        Me.CodeTextBox24.NnsFormat = ""
        Me.CodeTextBox24.NnsMaxByte = CType(3, Short)
    End Sub

End Class
