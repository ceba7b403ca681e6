Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        '
        'TextBox164
        '
        Me.TextBox164.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox164.Location = New System.Drawing.Point(0, 2)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.ReadOnly = True
        Me.TextBox164.Size = New System.Drawing.Size(120, 14)
        Me.TextBox164.TabIndex = 1
        Me.TextBox164.Text = "SOFTRESET  (0x0F)"
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165
        '
        Me.TextBox165.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox165.BackColor = System.Drawing.Color.DimGray
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox165.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox165.Location = New System.Drawing.Point(0, 2)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Size = New System.Drawing.Size(116, 14)
        Me.TextBox165.TabIndex = 1
        Me.TextBox165.Text = "SOFTRESET  (0x0F)"
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel322
        '
        Me.Panel322.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel322.Controls.Add(Me.check_0F_b0_D)
        Me.Panel322.Location = New System.Drawing.Point(5, 27)
        Me.Panel322.Name = "Panel322"
        Me.Panel322.Size = New System.Drawing.Size(121, 26)
        Me.Panel322.TabIndex = 2793
        '
        'check_0F_b0_D
        '
        Me.check_0F_b0_D.AutoSize = True
        Me.check_0F_b0_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_0F_b0_D.ForeColor = System.Drawing.SystemColors.ControlText
        Me.check_0F_b0_D.Location = New System.Drawing.Point(6, 3)
        Me.check_0F_b0_D.Name = "check_0F_b0_D"
        Me.check_0F_b0_D.Size = New System.Drawing.Size(114, 19)
        Me.check_0F_b0_D.TabIndex = 2
        Me.check_0F_b0_D.Text = " Reset all digital"
        Me.check_0F_b0_D.UseVisualStyleBackColor = True
        '
        'Panel_other_A
        '
        Me.Panel_other_A.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_other_A.Controls.Add(Me.Panel64)
        Me.Panel_other_A.Controls.Add(Me.Panel71)
        Me.Panel_other_A.Controls.Add(Me.Panel78)
        Me.Panel_other_A.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_other_A.Location = New System.Drawing.Point(3, 4)
        Me.Panel_other_A.Name = "Panel_other_A"
        Me.Panel_other_A.Size = New System.Drawing.Size(629, 277)
        Me.Panel_other_A.TabIndex = 2821
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Controls.Add(Me.Panel65)
        Me.Panel64.Controls.Add(Me.Panel69)
        Me.Panel64.Location = New System.Drawing.Point(3, 3)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(269, 108)
        Me.Panel64.TabIndex = 3378
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.cbox_23_b3_A)
        Me.Panel65.Controls.Add(Me.cbox_23_b4_A)
        Me.Panel65.Controls.Add(Me.Label6)
        Me.Panel65.Controls.Add(Me.Label4)
        Me.Panel65.Location = New System.Drawing.Point(4, 26)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(258, 72)
        Me.Panel65.TabIndex = 2825
        '
        'cbox_23_b3_A
        '
        Me.cbox_23_b3_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b3_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b3_A.FormattingEnabled = True
        Me.cbox_23_b3_A.Items.AddRange(New Object() {"Active high", "Active low"})
        Me.cbox_23_b3_A.Location = New System.Drawing.Point(102, 37)
        Me.cbox_23_b3_A.Name = "cbox_23_b3_A"
        Me.cbox_23_b3_A.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b3_A.TabIndex = 3382
        '
        'cbox_23_b4_A
        '
        Me.cbox_23_b4_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b4_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b4_A.FormattingEnabled = True
        Me.cbox_23_b4_A.Items.AddRange(New Object() {"Open drain", "Sourcing & sinking"})
        Me.cbox_23_b4_A.Location = New System.Drawing.Point(102, 7)
        Me.cbox_23_b4_A.Name = "cbox_23_b4_A"
        Me.cbox_23_b4_A.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b4_A.TabIndex = 3381
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(3, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 15)
        Me.Label6.TabIndex = 2730
        Me.Label6.Text = "IO_IRQ_INVERT:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(3, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 15)
        Me.Label4.TabIndex = 2729
        Me.Label4.Text = "IO_IRQ_CMOS:"
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.DimGray
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.TextBox89)
        Me.Panel69.Location = New System.Drawing.Point(4, 5)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(258, 21)
        Me.Panel69.TabIndex = 2826
        '
        'TextBox89
        '
        Me.TextBox89.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox89.BackColor = System.Drawing.Color.DimGray
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox89.Location = New System.Drawing.Point(0, 2)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(247, 14)
        Me.TextBox89.TabIndex = 1
        Me.TextBox89.Text = "IO_INTCFG (0x23)"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Controls.Add(Me.Panel74)
        Me.Panel71.Controls.Add(Me.Panel77)
        Me.Panel71.Location = New System.Drawing.Point(276, 3)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(227, 108)
        Me.Panel71.TabIndex = 3376
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.DimGray
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.Controls.Add(Me.TextBox90)
        Me.Panel74.Location = New System.Drawing.Point(6, 6)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(213, 21)
        Me.Panel74.TabIndex = 2823
        '
        'TextBox90
        '
        Me.TextBox90.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox90.BackColor = System.Drawing.Color.DimGray
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox90.Location = New System.Drawing.Point(0, 2)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(208, 14)
        Me.TextBox90.TabIndex = 1
        Me.TextBox90.Text = "WATCHDOG RESET (0x25)"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Controls.Add(Me.check_25_b6_A)
        Me.Panel77.Controls.Add(Me.Label8)
        Me.Panel77.Controls.Add(Me.cbox_25_b2_0_A)
        Me.Panel77.Controls.Add(Me.check_25_b5_A)
        Me.Panel77.Controls.Add(Me.check_25_b4_A)
        Me.Panel77.Location = New System.Drawing.Point(6, 27)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(213, 71)
        Me.Panel77.TabIndex = 2822
        '
        'check_25_b6_A
        '
        Me.check_25_b6_A.AutoSize = True
        Me.check_25_b6_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b6_A.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b6_A.Location = New System.Drawing.Point(144, 8)
        Me.check_25_b6_A.Name = "check_25_b6_A"
        Me.check_25_b6_A.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b6_A.TabIndex = 4
        Me.check_25_b6_A.Text = "BUCK3"
        Me.check_25_b6_A.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(4, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 15)
        Me.Label8.TabIndex = 2721
        Me.Label8.Text = "Reset Delay:"
        '
        'cbox_25_b2_0_A
        '
        Me.cbox_25_b2_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_25_b2_0_A.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_25_b2_0_A.FormattingEnabled = True
        Me.cbox_25_b2_0_A.Items.AddRange(New Object() {"0ms", "1.560ms", "3.125ms", "6.250ms", "12.500ms", "25.000ms", "50.000ms", "100.000ms"})
        Me.cbox_25_b2_0_A.Location = New System.Drawing.Point(97, 37)
        Me.cbox_25_b2_0_A.Name = "cbox_25_b2_0_A"
        Me.cbox_25_b2_0_A.Size = New System.Drawing.Size(81, 24)
        Me.cbox_25_b2_0_A.TabIndex = 2357
        '
        'check_25_b5_A
        '
        Me.check_25_b5_A.AutoSize = True
        Me.check_25_b5_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b5_A.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b5_A.Location = New System.Drawing.Point(74, 8)
        Me.check_25_b5_A.Name = "check_25_b5_A"
        Me.check_25_b5_A.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b5_A.TabIndex = 3
        Me.check_25_b5_A.Text = "BUCK2"
        Me.check_25_b5_A.UseVisualStyleBackColor = True
        '
        'check_25_b4_A
        '
        Me.check_25_b4_A.AutoSize = True
        Me.check_25_b4_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b4_A.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b4_A.Location = New System.Drawing.Point(4, 8)
        Me.check_25_b4_A.Name = "check_25_b4_A"
        Me.check_25_b4_A.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b4_A.TabIndex = 2
        Me.check_25_b4_A.Text = "BUCK1"
        Me.check_25_b4_A.UseVisualStyleBackColor = True
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Controls.Add(Me.Panel79)
        Me.Panel78.Controls.Add(Me.Panel82)
        Me.Panel78.Location = New System.Drawing.Point(3, 115)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(134, 64)
        Me.Panel78.TabIndex = 3378
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.DimGray
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Controls.Add(Me.Panel80)
        Me.Panel79.Controls.Add(Me.TextBox92)
        Me.Panel79.Location = New System.Drawing.Point(5, 6)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(121, 21)
        Me.Panel79.TabIndex = 2794
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.DimGray
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel80.Controls.Add(Me.TextBox91)
        Me.Panel80.Location = New System.Drawing.Point(-1, -1)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(194, 21)
        Me.Panel80.TabIndex = 2795
        '
        'TextBox91
        '
        Me.TextBox91.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox91.BackColor = System.Drawing.Color.DimGray
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox91.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox91.Location = New System.Drawing.Point(0, 2)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(120, 14)
        Me.TextBox91.TabIndex = 1
        Me.TextBox91.Text = "SOFTRESET  (0x0F)"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox92.BackColor = System.Drawing.Color.DimGray
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox92.Location = New System.Drawing.Point(0, 2)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(116, 14)
        Me.TextBox92.TabIndex = 1
        Me.TextBox92.Text = "SOFTRESET  (0x0F)"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82.Controls.Add(Me.check_0F_b0_A)
        Me.Panel82.Location = New System.Drawing.Point(5, 27)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(121, 26)
        Me.Panel82.TabIndex = 2793
        '
        'check_0F_b0_A
        '
        Me.check_0F_b0_A.AutoSize = True
        Me.check_0F_b0_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_0F_b0_A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.check_0F_b0_A.Location = New System.Drawing.Point(6, 3)
        Me.check_0F_b0_A.Name = "check_0F_b0_A"
        Me.check_0F_b0_A.Size = New System.Drawing.Size(114, 19)
        Me.check_0F_b0_A.TabIndex = 2
        Me.check_0F_b0_A.Text = " Reset all digital"
        Me.check_0F_b0_A.UseVisualStyleBackColor = True
        '
        'page_main
        '
        Me.page_main.BackColor = System.Drawing.Color.DarkGray
        Me.page_main.Controls.Add(Me.btn_applyScript_Main)
        Me.page_main.Controls.Add(Me.Panel_main_B)
        Me.page_main.Controls.Add(Me.Panel_main_D)
        Me.page_main.Controls.Add(Me.Panel_main_A)
        Me.page_main.Controls.Add(Me.Panel_main_C_E)
        Me.page_main.Controls.Add(Me.btn_apply_Main)
        Me.page_main.Location = New System.Drawing.Point(4, 24)
        Me.page_main.Name = "page_main"
        Me.page_main.Size = New System.Drawing.Size(775, 399)
        Me.page_main.TabIndex = 2
        Me.page_main.Text = "Main"
        '
        'btn_applyScript_Main
        '
        Me.btn_applyScript_Main.BackColor = System.Drawing.Color.LightGray
        Me.btn_applyScript_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_applyScript_Main.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_applyScript_Main.ForeColor = System.Drawing.Color.Black
        Me.btn_applyScript_Main.Image = CType(resources.GetObject("btn_applyScript_Main.Image"), System.Drawing.Image)
        Me.btn_applyScript_Main.Location = New System.Drawing.Point(463, 353)
        Me.btn_applyScript_Main.Name = "btn_applyScript_Main"
        Me.btn_applyScript_Main.Size = New System.Drawing.Size(139, 41)
        Me.btn_applyScript_Main.TabIndex = 3551
        Me.btn_applyScript_Main.Text = "Apply in Script"
        Me.btn_applyScript_Main.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_applyScript_Main.UseVisualStyleBackColor = False
        '
        'Panel_main_B
        '
        Me.Panel_main_B.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_main_B.Controls.Add(Me.Panel173)
        Me.Panel_main_B.Controls.Add(Me.cbox_A5_b5_0_B)
        Me.Panel_main_B.Controls.Add(Me.Panel174)
        Me.Panel_main_B.Controls.Add(Me.Panel176)
        Me.Panel_main_B.Controls.Add(Me.cbox_A4_b5_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_8F_b6_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_A3_b5_4_B)
        Me.Panel_main_B.Controls.Add(Me.Panel353)
        Me.Panel_main_B.Controls.Add(Me.cbox_A2_b2_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_A2_b6_4_B)
        Me.Panel_main_B.Controls.Add(Me.Panel356)
        Me.Panel_main_B.Controls.Add(Me.cbox_8A_b5_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_A0_b2_B)
        Me.Panel_main_B.Controls.Add(Me.Panel55)
        Me.Panel_main_B.Controls.Add(Me.cbox_8B_b5_0_B)
        Me.Panel_main_B.Controls.Add(Me.Panel81)
        Me.Panel_main_B.Controls.Add(Me.Panel91)
        Me.Panel_main_B.Controls.Add(Me.Panel48)
        Me.Panel_main_B.Controls.Add(Me.cbox_71_b5_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_A0_b1_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_56_b5_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_75_b2_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_70_b5_0_B)
        Me.Panel_main_B.Controls.Add(Me.Panel157)
        Me.Panel_main_B.Controls.Add(Me.cbox_57_b5_0_B)
        Me.Panel_main_B.Controls.Add(Me.Panel51)
        Me.Panel_main_B.Controls.Add(Me.cbox_98_b7_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_7D_b5_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_5B_b2_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_7C_b7_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_99_b5_B)
        Me.Panel_main_B.Controls.Add(Me.Panel90)
        Me.Panel_main_B.Controls.Add(Me.cbox_63_b5_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_7F_b5_B)
        Me.Panel_main_B.Controls.Add(Me.Panel177)
        Me.Panel_main_B.Controls.Add(Me.cbox_7E_b7_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_62_b7_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_75_b6_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_96_b7_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_86_b1_0_B)
        Me.Panel_main_B.Controls.Add(Me.Panel156)
        Me.Panel_main_B.Controls.Add(Me.cbox_86_b2_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_97_b5_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_89_b5_4_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_65_b5_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_88_b6_4_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_8F_b2_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_88_b2_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_64_b7_0_B)
        Me.Panel_main_B.Controls.Add(Me.Panel180)
        Me.Panel_main_B.Controls.Add(Me.cbox_6C_b1_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_6C_b2_B)
        Me.Panel_main_B.Controls.Add(Me.Panel7)
        Me.Panel_main_B.Controls.Add(Me.cbox_6E_b6_4_B)
        Me.Panel_main_B.Controls.Add(Me.Panel9)
        Me.Panel_main_B.Controls.Add(Me.cbox_6E_b2_0_B)
        Me.Panel_main_B.Controls.Add(Me.Panel20)
        Me.Panel_main_B.Controls.Add(Me.cbox_6F_b5_4_B)
        Me.Panel_main_B.Controls.Add(Me.Panel22)
        Me.Panel_main_B.Controls.Add(Me.cbox_5B_b6_B)
        Me.Panel_main_B.Controls.Add(Me.Panel25)
        Me.Panel_main_B.Controls.Add(Me.Panel61)
        Me.Panel_main_B.Controls.Add(Me.Panel27)
        Me.Panel_main_B.Controls.Add(Me.Panel50)
        Me.Panel_main_B.Controls.Add(Me.Panel32)
        Me.Panel_main_B.Controls.Add(Me.Panel35)
        Me.Panel_main_B.Controls.Add(Me.Panel45)
        Me.Panel_main_B.Controls.Add(Me.Panel46)
        Me.Panel_main_B.Controls.Add(Me.Panel53)
        Me.Panel_main_B.Controls.Add(Me.Panel67)
        Me.Panel_main_B.Controls.Add(Me.Panel88)
        Me.Panel_main_B.Controls.Add(Me.cbox_3E_b6_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_55_b5_4_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_54_b2_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_54_b6_4_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_52_b2_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_52_b1_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_4A_b7_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_4B_b5_B)
        Me.Panel_main_B.Controls.Add(Me.Panel159)
        Me.Panel_main_B.Controls.Add(Me.cbox_48_b7_0_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_49_b5_B)
        Me.Panel_main_B.Controls.Add(Me.cbox_3E_b2_B)
        Me.Panel_main_B.Controls.Add(Me.Panel171)
        Me.Panel_main_B.Location = New System.Drawing.Point(3, 4)
        Me.Panel_main_B.Name = "Panel_main_B"
        Me.Panel_main_B.Size = New System.Drawing.Size(767, 345)
        Me.Panel_main_B.TabIndex = 3515
        '
        'Panel173
        '
        Me.Panel173.BackColor = System.Drawing.Color.DarkGray
        Me.Panel173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel173.Controls.Add(Me.TextBox137)
        Me.Panel173.Location = New System.Drawing.Point(681, 28)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(79, 20)
        Me.Panel173.TabIndex = 3547
        '
        'TextBox137
        '
        Me.TextBox137.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox137.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox137.Location = New System.Drawing.Point(3, 2)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(71, 14)
        Me.TextBox137.TabIndex = 1
        Me.TextBox137.Text = "DVS1"
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_A5_b5_0_B
        '
        Me.cbox_A5_b5_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_A5_b5_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_A5_b5_0_B.FormattingEnabled = True
        Me.cbox_A5_b5_0_B.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_A5_b5_0_B.Location = New System.Drawing.Point(600, 316)
        Me.cbox_A5_b5_0_B.Name = "cbox_A5_b5_0_B"
        Me.cbox_A5_b5_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_A5_b5_0_B.TabIndex = 3543
        '
        'Panel174
        '
        Me.Panel174.BackColor = System.Drawing.Color.DarkGray
        Me.Panel174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel174.Controls.Add(Me.Panel175)
        Me.Panel174.Controls.Add(Me.TextBox139)
        Me.Panel174.Location = New System.Drawing.Point(600, 28)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(79, 20)
        Me.Panel174.TabIndex = 3546
        '
        'Panel175
        '
        Me.Panel175.BackColor = System.Drawing.Color.DarkGray
        Me.Panel175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel175.Controls.Add(Me.TextBox138)
        Me.Panel175.Location = New System.Drawing.Point(-1, -1)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(79, 20)
        Me.Panel175.TabIndex = 3516
        '
        'TextBox138
        '
        Me.TextBox138.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox138.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox138.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox138.Location = New System.Drawing.Point(3, 2)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Size = New System.Drawing.Size(71, 14)
        Me.TextBox138.TabIndex = 1
        Me.TextBox138.Text = "DVS0"
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139
        '
        Me.TextBox139.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox139.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox139.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox139.Location = New System.Drawing.Point(3, 2)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.Size = New System.Drawing.Size(71, 14)
        Me.TextBox139.TabIndex = 1
        Me.TextBox139.Text = "DVS0"
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel176
        '
        Me.Panel176.BackColor = System.Drawing.Color.DimGray
        Me.Panel176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel176.Controls.Add(Me.TextBox140)
        Me.Panel176.Location = New System.Drawing.Point(600, 4)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(160, 22)
        Me.Panel176.TabIndex = 3545
        '
        'TextBox140
        '
        Me.TextBox140.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox140.BackColor = System.Drawing.Color.DimGray
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox140.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox140.Location = New System.Drawing.Point(3, 2)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.Size = New System.Drawing.Size(152, 14)
        Me.TextBox140.TabIndex = 1
        Me.TextBox140.Text = "BUCK4"
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_A4_b5_0_B
        '
        Me.cbox_A4_b5_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_A4_b5_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_A4_b5_0_B.FormattingEnabled = True
        Me.cbox_A4_b5_0_B.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_A4_b5_0_B.Location = New System.Drawing.Point(600, 291)
        Me.cbox_A4_b5_0_B.Name = "cbox_A4_b5_0_B"
        Me.cbox_A4_b5_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_A4_b5_0_B.TabIndex = 3540
        '
        'cbox_8F_b6_B
        '
        Me.cbox_8F_b6_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_8F_b6_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_8F_b6_B.FormattingEnabled = True
        Me.cbox_8F_b6_B.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_8F_b6_B.Location = New System.Drawing.Point(600, 171)
        Me.cbox_8F_b6_B.Name = "cbox_8F_b6_B"
        Me.cbox_8F_b6_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_8F_b6_B.TabIndex = 3544
        '
        'cbox_A3_b5_4_B
        '
        Me.cbox_A3_b5_4_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_A3_b5_4_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_A3_b5_4_B.FormattingEnabled = True
        Me.cbox_A3_b5_4_B.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_A3_b5_4_B.Location = New System.Drawing.Point(600, 267)
        Me.cbox_A3_b5_4_B.Name = "cbox_A3_b5_4_B"
        Me.cbox_A3_b5_4_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_A3_b5_4_B.TabIndex = 3543
        '
        'Panel353
        '
        Me.Panel353.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel353.Controls.Add(Me.TextBox171)
        Me.Panel353.Location = New System.Drawing.Point(2, 315)
        Me.Panel353.Name = "Panel353"
        Me.Panel353.Size = New System.Drawing.Size(110, 23)
        Me.Panel353.TabIndex = 3530
        '
        'TextBox171
        '
        Me.TextBox171.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox171.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox171.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.Location = New System.Drawing.Point(0, 3)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Size = New System.Drawing.Size(108, 14)
        Me.TextBox171.TabIndex = 3
        Me.TextBox171.Text = "SHUTDN_DLY"
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_A2_b2_0_B
        '
        Me.cbox_A2_b2_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_A2_b2_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_A2_b2_0_B.FormattingEnabled = True
        Me.cbox_A2_b2_0_B.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_A2_b2_0_B.Location = New System.Drawing.Point(600, 243)
        Me.cbox_A2_b2_0_B.Name = "cbox_A2_b2_0_B"
        Me.cbox_A2_b2_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_A2_b2_0_B.TabIndex = 3542
        '
        'cbox_A2_b6_4_B
        '
        Me.cbox_A2_b6_4_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_A2_b6_4_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_A2_b6_4_B.FormattingEnabled = True
        Me.cbox_A2_b6_4_B.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_A2_b6_4_B.Location = New System.Drawing.Point(600, 219)
        Me.cbox_A2_b6_4_B.Name = "cbox_A2_b6_4_B"
        Me.cbox_A2_b6_4_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_A2_b6_4_B.TabIndex = 3541
        '
        'Panel356
        '
        Me.Panel356.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel356.Controls.Add(Me.TextBox174)
        Me.Panel356.Location = New System.Drawing.Point(2, 291)
        Me.Panel356.Name = "Panel356"
        Me.Panel356.Size = New System.Drawing.Size(110, 23)
        Me.Panel356.TabIndex = 3527
        '
        'TextBox174
        '
        Me.TextBox174.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox174.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(0, 3)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Size = New System.Drawing.Size(108, 14)
        Me.TextBox174.TabIndex = 3
        Me.TextBox174.Text = "EN_DLY"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_8A_b5_0_B
        '
        Me.cbox_8A_b5_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_8A_b5_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_8A_b5_0_B.FormattingEnabled = True
        Me.cbox_8A_b5_0_B.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_8A_b5_0_B.Location = New System.Drawing.Point(438, 291)
        Me.cbox_8A_b5_0_B.Name = "cbox_8A_b5_0_B"
        Me.cbox_8A_b5_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_8A_b5_0_B.TabIndex = 3491
        '
        'cbox_A0_b2_B
        '
        Me.cbox_A0_b2_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_A0_b2_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_A0_b2_B.FormattingEnabled = True
        Me.cbox_A0_b2_B.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_A0_b2_B.Location = New System.Drawing.Point(600, 75)
        Me.cbox_A0_b2_B.Name = "cbox_A0_b2_B"
        Me.cbox_A0_b2_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_A0_b2_B.TabIndex = 3540
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.DimGray
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Controls.Add(Me.TextBox130)
        Me.Panel55.Location = New System.Drawing.Point(438, 4)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(160, 22)
        Me.Panel55.TabIndex = 3517
        '
        'TextBox130
        '
        Me.TextBox130.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox130.BackColor = System.Drawing.Color.DimGray
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox130.Location = New System.Drawing.Point(3, 2)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Size = New System.Drawing.Size(152, 14)
        Me.TextBox130.TabIndex = 1
        Me.TextBox130.Text = "BUCK3"
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_8B_b5_0_B
        '
        Me.cbox_8B_b5_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_8B_b5_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_8B_b5_0_B.FormattingEnabled = True
        Me.cbox_8B_b5_0_B.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_8B_b5_0_B.Location = New System.Drawing.Point(438, 316)
        Me.cbox_8B_b5_0_B.Name = "cbox_8B_b5_0_B"
        Me.cbox_8B_b5_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_8B_b5_0_B.TabIndex = 3494
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.DimGray
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Controls.Add(Me.TextBox135)
        Me.Panel81.Location = New System.Drawing.Point(276, 4)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(160, 22)
        Me.Panel81.TabIndex = 3517
        '
        'TextBox135
        '
        Me.TextBox135.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox135.BackColor = System.Drawing.Color.DimGray
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox135.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox135.Location = New System.Drawing.Point(3, 2)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(152, 14)
        Me.TextBox135.TabIndex = 1
        Me.TextBox135.Text = "BUCK2"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel91.Controls.Add(Me.check_7D_b0_B)
        Me.Panel91.Location = New System.Drawing.Point(438, 99)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(79, 23)
        Me.Panel91.TabIndex = 3481
        '
        'check_7D_b0_B
        '
        Me.check_7D_b0_B.AutoSize = True
        Me.check_7D_b0_B.Location = New System.Drawing.Point(29, 3)
        Me.check_7D_b0_B.Name = "check_7D_b0_B"
        Me.check_7D_b0_B.Size = New System.Drawing.Size(15, 14)
        Me.check_7D_b0_B.TabIndex = 3
        Me.check_7D_b0_B.UseVisualStyleBackColor = True
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.DarkGray
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.TextBox79)
        Me.Panel48.Location = New System.Drawing.Point(519, 28)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(79, 20)
        Me.Panel48.TabIndex = 3519
        '
        'TextBox79
        '
        Me.TextBox79.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox79.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox79.Location = New System.Drawing.Point(3, 2)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(71, 14)
        Me.TextBox79.TabIndex = 1
        Me.TextBox79.Text = "DVS1"
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_71_b5_0_B
        '
        Me.cbox_71_b5_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_71_b5_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_71_b5_0_B.FormattingEnabled = True
        Me.cbox_71_b5_0_B.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_71_b5_0_B.Location = New System.Drawing.Point(276, 315)
        Me.cbox_71_b5_0_B.Name = "cbox_71_b5_0_B"
        Me.cbox_71_b5_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_71_b5_0_B.TabIndex = 3479
        '
        'cbox_A0_b1_0_B
        '
        Me.cbox_A0_b1_0_B.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_A0_b1_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_A0_b1_0_B.FormattingEnabled = True
        Me.cbox_A0_b1_0_B.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL4"})
        Me.cbox_A0_b1_0_B.Location = New System.Drawing.Point(600, 51)
        Me.cbox_A0_b1_0_B.Name = "cbox_A0_b1_0_B"
        Me.cbox_A0_b1_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_A0_b1_0_B.TabIndex = 3539
        '
        'cbox_56_b5_0_B
        '
        Me.cbox_56_b5_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_56_b5_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_56_b5_0_B.FormattingEnabled = True
        Me.cbox_56_b5_0_B.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_56_b5_0_B.Location = New System.Drawing.Point(114, 291)
        Me.cbox_56_b5_0_B.Name = "cbox_56_b5_0_B"
        Me.cbox_56_b5_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_56_b5_0_B.TabIndex = 3446
        '
        'cbox_75_b2_B
        '
        Me.cbox_75_b2_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_75_b2_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_75_b2_B.FormattingEnabled = True
        Me.cbox_75_b2_B.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_75_b2_B.Location = New System.Drawing.Point(438, 195)
        Me.cbox_75_b2_B.Name = "cbox_75_b2_B"
        Me.cbox_75_b2_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_75_b2_B.TabIndex = 3482
        '
        'cbox_70_b5_0_B
        '
        Me.cbox_70_b5_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_70_b5_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_70_b5_0_B.FormattingEnabled = True
        Me.cbox_70_b5_0_B.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_70_b5_0_B.Location = New System.Drawing.Point(276, 291)
        Me.cbox_70_b5_0_B.Name = "cbox_70_b5_0_B"
        Me.cbox_70_b5_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_70_b5_0_B.TabIndex = 3476
        '
        'Panel157
        '
        Me.Panel157.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel157.Controls.Add(Me.check_63_b0_B)
        Me.Panel157.Location = New System.Drawing.Point(276, 99)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(79, 23)
        Me.Panel157.TabIndex = 3466
        '
        'check_63_b0_B
        '
        Me.check_63_b0_B.AutoSize = True
        Me.check_63_b0_B.Location = New System.Drawing.Point(30, 3)
        Me.check_63_b0_B.Name = "check_63_b0_B"
        Me.check_63_b0_B.Size = New System.Drawing.Size(15, 14)
        Me.check_63_b0_B.TabIndex = 3
        Me.check_63_b0_B.UseVisualStyleBackColor = True
        '
        'cbox_57_b5_0_B
        '
        Me.cbox_57_b5_0_B.BackColor = System.Drawing.Color.White
        Me.cbox_57_b5_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_57_b5_0_B.FormattingEnabled = True
        Me.cbox_57_b5_0_B.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_57_b5_0_B.Location = New System.Drawing.Point(114, 315)
        Me.cbox_57_b5_0_B.Name = "cbox_57_b5_0_B"
        Me.cbox_57_b5_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_57_b5_0_B.TabIndex = 3449
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.DarkGray
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Controls.Add(Me.Panel52)
        Me.Panel51.Controls.Add(Me.TextBox82)
        Me.Panel51.Location = New System.Drawing.Point(438, 28)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(79, 20)
        Me.Panel51.TabIndex = 3518
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.DarkGray
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Controls.Add(Me.TextBox81)
        Me.Panel52.Location = New System.Drawing.Point(-1, -1)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(79, 20)
        Me.Panel52.TabIndex = 3516
        '
        'TextBox81
        '
        Me.TextBox81.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox81.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox81.Location = New System.Drawing.Point(3, 2)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(71, 14)
        Me.TextBox81.TabIndex = 1
        Me.TextBox81.Text = "DVS0"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82
        '
        Me.TextBox82.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox82.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox82.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox82.Location = New System.Drawing.Point(3, 2)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(71, 14)
        Me.TextBox82.TabIndex = 1
        Me.TextBox82.Text = "DVS0"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_98_b7_0_B
        '
        Me.cbox_98_b7_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_98_b7_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_98_b7_0_B.FormattingEnabled = True
        Me.cbox_98_b7_0_B.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_98_b7_0_B.Location = New System.Drawing.Point(681, 147)
        Me.cbox_98_b7_0_B.Name = "cbox_98_b7_0_B"
        Me.cbox_98_b7_0_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_98_b7_0_B.TabIndex = 3538
        '
        'cbox_7D_b5_B
        '
        Me.cbox_7D_b5_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_7D_b5_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_7D_b5_B.FormattingEnabled = True
        Me.cbox_7D_b5_B.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_7D_b5_B.Location = New System.Drawing.Point(438, 123)
        Me.cbox_7D_b5_B.Name = "cbox_7D_b5_B"
        Me.cbox_7D_b5_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_7D_b5_B.TabIndex = 3483
        '
        'cbox_5B_b2_B
        '
        Me.cbox_5B_b2_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_5B_b2_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
