Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel149.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel149.Controls.Add(Me.Panel41)
        Me.Panel149.Controls.Add(Me.Panel33)
        Me.Panel149.Controls.Add(Me.Panel235)
        Me.Panel149.Controls.Add(Me.Panel236)
        Me.Panel149.Controls.Add(Me.Panel237)
        Me.Panel149.Controls.Add(Me.Panel238)
        Me.Panel149.Controls.Add(Me.Panel204)
        Me.Panel149.Controls.Add(Me.Panel205)
        Me.Panel149.Controls.Add(Me.Panel216)
        Me.Panel149.Controls.Add(Me.Panel217)
        Me.Panel149.Controls.Add(Me.Label22)
        Me.Panel149.Controls.Add(Me.Panel218)
        Me.Panel149.Controls.Add(Me.Panel219)
        Me.Panel149.Controls.Add(Me.Panel233)
        Me.Panel149.Controls.Add(Me.Panel226)
        Me.Panel149.Controls.Add(Me.Panel220)
        Me.Panel149.Controls.Add(Me.Panel225)
        Me.Panel149.Controls.Add(Me.Panel221)
        Me.Panel149.Controls.Add(Me.Panel222)
        Me.Panel149.Controls.Add(Me.Panel223)
        Me.Panel149.Controls.Add(Me.Panel224)
        Me.Panel149.Controls.Add(Me.Panel227)
        Me.Panel149.Controls.Add(Me.Panel228)
        Me.Panel149.Controls.Add(Me.Panel229)
        Me.Panel149.Controls.Add(Me.Panel230)
        Me.Panel149.Controls.Add(Me.Panel232)
        Me.Panel149.Controls.Add(Me.Panel234)
        Me.Panel149.Location = New System.Drawing.Point(3, 4)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(646, 148)
        Me.Panel149.TabIndex = 3375
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.DimGray
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.TextBox72)
        Me.Panel41.Location = New System.Drawing.Point(487, 22)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(150, 22)
        Me.Panel41.TabIndex = 3441
        '
        'TextBox72
        '
        Me.TextBox72.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox72.BackColor = System.Drawing.Color.DimGray
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox72.Location = New System.Drawing.Point(6, 3)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(136, 14)
        Me.TextBox72.TabIndex = 1
        Me.TextBox72.Text = "FLT_MASKTEMP (0x32)"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.check_36_b6_B)
        Me.Panel33.Location = New System.Drawing.Point(392, 69)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(91, 23)
        Me.Panel33.TabIndex = 3440
        '
        'check_36_b6_B
        '
        Me.check_36_b6_B.AutoSize = True
        Me.check_36_b6_B.Location = New System.Drawing.Point(37, 3)
        Me.check_36_b6_B.Name = "check_36_b6_B"
        Me.check_36_b6_B.Size = New System.Drawing.Size(15, 14)
        Me.check_36_b6_B.TabIndex = 5
        Me.check_36_b6_B.UseVisualStyleBackColor = True
        '
        'Panel235
        '
        Me.Panel235.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel235.Controls.Add(Me.check_36_b4_B)
        Me.Panel235.Location = New System.Drawing.Point(392, 117)
        Me.Panel235.Name = "Panel235"
        Me.Panel235.Size = New System.Drawing.Size(91, 23)
        Me.Panel235.TabIndex = 3439
        '
        'check_36_b4_B
        '
        Me.check_36_b4_B.AutoSize = True
        Me.check_36_b4_B.Location = New System.Drawing.Point(37, 3)
        Me.check_36_b4_B.Name = "check_36_b4_B"
        Me.check_36_b4_B.Size = New System.Drawing.Size(15, 14)
        Me.check_36_b4_B.TabIndex = 5
        Me.check_36_b4_B.UseVisualStyleBackColor = True
        '
        'Panel236
        '
        Me.Panel236.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel236.Controls.Add(Me.check_36_b7_B)
        Me.Panel236.Location = New System.Drawing.Point(392, 45)
        Me.Panel236.Name = "Panel236"
        Me.Panel236.Size = New System.Drawing.Size(91, 23)
        Me.Panel236.TabIndex = 3437
        '
        'check_36_b7_B
        '
        Me.check_36_b7_B.AutoSize = True
        Me.check_36_b7_B.Location = New System.Drawing.Point(37, 3)
        Me.check_36_b7_B.Name = "check_36_b7_B"
        Me.check_36_b7_B.Size = New System.Drawing.Size(15, 14)
        Me.check_36_b7_B.TabIndex = 5
        Me.check_36_b7_B.UseVisualStyleBackColor = True
        '
        'Panel237
        '
        Me.Panel237.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel237.Controls.Add(Me.check_36_b5_B)
        Me.Panel237.Location = New System.Drawing.Point(392, 93)
        Me.Panel237.Name = "Panel237"
        Me.Panel237.Size = New System.Drawing.Size(91, 23)
        Me.Panel237.TabIndex = 3438
        '
        'check_36_b5_B
        '
        Me.check_36_b5_B.AutoSize = True
        Me.check_36_b5_B.Location = New System.Drawing.Point(37, 3)
        Me.check_36_b5_B.Name = "check_36_b5_B"
        Me.check_36_b5_B.Size = New System.Drawing.Size(15, 14)
        Me.check_36_b5_B.TabIndex = 5
        Me.check_36_b5_B.UseVisualStyleBackColor = True
        '
        'Panel238
        '
        Me.Panel238.BackColor = System.Drawing.Color.DimGray
        Me.Panel238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel238.Controls.Add(Me.TextBox84)
        Me.Panel238.Location = New System.Drawing.Point(392, 21)
        Me.Panel238.Name = "Panel238"
        Me.Panel238.Size = New System.Drawing.Size(91, 22)
        Me.Panel238.TabIndex = 3436
        '
        'TextBox84
        '
        Me.TextBox84.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox84.BackColor = System.Drawing.Color.DimGray
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox84.Location = New System.Drawing.Point(0, 2)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(86, 14)
        Me.TextBox84.TabIndex = 1
        Me.TextBox84.Text = "BUCK4 (0x36)"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel204
        '
        Me.Panel204.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel204.Controls.Add(Me.TextBox62)
        Me.Panel204.Location = New System.Drawing.Point(3, 117)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(109, 23)
        Me.Panel204.TabIndex = 3435
        '
        'TextBox62
        '
        Me.TextBox62.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox62.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(3, 3)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(101, 14)
        Me.TextBox62.TabIndex = 3
        Me.TextBox62.Text = "UNDER VOLTAGE"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel205
        '
        Me.Panel205.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel205.Controls.Add(Me.TextBox63)
        Me.Panel205.Location = New System.Drawing.Point(3, 93)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(109, 23)
        Me.Panel205.TabIndex = 3434
        '
        'TextBox63
        '
        Me.TextBox63.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox63.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(3, 3)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(101, 14)
        Me.TextBox63.TabIndex = 3
        Me.TextBox63.Text = "OVER VOLTAGE"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel216
        '
        Me.Panel216.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel216.Controls.Add(Me.TextBox64)
        Me.Panel216.Location = New System.Drawing.Point(3, 45)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Size = New System.Drawing.Size(109, 23)
        Me.Panel216.TabIndex = 3432
        '
        'TextBox64
        '
        Me.TextBox64.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox64.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(3, 3)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(101, 14)
        Me.TextBox64.TabIndex = 4
        Me.TextBox64.Text = "POWER GOOD"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel217
        '
        Me.Panel217.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel217.Controls.Add(Me.TextBox65)
        Me.Panel217.Location = New System.Drawing.Point(3, 69)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Size = New System.Drawing.Size(109, 23)
        Me.Panel217.TabIndex = 3433
        '
        'TextBox65
        '
        Me.TextBox65.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox65.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(5, 3)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(98, 14)
        Me.TextBox65.TabIndex = 3
        Me.TextBox65.Text = "OVER CURRENT"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(2, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 16)
        Me.Label22.TabIndex = 3431
        Me.Label22.Text = "Mask:"
        '
        'Panel218
        '
        Me.Panel218.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel218.Controls.Add(Me.check_35_b6_B)
        Me.Panel218.Location = New System.Drawing.Point(299, 69)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(91, 23)
        Me.Panel218.TabIndex = 3430
        '
        'check_35_b6_B
        '
        Me.check_35_b6_B.AutoSize = True
        Me.check_35_b6_B.Location = New System.Drawing.Point(37, 3)
        Me.check_35_b6_B.Name = "check_35_b6_B"
        Me.check_35_b6_B.Size = New System.Drawing.Size(15, 14)
        Me.check_35_b6_B.TabIndex = 5
        Me.check_35_b6_B.UseVisualStyleBackColor = True
        '
        'Panel219
        '
        Me.Panel219.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel219.Controls.Add(Me.check_34_b6_B)
        Me.Panel219.Location = New System.Drawing.Point(206, 69)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(91, 23)
        Me.Panel219.TabIndex = 3429
        '
        'check_34_b6_B
        '
        Me.check_34_b6_B.AutoSize = True
        Me.check_34_b6_B.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b6_B.Name = "check_34_b6_B"
        Me.check_34_b6_B.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b6_B.TabIndex = 5
        Me.check_34_b6_B.UseVisualStyleBackColor = True
        '
        'Panel233
        '
        Me.Panel233.BackColor = System.Drawing.Color.DimGray
        Me.Panel233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel233.Controls.Add(Me.TextBox77)
        Me.Panel233.Location = New System.Drawing.Point(299, 21)
        Me.Panel233.Name = "Panel233"
        Me.Panel233.Size = New System.Drawing.Size(91, 22)
        Me.Panel233.TabIndex = 2796
        '
        'TextBox77
        '
        Me.TextBox77.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox77.BackColor = System.Drawing.Color.DimGray
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox77.Location = New System.Drawing.Point(0, 2)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(86, 14)
        Me.TextBox77.TabIndex = 1
        Me.TextBox77.Text = "BUCK3 (0x35)"
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel226
        '
        Me.Panel226.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel226.Controls.Add(Me.check_35_b5_B)
        Me.Panel226.Location = New System.Drawing.Point(299, 93)
        Me.Panel226.Name = "Panel226"
        Me.Panel226.Size = New System.Drawing.Size(91, 23)
        Me.Panel226.TabIndex = 3408
        '
        'check_35_b5_B
        '
        Me.check_35_b5_B.AutoSize = True
        Me.check_35_b5_B.Location = New System.Drawing.Point(37, 3)
        Me.check_35_b5_B.Name = "check_35_b5_B"
        Me.check_35_b5_B.Size = New System.Drawing.Size(15, 14)
        Me.check_35_b5_B.TabIndex = 5
        Me.check_35_b5_B.UseVisualStyleBackColor = True
        '
        'Panel220
        '
        Me.Panel220.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel220.Controls.Add(Me.check_33_b6_B)
        Me.Panel220.Location = New System.Drawing.Point(114, 69)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Size = New System.Drawing.Size(90, 23)
        Me.Panel220.TabIndex = 3428
        '
        'check_33_b6_B
        '
        Me.check_33_b6_B.AutoSize = True
        Me.check_33_b6_B.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b6_B.Name = "check_33_b6_B"
        Me.check_33_b6_B.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b6_B.TabIndex = 5
        Me.check_33_b6_B.UseVisualStyleBackColor = True
        '
        'Panel225
        '
        Me.Panel225.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel225.Controls.Add(Me.check_35_b7_B)
        Me.Panel225.Location = New System.Drawing.Point(299, 45)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(91, 23)
        Me.Panel225.TabIndex = 3407
        '
        'check_35_b7_B
        '
        Me.check_35_b7_B.AutoSize = True
        Me.check_35_b7_B.Location = New System.Drawing.Point(37, 3)
        Me.check_35_b7_B.Name = "check_35_b7_B"
        Me.check_35_b7_B.Size = New System.Drawing.Size(15, 14)
        Me.check_35_b7_B.TabIndex = 5
        Me.check_35_b7_B.UseVisualStyleBackColor = True
        '
        'Panel221
        '
        Me.Panel221.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel221.Controls.Add(Me.check_32_b1_B)
        Me.Panel221.Controls.Add(Me.check_32_b2_B)
        Me.Panel221.Controls.Add(Me.check_32_b7_B)
        Me.Panel221.Location = New System.Drawing.Point(487, 43)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Size = New System.Drawing.Size(150, 73)
        Me.Panel221.TabIndex = 3421
        '
        'check_32_b1_B
        '
        Me.check_32_b1_B.AutoSize = True
        Me.check_32_b1_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b1_B.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b1_B.Location = New System.Drawing.Point(5, 50)
        Me.check_32_b1_B.Name = "check_32_b1_B"
        Me.check_32_b1_B.Size = New System.Drawing.Size(118, 19)
        Me.check_32_b1_B.TabIndex = 2354
        Me.check_32_b1_B.Text = "FLT_MASKTSDR"
        Me.check_32_b1_B.UseVisualStyleBackColor = True
        '
        'check_32_b2_B
        '
        Me.check_32_b2_B.AutoSize = True
        Me.check_32_b2_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b2_B.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b2_B.Location = New System.Drawing.Point(5, 27)
        Me.check_32_b2_B.Name = "check_32_b2_B"
        Me.check_32_b2_B.Size = New System.Drawing.Size(103, 19)
        Me.check_32_b2_B.TabIndex = 2353
        Me.check_32_b2_B.Text = "FLT_MASKHD"
        Me.check_32_b2_B.UseVisualStyleBackColor = True
        '
        'check_32_b7_B
        '
        Me.check_32_b7_B.AutoSize = True
        Me.check_32_b7_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b7_B.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b7_B.Location = New System.Drawing.Point(5, 4)
        Me.check_32_b7_B.Name = "check_32_b7_B"
        Me.check_32_b7_B.Size = New System.Drawing.Size(117, 19)
        Me.check_32_b7_B.TabIndex = 2349
        Me.check_32_b7_B.Text = "FLT_MASKUVLO"
        Me.check_32_b7_B.UseVisualStyleBackColor = True
        '
        'Panel222
        '
        Me.Panel222.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel222.Controls.Add(Me.check_35_b4_B)
        Me.Panel222.Location = New System.Drawing.Point(299, 117)
        Me.Panel222.Name = "Panel222"
        Me.Panel222.Size = New System.Drawing.Size(91, 23)
        Me.Panel222.TabIndex = 3412
        '
        'check_35_b4_B
        '
        Me.check_35_b4_B.AutoSize = True
        Me.check_35_b4_B.Location = New System.Drawing.Point(37, 3)
        Me.check_35_b4_B.Name = "check_35_b4_B"
        Me.check_35_b4_B.Size = New System.Drawing.Size(15, 14)
        Me.check_35_b4_B.TabIndex = 5
        Me.check_35_b4_B.UseVisualStyleBackColor = True
        '
        'Panel223
        '
        Me.Panel223.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel223.Controls.Add(Me.check_34_b4_B)
        Me.Panel223.Location = New System.Drawing.Point(206, 117)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(91, 23)
        Me.Panel223.TabIndex = 3411
        '
        'check_34_b4_B
        '
        Me.check_34_b4_B.AutoSize = True
        Me.check_34_b4_B.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b4_B.Name = "check_34_b4_B"
        Me.check_34_b4_B.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b4_B.TabIndex = 5
        Me.check_34_b4_B.UseVisualStyleBackColor = True
        '
        'Panel224
        '
        Me.Panel224.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel224.Controls.Add(Me.check_33_b4_B)
        Me.Panel224.Location = New System.Drawing.Point(114, 117)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(90, 23)
        Me.Panel224.TabIndex = 3409
        '
        'check_33_b4_B
        '
        Me.check_33_b4_B.AutoSize = True
        Me.check_33_b4_B.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b4_B.Name = "check_33_b4_B"
        Me.check_33_b4_B.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b4_B.TabIndex = 5
        Me.check_33_b4_B.UseVisualStyleBackColor = True
        '
        'Panel227
        '
        Me.Panel227.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel227.Controls.Add(Me.check_34_b7_B)
        Me.Panel227.Location = New System.Drawing.Point(206, 45)
        Me.Panel227.Name = "Panel227"
        Me.Panel227.Size = New System.Drawing.Size(91, 23)
        Me.Panel227.TabIndex = 3405
        '
        'check_34_b7_B
        '
        Me.check_34_b7_B.AutoSize = True
        Me.check_34_b7_B.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b7_B.Name = "check_34_b7_B"
        Me.check_34_b7_B.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b7_B.TabIndex = 5
        Me.check_34_b7_B.UseVisualStyleBackColor = True
        '
        'Panel228
        '
        Me.Panel228.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel228.Controls.Add(Me.check_34_b5_B)
        Me.Panel228.Location = New System.Drawing.Point(206, 93)
        Me.Panel228.Name = "Panel228"
        Me.Panel228.Size = New System.Drawing.Size(91, 23)
        Me.Panel228.TabIndex = 3406
        '
        'check_34_b5_B
        '
        Me.check_34_b5_B.AutoSize = True
        Me.check_34_b5_B.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b5_B.Name = "check_34_b5_B"
        Me.check_34_b5_B.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b5_B.TabIndex = 5
        Me.check_34_b5_B.UseVisualStyleBackColor = True
        '
        'Panel229
        '
        Me.Panel229.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel229.Controls.Add(Me.check_33_b7_B)
        Me.Panel229.Location = New System.Drawing.Point(114, 45)
        Me.Panel229.Name = "Panel229"
        Me.Panel229.Size = New System.Drawing.Size(90, 23)
        Me.Panel229.TabIndex = 3401
        '
        'check_33_b7_B
        '
        Me.check_33_b7_B.AutoSize = True
        Me.check_33_b7_B.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b7_B.Name = "check_33_b7_B"
        Me.check_33_b7_B.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b7_B.TabIndex = 5
        Me.check_33_b7_B.UseVisualStyleBackColor = True
        '
        'Panel230
        '
        Me.Panel230.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel230.Controls.Add(Me.check_33_b5_B)
        Me.Panel230.Location = New System.Drawing.Point(114, 93)
        Me.Panel230.Name = "Panel230"
        Me.Panel230.Size = New System.Drawing.Size(90, 23)
        Me.Panel230.TabIndex = 3403
        '
        'check_33_b5_B
        '
        Me.check_33_b5_B.AutoSize = True
        Me.check_33_b5_B.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b5_B.Name = "check_33_b5_B"
        Me.check_33_b5_B.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b5_B.TabIndex = 5
        Me.check_33_b5_B.UseVisualStyleBackColor = True
        '
        'Panel232
        '
        Me.Panel232.BackColor = System.Drawing.Color.DimGray
        Me.Panel232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel232.Controls.Add(Me.TextBox76)
        Me.Panel232.Location = New System.Drawing.Point(206, 21)
        Me.Panel232.Name = "Panel232"
        Me.Panel232.Size = New System.Drawing.Size(91, 22)
        Me.Panel232.TabIndex = 2796
        '
        'TextBox76
        '
        Me.TextBox76.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox76.BackColor = System.Drawing.Color.DimGray
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox76.Location = New System.Drawing.Point(0, 2)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(86, 14)
        Me.TextBox76.TabIndex = 1
        Me.TextBox76.Text = "BUCK2 (0x34)"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel234
        '
        Me.Panel234.BackColor = System.Drawing.Color.DimGray
        Me.Panel234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel234.Controls.Add(Me.TextBox83)
        Me.Panel234.Location = New System.Drawing.Point(113, 21)
        Me.Panel234.Name = "Panel234"
        Me.Panel234.Size = New System.Drawing.Size(91, 22)
        Me.Panel234.TabIndex = 2795
        '
        'TextBox83
        '
        Me.TextBox83.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox83.BackColor = System.Drawing.Color.DimGray
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox83.Location = New System.Drawing.Point(0, 2)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(86, 14)
        Me.TextBox83.TabIndex = 1
        Me.TextBox83.Text = "BUCK1 (0x33)"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_mask_C_E
        '
        Me.Panel_mask_C_E.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_mask_C_E.Controls.Add(Me.Panel241)
        Me.Panel_mask_C_E.Controls.Add(Me.Panel249)
        Me.Panel_mask_C_E.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_mask_C_E.Location = New System.Drawing.Point(3, 4)
        Me.Panel_mask_C_E.Name = "Panel_mask_C_E"
        Me.Panel_mask_C_E.Size = New System.Drawing.Size(759, 279)
        Me.Panel_mask_C_E.TabIndex = 2823
        '
        'Panel241
        '
        Me.Panel241.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel241.Controls.Add(Me.Panel244)
        Me.Panel241.Controls.Add(Me.Label24)
        Me.Panel241.Controls.Add(Me.cbox_38_b3_C_E)
        Me.Panel241.Controls.Add(Me.Panel247)
        Me.Panel241.Controls.Add(Me.cbox_37_b3_C_E)
        Me.Panel241.Controls.Add(Me.Panel248)
        Me.Panel241.Location = New System.Drawing.Point(3, 156)
        Me.Panel241.Name = "Panel241"
        Me.Panel241.Size = New System.Drawing.Size(345, 81)
        Me.Panel241.TabIndex = 3364
        '
        'Panel244
        '
        Me.Panel244.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel244.Controls.Add(Me.TextBox87)
        Me.Panel244.Location = New System.Drawing.Point(3, 44)
        Me.Panel244.Name = "Panel244"
        Me.Panel244.Size = New System.Drawing.Size(109, 23)
        Me.Panel244.TabIndex = 3434
        '
        'TextBox87
        '
        Me.TextBox87.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox87.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(3, 3)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(101, 14)
        Me.TextBox87.TabIndex = 4
        Me.TextBox87.Text = "OVER CURRENT"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(5, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 16)
        Me.Label24.TabIndex = 2227
        Me.Label24.Text = "Protection:"
        '
        'cbox_38_b3_C_E
        '
        Me.cbox_38_b3_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_38_b3_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_38_b3_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_38_b3_C_E.FormattingEnabled = True
        Me.cbox_38_b3_C_E.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_38_b3_C_E.Location = New System.Drawing.Point(223, 44)
        Me.cbox_38_b3_C_E.Name = "cbox_38_b3_C_E"
        Me.cbox_38_b3_C_E.Size = New System.Drawing.Size(106, 23)
        Me.cbox_38_b3_C_E.TabIndex = 3371
        '
        'Panel247
        '
        Me.Panel247.BackColor = System.Drawing.Color.DimGray
        Me.Panel247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel247.Controls.Add(Me.TextBox94)
        Me.Panel247.Location = New System.Drawing.Point(223, 20)
        Me.Panel247.Name = "Panel247"
        Me.Panel247.Size = New System.Drawing.Size(106, 22)
        Me.Panel247.TabIndex = 2796
        '
        'TextBox94
        '
        Me.TextBox94.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox94.BackColor = System.Drawing.Color.DimGray
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox94.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox94.Location = New System.Drawing.Point(0, 2)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(101, 14)
        Me.TextBox94.TabIndex = 1
        Me.TextBox94.Text = "BUCK2 (0x38)"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_37_b3_C_E
        '
        Me.cbox_37_b3_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_37_b3_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_37_b3_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_37_b3_C_E.FormattingEnabled = True
        Me.cbox_37_b3_C_E.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_37_b3_C_E.Location = New System.Drawing.Point(114, 44)
        Me.cbox_37_b3_C_E.Name = "cbox_37_b3_C_E"
        Me.cbox_37_b3_C_E.Size = New System.Drawing.Size(106, 23)
        Me.cbox_37_b3_C_E.TabIndex = 3369
        '
        'Panel248
        '
        Me.Panel248.BackColor = System.Drawing.Color.DimGray
        Me.Panel248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel248.Controls.Add(Me.TextBox98)
        Me.Panel248.Location = New System.Drawing.Point(114, 20)
        Me.Panel248.Name = "Panel248"
        Me.Panel248.Size = New System.Drawing.Size(106, 22)
        Me.Panel248.TabIndex = 2795
        '
        'TextBox98
        '
        Me.TextBox98.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox98.BackColor = System.Drawing.Color.DimGray
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox98.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox98.Location = New System.Drawing.Point(0, 2)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(101, 14)
        Me.TextBox98.TabIndex = 1
        Me.TextBox98.Text = "BUCK1 (0x37)"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel249
        '
        Me.Panel249.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel249.Controls.Add(Me.Panel40)
        Me.Panel249.Controls.Add(Me.Panel250)
        Me.Panel249.Controls.Add(Me.Panel251)
        Me.Panel249.Controls.Add(Me.Panel252)
        Me.Panel249.Controls.Add(Me.Panel253)
        Me.Panel249.Controls.Add(Me.Label25)
        Me.Panel249.Controls.Add(Me.Panel254)
        Me.Panel249.Controls.Add(Me.Panel256)
        Me.Panel249.Controls.Add(Me.Panel257)
        Me.Panel249.Controls.Add(Me.Panel258)
        Me.Panel249.Controls.Add(Me.Panel260)
        Me.Panel249.Controls.Add(Me.Panel261)
        Me.Panel249.Controls.Add(Me.Panel262)
        Me.Panel249.Controls.Add(Me.Panel265)
        Me.Panel249.Controls.Add(Me.Panel266)
        Me.Panel249.Controls.Add(Me.Panel269)
        Me.Panel249.Controls.Add(Me.Panel270)
        Me.Panel249.Location = New System.Drawing.Point(3, 4)
        Me.Panel249.Name = "Panel249"
        Me.Panel249.Size = New System.Drawing.Size(458, 148)
        Me.Panel249.TabIndex = 3375
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.DimGray
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.TextBox13)
        Me.Panel40.Location = New System.Drawing.Point(300, 21)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(150, 22)
        Me.Panel40.TabIndex = 3436
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox13.BackColor = System.Drawing.Color.DimGray
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox13.Location = New System.Drawing.Point(6, 3)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(136, 14)
        Me.TextBox13.TabIndex = 1
        Me.TextBox13.Text = "FLT_MASKTEMP (0x32)"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel250
        '
        Me.Panel250.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel250.Controls.Add(Me.TextBox117)
        Me.Panel250.Location = New System.Drawing.Point(3, 117)
        Me.Panel250.Name = "Panel250"
        Me.Panel250.Size = New System.Drawing.Size(109, 23)
        Me.Panel250.TabIndex = 3435
        '
        'TextBox117
        '
        Me.TextBox117.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox117.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(3, 3)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(101, 14)
        Me.TextBox117.TabIndex = 3
        Me.TextBox117.Text = "UNDER VOLTAGE"
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel251
        '
        Me.Panel251.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel251.Controls.Add(Me.TextBox118)
        Me.Panel251.Location = New System.Drawing.Point(3, 93)
        Me.Panel251.Name = "Panel251"
        Me.Panel251.Size = New System.Drawing.Size(109, 23)
        Me.Panel251.TabIndex = 3434
        '
        'TextBox118
        '
        Me.TextBox118.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox118.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(3, 3)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(101, 14)
        Me.TextBox118.TabIndex = 3
        Me.TextBox118.Text = "OVER VOLTAGE"
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel252
        '
        Me.Panel252.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel252.Controls.Add(Me.TextBox119)
        Me.Panel252.Location = New System.Drawing.Point(3, 45)
        Me.Panel252.Name = "Panel252"
        Me.Panel252.Size = New System.Drawing.Size(109, 23)
        Me.Panel252.TabIndex = 3432
        '
        'TextBox119
        '
        Me.TextBox119.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox119.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox119.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(3, 3)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(101, 14)
        Me.TextBox119.TabIndex = 4
        Me.TextBox119.Text = "POWER GOOD"
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel253
        '
        Me.Panel253.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel253.Controls.Add(Me.TextBox120)
        Me.Panel253.Location = New System.Drawing.Point(3, 69)
        Me.Panel253.Name = "Panel253"
        Me.Panel253.Size = New System.Drawing.Size(109, 23)
        Me.Panel253.TabIndex = 3433
        '
        'TextBox120
        '
        Me.TextBox120.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox120.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(5, 3)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(98, 14)
        Me.TextBox120.TabIndex = 3
        Me.TextBox120.Text = "OVER CURRENT"
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(2, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 16)
        Me.Label25.TabIndex = 3431
        Me.Label25.Text = "Mask:"
        '
        'Panel254
        '
        Me.Panel254.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel254.Controls.Add(Me.check_34_b6_C_E)
        Me.Panel254.Location = New System.Drawing.Point(206, 69)
        Me.Panel254.Name = "Panel254"
        Me.Panel254.Size = New System.Drawing.Size(91, 23)
        Me.Panel254.TabIndex = 3430
        '
        'check_34_b6_C_E
        '
        Me.check_34_b6_C_E.AutoSize = True
        Me.check_34_b6_C_E.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b6_C_E.Name = "check_34_b6_C_E"
        Me.check_34_b6_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b6_C_E.TabIndex = 5
        Me.check_34_b6_C_E.UseVisualStyleBackColor = True
        '
        'Panel256
        '
        Me.Panel256.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel256.Controls.Add(Me.check_33_b6_C_E)
        Me.Panel256.Location = New System.Drawing.Point(114, 69)
        Me.Panel256.Name = "Panel256"
        Me.Panel256.Size = New System.Drawing.Size(90, 23)
        Me.Panel256.TabIndex = 3428
        '
        'check_33_b6_C_E
        '
        Me.check_33_b6_C_E.AutoSize = True
        Me.check_33_b6_C_E.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b6_C_E.Name = "check_33_b6_C_E"
        Me.check_33_b6_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b6_C_E.TabIndex = 5
        Me.check_33_b6_C_E.UseVisualStyleBackColor = True
        '
        'Panel257
        '
        Me.Panel257.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel257.Controls.Add(Me.check_32_b1_C_E)
        Me.Panel257.Controls.Add(Me.check_32_b2_C_E)
        Me.Panel257.Controls.Add(Me.check_32_b7_C_E)
        Me.Panel257.Location = New System.Drawing.Point(300, 43)
        Me.Panel257.Name = "Panel257"
        Me.Panel257.Size = New System.Drawing.Size(150, 73)
        Me.Panel257.TabIndex = 3421
        '
        'check_32_b1_C_E
        '
        Me.check_32_b1_C_E.AutoSize = True
        Me.check_32_b1_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b1_C_E.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b1_C_E.Location = New System.Drawing.Point(5, 49)
        Me.check_32_b1_C_E.Name = "check_32_b1_C_E"
        Me.check_32_b1_C_E.Size = New System.Drawing.Size(118, 19)
        Me.check_32_b1_C_E.TabIndex = 2354
        Me.check_32_b1_C_E.Text = "FLT_MASKTSDR"
        Me.check_32_b1_C_E.UseVisualStyleBackColor = True
        '
        'check_32_b2_C_E
        '
        Me.check_32_b2_C_E.AutoSize = True
        Me.check_32_b2_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b2_C_E.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b2_C_E.Location = New System.Drawing.Point(5, 27)
        Me.check_32_b2_C_E.Name = "check_32_b2_C_E"
        Me.check_32_b2_C_E.Size = New System.Drawing.Size(103, 19)
        Me.check_32_b2_C_E.TabIndex = 2353
        Me.check_32_b2_C_E.Text = "FLT_MASKHD"
        Me.check_32_b2_C_E.UseVisualStyleBackColor = True
        '
        'check_32_b7_C_E
        '
        Me.check_32_b7_C_E.AutoSize = True
        Me.check_32_b7_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b7_C_E.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b7_C_E.Location = New System.Drawing.Point(5, 4)
        Me.check_32_b7_C_E.Name = "check_32_b7_C_E"
        Me.check_32_b7_C_E.Size = New System.Drawing.Size(117, 19)
        Me.check_32_b7_C_E.TabIndex = 2349
        Me.check_32_b7_C_E.Text = "FLT_MASKUVLO"
        Me.check_32_b7_C_E.UseVisualStyleBackColor = True
        '
        'Panel258
        '
        Me.Panel258.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel258.Controls.Add(Me.check_34_b4_C_E)
        Me.Panel258.Location = New System.Drawing.Point(206, 117)
        Me.Panel258.Name = "Panel258"
        Me.Panel258.Size = New System.Drawing.Size(91, 23)
        Me.Panel258.TabIndex = 3412
        '
        'check_34_b4_C_E
        '
        Me.check_34_b4_C_E.AutoSize = True
        Me.check_34_b4_C_E.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b4_C_E.Name = "check_34_b4_C_E"
        Me.check_34_b4_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b4_C_E.TabIndex = 5
        Me.check_34_b4_C_E.UseVisualStyleBackColor = True
        '
        'Panel260
        '
        Me.Panel260.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel260.Controls.Add(Me.check_33_b4_C_E)
        Me.Panel260.Location = New System.Drawing.Point(114, 117)
        Me.Panel260.Name = "Panel260"
        Me.Panel260.Size = New System.Drawing.Size(90, 23)
        Me.Panel260.TabIndex = 3409
        '
        'check_33_b4_C_E
        '
        Me.check_33_b4_C_E.AutoSize = True
        Me.check_33_b4_C_E.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b4_C_E.Name = "check_33_b4_C_E"
        Me.check_33_b4_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b4_C_E.TabIndex = 5
        Me.check_33_b4_C_E.UseVisualStyleBackColor = True
        '
        'Panel261
        '
        Me.Panel261.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel261.Controls.Add(Me.check_34_b7_C_E)
        Me.Panel261.Location = New System.Drawing.Point(206, 45)
        Me.Panel261.Name = "Panel261"
        Me.Panel261.Size = New System.Drawing.Size(91, 23)
        Me.Panel261.TabIndex = 3407
        '
        'check_34_b7_C_E
        '
        Me.check_34_b7_C_E.AutoSize = True
        Me.check_34_b7_C_E.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b7_C_E.Name = "check_34_b7_C_E"
        Me.check_34_b7_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b7_C_E.TabIndex = 5
        Me.check_34_b7_C_E.UseVisualStyleBackColor = True
        '
        'Panel262
        '
        Me.Panel262.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel262.Controls.Add(Me.check_34_b5_C_E)
        Me.Panel262.Location = New System.Drawing.Point(206, 93)
        Me.Panel262.Name = "Panel262"
        Me.Panel262.Size = New System.Drawing.Size(91, 23)
        Me.Panel262.TabIndex = 3408
        '
        'check_34_b5_C_E
        '
        Me.check_34_b5_C_E.AutoSize = True
        Me.check_34_b5_C_E.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b5_C_E.Name = "check_34_b5_C_E"
        Me.check_34_b5_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b5_C_E.TabIndex = 5
        Me.check_34_b5_C_E.UseVisualStyleBackColor = True
        '
        'Panel265
        '
        Me.Panel265.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel265.Controls.Add(Me.check_33_b7_C_E)
        Me.Panel265.Location = New System.Drawing.Point(114, 45)
        Me.Panel265.Name = "Panel265"
        Me.Panel265.Size = New System.Drawing.Size(90, 23)
        Me.Panel265.TabIndex = 3401
        '
        'check_33_b7_C_E
        '
        Me.check_33_b7_C_E.AutoSize = True
        Me.check_33_b7_C_E.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b7_C_E.Name = "check_33_b7_C_E"
        Me.check_33_b7_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b7_C_E.TabIndex = 5
        Me.check_33_b7_C_E.UseVisualStyleBackColor = True
        '
        'Panel266
        '
        Me.Panel266.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel266.Controls.Add(Me.check_33_b5_C_E)
        Me.Panel266.Location = New System.Drawing.Point(114, 93)
        Me.Panel266.Name = "Panel266"
        Me.Panel266.Size = New System.Drawing.Size(90, 23)
        Me.Panel266.TabIndex = 3403
        '
        'check_33_b5_C_E
        '
        Me.check_33_b5_C_E.AutoSize = True
        Me.check_33_b5_C_E.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b5_C_E.Name = "check_33_b5_C_E"
        Me.check_33_b5_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b5_C_E.TabIndex = 5
        Me.check_33_b5_C_E.UseVisualStyleBackColor = True
        '
        'Panel269
        '
        Me.Panel269.BackColor = System.Drawing.Color.DimGray
        Me.Panel269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel269.Controls.Add(Me.TextBox123)
        Me.Panel269.Location = New System.Drawing.Point(206, 21)
        Me.Panel269.Name = "Panel269"
        Me.Panel269.Size = New System.Drawing.Size(91, 22)
        Me.Panel269.TabIndex = 2796
        '
        'TextBox123
        '
        Me.TextBox123.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox123.BackColor = System.Drawing.Color.DimGray
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox123.Location = New System.Drawing.Point(0, 2)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(86, 14)
        Me.TextBox123.TabIndex = 1
        Me.TextBox123.Text = "BUCK2 (0x34)"
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel270
        '
        Me.Panel270.BackColor = System.Drawing.Color.DimGray
        Me.Panel270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel270.Controls.Add(Me.TextBox124)
        Me.Panel270.Location = New System.Drawing.Point(113, 21)
        Me.Panel270.Name = "Panel270"
        Me.Panel270.Size = New System.Drawing.Size(91, 22)
        Me.Panel270.TabIndex = 2795
        '
        'TextBox124
        '
        Me.TextBox124.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox124.BackColor = System.Drawing.Color.DimGray
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox124.Location = New System.Drawing.Point(0, 2)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(86, 14)
        Me.TextBox124.TabIndex = 1
        Me.TextBox124.Text = "BUCK1 (0x33)"
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_mask_D
        '
        Me.Panel_mask_D.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_mask_D.Controls.Add(Me.Panel246)
        Me.Panel_mask_D.Controls.Add(Me.Panel272)
        Me.Panel_mask_D.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_mask_D.Location = New System.Drawing.Point(3, 4)
        Me.Panel_mask_D.Name = "Panel_mask_D"
        Me.Panel_mask_D.Size = New System.Drawing.Size(759, 279)
        Me.Panel_mask_D.TabIndex = 2824
        '
        'Panel246
        '
        Me.Panel246.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel246.Controls.Add(Me.Panel263)
        Me.Panel246.Controls.Add(Me.Label28)
        Me.Panel246.Controls.Add(Me.cbox_37_b3_D)
        Me.Panel246.Controls.Add(Me.Panel271)
        Me.Panel246.Location = New System.Drawing.Point(3, 156)
        Me.Panel246.Name = "Panel246"
        Me.Panel246.Size = New System.Drawing.Size(238, 81)
        Me.Panel246.TabIndex = 3364
        '
        'Panel263
        '
        Me.Panel263.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel263.Controls.Add(Me.TextBox122)
        Me.Panel263.Location = New System.Drawing.Point(3, 44)
        Me.Panel263.Name = "Panel263"
        Me.Panel263.Size = New System.Drawing.Size(109, 23)
        Me.Panel263.TabIndex = 3434
        '
        'TextBox122
        '
        Me.TextBox122.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox122.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(3, 3)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(101, 14)
        Me.TextBox122.TabIndex = 4
        Me.TextBox122.Text = "OVER CURRENT"
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
