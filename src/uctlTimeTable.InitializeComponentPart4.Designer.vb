Partial Class uctlTimeTable
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'cbMinutes4
        '
        Me.cbMinutes4.Items.AddRange(New Object() {"00", _
                    "01", _
                    "02", _
                    "03", _
                    "04", _
                    "05", _
                    "06", _
                    "07", _
                    "08", _
                    "09", _
                    "10", _
                    "11", _
                    "12", _
                    "13", _
                    "14", _
                    "15", _
                    "16", _
                    "17", _
                    "18", _
                    "19", _
                    "20", _
                    "21", _
                    "22", _
                    "23", _
                    "24", _
                    "25", _
                    "26", _
                    "27", _
                    "28", _
                    "29", _
                    "30", _
                    "31", _
                    "32", _
                    "33", _
                    "34", _
                    "35", _
                    "36", _
                    "37", _
                    "38", _
                    "39", _
                    "40", _
                    "41", _
                    "42", _
                    "43", _
                    "44", _
                    "45", _
                    "46", _
                    "47", _
                    "48", _
                    "49", _
                    "50", _
                    "51", _
                    "52", _
                    "53", _
                    "54", _
                    "55", _
                    "56", _
                    "57", _
                    "58", _
                    "59"})
        Me.cbMinutes4.Location = New System.Drawing.Point(294, 145)
        Me.cbMinutes4.Name = "cbMinutes4"
        Me.cbMinutes4.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes4.TabIndex = 55
        '
        'cbHours4
        '
        Me.cbHours4.FormattingEnabled = True
        Me.cbHours4.Items.AddRange(New Object() {"00 (12 a.m.)", _
                    "01 (01 a.m.)", _
                    "02 (02 a.m.)", _
                    "03 (03 a.m.)", _
                    "04 (04 a.m.)", _
                    "05 (05 a.m.)", _
                    "06 (06 a.m.)", _
                    "07 (07 a.m.)", _
                    "08 (08 a.m.)", _
                    "09 (09 a.m.)", _
                    "10 (10 a.m.)", _
                    "11 (11 a.m.)", _
                    "12 (12 p.m.)", _
                    "13 (01 p.m.)", _
                    "14 (02 p.m.)", _
                    "15 (03 p.m.)", _
                    "16 (04 p.m.)", _
                    "17 (05 p.m.)", _
                    "18 (06 p.m.)", _
                    "19 (07 p.m.)", _
                    "20 (08 p.m.)", _
                    "21 (09 p.m.)", _
                    "22 (10 p.m.)", _
                    "23 (11 p.m.)"})
        Me.cbHours4.Location = New System.Drawing.Point(186, 145)
        Me.cbHours4.Name = "cbHours4"
        Me.cbHours4.Size = New System.Drawing.Size(89, 21)
        Me.cbHours4.TabIndex = 54
        '
        'chkbSunday4
        '
        Me.chkbSunday4.AutoSize = True
        Me.chkbSunday4.Checked = True
        Me.chkbSunday4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday4.Location = New System.Drawing.Point(159, 150)
        Me.chkbSunday4.Name = "chkbSunday4"
        Me.chkbSunday4.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday4.TabIndex = 53
        Me.chkbSunday4.UseVisualStyleBackColor = True
        '
        'chkbSatureday4
        '
        Me.chkbSatureday4.AutoSize = True
        Me.chkbSatureday4.Checked = True
        Me.chkbSatureday4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday4.Location = New System.Drawing.Point(138, 150)
        Me.chkbSatureday4.Name = "chkbSatureday4"
        Me.chkbSatureday4.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday4.TabIndex = 52
        Me.chkbSatureday4.UseVisualStyleBackColor = True
        '
        'chkbFriday4
        '
        Me.chkbFriday4.AutoSize = True
        Me.chkbFriday4.Checked = True
        Me.chkbFriday4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday4.Location = New System.Drawing.Point(117, 150)
        Me.chkbFriday4.Name = "chkbFriday4"
        Me.chkbFriday4.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday4.TabIndex = 51
        Me.chkbFriday4.UseVisualStyleBackColor = True
        '
        'chkbThursday4
        '
        Me.chkbThursday4.AutoSize = True
        Me.chkbThursday4.Checked = True
        Me.chkbThursday4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday4.Location = New System.Drawing.Point(97, 150)
        Me.chkbThursday4.Name = "chkbThursday4"
        Me.chkbThursday4.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday4.TabIndex = 50
        Me.chkbThursday4.UseVisualStyleBackColor = True
        '
        'chkbWednesday4
        '
        Me.chkbWednesday4.AutoSize = True
        Me.chkbWednesday4.Checked = True
        Me.chkbWednesday4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday4.Location = New System.Drawing.Point(76, 150)
        Me.chkbWednesday4.Name = "chkbWednesday4"
        Me.chkbWednesday4.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday4.TabIndex = 49
        Me.chkbWednesday4.UseVisualStyleBackColor = True
        '
        'chkbTuesday4
        '
        Me.chkbTuesday4.AutoSize = True
        Me.chkbTuesday4.Checked = True
        Me.chkbTuesday4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday4.Location = New System.Drawing.Point(55, 150)
        Me.chkbTuesday4.Name = "chkbTuesday4"
        Me.chkbTuesday4.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday4.TabIndex = 48
        Me.chkbTuesday4.UseVisualStyleBackColor = True
        '
        'chkbMonday4
        '
        Me.chkbMonday4.AutoSize = True
        Me.chkbMonday4.Checked = True
        Me.chkbMonday4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday4.Location = New System.Drawing.Point(34, 150)
        Me.chkbMonday4.Name = "chkbMonday4"
        Me.chkbMonday4.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday4.TabIndex = 47
        Me.chkbMonday4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "#3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(281, 116)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 20)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = ":"
        '
        'cbMinutes3
        '
        Me.cbMinutes3.FormattingEnabled = True
        Me.cbMinutes3.Items.AddRange(New Object() {"00", _
                    "01", _
                    "02", _
                    "03", _
                    "04", _
                    "05", _
                    "06", _
                    "07", _
                    "08", _
                    "09", _
                    "10", _
                    "11", _
                    "12", _
                    "13", _
                    "14", _
                    "15", _
                    "16", _
                    "17", _
                    "18", _
                    "19", _
                    "20", _
                    "21", _
                    "22", _
                    "23", _
                    "24", _
                    "25", _
                    "26", _
                    "27", _
                    "28", _
                    "29", _
                    "30", _
                    "31", _
                    "32", _
                    "33", _
                    "34", _
                    "35", _
                    "36", _
                    "37", _
                    "38", _
                    "39", _
                    "40", _
                    "41", _
                    "42", _
                    "43", _
                    "44", _
                    "45", _
                    "46", _
                    "47", _
                    "48", _
                    "49", _
                    "50", _
                    "51", _
                    "52", _
                    "53", _
                    "54", _
                    "55", _
                    "56", _
                    "57", _
                    "58", _
                    "59"})
        Me.cbMinutes3.Location = New System.Drawing.Point(294, 118)
        Me.cbMinutes3.Name = "cbMinutes3"
        Me.cbMinutes3.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes3.TabIndex = 43
        '
        'cbHours3
        '
        Me.cbHours3.FormattingEnabled = True
        Me.cbHours3.Items.AddRange(New Object() {"00 (12 a.m.)", _
                    "01 (01 a.m.)", _
                    "02 (02 a.m.)", _
                    "03 (03 a.m.)", _
                    "04 (04 a.m.)", _
                    "05 (05 a.m.)", _
                    "06 (06 a.m.)", _
                    "07 (07 a.m.)", _
                    "08 (08 a.m.)", _
                    "09 (09 a.m.)", _
                    "10 (10 a.m.)", _
                    "11 (11 a.m.)", _
                    "12 (12 p.m.)", _
                    "13 (01 p.m.)", _
                    "14 (02 p.m.)", _
                    "15 (03 p.m.)", _
                    "16 (04 p.m.)", _
                    "17 (05 p.m.)", _
                    "18 (06 p.m.)", _
                    "19 (07 p.m.)", _
                    "20 (08 p.m.)", _
                    "21 (09 p.m.)", _
                    "22 (10 p.m.)", _
                    "23 (11 p.m.)"})
        Me.cbHours3.Location = New System.Drawing.Point(186, 118)
        Me.cbHours3.Name = "cbHours3"
        Me.cbHours3.Size = New System.Drawing.Size(89, 21)
        Me.cbHours3.TabIndex = 42
        '
        'chkbSunday3
        '
        Me.chkbSunday3.AutoSize = True
        Me.chkbSunday3.Checked = True
        Me.chkbSunday3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday3.Location = New System.Drawing.Point(159, 123)
        Me.chkbSunday3.Name = "chkbSunday3"
        Me.chkbSunday3.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday3.TabIndex = 41
        Me.chkbSunday3.UseVisualStyleBackColor = True
        '
        'chkbSatureday3
        '
        Me.chkbSatureday3.AutoSize = True
        Me.chkbSatureday3.Checked = True
        Me.chkbSatureday3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday3.Location = New System.Drawing.Point(138, 123)
        Me.chkbSatureday3.Name = "chkbSatureday3"
        Me.chkbSatureday3.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday3.TabIndex = 40
        Me.chkbSatureday3.UseVisualStyleBackColor = True
        '
        'chkbFriday3
        '
        Me.chkbFriday3.AutoSize = True
        Me.chkbFriday3.Checked = True
        Me.chkbFriday3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday3.Location = New System.Drawing.Point(117, 123)
        Me.chkbFriday3.Name = "chkbFriday3"
        Me.chkbFriday3.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday3.TabIndex = 39
        Me.chkbFriday3.UseVisualStyleBackColor = True
        '
        'chkbThursday3
        '
        Me.chkbThursday3.AutoSize = True
        Me.chkbThursday3.Checked = True
        Me.chkbThursday3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday3.Location = New System.Drawing.Point(97, 123)
        Me.chkbThursday3.Name = "chkbThursday3"
        Me.chkbThursday3.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday3.TabIndex = 38
        Me.chkbThursday3.UseVisualStyleBackColor = True
        '
        'chkbWednesday3
        '
        Me.chkbWednesday3.AutoSize = True
        Me.chkbWednesday3.Checked = True
        Me.chkbWednesday3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday3.Location = New System.Drawing.Point(76, 123)
        Me.chkbWednesday3.Name = "chkbWednesday3"
        Me.chkbWednesday3.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday3.TabIndex = 37
        Me.chkbWednesday3.UseVisualStyleBackColor = True
        '
        'chkbTuesday3
        '
        Me.chkbTuesday3.AutoSize = True
        Me.chkbTuesday3.Checked = True
        Me.chkbTuesday3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday3.Location = New System.Drawing.Point(55, 123)
        Me.chkbTuesday3.Name = "chkbTuesday3"
        Me.chkbTuesday3.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday3.TabIndex = 36
        Me.chkbTuesday3.UseVisualStyleBackColor = True
        '
        'chkbMonday3
        '
        Me.chkbMonday3.AutoSize = True
        Me.chkbMonday3.Checked = True
        Me.chkbMonday3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday3.Location = New System.Drawing.Point(34, 123)
        Me.chkbMonday3.Name = "chkbMonday3"
        Me.chkbMonday3.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday3.TabIndex = 35
        Me.chkbMonday3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "#2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(281, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 20)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = ":"
        '
        'cbMinutes2
        '
        Me.cbMinutes2.FormattingEnabled = True
        Me.cbMinutes2.Items.AddRange(New Object() {"00", _
                    "01", _
                    "02", _
                    "03", _
                    "04", _
                    "05", _
                    "06", _
                    "07", _
                    "08", _
                    "09", _
                    "10", _
                    "11", _
                    "12", _
                    "13", _
                    "14", _
                    "15", _
                    "16", _
                    "17", _
                    "18", _
                    "19", _
                    "20", _
                    "21", _
                    "22", _
                    "23", _
                    "24", _
                    "25", _
                    "26", _
                    "27", _
                    "28", _
                    "29", _
                    "30", _
                    "31", _
                    "32", _
                    "33", _
                    "34", _
                    "35", _
                    "36", _
                    "37", _
                    "38", _
                    "39", _
                    "40", _
                    "41", _
                    "42", _
                    "43", _
                    "44", _
                    "45", _
                    "46", _
                    "47", _
                    "48", _
                    "49", _
                    "50", _
                    "51", _
                    "52", _
                    "53", _
                    "54", _
                    "55", _
                    "56", _
                    "57", _
                    "58", _
                    "59"})
        Me.cbMinutes2.Location = New System.Drawing.Point(294, 91)
        Me.cbMinutes2.Name = "cbMinutes2"
        Me.cbMinutes2.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes2.TabIndex = 31
        '
        'cbHours2
        '
        Me.cbHours2.FormattingEnabled = True
        Me.cbHours2.Items.AddRange(New Object() {"00 (12 a.m.)", _
                    "01 (01 a.m.)", _
                    "02 (02 a.m.)", _
                    "03 (03 a.m.)", _
                    "04 (04 a.m.)", _
                    "05 (05 a.m.)", _
                    "06 (06 a.m.)", _
                    "07 (07 a.m.)", _
                    "08 (08 a.m.)", _
                    "09 (09 a.m.)", _
                    "10 (10 a.m.)", _
                    "11 (11 a.m.)", _
                    "12 (12 p.m.)", _
                    "13 (01 p.m.)", _
                    "14 (02 p.m.)", _
                    "15 (03 p.m.)", _
                    "16 (04 p.m.)", _
                    "17 (05 p.m.)", _
                    "18 (06 p.m.)", _
                    "19 (07 p.m.)", _
                    "20 (08 p.m.)", _
                    "21 (09 p.m.)", _
                    "22 (10 p.m.)", _
                    "23 (11 p.m.)"})
        Me.cbHours2.Location = New System.Drawing.Point(186, 91)
        Me.cbHours2.Name = "cbHours2"
        Me.cbHours2.Size = New System.Drawing.Size(89, 21)
        Me.cbHours2.TabIndex = 30
        '
        'chkbSunday2
        '
        Me.chkbSunday2.AutoSize = True
        Me.chkbSunday2.Checked = True
        Me.chkbSunday2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday2.Location = New System.Drawing.Point(159, 96)
        Me.chkbSunday2.Name = "chkbSunday2"
        Me.chkbSunday2.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday2.TabIndex = 29
        Me.chkbSunday2.UseVisualStyleBackColor = True
        '
        'chkbSatureday2
        '
        Me.chkbSatureday2.AutoSize = True
        Me.chkbSatureday2.Checked = True
        Me.chkbSatureday2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday2.Location = New System.Drawing.Point(138, 96)
        Me.chkbSatureday2.Name = "chkbSatureday2"
        Me.chkbSatureday2.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday2.TabIndex = 28
        Me.chkbSatureday2.UseVisualStyleBackColor = True
        '
        'chkbFriday2
        '
        Me.chkbFriday2.AutoSize = True
        Me.chkbFriday2.Checked = True
        Me.chkbFriday2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday2.Location = New System.Drawing.Point(117, 96)
        Me.chkbFriday2.Name = "chkbFriday2"
        Me.chkbFriday2.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday2.TabIndex = 27
        Me.chkbFriday2.UseVisualStyleBackColor = True
        '
        'chkbThursday2
        '
        Me.chkbThursday2.AutoSize = True
        Me.chkbThursday2.Checked = True
        Me.chkbThursday2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday2.Location = New System.Drawing.Point(97, 96)
        Me.chkbThursday2.Name = "chkbThursday2"
        Me.chkbThursday2.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday2.TabIndex = 26
        Me.chkbThursday2.UseVisualStyleBackColor = True
        '
        'chkbWednesday2
        '
        Me.chkbWednesday2.AutoSize = True
        Me.chkbWednesday2.Checked = True
        Me.chkbWednesday2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday2.Location = New System.Drawing.Point(76, 96)
        Me.chkbWednesday2.Name = "chkbWednesday2"
        Me.chkbWednesday2.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday2.TabIndex = 25
        Me.chkbWednesday2.UseVisualStyleBackColor = True
        '
        'chkbTuesday2
        '
        Me.chkbTuesday2.AutoSize = True
        Me.chkbTuesday2.Checked = True
        Me.chkbTuesday2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday2.Location = New System.Drawing.Point(55, 96)
        Me.chkbTuesday2.Name = "chkbTuesday2"
        Me.chkbTuesday2.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday2.TabIndex = 24
        Me.chkbTuesday2.UseVisualStyleBackColor = True
        '
        'chkbMonday2
        '
        Me.chkbMonday2.AutoSize = True
        Me.chkbMonday2.Checked = True
        Me.chkbMonday2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday2.Location = New System.Drawing.Point(34, 96)
        Me.chkbMonday2.Name = "chkbMonday2"
        Me.chkbMonday2.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday2.TabIndex = 23
        Me.chkbMonday2.UseVisualStyleBackColor = True
        '
        'lblNumber1
        '
        Me.lblNumber1.AutoSize = True
        Me.lblNumber1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumber1.Location = New System.Drawing.Point(3, 69)
        Me.lblNumber1.Name = "lblNumber1"
        Me.lblNumber1.Size = New System.Drawing.Size(22, 13)
        Me.lblNumber1.TabIndex = 22
        Me.lblNumber1.Text = "#1"
        '
        'lblSunday
        '
        Me.lblSunday.AutoSize = True
        Me.lblSunday.Location = New System.Drawing.Point(158, 53)
        Me.lblSunday.Name = "lblSunday"
        Me.lblSunday.Size = New System.Drawing.Size(20, 13)
        Me.lblSunday.TabIndex = 21
        Me.lblSunday.Text = "So"
        '
        'lblSatureday
        '
        Me.lblSatureday.AutoSize = True
        Me.lblSatureday.Location = New System.Drawing.Point(136, 53)
        Me.lblSatureday.Name = "lblSatureday"
        Me.lblSatureday.Size = New System.Drawing.Size(20, 13)
        Me.lblSatureday.TabIndex = 20
        Me.lblSatureday.Text = "Sa"
        '
        'lblFriday
        '
        Me.lblFriday.AutoSize = True
        Me.lblFriday.Location = New System.Drawing.Point(114, 53)
        Me.lblFriday.Name = "lblFriday"
        Me.lblFriday.Size = New System.Drawing.Size(16, 13)
        Me.lblFriday.TabIndex = 19
        Me.lblFriday.Text = "Fr"
        '
        'lblThursday
        '
        Me.lblThursday.AutoSize = True
        Me.lblThursday.Location = New System.Drawing.Point(94, 53)
        Me.lblThursday.Name = "lblThursday"
        Me.lblThursday.Size = New System.Drawing.Size(21, 13)
        Me.lblThursday.TabIndex = 18
        Me.lblThursday.Text = "Do"
        '
        'lblWednesday
        '
        Me.lblWednesday.AutoSize = True
        Me.lblWednesday.Location = New System.Drawing.Point(73, 53)
        Me.lblWednesday.Name = "lblWednesday"
        Me.lblWednesday.Size = New System.Drawing.Size(18, 13)
        Me.lblWednesday.TabIndex = 17
        Me.lblWednesday.Text = "Mi"
        '
        'lblTuesday
        '
        Me.lblTuesday.AutoSize = True
        Me.lblTuesday.Location = New System.Drawing.Point(53, 53)
        Me.lblTuesday.Name = "lblTuesday"
        Me.lblTuesday.Size = New System.Drawing.Size(17, 13)
        Me.lblTuesday.TabIndex = 16
        Me.lblTuesday.Text = "Di"
        '
        'lblMonday
        '
        Me.lblMonday.AutoSize = True
        Me.lblMonday.Location = New System.Drawing.Point(31, 53)
        Me.lblMonday.Name = "lblMonday"
        Me.lblMonday.Size = New System.Drawing.Size(22, 13)
        Me.lblMonday.TabIndex = 15
        Me.lblMonday.Text = "Mo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(281, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = ":"
        '
        'cbAction1
        '
        Me.cbAction1.FormattingEnabled = True
        Me.cbAction1.Items.AddRange(New Object() {"-/-", _
                    "Verstellung Sollwert #1", _
                    "Verstellung Sollwert #2", _
                    "Verstellung Sollwert #3", _
                    "Verstellung Sollwert #4", _
                    "Verstellung Sollwert #5", _
                    "Verstellung Sollwert #6", _
                    "Raumbelegung ANWESEND / KOMFORT", _
                    "Raumbelegung ABWESEND / ABSENKUNG", _
                    "telvatra Hintergrundbeleuchtung NORMAL", _
                    "telvatra Hintergrundbeleuchtung AUS", _
                    "Signalton ""kurz""", _
                    "Signatlon ""lang""", _
                    "Meldungen ausblenden", _
                    "Meldung 1 einblenden", _
                    "Meldung 2 einblenden", _
                    "Meldung 3 einblenden", _
                    "Meldung 4 einblenden", _
                    "Meldung 5 einblenden", _
                    "Meldung 6 einblenden", _
                    "Meldung 7 einblenden", _
                    "Meldung 8 einblenden", _
                    "Lüfterstufe 1", _
                    "Lüfterstufe 2", _
                    "Lüfterstufe 3", _
                    "Lüfterstufe AUS", _
                    "Lüfterstufe AUTO", _
                    "Licht EIN ""kurzer Tastendruck""", _
                    "Licht AUS ""kurzer Tastendruck""", _
                    "Licht EIN ""langer Tastendruck""", _
                    "Licht AUS ""langer Tastendruck""", _
                    "Universal EIN ""kurzer Tastendruck""", _
                    "Universal AUS ""kurzer Tastendruck""", _
                    "Universal EIN ""langer Tastendruck""", _
                    "Universal AUS ""langer Tastendruck""", _
                    "Rollladen/Jalousie AUF ""kurzer Tastendruck""", _
                    "Rollladen/Jalousie AB ""kurzer Tastendruck""", _
                    "Rollladen/Jalousie AUF ""langer Tastendruck""", _
                    "Rollladen/Jalousie AB ""langer Tastendruck""", _
                    "Licht dimmen AUF ""kurzer Tastendruck""", _
                    "Licht dimmen AB ""kurzer Tastendruck""", _
                    "Licht dimmen AUF ""langer Tastendruck""", _
                    "Licht dimmen AB ""langer Tastendruck""", _
                    "Universal AUF ""kurzer Tastendruck""", _
                    "Universal AB ""kurzer Tastendruck""", _
                    "Universal AUF ""langer Tastendruck""", _
                    "Universal AB ""langer Tastendruck""", _
                    "Szene ""kurzer Tastendruck""", _
                    "Szene ""langer Tastendruck""", _
                    "Bild topimgXX.bmp ausblenden", _
                    "Bild topimg01.bmp einblenden", _
                    "Bild topimg02.bmp einblenden", _
                    "Bild topimg03.bmp einblenden", _
                    "Bild topimg04.bmp einblenden", _
                    "Bild topimg05.bmp einblenden", _
                    "Bild topimg06.bmp einblenden", _
                    "Bild topimg07.bmp einblenden", _
                    "Bild topimg08.bmp einblenden"})
        Me.cbAction1.Location = New System.Drawing.Point(356, 64)
        Me.cbAction1.Name = "cbAction1"
        Me.cbAction1.Size = New System.Drawing.Size(242, 21)
        Me.cbAction1.TabIndex = 13
        '
        'cbMinutes1
        '
        Me.cbMinutes1.FormattingEnabled = True
        Me.cbMinutes1.Items.AddRange(New Object() {"00", _
                    "01", _
                    "02", _
                    "03", _
                    "04", _
                    "05", _
                    "06", _
                    "07", _
                    "08", _
                    "09", _
                    "10", _
                    "11", _
                    "12", _
                    "13", _
                    "14", _
                    "15", _
                    "16", _
                    "17", _
                    "18", _
                    "19", _
                    "20", _
                    "21", _
                    "22", _
                    "23", _
                    "24", _
                    "25", _
                    "26", _
                    "27", _
                    "28", _
                    "29", _
                    "30", _
                    "31", _
                    "32", _
                    "33", _
                    "34", _
                    "35", _
                    "36", _
                    "37", _
                    "38", _
                    "39", _
                    "40", _
                    "41", _
                    "42", _
                    "43", _
                    "44", _
                    "45", _
                    "46", _
                    "47", _
                    "48", _
                    "49", _
                    "50", _
                    "51", _
                    "52", _
                    "53", _
                    "54", _
                    "55", _
                    "56", _
                    "57", _
                    "58", _
                    "59"})
        Me.cbMinutes1.Location = New System.Drawing.Point(294, 64)
        Me.cbMinutes1.Name = "cbMinutes1"
        Me.cbMinutes1.Size = New System.Drawing.Size(56, 21)
        Me.cbMinutes1.TabIndex = 12
        '
        'cbHours1
        '
        Me.cbHours1.FormattingEnabled = True
        Me.cbHours1.Items.AddRange(New Object() {"00 (12 a.m.)", _
                    "01 (01 a.m.)", _
                    "02 (02 a.m.)", _
                    "03 (03 a.m.)", _
                    "04 (04 a.m.)", _
                    "05 (05 a.m.)", _
                    "06 (06 a.m.)", _
                    "07 (07 a.m.)", _
                    "08 (08 a.m.)", _
                    "09 (09 a.m.)", _
                    "10 (10 a.m.)", _
                    "11 (11 a.m.)", _
                    "12 (12 p.m.)", _
                    "13 (01 p.m.)", _
                    "14 (02 p.m.)", _
                    "15 (03 p.m.)", _
                    "16 (04 p.m.)", _
                    "17 (05 p.m.)", _
                    "18 (06 p.m.)", _
                    "19 (07 p.m.)", _
                    "20 (08 p.m.)", _
                    "21 (09 p.m.)", _
                    "22 (10 p.m.)", _
                    "23 (11 p.m.)"})
        Me.cbHours1.Location = New System.Drawing.Point(186, 64)
        Me.cbHours1.Name = "cbHours1"
        Me.cbHours1.Size = New System.Drawing.Size(89, 21)
        Me.cbHours1.TabIndex = 11
        '
        'chkbSunday1
        '
        Me.chkbSunday1.AutoSize = True
        Me.chkbSunday1.Checked = True
        Me.chkbSunday1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSunday1.Location = New System.Drawing.Point(159, 69)
        Me.chkbSunday1.Name = "chkbSunday1"
        Me.chkbSunday1.Size = New System.Drawing.Size(15, 14)
        Me.chkbSunday1.TabIndex = 10
        Me.chkbSunday1.UseVisualStyleBackColor = True
        '
        'chkbSatureday1
        '
        Me.chkbSatureday1.AutoSize = True
        Me.chkbSatureday1.Checked = True
        Me.chkbSatureday1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbSatureday1.Location = New System.Drawing.Point(138, 69)
        Me.chkbSatureday1.Name = "chkbSatureday1"
        Me.chkbSatureday1.Size = New System.Drawing.Size(15, 14)
        Me.chkbSatureday1.TabIndex = 9
        Me.chkbSatureday1.UseVisualStyleBackColor = True
        '
        'chkbFriday1
        '
        Me.chkbFriday1.AutoSize = True
        Me.chkbFriday1.Checked = True
        Me.chkbFriday1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbFriday1.Location = New System.Drawing.Point(117, 69)
        Me.chkbFriday1.Name = "chkbFriday1"
        Me.chkbFriday1.Size = New System.Drawing.Size(15, 14)
        Me.chkbFriday1.TabIndex = 8
        Me.chkbFriday1.UseVisualStyleBackColor = True
        '
        'chkbThursday1
        '
        Me.chkbThursday1.AutoSize = True
        Me.chkbThursday1.Checked = True
        Me.chkbThursday1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbThursday1.Location = New System.Drawing.Point(97, 69)
        Me.chkbThursday1.Name = "chkbThursday1"
        Me.chkbThursday1.Size = New System.Drawing.Size(15, 14)
        Me.chkbThursday1.TabIndex = 7
        Me.chkbThursday1.UseVisualStyleBackColor = True
        '
        'chkbWednesday1
        '
        Me.chkbWednesday1.AutoSize = True
        Me.chkbWednesday1.Checked = True
        Me.chkbWednesday1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbWednesday1.Location = New System.Drawing.Point(76, 69)
        Me.chkbWednesday1.Name = "chkbWednesday1"
        Me.chkbWednesday1.Size = New System.Drawing.Size(15, 14)
        Me.chkbWednesday1.TabIndex = 6
        Me.chkbWednesday1.UseVisualStyleBackColor = True
        '
        'chkbTuesday1
        '
        Me.chkbTuesday1.AutoSize = True
        Me.chkbTuesday1.Checked = True
        Me.chkbTuesday1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbTuesday1.Location = New System.Drawing.Point(55, 69)
        Me.chkbTuesday1.Name = "chkbTuesday1"
        Me.chkbTuesday1.Size = New System.Drawing.Size(15, 14)
        Me.chkbTuesday1.TabIndex = 5
        Me.chkbTuesday1.UseVisualStyleBackColor = True
        '
        'chkbMonday1
        '
        Me.chkbMonday1.AutoSize = True
        Me.chkbMonday1.Checked = True
        Me.chkbMonday1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbMonday1.Location = New System.Drawing.Point(34, 69)
        Me.chkbMonday1.Name = "chkbMonday1"
        Me.chkbMonday1.Size = New System.Drawing.Size(15, 14)
        Me.chkbMonday1.TabIndex = 4
        Me.chkbMonday1.UseVisualStyleBackColor = True
        '
        'lblAction
        '
        Me.lblAction.AutoSize = True
        Me.lblAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAction.Location = New System.Drawing.Point(353, 18)
        Me.lblAction.Name = "lblAction"
        Me.lblAction.Size = New System.Drawing.Size(43, 13)
        Me.lblAction.TabIndex = 3
        Me.lblAction.Text = "Aktion"
        '
        'lblMinutes
        '
        Me.lblMinutes.AutoSize = True
        Me.lblMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinutes.Location = New System.Drawing.Point(291, 18)
        Me.lblMinutes.Name = "lblMinutes"
        Me.lblMinutes.Size = New System.Drawing.Size(45, 13)
        Me.lblMinutes.TabIndex = 2
        Me.lblMinutes.Text = "Minute"
        '
        'lblHours
        '
        Me.lblHours.AutoSize = True
        Me.lblHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHours.Location = New System.Drawing.Point(184, 18)
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Size = New System.Drawing.Size(47, 13)
        Me.lblHours.TabIndex = 1
        Me.lblHours.Text = "Stunde"
        '
        'lblDay
        '
        Me.lblDay.AutoSize = True
        Me.lblDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay.Location = New System.Drawing.Point(31, 18)
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Size = New System.Drawing.Size(29, 13)
        Me.lblDay.TabIndex = 0
        Me.lblDay.Text = "Tag"
        '
        'uctlTimeTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "uctlTimeTable"
        Me.Size = New System.Drawing.Size(654, 594)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.nudActionIndex15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActionIndex1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
