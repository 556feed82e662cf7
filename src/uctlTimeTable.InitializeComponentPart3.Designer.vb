Partial Class uctlTimeTable
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'chkbTuesday12
        '
        Me.chkbTuesday12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday12.Location = New System.Drawing.Point(55, 366)
        Me.chkbTuesday12.Name = "chkbTuesday12"
        Me.chkbTuesday12.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday12.TabIndex = 144
        Me.chkbTuesday12.UseVisualStyleBackColor = True
        '
        'chkbMonday12
        '
        Me.chkbMonday12.AutoSize = True
        Me.chkbMonday12.Checked = True
        Me.chkbMonday12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday12.Location = New System.Drawing.Point(34, 366)
        Me.chkbMonday12.Name = "chkbMonday12"
        Me.chkbMonday12.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday12.TabIndex = 143
        Me.chkbMonday12.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 339)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 13)
        Me.Label20.TabIndex = 142
        Me.Label20.Text = "#11"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(281, 332)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 20)
        Me.Label21.TabIndex = 141
        Me.Label21.Text = ":"
        '
        'cbMinutes11
        '
        Me.cbMinutes11.FormattingEnabled = True
        Me.cbMinutes11.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cbMinutes11.Location = New System.Drawing.Point(294, 334)
        Me.cbMinutes11.Name = "cbMinutes11"
        Me.cbMinutes11.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes11.TabIndex = 139
        '
        'cbHours11
        '
        Me.cbHours11.FormattingEnabled = True
        Me.cbHours11.Items.AddRange(New Object() {"00 (12 a.m.)", "01 (01 a.m.)", "02 (02 a.m.)", "03 (03 a.m.)", "04 (04 a.m.)", "05 (05 a.m.)", "06 (06 a.m.)", "07 (07 a.m.)", "08 (08 a.m.)", "09 (09 a.m.)", "10 (10 a.m.)", "11 (11 a.m.)", "12 (12 p.m.)", "13 (01 p.m.)", "14 (02 p.m.)", "15 (03 p.m.)", "16 (04 p.m.)", "17 (05 p.m.)", "18 (06 p.m.)", "19 (07 p.m.)", "20 (08 p.m.)", "21 (09 p.m.)", "22 (10 p.m.)", "23 (11 p.m.)"})
        Me.cbHours11.Location = New System.Drawing.Point(186, 334)
        Me.cbHours11.Name = "cbHours11"
        Me.cbHours11.Size = New System.Drawing.Size(89, 21)
        Me.cbHours11.TabIndex = 138
        '
        'chkbSunday11
        '
        Me.chkbSunday11.AutoSize = True
        Me.chkbSunday11.Checked = True
        Me.chkbSunday11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday11.Location = New System.Drawing.Point(159, 339)
        Me.chkbSunday11.Name = "chkbSunday11"
        Me.chkbSunday11.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday11.TabIndex = 137
        Me.chkbSunday11.UseVisualStyleBackColor = True
        '
        'chkbSatureday11
        '
        Me.chkbSatureday11.AutoSize = True
        Me.chkbSatureday11.Checked = True
        Me.chkbSatureday11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday11.Location = New System.Drawing.Point(138, 339)
        Me.chkbSatureday11.Name = "chkbSatureday11"
        Me.chkbSatureday11.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday11.TabIndex = 136
        Me.chkbSatureday11.UseVisualStyleBackColor = True
        '
        'chkbFriday11
        '
        Me.chkbFriday11.AutoSize = True
        Me.chkbFriday11.Checked = True
        Me.chkbFriday11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday11.Location = New System.Drawing.Point(117, 339)
        Me.chkbFriday11.Name = "chkbFriday11"
        Me.chkbFriday11.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday11.TabIndex = 135
        Me.chkbFriday11.UseVisualStyleBackColor = True
        '
        'chkbThursday11
        '
        Me.chkbThursday11.AutoSize = True
        Me.chkbThursday11.Checked = True
        Me.chkbThursday11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday11.Location = New System.Drawing.Point(97, 339)
        Me.chkbThursday11.Name = "chkbThursday11"
        Me.chkbThursday11.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday11.TabIndex = 134
        Me.chkbThursday11.UseVisualStyleBackColor = True
        '
        'chkbWednesday11
        '
        Me.chkbWednesday11.AutoSize = True
        Me.chkbWednesday11.Checked = True
        Me.chkbWednesday11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday11.Location = New System.Drawing.Point(76, 339)
        Me.chkbWednesday11.Name = "chkbWednesday11"
        Me.chkbWednesday11.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday11.TabIndex = 133
        Me.chkbWednesday11.UseVisualStyleBackColor = True
        '
        'chkbTuesday11
        '
        Me.chkbTuesday11.AutoSize = True
        Me.chkbTuesday11.Checked = True
        Me.chkbTuesday11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday11.Location = New System.Drawing.Point(55, 339)
        Me.chkbTuesday11.Name = "chkbTuesday11"
        Me.chkbTuesday11.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday11.TabIndex = 132
        Me.chkbTuesday11.UseVisualStyleBackColor = True
        '
        'chkbMonday11
        '
        Me.chkbMonday11.AutoSize = True
        Me.chkbMonday11.Checked = True
        Me.chkbMonday11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday11.Location = New System.Drawing.Point(34, 339)
        Me.chkbMonday11.Name = "chkbMonday11"
        Me.chkbMonday11.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday11.TabIndex = 131
        Me.chkbMonday11.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 312)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 13)
        Me.Label18.TabIndex = 130
        Me.Label18.Text = "#10"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(281, 305)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 20)
        Me.Label19.TabIndex = 129
        Me.Label19.Text = ":"
        '
        'cbMinutes10
        '
        Me.cbMinutes10.FormattingEnabled = True
        Me.cbMinutes10.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cbMinutes10.Location = New System.Drawing.Point(294, 307)
        Me.cbMinutes10.Name = "cbMinutes10"
        Me.cbMinutes10.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes10.TabIndex = 127
        '
        'cbHours10
        '
        Me.cbHours10.FormattingEnabled = True
        Me.cbHours10.Items.AddRange(New Object() {"00 (12 a.m.)", "01 (01 a.m.)", "02 (02 a.m.)", "03 (03 a.m.)", "04 (04 a.m.)", "05 (05 a.m.)", "06 (06 a.m.)", "07 (07 a.m.)", "08 (08 a.m.)", "09 (09 a.m.)", "10 (10 a.m.)", "11 (11 a.m.)", "12 (12 p.m.)", "13 (01 p.m.)", "14 (02 p.m.)", "15 (03 p.m.)", "16 (04 p.m.)", "17 (05 p.m.)", "18 (06 p.m.)", "19 (07 p.m.)", "20 (08 p.m.)", "21 (09 p.m.)", "22 (10 p.m.)", "23 (11 p.m.)"})
        Me.cbHours10.Location = New System.Drawing.Point(186, 307)
        Me.cbHours10.Name = "cbHours10"
        Me.cbHours10.Size = New System.Drawing.Size(89, 21)
        Me.cbHours10.TabIndex = 126
        '
        'chkbSunday10
        '
        Me.chkbSunday10.AutoSize = True
        Me.chkbSunday10.Checked = True
        Me.chkbSunday10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday10.Location = New System.Drawing.Point(159, 312)
        Me.chkbSunday10.Name = "chkbSunday10"
        Me.chkbSunday10.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday10.TabIndex = 125
        Me.chkbSunday10.UseVisualStyleBackColor = True
        '
        'chkbSatureday10
        '
        Me.chkbSatureday10.AutoSize = True
        Me.chkbSatureday10.Checked = True
        Me.chkbSatureday10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday10.Location = New System.Drawing.Point(138, 312)
        Me.chkbSatureday10.Name = "chkbSatureday10"
        Me.chkbSatureday10.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday10.TabIndex = 124
        Me.chkbSatureday10.UseVisualStyleBackColor = True
        '
        'chkbFriday10
        '
        Me.chkbFriday10.AutoSize = True
        Me.chkbFriday10.Checked = True
        Me.chkbFriday10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday10.Location = New System.Drawing.Point(117, 312)
        Me.chkbFriday10.Name = "chkbFriday10"
        Me.chkbFriday10.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday10.TabIndex = 123
        Me.chkbFriday10.UseVisualStyleBackColor = True
        '
        'chkbThursday10
        '
        Me.chkbThursday10.AutoSize = True
        Me.chkbThursday10.Checked = True
        Me.chkbThursday10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday10.Location = New System.Drawing.Point(97, 312)
        Me.chkbThursday10.Name = "chkbThursday10"
        Me.chkbThursday10.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday10.TabIndex = 122
        Me.chkbThursday10.UseVisualStyleBackColor = True
        '
        'chkbWednesday10
        '
        Me.chkbWednesday10.AutoSize = True
        Me.chkbWednesday10.Checked = True
        Me.chkbWednesday10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday10.Location = New System.Drawing.Point(76, 312)
        Me.chkbWednesday10.Name = "chkbWednesday10"
        Me.chkbWednesday10.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday10.TabIndex = 121
        Me.chkbWednesday10.UseVisualStyleBackColor = True
        '
        'chkbTuesday10
        '
        Me.chkbTuesday10.AutoSize = True
        Me.chkbTuesday10.Checked = True
        Me.chkbTuesday10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday10.Location = New System.Drawing.Point(55, 312)
        Me.chkbTuesday10.Name = "chkbTuesday10"
        Me.chkbTuesday10.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday10.TabIndex = 120
        Me.chkbTuesday10.UseVisualStyleBackColor = True
        '
        'chkbMonday10
        '
        Me.chkbMonday10.AutoSize = True
        Me.chkbMonday10.Checked = True
        Me.chkbMonday10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday10.Location = New System.Drawing.Point(34, 312)
        Me.chkbMonday10.Name = "chkbMonday10"
        Me.chkbMonday10.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday10.TabIndex = 119
        Me.chkbMonday10.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 285)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 13)
        Me.Label16.TabIndex = 118
        Me.Label16.Text = "#9"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(281, 278)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 20)
        Me.Label17.TabIndex = 117
        Me.Label17.Text = ":"
        '
        'cbMinutes9
        '
        Me.cbMinutes9.FormattingEnabled = True
        Me.cbMinutes9.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cbMinutes9.Location = New System.Drawing.Point(294, 280)
        Me.cbMinutes9.Name = "cbMinutes9"
        Me.cbMinutes9.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes9.TabIndex = 115
        '
        'cbHours9
        '
        Me.cbHours9.FormattingEnabled = True
        Me.cbHours9.Items.AddRange(New Object() {"00 (12 a.m.)", "01 (01 a.m.)", "02 (02 a.m.)", "03 (03 a.m.)", "04 (04 a.m.)", "05 (05 a.m.)", "06 (06 a.m.)", "07 (07 a.m.)", "08 (08 a.m.)", "09 (09 a.m.)", "10 (10 a.m.)", "11 (11 a.m.)", "12 (12 p.m.)", "13 (01 p.m.)", "14 (02 p.m.)", "15 (03 p.m.)", "16 (04 p.m.)", "17 (05 p.m.)", "18 (06 p.m.)", "19 (07 p.m.)", "20 (08 p.m.)", "21 (09 p.m.)", "22 (10 p.m.)", "23 (11 p.m.)"})
        Me.cbHours9.Location = New System.Drawing.Point(186, 280)
        Me.cbHours9.Name = "cbHours9"
        Me.cbHours9.Size = New System.Drawing.Size(89, 21)
        Me.cbHours9.TabIndex = 114
        '
        'chkbSunday9
        '
        Me.chkbSunday9.AutoSize = True
        Me.chkbSunday9.Checked = True
        Me.chkbSunday9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday9.Location = New System.Drawing.Point(159, 285)
        Me.chkbSunday9.Name = "chkbSunday9"
        Me.chkbSunday9.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday9.TabIndex = 113
        Me.chkbSunday9.UseVisualStyleBackColor = True
        '
        'chkbSatureday9
        '
        Me.chkbSatureday9.AutoSize = True
        Me.chkbSatureday9.Checked = True
        Me.chkbSatureday9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday9.Location = New System.Drawing.Point(138, 285)
        Me.chkbSatureday9.Name = "chkbSatureday9"
        Me.chkbSatureday9.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday9.TabIndex = 112
        Me.chkbSatureday9.UseVisualStyleBackColor = True
        '
        'chkbFriday9
        '
        Me.chkbFriday9.AutoSize = True
        Me.chkbFriday9.Checked = True
        Me.chkbFriday9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday9.Location = New System.Drawing.Point(117, 285)
        Me.chkbFriday9.Name = "chkbFriday9"
        Me.chkbFriday9.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday9.TabIndex = 111
        Me.chkbFriday9.UseVisualStyleBackColor = True
        '
        'chkbThursday9
        '
        Me.chkbThursday9.AutoSize = True
        Me.chkbThursday9.Checked = True
        Me.chkbThursday9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday9.Location = New System.Drawing.Point(97, 285)
        Me.chkbThursday9.Name = "chkbThursday9"
        Me.chkbThursday9.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday9.TabIndex = 110
        Me.chkbThursday9.UseVisualStyleBackColor = True
        '
        'chkbWednesday9
        '
        Me.chkbWednesday9.AutoSize = True
        Me.chkbWednesday9.Checked = True
        Me.chkbWednesday9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday9.Location = New System.Drawing.Point(76, 285)
        Me.chkbWednesday9.Name = "chkbWednesday9"
        Me.chkbWednesday9.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday9.TabIndex = 109
        Me.chkbWednesday9.UseVisualStyleBackColor = True
        '
        'chkbTuesday9
        '
        Me.chkbTuesday9.AutoSize = True
        Me.chkbTuesday9.Checked = True
        Me.chkbTuesday9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday9.Location = New System.Drawing.Point(55, 285)
        Me.chkbTuesday9.Name = "chkbTuesday9"
        Me.chkbTuesday9.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday9.TabIndex = 108
        Me.chkbTuesday9.UseVisualStyleBackColor = True
        '
        'chkbMonday9
        '
        Me.chkbMonday9.AutoSize = True
        Me.chkbMonday9.Checked = True
        Me.chkbMonday9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday9.Location = New System.Drawing.Point(34, 285)
        Me.chkbMonday9.Name = "chkbMonday9"
        Me.chkbMonday9.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday9.TabIndex = 107
        Me.chkbMonday9.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 258)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(22, 13)
        Me.Label14.TabIndex = 106
        Me.Label14.Text = "#8"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(281, 251)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 20)
        Me.Label15.TabIndex = 105
        Me.Label15.Text = ":"
        '
        'cbMinutes8
        '
        Me.cbMinutes8.FormattingEnabled = True
        Me.cbMinutes8.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cbMinutes8.Location = New System.Drawing.Point(294, 253)
        Me.cbMinutes8.Name = "cbMinutes8"
        Me.cbMinutes8.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes8.TabIndex = 103
        '
        'cbHours8
        '
        Me.cbHours8.FormattingEnabled = True
        Me.cbHours8.Items.AddRange(New Object() {"00 (12 a.m.)", "01 (01 a.m.)", "02 (02 a.m.)", "03 (03 a.m.)", "04 (04 a.m.)", "05 (05 a.m.)", "06 (06 a.m.)", "07 (07 a.m.)", "08 (08 a.m.)", "09 (09 a.m.)", "10 (10 a.m.)", "11 (11 a.m.)", "12 (12 p.m.)", "13 (01 p.m.)", "14 (02 p.m.)", "15 (03 p.m.)", "16 (04 p.m.)", "17 (05 p.m.)", "18 (06 p.m.)", "19 (07 p.m.)", "20 (08 p.m.)", "21 (09 p.m.)", "22 (10 p.m.)", "23 (11 p.m.)"})
        Me.cbHours8.Location = New System.Drawing.Point(186, 253)
        Me.cbHours8.Name = "cbHours8"
        Me.cbHours8.Size = New System.Drawing.Size(89, 21)
        Me.cbHours8.TabIndex = 102
        '
        'chkbSunday8
        '
        Me.chkbSunday8.AutoSize = True
        Me.chkbSunday8.Checked = True
        Me.chkbSunday8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday8.Location = New System.Drawing.Point(159, 258)
        Me.chkbSunday8.Name = "chkbSunday8"
        Me.chkbSunday8.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday8.TabIndex = 101
        Me.chkbSunday8.UseVisualStyleBackColor = True
        '
        'chkbSatureday8
        '
        Me.chkbSatureday8.AutoSize = True
        Me.chkbSatureday8.Checked = True
        Me.chkbSatureday8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday8.Location = New System.Drawing.Point(138, 258)
        Me.chkbSatureday8.Name = "chkbSatureday8"
        Me.chkbSatureday8.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday8.TabIndex = 100
        Me.chkbSatureday8.UseVisualStyleBackColor = True
        '
        'chkbFriday8
        '
        Me.chkbFriday8.AutoSize = True
        Me.chkbFriday8.Checked = True
        Me.chkbFriday8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday8.Location = New System.Drawing.Point(117, 258)
        Me.chkbFriday8.Name = "chkbFriday8"
        Me.chkbFriday8.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday8.TabIndex = 99
        Me.chkbFriday8.UseVisualStyleBackColor = True
        '
        'chkbThursday8
        '
        Me.chkbThursday8.AutoSize = True
        Me.chkbThursday8.Checked = True
        Me.chkbThursday8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday8.Location = New System.Drawing.Point(97, 258)
        Me.chkbThursday8.Name = "chkbThursday8"
        Me.chkbThursday8.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday8.TabIndex = 98
        Me.chkbThursday8.UseVisualStyleBackColor = True
        '
        'chkbWednesday8
        '
        Me.chkbWednesday8.AutoSize = True
        Me.chkbWednesday8.Checked = True
        Me.chkbWednesday8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday8.Location = New System.Drawing.Point(76, 258)
        Me.chkbWednesday8.Name = "chkbWednesday8"
        Me.chkbWednesday8.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday8.TabIndex = 97
        Me.chkbWednesday8.UseVisualStyleBackColor = True
        '
        'chkbTuesday8
        '
        Me.chkbTuesday8.AutoSize = True
        Me.chkbTuesday8.Checked = True
        Me.chkbTuesday8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday8.Location = New System.Drawing.Point(55, 258)
        Me.chkbTuesday8.Name = "chkbTuesday8"
        Me.chkbTuesday8.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday8.TabIndex = 96
        Me.chkbTuesday8.UseVisualStyleBackColor = True
        '
        'chkbMonday8
        '
        Me.chkbMonday8.AutoSize = True
        Me.chkbMonday8.Checked = True
        Me.chkbMonday8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday8.Location = New System.Drawing.Point(34, 258)
        Me.chkbMonday8.Name = "chkbMonday8"
        Me.chkbMonday8.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday8.TabIndex = 95
        Me.chkbMonday8.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 231)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 13)
        Me.Label12.TabIndex = 94
        Me.Label12.Text = "#7"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(281, 224)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 20)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = ":"
        '
        'cbMinutes7
        '
        Me.cbMinutes7.FormattingEnabled = True
        Me.cbMinutes7.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cbMinutes7.Location = New System.Drawing.Point(294, 226)
        Me.cbMinutes7.Name = "cbMinutes7"
        Me.cbMinutes7.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes7.TabIndex = 91
        '
        'cbHours7
        '
        Me.cbHours7.FormattingEnabled = True
        Me.cbHours7.Items.AddRange(New Object() {"00 (12 a.m.)", "01 (01 a.m.)", "02 (02 a.m.)", "03 (03 a.m.)", "04 (04 a.m.)", "05 (05 a.m.)", "06 (06 a.m.)", "07 (07 a.m.)", "08 (08 a.m.)", "09 (09 a.m.)", "10 (10 a.m.)", "11 (11 a.m.)", "12 (12 p.m.)", "13 (01 p.m.)", "14 (02 p.m.)", "15 (03 p.m.)", "16 (04 p.m.)", "17 (05 p.m.)", "18 (06 p.m.)", "19 (07 p.m.)", "20 (08 p.m.)", "21 (09 p.m.)", "22 (10 p.m.)", "23 (11 p.m.)"})
        Me.cbHours7.Location = New System.Drawing.Point(186, 226)
        Me.cbHours7.Name = "cbHours7"
        Me.cbHours7.Size = New System.Drawing.Size(89, 21)
        Me.cbHours7.TabIndex = 90
        '
        'chkbSunday7
        '
        Me.chkbSunday7.AutoSize = True
        Me.chkbSunday7.Checked = True
        Me.chkbSunday7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday7.Location = New System.Drawing.Point(159, 231)
        Me.chkbSunday7.Name = "chkbSunday7"
        Me.chkbSunday7.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday7.TabIndex = 89
        Me.chkbSunday7.UseVisualStyleBackColor = True
        '
        'chkbSatureday7
        '
        Me.chkbSatureday7.AutoSize = True
        Me.chkbSatureday7.Checked = True
        Me.chkbSatureday7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday7.Location = New System.Drawing.Point(138, 231)
        Me.chkbSatureday7.Name = "chkbSatureday7"
        Me.chkbSatureday7.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday7.TabIndex = 88
        Me.chkbSatureday7.UseVisualStyleBackColor = True
        '
        'chkbFriday7
        '
        Me.chkbFriday7.AutoSize = True
        Me.chkbFriday7.Checked = True
        Me.chkbFriday7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday7.Location = New System.Drawing.Point(117, 231)
        Me.chkbFriday7.Name = "chkbFriday7"
        Me.chkbFriday7.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday7.TabIndex = 87
        Me.chkbFriday7.UseVisualStyleBackColor = True
        '
        'chkbThursday7
        '
        Me.chkbThursday7.AutoSize = True
        Me.chkbThursday7.Checked = True
        Me.chkbThursday7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday7.Location = New System.Drawing.Point(97, 231)
        Me.chkbThursday7.Name = "chkbThursday7"
        Me.chkbThursday7.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday7.TabIndex = 86
        Me.chkbThursday7.UseVisualStyleBackColor = True
        '
        'chkbWednesday7
        '
        Me.chkbWednesday7.AutoSize = True
        Me.chkbWednesday7.Checked = True
        Me.chkbWednesday7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday7.Location = New System.Drawing.Point(76, 231)
        Me.chkbWednesday7.Name = "chkbWednesday7"
        Me.chkbWednesday7.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday7.TabIndex = 85
        Me.chkbWednesday7.UseVisualStyleBackColor = True
        '
        'chkbTuesday7
        '
        Me.chkbTuesday7.AutoSize = True
        Me.chkbTuesday7.Checked = True
        Me.chkbTuesday7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday7.Location = New System.Drawing.Point(55, 231)
        Me.chkbTuesday7.Name = "chkbTuesday7"
        Me.chkbTuesday7.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday7.TabIndex = 84
        Me.chkbTuesday7.UseVisualStyleBackColor = True
        '
        'chkbMonday7
        '
        Me.chkbMonday7.AutoSize = True
        Me.chkbMonday7.Checked = True
        Me.chkbMonday7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday7.Location = New System.Drawing.Point(34, 231)
        Me.chkbMonday7.Name = "chkbMonday7"
        Me.chkbMonday7.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday7.TabIndex = 83
        Me.chkbMonday7.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 204)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 13)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "#6"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(281, 197)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 20)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = ":"
        '
        'cbMinutes6
        '
        Me.cbMinutes6.FormattingEnabled = True
        Me.cbMinutes6.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cbMinutes6.Location = New System.Drawing.Point(294, 199)
        Me.cbMinutes6.Name = "cbMinutes6"
        Me.cbMinutes6.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes6.TabIndex = 79
        '
        'cbHours6
        '
        Me.cbHours6.FormattingEnabled = True
        Me.cbHours6.Items.AddRange(New Object() {"00 (12 a.m.)", "01 (01 a.m.)", "02 (02 a.m.)", "03 (03 a.m.)", "04 (04 a.m.)", "05 (05 a.m.)", "06 (06 a.m.)", "07 (07 a.m.)", "08 (08 a.m.)", "09 (09 a.m.)", "10 (10 a.m.)", "11 (11 a.m.)", "12 (12 p.m.)", "13 (01 p.m.)", "14 (02 p.m.)", "15 (03 p.m.)", "16 (04 p.m.)", "17 (05 p.m.)", "18 (06 p.m.)", "19 (07 p.m.)", "20 (08 p.m.)", "21 (09 p.m.)", "22 (10 p.m.)", "23 (11 p.m.)"})
        Me.cbHours6.Location = New System.Drawing.Point(186, 199)
        Me.cbHours6.Name = "cbHours6"
        Me.cbHours6.Size = New System.Drawing.Size(89, 21)
        Me.cbHours6.TabIndex = 78
        '
        'chkbSunday6
        '
        Me.chkbSunday6.AutoSize = True
        Me.chkbSunday6.Checked = True
        Me.chkbSunday6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday6.Location = New System.Drawing.Point(159, 204)
        Me.chkbSunday6.Name = "chkbSunday6"
        Me.chkbSunday6.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday6.TabIndex = 77
        Me.chkbSunday6.UseVisualStyleBackColor = True
        '
        'chkbSatureday6
        '
        Me.chkbSatureday6.AutoSize = True
        Me.chkbSatureday6.Checked = True
        Me.chkbSatureday6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday6.Location = New System.Drawing.Point(138, 204)
        Me.chkbSatureday6.Name = "chkbSatureday6"
        Me.chkbSatureday6.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday6.TabIndex = 76
        Me.chkbSatureday6.UseVisualStyleBackColor = True
        '
        'chkbFriday6
        '
        Me.chkbFriday6.AutoSize = True
        Me.chkbFriday6.Checked = True
        Me.chkbFriday6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday6.Location = New System.Drawing.Point(117, 204)
        Me.chkbFriday6.Name = "chkbFriday6"
        Me.chkbFriday6.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday6.TabIndex = 75
        Me.chkbFriday6.UseVisualStyleBackColor = True
        '
        'chkbThursday6
        '
        Me.chkbThursday6.AutoSize = True
        Me.chkbThursday6.Checked = True
        Me.chkbThursday6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday6.Location = New System.Drawing.Point(97, 204)
        Me.chkbThursday6.Name = "chkbThursday6"
        Me.chkbThursday6.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday6.TabIndex = 74
        Me.chkbThursday6.UseVisualStyleBackColor = True
        '
        'chkbWednesday6
        '
        Me.chkbWednesday6.AutoSize = True
        Me.chkbWednesday6.Checked = True
        Me.chkbWednesday6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday6.Location = New System.Drawing.Point(76, 204)
        Me.chkbWednesday6.Name = "chkbWednesday6"
        Me.chkbWednesday6.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday6.TabIndex = 73
        Me.chkbWednesday6.UseVisualStyleBackColor = True
        '
        'chkbTuesday6
        '
        Me.chkbTuesday6.AutoSize = True
        Me.chkbTuesday6.Checked = True
        Me.chkbTuesday6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday6.Location = New System.Drawing.Point(55, 204)
        Me.chkbTuesday6.Name = "chkbTuesday6"
        Me.chkbTuesday6.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday6.TabIndex = 72
        Me.chkbTuesday6.UseVisualStyleBackColor = True
        '
        'chkbMonday6
        '
        Me.chkbMonday6.AutoSize = True
        Me.chkbMonday6.Checked = True
        Me.chkbMonday6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday6.Location = New System.Drawing.Point(34, 204)
        Me.chkbMonday6.Name = "chkbMonday6"
        Me.chkbMonday6.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday6.TabIndex = 71
        Me.chkbMonday6.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 177)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 13)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "#5"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(281, 170)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 20)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = ":"
        '
        'cbMinutes5
        '
        Me.cbMinutes5.FormattingEnabled = True
        Me.cbMinutes5.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cbMinutes5.Location = New System.Drawing.Point(294, 172)
        Me.cbMinutes5.Name = "cbMinutes5"
        Me.cbMinutes5.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes5.TabIndex = 67
        '
        'cbHours5
        '
        Me.cbHours5.FormattingEnabled = True
        Me.cbHours5.Items.AddRange(New Object() {"00 (12 a.m.)", "01 (01 a.m.)", "02 (02 a.m.)", "03 (03 a.m.)", "04 (04 a.m.)", "05 (05 a.m.)", "06 (06 a.m.)", "07 (07 a.m.)", "08 (08 a.m.)", "09 (09 a.m.)", "10 (10 a.m.)", "11 (11 a.m.)", "12 (12 p.m.)", "13 (01 p.m.)", "14 (02 p.m.)", "15 (03 p.m.)", "16 (04 p.m.)", "17 (05 p.m.)", "18 (06 p.m.)", "19 (07 p.m.)", "20 (08 p.m.)", "21 (09 p.m.)", "22 (10 p.m.)", "23 (11 p.m.)"})
        Me.cbHours5.Location = New System.Drawing.Point(186, 172)
        Me.cbHours5.Name = "cbHours5"
        Me.cbHours5.Size = New System.Drawing.Size(89, 21)
        Me.cbHours5.TabIndex = 66
        '
        'chkbSunday5
        '
        Me.chkbSunday5.AutoSize = True
        Me.chkbSunday5.Checked = True
        Me.chkbSunday5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday5.Location = New System.Drawing.Point(159, 177)
        Me.chkbSunday5.Name = "chkbSunday5"
        Me.chkbSunday5.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday5.TabIndex = 65
        Me.chkbSunday5.UseVisualStyleBackColor = True
        '
        'chkbSatureday5
        '
        Me.chkbSatureday5.AutoSize = True
        Me.chkbSatureday5.Checked = True
        Me.chkbSatureday5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday5.Location = New System.Drawing.Point(138, 177)
        Me.chkbSatureday5.Name = "chkbSatureday5"
        Me.chkbSatureday5.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday5.TabIndex = 64
        Me.chkbSatureday5.UseVisualStyleBackColor = True
        '
        'chkbFriday5
        '
        Me.chkbFriday5.AutoSize = True
        Me.chkbFriday5.Checked = True
        Me.chkbFriday5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday5.Location = New System.Drawing.Point(117, 177)
        Me.chkbFriday5.Name = "chkbFriday5"
        Me.chkbFriday5.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday5.TabIndex = 63
        Me.chkbFriday5.UseVisualStyleBackColor = True
        '
        'chkbThursday5
        '
        Me.chkbThursday5.AutoSize = True
        Me.chkbThursday5.Checked = True
        Me.chkbThursday5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday5.Location = New System.Drawing.Point(97, 177)
        Me.chkbThursday5.Name = "chkbThursday5"
        Me.chkbThursday5.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday5.TabIndex = 62
        Me.chkbThursday5.UseVisualStyleBackColor = True
        '
        'chkbWednesday5
        '
        Me.chkbWednesday5.AutoSize = True
        Me.chkbWednesday5.Checked = True
        Me.chkbWednesday5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday5.Location = New System.Drawing.Point(76, 177)
        Me.chkbWednesday5.Name = "chkbWednesday5"
        Me.chkbWednesday5.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday5.TabIndex = 61
        Me.chkbWednesday5.UseVisualStyleBackColor = True
        '
        'chkbTuesday5
        '
        Me.chkbTuesday5.AutoSize = True
        Me.chkbTuesday5.Checked = True
        Me.chkbTuesday5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday5.Location = New System.Drawing.Point(55, 177)
        Me.chkbTuesday5.Name = "chkbTuesday5"
        Me.chkbTuesday5.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday5.TabIndex = 60
        Me.chkbTuesday5.UseVisualStyleBackColor = True
        '
        'chkbMonday5
        '
        Me.chkbMonday5.AutoSize = True
        Me.chkbMonday5.Checked = True
        Me.chkbMonday5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday5.Location = New System.Drawing.Point(34, 177)
        Me.chkbMonday5.Name = "chkbMonday5"
        Me.chkbMonday5.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday5.TabIndex = 59
        Me.chkbMonday5.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 13)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "#4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(281, 143)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 20)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = ":"
        '
        'cbMinutes4
        '
        Me.cbMinutes4.FormattingEnabled = True

    End Sub

End Class
