Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.cbox_70_b5_0_A.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_70_b5_0_A.Location = New System.Drawing.Point(276, 291)
        Me.cbox_70_b5_0_A.Name = "cbox_70_b5_0_A"
        Me.cbox_70_b5_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_70_b5_0_A.TabIndex = 3491
        '
        'Panel165
        '
        Me.Panel165.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel165.Controls.Add(Me.TextBox24)
        Me.Panel165.Location = New System.Drawing.Point(2, 51)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(110, 23)
        Me.Panel165.TabIndex = 3526
        '
        'TextBox24
        '
        Me.TextBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(0, 3)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(108, 14)
        Me.TextBox24.TabIndex = 3
        Me.TextBox24.Text = "DVSPIN_CTRL"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel166
        '
        Me.Panel166.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel166.Controls.Add(Me.TextBox25)
        Me.Panel166.Location = New System.Drawing.Point(2, 147)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(110, 23)
        Me.Panel166.TabIndex = 3525
        '
        'TextBox25
        '
        Me.TextBox25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(0, 3)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(108, 14)
        Me.TextBox25.TabIndex = 3
        Me.TextBox25.Text = "DVS"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_8B_b5_0_A
        '
        Me.cbox_8B_b5_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_8B_b5_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_8B_b5_0_A.FormattingEnabled = True
        Me.cbox_8B_b5_0_A.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_8B_b5_0_A.Location = New System.Drawing.Point(438, 315)
        Me.cbox_8B_b5_0_A.Name = "cbox_8B_b5_0_A"
        Me.cbox_8B_b5_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_8B_b5_0_A.TabIndex = 3479
        '
        'Panel167
        '
        Me.Panel167.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel167.Controls.Add(Me.TextBox34)
        Me.Panel167.Location = New System.Drawing.Point(2, 123)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(110, 23)
        Me.Panel167.TabIndex = 3524
        '
        'TextBox34
        '
        Me.TextBox34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox34.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(0, 3)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(108, 14)
        Me.TextBox34.TabIndex = 3
        Me.TextBox34.Text = "DVSMODE"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel168
        '
        Me.Panel168.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel168.Controls.Add(Me.TextBox26)
        Me.Panel168.Location = New System.Drawing.Point(2, 171)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(110, 23)
        Me.Panel168.TabIndex = 3522
        '
        'TextBox26
        '
        Me.TextBox26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox26.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(0, 3)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(108, 14)
        Me.TextBox26.TabIndex = 3
        Me.TextBox26.Text = "DVS_UP"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_8A_b5_0_A
        '
        Me.cbox_8A_b5_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_8A_b5_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_8A_b5_0_A.FormattingEnabled = True
        Me.cbox_8A_b5_0_A.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_8A_b5_0_A.Location = New System.Drawing.Point(438, 291)
        Me.cbox_8A_b5_0_A.Name = "cbox_8A_b5_0_A"
        Me.cbox_8A_b5_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_8A_b5_0_A.TabIndex = 3476
        '
        'Panel169
        '
        Me.Panel169.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel169.Controls.Add(Me.TextBox27)
        Me.Panel169.Location = New System.Drawing.Point(2, 99)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(110, 23)
        Me.Panel169.TabIndex = 3521
        '
        'TextBox27
        '
        Me.TextBox27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(0, 3)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(108, 14)
        Me.TextBox27.TabIndex = 3
        Me.TextBox27.Text = "ENDVS"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_57_b5_0_A
        '
        Me.cbox_57_b5_0_A.BackColor = System.Drawing.Color.White
        Me.cbox_57_b5_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_57_b5_0_A.FormattingEnabled = True
        Me.cbox_57_b5_0_A.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_57_b5_0_A.Location = New System.Drawing.Point(114, 314)
        Me.cbox_57_b5_0_A.Name = "cbox_57_b5_0_A"
        Me.cbox_57_b5_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_57_b5_0_A.TabIndex = 3449
        '
        'Panel152
        '
        Me.Panel152.BackColor = System.Drawing.Color.DarkGray
        Me.Panel152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel152.Controls.Add(Me.TextBox47)
        Me.Panel152.Location = New System.Drawing.Point(357, 28)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(79, 20)
        Me.Panel152.TabIndex = 3519
        '
        'TextBox47
        '
        Me.TextBox47.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox47.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox47.Location = New System.Drawing.Point(3, 2)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(71, 14)
        Me.TextBox47.TabIndex = 1
        Me.TextBox47.Text = "DVS1"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.DarkGray
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.TextBox32)
        Me.Panel16.Location = New System.Drawing.Point(519, 28)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(79, 20)
        Me.Panel16.TabIndex = 3519
        '
        'TextBox32
        '
        Me.TextBox32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox32.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox32.Location = New System.Drawing.Point(3, 2)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(71, 14)
        Me.TextBox32.TabIndex = 1
        Me.TextBox32.Text = "DVS1"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_56_b5_0_A
        '
        Me.cbox_56_b5_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_56_b5_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_56_b5_0_A.FormattingEnabled = True
        Me.cbox_56_b5_0_A.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_56_b5_0_A.Location = New System.Drawing.Point(114, 290)
        Me.cbox_56_b5_0_A.Name = "cbox_56_b5_0_A"
        Me.cbox_56_b5_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_56_b5_0_A.TabIndex = 3446
        '
        'Panel153
        '
        Me.Panel153.BackColor = System.Drawing.Color.DarkGray
        Me.Panel153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel153.Controls.Add(Me.Panel154)
        Me.Panel153.Controls.Add(Me.TextBox52)
        Me.Panel153.Location = New System.Drawing.Point(276, 28)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(79, 20)
        Me.Panel153.TabIndex = 3518
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.Color.DarkGray
        Me.Panel154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel154.Controls.Add(Me.TextBox50)
        Me.Panel154.Location = New System.Drawing.Point(-1, -1)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(79, 20)
        Me.Panel154.TabIndex = 3516
        '
        'TextBox50
        '
        Me.TextBox50.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox50.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox50.Location = New System.Drawing.Point(3, 2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(71, 14)
        Me.TextBox50.TabIndex = 1
        Me.TextBox50.Text = "DVS0"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox52.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox52.Location = New System.Drawing.Point(3, 2)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(71, 14)
        Me.TextBox52.TabIndex = 1
        Me.TextBox52.Text = "DVS0"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.DarkGray
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.TextBox31)
        Me.Panel14.Location = New System.Drawing.Point(195, 28)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(79, 20)
        Me.Panel14.TabIndex = 3516
        '
        'TextBox31
        '
        Me.TextBox31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox31.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox31.Location = New System.Drawing.Point(3, 2)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(71, 14)
        Me.TextBox31.TabIndex = 1
        Me.TextBox31.Text = "DVS1"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.DimGray
        Me.Panel155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel155.Controls.Add(Me.TextBox53)
        Me.Panel155.Location = New System.Drawing.Point(276, 4)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(160, 22)
        Me.Panel155.TabIndex = 3517
        '
        'TextBox53
        '
        Me.TextBox53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox53.BackColor = System.Drawing.Color.DimGray
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox53.Location = New System.Drawing.Point(3, 2)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(152, 14)
        Me.TextBox53.TabIndex = 1
        Me.TextBox53.Text = "BUCK2"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.DarkGray
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Panel38)
        Me.Panel28.Controls.Add(Me.TextBox37)
        Me.Panel28.Location = New System.Drawing.Point(438, 28)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(79, 20)
        Me.Panel28.TabIndex = 3518
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.DarkGray
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.TextBox36)
        Me.Panel38.Location = New System.Drawing.Point(-1, -1)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(79, 20)
        Me.Panel38.TabIndex = 3516
        '
        'TextBox36
        '
        Me.TextBox36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox36.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox36.Location = New System.Drawing.Point(3, 2)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(71, 14)
        Me.TextBox36.TabIndex = 1
        Me.TextBox36.Text = "DVS0"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox37.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox37.Location = New System.Drawing.Point(3, 2)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(71, 14)
        Me.TextBox37.TabIndex = 1
        Me.TextBox37.Text = "DVS0"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkGray
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Panel10)
        Me.Panel5.Controls.Add(Me.TextBox49)
        Me.Panel5.Location = New System.Drawing.Point(114, 28)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(79, 20)
        Me.Panel5.TabIndex = 3515
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkGray
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.TextBox30)
        Me.Panel10.Location = New System.Drawing.Point(-1, -1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(79, 20)
        Me.Panel10.TabIndex = 3516
        '
        'TextBox30
        '
        Me.TextBox30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox30.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox30.Location = New System.Drawing.Point(3, 2)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(71, 14)
        Me.TextBox30.TabIndex = 1
        Me.TextBox30.Text = "DVS0"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox49.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox49.Location = New System.Drawing.Point(3, 2)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(71, 14)
        Me.TextBox49.TabIndex = 1
        Me.TextBox49.Text = "DVS0"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.DimGray
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Controls.Add(Me.TextBox46)
        Me.Panel87.Location = New System.Drawing.Point(438, 4)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(160, 22)
        Me.Panel87.TabIndex = 3517
        '
        'TextBox46
        '
        Me.TextBox46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox46.BackColor = System.Drawing.Color.DimGray
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox46.Location = New System.Drawing.Point(3, 2)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(152, 14)
        Me.TextBox46.TabIndex = 1
        Me.TextBox46.Text = "BUCK3"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TextBox29)
        Me.Panel2.Location = New System.Drawing.Point(114, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(160, 22)
        Me.Panel2.TabIndex = 3514
        '
        'TextBox29
        '
        Me.TextBox29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox29.BackColor = System.Drawing.Color.DimGray
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox29.Location = New System.Drawing.Point(3, 2)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(152, 14)
        Me.TextBox29.TabIndex = 1
        Me.TextBox29.Text = "BUCK1"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_5B_b6_A
        '
        Me.cbox_5B_b6_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_5B_b6_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_5B_b6_A.FormattingEnabled = True
        Me.cbox_5B_b6_A.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_5B_b6_A.Location = New System.Drawing.Point(276, 171)
        Me.cbox_5B_b6_A.Name = "cbox_5B_b6_A"
        Me.cbox_5B_b6_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_5B_b6_A.TabIndex = 3498
        '
        'cbox_75_b6_A
        '
        Me.cbox_75_b6_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_75_b6_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_75_b6_A.FormattingEnabled = True
        Me.cbox_75_b6_A.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_75_b6_A.Location = New System.Drawing.Point(438, 171)
        Me.cbox_75_b6_A.Name = "cbox_75_b6_A"
        Me.cbox_75_b6_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_75_b6_A.TabIndex = 3497
        '
        'cbox_3E_b6_A
        '
        Me.cbox_3E_b6_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_3E_b6_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_3E_b6_A.FormattingEnabled = True
        Me.cbox_3E_b6_A.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_3E_b6_A.Location = New System.Drawing.Point(114, 171)
        Me.cbox_3E_b6_A.Name = "cbox_3E_b6_A"
        Me.cbox_3E_b6_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_3E_b6_A.TabIndex = 3495
        '
        'cbox_6F_b5_4_A
        '
        Me.cbox_6F_b5_4_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6F_b5_4_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6F_b5_4_A.FormattingEnabled = True
        Me.cbox_6F_b5_4_A.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_6F_b5_4_A.Location = New System.Drawing.Point(276, 267)
        Me.cbox_6F_b5_4_A.Name = "cbox_6F_b5_4_A"
        Me.cbox_6F_b5_4_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6F_b5_4_A.TabIndex = 3494
        '
        'cbox_6E_b2_0_A
        '
        Me.cbox_6E_b2_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6E_b2_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6E_b2_0_A.FormattingEnabled = True
        Me.cbox_6E_b2_0_A.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_6E_b2_0_A.Location = New System.Drawing.Point(276, 243)
        Me.cbox_6E_b2_0_A.Name = "cbox_6E_b2_0_A"
        Me.cbox_6E_b2_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6E_b2_0_A.TabIndex = 3493
        '
        'cbox_6E_b6_4_A
        '
        Me.cbox_6E_b6_4_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6E_b6_4_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6E_b6_4_A.FormattingEnabled = True
        Me.cbox_6E_b6_4_A.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_6E_b6_4_A.Location = New System.Drawing.Point(276, 219)
        Me.cbox_6E_b6_4_A.Name = "cbox_6E_b6_4_A"
        Me.cbox_6E_b6_4_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6E_b6_4_A.TabIndex = 3492
        '
        'cbox_6C_b2_A
        '
        Me.cbox_6C_b2_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6C_b2_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6C_b2_A.FormattingEnabled = True
        Me.cbox_6C_b2_A.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_6C_b2_A.Location = New System.Drawing.Point(276, 75)
        Me.cbox_6C_b2_A.Name = "cbox_6C_b2_A"
        Me.cbox_6C_b2_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6C_b2_A.TabIndex = 3491
        '
        'cbox_6C_b1_0_A
        '
        Me.cbox_6C_b1_0_A.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_6C_b1_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6C_b1_0_A.FormattingEnabled = True
        Me.cbox_6C_b1_0_A.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL2"})
        Me.cbox_6C_b1_0_A.Location = New System.Drawing.Point(276, 51)
        Me.cbox_6C_b1_0_A.Name = "cbox_6C_b1_0_A"
        Me.cbox_6C_b1_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6C_b1_0_A.TabIndex = 3490
        '
        'cbox_64_b7_0_A
        '
        Me.cbox_64_b7_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_64_b7_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_64_b7_0_A.FormattingEnabled = True
        Me.cbox_64_b7_0_A.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_64_b7_0_A.Location = New System.Drawing.Point(357, 147)
        Me.cbox_64_b7_0_A.Name = "cbox_64_b7_0_A"
        Me.cbox_64_b7_0_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_64_b7_0_A.TabIndex = 3489
        '
        'cbox_65_b5_A
        '
        Me.cbox_65_b5_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_65_b5_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_65_b5_A.FormattingEnabled = True
        Me.cbox_65_b5_A.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_65_b5_A.Location = New System.Drawing.Point(357, 123)
        Me.cbox_65_b5_A.Name = "cbox_65_b5_A"
        Me.cbox_65_b5_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_65_b5_A.TabIndex = 3487
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.check_65_b0_A)
        Me.Panel31.Location = New System.Drawing.Point(357, 99)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(79, 23)
        Me.Panel31.TabIndex = 3486
        '
        'check_65_b0_A
        '
        Me.check_65_b0_A.AutoSize = True
        Me.check_65_b0_A.Location = New System.Drawing.Point(28, 3)
        Me.check_65_b0_A.Name = "check_65_b0_A"
        Me.check_65_b0_A.Size = New System.Drawing.Size(15, 14)
        Me.check_65_b0_A.TabIndex = 3
        Me.check_65_b0_A.UseVisualStyleBackColor = True
        '
        'cbox_62_b7_0_A
        '
        Me.cbox_62_b7_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_62_b7_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_62_b7_0_A.FormattingEnabled = True
        Me.cbox_62_b7_0_A.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_62_b7_0_A.Location = New System.Drawing.Point(276, 147)
        Me.cbox_62_b7_0_A.Name = "cbox_62_b7_0_A"
        Me.cbox_62_b7_0_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_62_b7_0_A.TabIndex = 3485
        '
        'cbox_63_b5_A
        '
        Me.cbox_63_b5_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_63_b5_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_63_b5_A.FormattingEnabled = True
        Me.cbox_63_b5_A.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_63_b5_A.Location = New System.Drawing.Point(276, 123)
        Me.cbox_63_b5_A.Name = "cbox_63_b5_A"
        Me.cbox_63_b5_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_63_b5_A.TabIndex = 3483
        '
        'cbox_5B_b2_A
        '
        Me.cbox_5B_b2_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_5B_b2_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_5B_b2_A.FormattingEnabled = True
        Me.cbox_5B_b2_A.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_5B_b2_A.Location = New System.Drawing.Point(276, 195)
        Me.cbox_5B_b2_A.Name = "cbox_5B_b2_A"
        Me.cbox_5B_b2_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_5B_b2_A.TabIndex = 3482
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Controls.Add(Me.check_63_b0_A)
        Me.Panel54.Location = New System.Drawing.Point(276, 99)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(79, 23)
        Me.Panel54.TabIndex = 3481
        '
        'check_63_b0_A
        '
        Me.check_63_b0_A.AutoSize = True
        Me.check_63_b0_A.Location = New System.Drawing.Point(29, 3)
        Me.check_63_b0_A.Name = "check_63_b0_A"
        Me.check_63_b0_A.Size = New System.Drawing.Size(15, 14)
        Me.check_63_b0_A.TabIndex = 3
        Me.check_63_b0_A.UseVisualStyleBackColor = True
        '
        'cbox_89_b5_4_A
        '
        Me.cbox_89_b5_4_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_89_b5_4_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_89_b5_4_A.FormattingEnabled = True
        Me.cbox_89_b5_4_A.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_89_b5_4_A.Location = New System.Drawing.Point(438, 267)
        Me.cbox_89_b5_4_A.Name = "cbox_89_b5_4_A"
        Me.cbox_89_b5_4_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_89_b5_4_A.TabIndex = 3479
        '
        'cbox_88_b2_0_A
        '
        Me.cbox_88_b2_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_88_b2_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_88_b2_0_A.FormattingEnabled = True
        Me.cbox_88_b2_0_A.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_88_b2_0_A.Location = New System.Drawing.Point(438, 243)
        Me.cbox_88_b2_0_A.Name = "cbox_88_b2_0_A"
        Me.cbox_88_b2_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_88_b2_0_A.TabIndex = 3478
        '
        'cbox_88_b6_4_A
        '
        Me.cbox_88_b6_4_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_88_b6_4_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_88_b6_4_A.FormattingEnabled = True
        Me.cbox_88_b6_4_A.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_88_b6_4_A.Location = New System.Drawing.Point(438, 219)
        Me.cbox_88_b6_4_A.Name = "cbox_88_b6_4_A"
        Me.cbox_88_b6_4_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_88_b6_4_A.TabIndex = 3477
        '
        'cbox_86_b2_A
        '
        Me.cbox_86_b2_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_86_b2_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_86_b2_A.FormattingEnabled = True
        Me.cbox_86_b2_A.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_86_b2_A.Location = New System.Drawing.Point(438, 75)
        Me.cbox_86_b2_A.Name = "cbox_86_b2_A"
        Me.cbox_86_b2_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_86_b2_A.TabIndex = 3476
        '
        'cbox_86_b1_0_A
        '
        Me.cbox_86_b1_0_A.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_86_b1_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_86_b1_0_A.FormattingEnabled = True
        Me.cbox_86_b1_0_A.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL3"})
        Me.cbox_86_b1_0_A.Location = New System.Drawing.Point(438, 51)
        Me.cbox_86_b1_0_A.Name = "cbox_86_b1_0_A"
        Me.cbox_86_b1_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_86_b1_0_A.TabIndex = 3475
        '
        'cbox_7E_b7_0_A
        '
        Me.cbox_7E_b7_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_7E_b7_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_7E_b7_0_A.FormattingEnabled = True
        Me.cbox_7E_b7_0_A.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_7E_b7_0_A.Location = New System.Drawing.Point(519, 147)
        Me.cbox_7E_b7_0_A.Name = "cbox_7E_b7_0_A"
        Me.cbox_7E_b7_0_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_7E_b7_0_A.TabIndex = 3474
        '
        'cbox_7F_b5_A
        '
        Me.cbox_7F_b5_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_7F_b5_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_7F_b5_A.FormattingEnabled = True
        Me.cbox_7F_b5_A.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_7F_b5_A.Location = New System.Drawing.Point(519, 123)
        Me.cbox_7F_b5_A.Name = "cbox_7F_b5_A"
        Me.cbox_7F_b5_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_7F_b5_A.TabIndex = 3472
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.check_7F_b0_A)
        Me.Panel11.Location = New System.Drawing.Point(519, 99)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(79, 23)
        Me.Panel11.TabIndex = 3471
        '
        'check_7F_b0_A
        '
        Me.check_7F_b0_A.AutoSize = True
        Me.check_7F_b0_A.Location = New System.Drawing.Point(29, 3)
        Me.check_7F_b0_A.Name = "check_7F_b0_A"
        Me.check_7F_b0_A.Size = New System.Drawing.Size(15, 14)
        Me.check_7F_b0_A.TabIndex = 3
        Me.check_7F_b0_A.UseVisualStyleBackColor = True
        '
        'cbox_7C_b7_0_A
        '
        Me.cbox_7C_b7_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_7C_b7_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_7C_b7_0_A.FormattingEnabled = True
        Me.cbox_7C_b7_0_A.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_7C_b7_0_A.Location = New System.Drawing.Point(438, 147)
        Me.cbox_7C_b7_0_A.Name = "cbox_7C_b7_0_A"
        Me.cbox_7C_b7_0_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_7C_b7_0_A.TabIndex = 3470
        '
        'cbox_7D_b5_A
        '
        Me.cbox_7D_b5_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_7D_b5_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_7D_b5_A.FormattingEnabled = True
        Me.cbox_7D_b5_A.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_7D_b5_A.Location = New System.Drawing.Point(438, 123)
        Me.cbox_7D_b5_A.Name = "cbox_7D_b5_A"
        Me.cbox_7D_b5_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_7D_b5_A.TabIndex = 3468
        '
        'cbox_75_b2_A
        '
        Me.cbox_75_b2_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_75_b2_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_75_b2_A.FormattingEnabled = True
        Me.cbox_75_b2_A.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_75_b2_A.Location = New System.Drawing.Point(438, 195)
        Me.cbox_75_b2_A.Name = "cbox_75_b2_A"
        Me.cbox_75_b2_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_75_b2_A.TabIndex = 3467
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.check_7D_b0_A)
        Me.Panel15.Location = New System.Drawing.Point(438, 99)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(79, 23)
        Me.Panel15.TabIndex = 3466
        '
        'check_7D_b0_A
        '
        Me.check_7D_b0_A.AutoSize = True
        Me.check_7D_b0_A.Location = New System.Drawing.Point(30, 3)
        Me.check_7D_b0_A.Name = "check_7D_b0_A"
        Me.check_7D_b0_A.Size = New System.Drawing.Size(15, 14)
        Me.check_7D_b0_A.TabIndex = 3
        Me.check_7D_b0_A.UseVisualStyleBackColor = True
        '
        'cbox_55_b5_4_A
        '
        Me.cbox_55_b5_4_A.BackColor = System.Drawing.Color.White
        Me.cbox_55_b5_4_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_55_b5_4_A.FormattingEnabled = True
        Me.cbox_55_b5_4_A.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_55_b5_4_A.Location = New System.Drawing.Point(114, 266)
        Me.cbox_55_b5_4_A.Name = "cbox_55_b5_4_A"
        Me.cbox_55_b5_4_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_55_b5_4_A.TabIndex = 3449
        '
        'cbox_54_b2_0_A
        '
        Me.cbox_54_b2_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_54_b2_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_54_b2_0_A.FormattingEnabled = True
        Me.cbox_54_b2_0_A.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_54_b2_0_A.Location = New System.Drawing.Point(114, 242)
        Me.cbox_54_b2_0_A.Name = "cbox_54_b2_0_A"
        Me.cbox_54_b2_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_54_b2_0_A.TabIndex = 3448
        '
        'cbox_54_b6_4_A
        '
        Me.cbox_54_b6_4_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_54_b6_4_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_54_b6_4_A.FormattingEnabled = True
        Me.cbox_54_b6_4_A.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_54_b6_4_A.Location = New System.Drawing.Point(114, 218)
        Me.cbox_54_b6_4_A.Name = "cbox_54_b6_4_A"
        Me.cbox_54_b6_4_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_54_b6_4_A.TabIndex = 3447
        '
        'cbox_52_b2_A
        '
        Me.cbox_52_b2_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_52_b2_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_52_b2_A.FormattingEnabled = True
        Me.cbox_52_b2_A.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_52_b2_A.Location = New System.Drawing.Point(114, 75)
        Me.cbox_52_b2_A.Name = "cbox_52_b2_A"
        Me.cbox_52_b2_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_52_b2_A.TabIndex = 3446
        '
        'cbox_52_b1_0_A
        '
        Me.cbox_52_b1_0_A.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_52_b1_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_52_b1_0_A.FormattingEnabled = True
        Me.cbox_52_b1_0_A.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL1"})
        Me.cbox_52_b1_0_A.Location = New System.Drawing.Point(114, 51)
        Me.cbox_52_b1_0_A.Name = "cbox_52_b1_0_A"
        Me.cbox_52_b1_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_52_b1_0_A.TabIndex = 3445
        '
        'cbox_4A_b7_0_A
        '
        Me.cbox_4A_b7_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_4A_b7_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_4A_b7_0_A.FormattingEnabled = True
    End Sub
End Class
