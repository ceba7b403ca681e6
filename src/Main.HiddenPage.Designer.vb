Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(5, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(77, 16)
        Me.Label28.TabIndex = 2227
        Me.Label28.Text = "Protection:"
        Me.cbox_37_b3_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_37_b3_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_37_b3_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_37_b3_D.FormattingEnabled = True
        Me.cbox_37_b3_D.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_37_b3_D.Location = New System.Drawing.Point(114, 44)
        Me.cbox_37_b3_D.Name = "cbox_37_b3_D"
        Me.cbox_37_b3_D.Size = New System.Drawing.Size(106, 23)
        Me.cbox_37_b3_D.TabIndex = 3369
        '
        'Panel271
        '
        Me.Panel271.BackColor = System.Drawing.Color.DimGray
        Me.Panel271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel271.Controls.Add(Me.TextBox127)
        Me.Panel271.Location = New System.Drawing.Point(114, 20)
        Me.Panel271.Name = "Panel271"
        Me.Panel271.Size = New System.Drawing.Size(106, 22)
        Me.Panel271.TabIndex = 2795
        '
        'TextBox127
        '
        Me.TextBox127.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox127.BackColor = System.Drawing.Color.DimGray
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox127.Location = New System.Drawing.Point(0, 2)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.ReadOnly = True
        Me.TextBox127.Size = New System.Drawing.Size(101, 14)
        Me.TextBox127.TabIndex = 1
        Me.TextBox127.Text = "BUCK1 (0x37)"
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel272
        '
        Me.Panel272.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel272.Controls.Add(Me.Panel42)
        Me.Panel272.Controls.Add(Me.Panel274)
        Me.Panel272.Controls.Add(Me.Panel275)
        Me.Panel272.Controls.Add(Me.Panel276)
        Me.Panel272.Controls.Add(Me.Panel277)
        Me.Panel272.Controls.Add(Me.Label29)
        Me.Panel272.Controls.Add(Me.Panel279)
        Me.Panel272.Controls.Add(Me.Panel283)
        Me.Panel272.Controls.Add(Me.Panel285)
        Me.Panel272.Controls.Add(Me.Panel288)
        Me.Panel272.Controls.Add(Me.Panel289)
        Me.Panel272.Controls.Add(Me.Panel292)
        Me.Panel272.Location = New System.Drawing.Point(3, 4)
        Me.Panel272.Name = "Panel272"
        Me.Panel272.Size = New System.Drawing.Size(365, 148)
        Me.Panel272.TabIndex = 3375
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.DimGray
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.TextBox93)
        Me.Panel42.Location = New System.Drawing.Point(207, 21)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(150, 22)
        Me.Panel42.TabIndex = 3437
        '
        'TextBox93
        '
        Me.TextBox93.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox93.BackColor = System.Drawing.Color.DimGray
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox93.Location = New System.Drawing.Point(6, 3)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(136, 14)
        Me.TextBox93.TabIndex = 1
        Me.TextBox93.Text = "FLT_MASKTEMP (0x32)"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel274
        '
        Me.Panel274.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel274.Controls.Add(Me.TextBox128)
        Me.Panel274.Location = New System.Drawing.Point(3, 117)
        Me.Panel274.Name = "Panel274"
        Me.Panel274.Size = New System.Drawing.Size(109, 23)
        Me.Panel274.TabIndex = 3435
        '
        'TextBox128
        '
        Me.TextBox128.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox128.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(3, 3)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(101, 14)
        Me.TextBox128.TabIndex = 3
        Me.TextBox128.Text = "UNDER VOLTAGE"
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel275
        '
        Me.Panel275.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel275.Controls.Add(Me.TextBox148)
        Me.Panel275.Location = New System.Drawing.Point(3, 93)
        Me.Panel275.Name = "Panel275"
        Me.Panel275.Size = New System.Drawing.Size(109, 23)
        Me.Panel275.TabIndex = 3434
        '
        'TextBox148
        '
        Me.TextBox148.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox148.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(3, 3)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(101, 14)
        Me.TextBox148.TabIndex = 3
        Me.TextBox148.Text = "OVER VOLTAGE"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel276
        '
        Me.Panel276.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel276.Controls.Add(Me.TextBox149)
        Me.Panel276.Location = New System.Drawing.Point(3, 45)
        Me.Panel276.Name = "Panel276"
        Me.Panel276.Size = New System.Drawing.Size(109, 23)
        Me.Panel276.TabIndex = 3432
        '
        'TextBox149
        '
        Me.TextBox149.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox149.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox149.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(3, 3)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
        Me.TextBox149.Size = New System.Drawing.Size(101, 14)
        Me.TextBox149.TabIndex = 4
        Me.TextBox149.Text = "POWER GOOD"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel277
        '
        Me.Panel277.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel277.Controls.Add(Me.TextBox150)
        Me.Panel277.Location = New System.Drawing.Point(3, 69)
        Me.Panel277.Name = "Panel277"
        Me.Panel277.Size = New System.Drawing.Size(109, 23)
        Me.Panel277.TabIndex = 3433
        '
        'TextBox150
        '
        Me.TextBox150.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox150.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(5, 3)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Size = New System.Drawing.Size(98, 14)
        Me.TextBox150.TabIndex = 3
        Me.TextBox150.Text = "OVER CURRENT"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(2, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 16)
        Me.Label29.TabIndex = 3431
        Me.Label29.Text = "Mask:"
        '
        'Panel279
        '
        Me.Panel279.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel279.Controls.Add(Me.check_33_b6_D)
        Me.Panel279.Location = New System.Drawing.Point(114, 69)
        Me.Panel279.Name = "Panel279"
        Me.Panel279.Size = New System.Drawing.Size(90, 23)
        Me.Panel279.TabIndex = 3428
        '
        'check_33_b6_D
        '
        Me.check_33_b6_D.AutoSize = True
        Me.check_33_b6_D.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b6_D.Name = "check_33_b6_D"
        Me.check_33_b6_D.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b6_D.TabIndex = 5
        Me.check_33_b6_D.UseVisualStyleBackColor = True
        '
        'Panel283
        '
        Me.Panel283.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel283.Controls.Add(Me.check_32_b1_D)
        Me.Panel283.Controls.Add(Me.check_32_b2_D)
        Me.Panel283.Controls.Add(Me.check_32_b7_D)
        Me.Panel283.Location = New System.Drawing.Point(207, 43)
        Me.Panel283.Name = "Panel283"
        Me.Panel283.Size = New System.Drawing.Size(150, 73)
        Me.Panel283.TabIndex = 3421
        '
        'check_32_b1_D
        '
        Me.check_32_b1_D.AutoSize = True
        Me.check_32_b1_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b1_D.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b1_D.Location = New System.Drawing.Point(5, 50)
        Me.check_32_b1_D.Name = "check_32_b1_D"
        Me.check_32_b1_D.Size = New System.Drawing.Size(118, 19)
        Me.check_32_b1_D.TabIndex = 2354
        Me.check_32_b1_D.Text = "FLT_MASKTSDR"
        Me.check_32_b1_D.UseVisualStyleBackColor = True
        '
        'check_32_b2_D
        '
        Me.check_32_b2_D.AutoSize = True
        Me.check_32_b2_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b2_D.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b2_D.Location = New System.Drawing.Point(5, 27)
        Me.check_32_b2_D.Name = "check_32_b2_D"
        Me.check_32_b2_D.Size = New System.Drawing.Size(103, 19)
        Me.check_32_b2_D.TabIndex = 2353
        Me.check_32_b2_D.Text = "FLT_MASKHD"
        Me.check_32_b2_D.UseVisualStyleBackColor = True
        '
        'check_32_b7_D
        '
        Me.check_32_b7_D.AutoSize = True
        Me.check_32_b7_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b7_D.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b7_D.Location = New System.Drawing.Point(5, 4)
        Me.check_32_b7_D.Name = "check_32_b7_D"
        Me.check_32_b7_D.Size = New System.Drawing.Size(117, 19)
        Me.check_32_b7_D.TabIndex = 2349
        Me.check_32_b7_D.Text = "FLT_MASKUVLO"
        Me.check_32_b7_D.UseVisualStyleBackColor = True
        '
        'Panel285
        '
        Me.Panel285.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel285.Controls.Add(Me.check_33_b4_D)
        Me.Panel285.Location = New System.Drawing.Point(114, 117)
        Me.Panel285.Name = "Panel285"
        Me.Panel285.Size = New System.Drawing.Size(90, 23)
        Me.Panel285.TabIndex = 3409
        '
        'check_33_b4_D
        '
        Me.check_33_b4_D.AutoSize = True
        Me.check_33_b4_D.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b4_D.Name = "check_33_b4_D"
        Me.check_33_b4_D.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b4_D.TabIndex = 5
        Me.check_33_b4_D.UseVisualStyleBackColor = True
        '
        'Panel288
        '
        Me.Panel288.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel288.Controls.Add(Me.check_33_b7_D)
        Me.Panel288.Location = New System.Drawing.Point(114, 45)
        Me.Panel288.Name = "Panel288"
        Me.Panel288.Size = New System.Drawing.Size(90, 23)
        Me.Panel288.TabIndex = 3401
        '
        'check_33_b7_D
        '
        Me.check_33_b7_D.AutoSize = True
        Me.check_33_b7_D.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b7_D.Name = "check_33_b7_D"
        Me.check_33_b7_D.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b7_D.TabIndex = 5
        Me.check_33_b7_D.UseVisualStyleBackColor = True
        '
        'Panel289
        '
        Me.Panel289.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel289.Controls.Add(Me.check_33_b5_D)
        Me.Panel289.Location = New System.Drawing.Point(114, 93)
        Me.Panel289.Name = "Panel289"
        Me.Panel289.Size = New System.Drawing.Size(90, 23)
        Me.Panel289.TabIndex = 3403
        '
        'check_33_b5_D
        '
        Me.check_33_b5_D.AutoSize = True
        Me.check_33_b5_D.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b5_D.Name = "check_33_b5_D"
        Me.check_33_b5_D.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b5_D.TabIndex = 5
        Me.check_33_b5_D.UseVisualStyleBackColor = True
        '
        'Panel292
        '
        Me.Panel292.BackColor = System.Drawing.Color.DimGray
        Me.Panel292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel292.Controls.Add(Me.TextBox153)
        Me.Panel292.Location = New System.Drawing.Point(113, 21)
        Me.Panel292.Name = "Panel292"
        Me.Panel292.Size = New System.Drawing.Size(91, 22)
        Me.Panel292.TabIndex = 2795
        '
        'TextBox153
        '
        Me.TextBox153.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox153.BackColor = System.Drawing.Color.DimGray
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox153.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox153.Location = New System.Drawing.Point(0, 2)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Size = New System.Drawing.Size(86, 14)
        Me.TextBox153.TabIndex = 1
        Me.TextBox153.Text = "BUCK1 (0x33)"
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_apply_Mask
        '
        Me.btn_apply_Mask.BackgroundImage = CType(resources.GetObject("btn_apply_Mask.BackgroundImage"), System.Drawing.Image)
        Me.btn_apply_Mask.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_apply_Mask.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_apply_Mask.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_apply_Mask.Image = CType(resources.GetObject("btn_apply_Mask.Image"), System.Drawing.Image)
        Me.btn_apply_Mask.Location = New System.Drawing.Point(623, 292)
        Me.btn_apply_Mask.Name = "btn_apply_Mask"
        Me.btn_apply_Mask.Size = New System.Drawing.Size(139, 41)
        Me.btn_apply_Mask.TabIndex = 2823
        Me.btn_apply_Mask.Text = "Apply"
        Me.btn_apply_Mask.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_apply_Mask.UseVisualStyleBackColor = True
        '
        'page_hidden
        '
        Me.page_hidden.BackColor = System.Drawing.Color.DarkGray
        Me.page_hidden.Controls.Add(Me.Panel325)
        Me.page_hidden.Controls.Add(Me.Panel240)
        Me.page_hidden.Controls.Add(Me.btn_apply_hidden)
        Me.page_hidden.Location = New System.Drawing.Point(4, 24)
        Me.page_hidden.Name = "page_hidden"
        Me.page_hidden.Padding = New System.Windows.Forms.Padding(3)
        Me.page_hidden.Size = New System.Drawing.Size(775, 399)
        Me.page_hidden.TabIndex = 8
        Me.page_hidden.Text = "Hidden Mode"
        '
        'Panel325
        '
        Me.Panel325.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel325.Controls.Add(Me.Panel362)
        Me.Panel325.Controls.Add(Me.Panel364)
        Me.Panel325.Location = New System.Drawing.Point(4, 7)
        Me.Panel325.Name = "Panel325"
        Me.Panel325.Size = New System.Drawing.Size(269, 206)
        Me.Panel325.TabIndex = 3534
        '
        'Panel362
        '
        Me.Panel362.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel362.Controls.Add(Me.cbox_23_b0)
        Me.Panel362.Controls.Add(Me.cbox_23_b1)
        Me.Panel362.Controls.Add(Me.cbox_23_b2)
        Me.Panel362.Controls.Add(Me.cbox_23_b5)
        Me.Panel362.Controls.Add(Me.Label59)
        Me.Panel362.Controls.Add(Me.Label60)
        Me.Panel362.Controls.Add(Me.Label61)
        Me.Panel362.Controls.Add(Me.Label64)
        Me.Panel362.Controls.Add(Me.Label65)
        Me.Panel362.Controls.Add(Me.cbox_23_b7)
        Me.Panel362.Location = New System.Drawing.Point(4, 26)
        Me.Panel362.Name = "Panel362"
        Me.Panel362.Size = New System.Drawing.Size(258, 171)
        Me.Panel362.TabIndex = 2825
        '
        'cbox_23_b0
        '
        Me.cbox_23_b0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b0.FormattingEnabled = True
        Me.cbox_23_b0.Items.AddRange(New Object() {"Byte mode", "Byte mode with packet "})
        Me.cbox_23_b0.Location = New System.Drawing.Point(102, 133)
        Me.cbox_23_b0.Name = "cbox_23_b0"
        Me.cbox_23_b0.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b0.TabIndex = 3385
        '
        'cbox_23_b1
        '
        Me.cbox_23_b1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b1.FormattingEnabled = True
        Me.cbox_23_b1.Items.AddRange(New Object() {"Leading", "Tralling"})
        Me.cbox_23_b1.Location = New System.Drawing.Point(102, 102)
        Me.cbox_23_b1.Name = "cbox_23_b1"
        Me.cbox_23_b1.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b1.TabIndex = 3384
        '
        'cbox_23_b2
        '
        Me.cbox_23_b2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b2.FormattingEnabled = True
        Me.cbox_23_b2.Items.AddRange(New Object() {"Active high", "Active low"})
        Me.cbox_23_b2.Location = New System.Drawing.Point(102, 71)
        Me.cbox_23_b2.Name = "cbox_23_b2"
        Me.cbox_23_b2.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b2.TabIndex = 3383
        '
        'cbox_23_b5
        '
        Me.cbox_23_b5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b5.FormattingEnabled = True
        Me.cbox_23_b5.Items.AddRange(New Object() {"1:READ, 0:WRITE", "1:WRITE 0:READ"})
        Me.cbox_23_b5.Location = New System.Drawing.Point(102, 40)
        Me.cbox_23_b5.Name = "cbox_23_b5"
        Me.cbox_23_b5.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b5.TabIndex = 3380
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label59.Location = New System.Drawing.Point(4, 136)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(64, 15)
        Me.Label59.TabIndex = 2733
        Me.Label59.Text = "SPIMODE:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label60.Location = New System.Drawing.Point(4, 105)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(98, 15)
        Me.Label60.TabIndex = 2732
        Me.Label60.Text = "IO_CHIPCPHAL:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label61.Location = New System.Drawing.Point(3, 74)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(81, 15)
        Me.Label61.TabIndex = 2731
        Me.Label61.Text = "IO_SPICPOL:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label64.Location = New System.Drawing.Point(3, 43)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(92, 15)
        Me.Label64.TabIndex = 2728
        Me.Label64.Text = "IO_SPIRWPOL:"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label65.Location = New System.Drawing.Point(2, 15)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(96, 15)
        Me.Label65.TabIndex = 2720
        Me.Label65.Text = "IO_I2C_SPEED:"
        '
        'cbox_23_b7
        '
        Me.cbox_23_b7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b7.FormattingEnabled = True
        Me.cbox_23_b7.Items.AddRange(New Object() {"NM", "HSM"})
        Me.cbox_23_b7.Location = New System.Drawing.Point(102, 10)
        Me.cbox_23_b7.Name = "cbox_23_b7"
        Me.cbox_23_b7.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b7.TabIndex = 2726
        '
        'Panel364
        '
        Me.Panel364.BackColor = System.Drawing.Color.DimGray
        Me.Panel364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel364.Controls.Add(Me.TextBox198)
        Me.Panel364.Location = New System.Drawing.Point(4, 5)
        Me.Panel364.Name = "Panel364"
        Me.Panel364.Size = New System.Drawing.Size(258, 21)
        Me.Panel364.TabIndex = 2826
        '
        'TextBox198
        '
        Me.TextBox198.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox198.BackColor = System.Drawing.Color.DimGray
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox198.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox198.Location = New System.Drawing.Point(0, 2)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.ReadOnly = True
        Me.TextBox198.Size = New System.Drawing.Size(247, 14)
        Me.TextBox198.TabIndex = 1
        Me.TextBox198.Text = "IO_SPICFG (0x23)"
        Me.TextBox198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel240
        '
        Me.Panel240.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel240.Controls.Add(Me.Panel323)
        Me.Panel240.Controls.Add(Me.Panel324)
        Me.Panel240.Location = New System.Drawing.Point(279, 7)
        Me.Panel240.Name = "Panel240"
        Me.Panel240.Size = New System.Drawing.Size(192, 78)
        Me.Panel240.TabIndex = 3517
        '
        'Panel323
        '
        Me.Panel323.BackColor = System.Drawing.Color.DimGray
        Me.Panel323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel323.Controls.Add(Me.TextBox166)
        Me.Panel323.Location = New System.Drawing.Point(6, 6)
        Me.Panel323.Name = "Panel323"
        Me.Panel323.Size = New System.Drawing.Size(178, 21)
        Me.Panel323.TabIndex = 2823
        '
        'TextBox166
        '
        Me.TextBox166.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox166.BackColor = System.Drawing.Color.DimGray
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox166.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox166.Location = New System.Drawing.Point(0, 2)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Size = New System.Drawing.Size(173, 14)
        Me.TextBox166.TabIndex = 1
        Me.TextBox166.Text = "HOT_DIE_CFG (0xAA)"
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel324
        '
        Me.Panel324.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel324.Controls.Add(Me.cbox_AA_b1_0)
        Me.Panel324.Controls.Add(Me.Label58)
        Me.Panel324.Location = New System.Drawing.Point(6, 27)
        Me.Panel324.Name = "Panel324"
        Me.Panel324.Size = New System.Drawing.Size(178, 43)
        Me.Panel324.TabIndex = 2822
        '
        'cbox_AA_b1_0
        '
        Me.cbox_AA_b1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_AA_b1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_AA_b1_0.FormattingEnabled = True
        Me.cbox_AA_b1_0.Items.AddRange(New Object() {"85 ˚C", "97 ˚C", "109 ˚C", "121 ˚C"})
        Me.cbox_AA_b1_0.Location = New System.Drawing.Point(91, 7)
        Me.cbox_AA_b1_0.Name = "cbox_AA_b1_0"
        Me.cbox_AA_b1_0.Size = New System.Drawing.Size(79, 23)
        Me.cbox_AA_b1_0.TabIndex = 2357
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label58.Location = New System.Drawing.Point(3, 11)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(85, 15)
        Me.Label58.TabIndex = 2722
        Me.Label58.Text = "THRESHOLD:"
        '
        'btn_apply_hidden
        '
        Me.btn_apply_hidden.BackgroundImage = CType(resources.GetObject("btn_apply_hidden.BackgroundImage"), System.Drawing.Image)
        Me.btn_apply_hidden.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_apply_hidden.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_apply_hidden.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_apply_hidden.Image = CType(resources.GetObject("btn_apply_hidden.Image"), System.Drawing.Image)
        Me.btn_apply_hidden.Location = New System.Drawing.Point(376, 177)
        Me.btn_apply_hidden.Name = "btn_apply_hidden"
        Me.btn_apply_hidden.Size = New System.Drawing.Size(95, 36)
        Me.btn_apply_hidden.TabIndex = 3533
        Me.btn_apply_hidden.Text = "Apply"
        Me.btn_apply_hidden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_apply_hidden.UseVisualStyleBackColor = True
        '
        'Panel489
        '
        Me.Panel489.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel489.Controls.Add(Me.cbox_ID)
        Me.Panel489.Controls.Add(Me.btn_read_All)
        Me.Panel489.Controls.Add(Me.btn_refresh)
        Me.Panel489.Controls.Add(Me.Label9)
        Me.Panel489.Location = New System.Drawing.Point(825, 51)
        Me.Panel489.Name = "Panel489"
        Me.Panel489.Size = New System.Drawing.Size(303, 82)
        Me.Panel489.TabIndex = 3535
        '
        'cbox_ID
        '
        Me.cbox_ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_ID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_ID.FormattingEnabled = True
        Me.cbox_ID.Items.AddRange(New Object() {"No device detected"})
        Me.cbox_ID.Location = New System.Drawing.Point(128, 9)
        Me.cbox_ID.Name = "cbox_ID"
        Me.cbox_ID.Size = New System.Drawing.Size(73, 23)
        Me.cbox_ID.TabIndex = 2480
        '
        'btn_read_All
        '
        Me.btn_read_All.BackgroundImage = CType(resources.GetObject("btn_read_All.BackgroundImage"), System.Drawing.Image)
        Me.btn_read_All.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_read_All.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_read_All.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_read_All.Image = CType(resources.GetObject("btn_read_All.Image"), System.Drawing.Image)
        Me.btn_read_All.Location = New System.Drawing.Point(111, 37)
        Me.btn_read_All.Name = "btn_read_All"
        Me.btn_read_All.Size = New System.Drawing.Size(90, 36)
        Me.btn_read_All.TabIndex = 2481
        Me.btn_read_All.Text = "Read All"
        Me.btn_read_All.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_read_All.UseVisualStyleBackColor = True
        '
        'btn_refresh
        '
        Me.btn_refresh.BackgroundImage = CType(resources.GetObject("btn_refresh.BackgroundImage"), System.Drawing.Image)
        Me.btn_refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_refresh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_refresh.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_refresh.Image = CType(resources.GetObject("btn_refresh.Image"), System.Drawing.Image)
        Me.btn_refresh.Location = New System.Drawing.Point(18, 37)
        Me.btn_refresh.Name = "btn_refresh"
        Me.btn_refresh.Size = New System.Drawing.Size(90, 36)
        Me.btn_refresh.TabIndex = 2304
        Me.btn_refresh.Text = " Refresh"
        Me.btn_refresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_refresh.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(31, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 15)
        Me.Label9.TabIndex = 2204
        Me.Label9.Text = "Slave Address :"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(825, 143)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(303, 424)
        Me.TabControl1.TabIndex = 3536
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage1.Controls.Add(Me.btn_Clear)
        Me.TabPage1.Controls.Add(Me.txt_status)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(295, 396)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "History"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage2.Controls.Add(Me.btn_Clear_Script)
        Me.TabPage2.Controls.Add(Me.btn_Load_Script)
        Me.TabPage2.Controls.Add(Me.btn_Save_Script)
        Me.TabPage2.Controls.Add(Me.btn_Loop_Script)
        Me.TabPage2.Controls.Add(Me.btn_Run_Script)
        Me.TabPage2.Controls.Add(Me.NU_Loop_Script)
        Me.TabPage2.Controls.Add(Me.txt_status_script)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(295, 396)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Script"
        '
        'btn_Clear_Script
        '
        Me.btn_Clear_Script.BackColor = System.Drawing.Color.LightGray
        Me.btn_Clear_Script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Clear_Script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear_Script.ForeColor = System.Drawing.Color.Black
        Me.btn_Clear_Script.Image = CType(resources.GetObject("btn_Clear_Script.Image"), System.Drawing.Image)
        Me.btn_Clear_Script.Location = New System.Drawing.Point(8, 306)
        Me.btn_Clear_Script.Name = "btn_Clear_Script"
        Me.btn_Clear_Script.Size = New System.Drawing.Size(89, 41)
        Me.btn_Clear_Script.TabIndex = 3554
        Me.btn_Clear_Script.Text = "Clear"
        Me.btn_Clear_Script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Clear_Script.UseVisualStyleBackColor = False
        '
        'btn_Load_Script
        '
        Me.btn_Load_Script.BackColor = System.Drawing.Color.LightGray
        Me.btn_Load_Script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Load_Script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Load_Script.ForeColor = System.Drawing.Color.Black
        Me.btn_Load_Script.Image = CType(resources.GetObject("btn_Load_Script.Image"), System.Drawing.Image)
        Me.btn_Load_Script.Location = New System.Drawing.Point(198, 346)
        Me.btn_Load_Script.Name = "btn_Load_Script"
        Me.btn_Load_Script.Size = New System.Drawing.Size(89, 41)
        Me.btn_Load_Script.TabIndex = 3557
        Me.btn_Load_Script.Text = "Load"
        Me.btn_Load_Script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Load_Script.UseVisualStyleBackColor = False
        '
        'btn_Save_Script
        '
        Me.btn_Save_Script.BackColor = System.Drawing.Color.LightGray
        Me.btn_Save_Script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Save_Script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save_Script.ForeColor = System.Drawing.Color.Black
        Me.btn_Save_Script.Image = CType(resources.GetObject("btn_Save_Script.Image"), System.Drawing.Image)
        Me.btn_Save_Script.Location = New System.Drawing.Point(198, 306)
        Me.btn_Save_Script.Name = "btn_Save_Script"
        Me.btn_Save_Script.Size = New System.Drawing.Size(89, 41)
        Me.btn_Save_Script.TabIndex = 3554
        Me.btn_Save_Script.Text = "Save"
        Me.btn_Save_Script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Save_Script.UseVisualStyleBackColor = False
        '
        'btn_Loop_Script
        '
        Me.btn_Loop_Script.BackColor = System.Drawing.Color.LightGray
        Me.btn_Loop_Script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Loop_Script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Loop_Script.ForeColor = System.Drawing.Color.Black
        Me.btn_Loop_Script.Image = CType(resources.GetObject("btn_Loop_Script.Image"), System.Drawing.Image)
        Me.btn_Loop_Script.Location = New System.Drawing.Point(103, 346)
        Me.btn_Loop_Script.Name = "btn_Loop_Script"
        Me.btn_Loop_Script.Size = New System.Drawing.Size(89, 41)
        Me.btn_Loop_Script.TabIndex = 3553
        Me.btn_Loop_Script.Text = "Loop"
        Me.btn_Loop_Script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Loop_Script.UseVisualStyleBackColor = False
        '
        'btn_Run_Script
        '
        Me.btn_Run_Script.BackColor = System.Drawing.Color.LightGray
        Me.btn_Run_Script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Run_Script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Run_Script.ForeColor = System.Drawing.Color.Black
        Me.btn_Run_Script.Image = CType(resources.GetObject("btn_Run_Script.Image"), System.Drawing.Image)
        Me.btn_Run_Script.Location = New System.Drawing.Point(103, 306)
        Me.btn_Run_Script.Name = "btn_Run_Script"
        Me.btn_Run_Script.Size = New System.Drawing.Size(89, 41)
        Me.btn_Run_Script.TabIndex = 3552
        Me.btn_Run_Script.Text = "Run"
        Me.btn_Run_Script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Run_Script.UseVisualStyleBackColor = False
        '
        'NU_Loop_Script
        '
        Me.NU_Loop_Script.Location = New System.Drawing.Point(6, 356)
        Me.NU_Loop_Script.Name = "NU_Loop_Script"
        Me.NU_Loop_Script.Size = New System.Drawing.Size(88, 21)
        Me.NU_Loop_Script.TabIndex = 3554
        Me.NU_Loop_Script.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_status_script
        '
        Me.txt_status_script.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_status_script.Location = New System.Drawing.Point(6, 6)
        Me.txt_status_script.Multiline = True
        Me.txt_status_script.Name = "txt_status_script"
        Me.txt_status_script.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_status_script.Size = New System.Drawing.Size(283, 295)
        Me.txt_status_script.TabIndex = 2092
        '
        'btn_unlock
        '
        Me.btn_unlock.BackgroundImage = CType(resources.GetObject("btn_unlock.BackgroundImage"), System.Drawing.Image)
        Me.btn_unlock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_unlock.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_unlock.ForeColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btn_unlock.Image = CType(resources.GetObject("btn_unlock.Image"), System.Drawing.Image)
        Me.btn_unlock.Location = New System.Drawing.Point(825, 5)
        Me.btn_unlock.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_unlock.Name = "btn_unlock"
        Me.btn_unlock.Size = New System.Drawing.Size(118, 42)
        Me.btn_unlock.TabIndex = 2709
        Me.btn_unlock.Text = "UNLOCK"
        Me.btn_unlock.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_unlock.UseVisualStyleBackColor = True
        Me.btn_unlock.Visible = False
        '
        'btn_lock
        '
        Me.btn_lock.BackColor = System.Drawing.Color.DimGray
        Me.btn_lock.BackgroundImage = CType(resources.GetObject("btn_lock.BackgroundImage"), System.Drawing.Image)
        Me.btn_lock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_lock.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_lock.ForeColor = System.Drawing.Color.LightYellow
        Me.btn_lock.Image = CType(resources.GetObject("btn_lock.Image"), System.Drawing.Image)
        Me.btn_lock.Location = New System.Drawing.Point(824, 4)
        Me.btn_lock.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_lock.Name = "btn_lock"
        Me.btn_lock.Size = New System.Drawing.Size(118, 42)
        Me.btn_lock.TabIndex = 2710
        Me.btn_lock.Text = "LOCK "
        Me.btn_lock.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_lock.UseVisualStyleBackColor = False
        Me.btn_lock.Visible = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1142, 611)
        Me.Controls.Add(Me.btn_unlock)
        Me.Controls.Add(Me.Panel489)
        Me.Controls.Add(Me.btn_lock)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.panel_monitor)
        Me.Controls.Add(Me.TabControl_Main)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RTQ5756: Multi-Phase Step-Down Converter with I2C Interface GUI (Script Versio" &
    "n)"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.panel_monitor.ResumeLayout(False)
        Me.panel_monitor.PerformLayout()
        CType(Me.pic_connect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_status_B.ResumeLayout(False)
        Me.Panel328.ResumeLayout(False)
        CType(Me.pic_17_b6_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel103.ResumeLayout(False)
        CType(Me.pic_17_b4_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel329.ResumeLayout(False)
        CType(Me.pic_16_b6_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel331.ResumeLayout(False)
        Me.Panel331.PerformLayout()
        Me.Panel332.ResumeLayout(False)
        CType(Me.pic_14_b6_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel106.ResumeLayout(False)
        CType(Me.pic_16_b4_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel108.ResumeLayout(False)
        Me.Panel108.PerformLayout()
        Me.Panel109.ResumeLayout(False)
        CType(Me.pic_14_b4_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel330.ResumeLayout(False)
        CType(Me.pic_15_b6_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel110.ResumeLayout(False)
        CType(Me.pic_17_b7_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel111.ResumeLayout(False)
        Me.Panel111.PerformLayout()
        Me.Panel107.ResumeLayout(False)
        CType(Me.pic_15_b4_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel112.ResumeLayout(False)
        Me.Panel112.PerformLayout()
        Me.Panel113.ResumeLayout(False)
        CType(Me.pic_17_b5_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel119.ResumeLayout(False)
        Me.Panel119.PerformLayout()
        Me.Panel118.ResumeLayout(False)
        CType(Me.pic_16_b5_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel120.ResumeLayout(False)
        CType(Me.pic_14_b7_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel114.ResumeLayout(False)
        CType(Me.pic_16_b7_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel121.ResumeLayout(False)
        Me.Panel121.PerformLayout()
        Me.Panel122.ResumeLayout(False)
        Me.Panel122.PerformLayout()
        Me.Panel123.ResumeLayout(False)
        CType(Me.pic_14_b5_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel116.ResumeLayout(False)
        Me.Panel116.PerformLayout()
        Me.Panel115.ResumeLayout(False)
        CType(Me.pic_15_b7_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel117.ResumeLayout(False)
        CType(Me.pic_15_b5_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_status_C_E.ResumeLayout(False)
        Me.Panel94.ResumeLayout(False)
        CType(Me.pic_15_b6_C_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel95.ResumeLayout(False)
        Me.Panel95.PerformLayout()
        Me.Panel96.ResumeLayout(False)
        CType(Me.pic_14_b6_C_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        CType(Me.pic_15_b4_C_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        CType(Me.pic_14_b4_C_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        CType(Me.pic_15_b7_C_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        CType(Me.pic_15_b5_C_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        CType(Me.pic_14_b7_C_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        CType(Me.pic_14_b5_C_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_status_A.ResumeLayout(False)
        Me.Panel333.ResumeLayout(False)
        CType(Me.pic_16_b6_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel334.ResumeLayout(False)
        CType(Me.pic_15_b6_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel335.ResumeLayout(False)
        Me.Panel335.PerformLayout()
        Me.Panel336.ResumeLayout(False)
        CType(Me.pic_14_b6_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel124.ResumeLayout(False)
        CType(Me.pic_16_b4_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel125.ResumeLayout(False)
        CType(Me.pic_15_b4_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel126.ResumeLayout(False)
        Me.Panel126.PerformLayout()
        Me.Panel127.ResumeLayout(False)
        CType(Me.pic_14_b4_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel128.ResumeLayout(False)
        Me.Panel128.PerformLayout()
        Me.Panel129.ResumeLayout(False)
        CType(Me.pic_16_b7_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel130.ResumeLayout(False)
        CType(Me.pic_15_b7_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel131.ResumeLayout(False)
        Me.Panel131.PerformLayout()
        Me.Panel132.ResumeLayout(False)
        CType(Me.pic_15_b5_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel133.ResumeLayout(False)
        CType(Me.pic_16_b5_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel134.ResumeLayout(False)
        Me.Panel134.PerformLayout()
        Me.Panel135.ResumeLayout(False)
        CType(Me.pic_14_b7_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel136.ResumeLayout(False)
        Me.Panel136.PerformLayout()
        Me.Panel137.ResumeLayout(False)
        Me.Panel137.PerformLayout()
        Me.Panel138.ResumeLayout(False)
        CType(Me.pic_14_b5_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_status_D.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        CType(Me.pic_14_b6_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel84.ResumeLayout(False)
        Me.Panel84.PerformLayout()
        Me.Panel86.ResumeLayout(False)
        CType(Me.pic_14_b4_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel89.ResumeLayout(False)
        Me.Panel89.PerformLayout()
        Me.Panel92.ResumeLayout(False)
        CType(Me.pic_14_b7_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel98.ResumeLayout(False)
        Me.Panel98.PerformLayout()
        Me.Panel100.ResumeLayout(False)
        Me.Panel100.PerformLayout()
        Me.Panel101.ResumeLayout(False)
        CType(Me.pic_14_b5_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel104.ResumeLayout(False)
        Me.Panel104.PerformLayout()
        Me.Panel105.ResumeLayout(False)
        Me.Panel105.PerformLayout()
        Me.Panel_other_B.ResumeLayout(False)
        Me.Panel268.ResumeLayout(False)
        Me.Panel278.ResumeLayout(False)
        Me.Panel278.PerformLayout()
        Me.Panel284.ResumeLayout(False)
        Me.Panel284.PerformLayout()
        Me.Panel293.ResumeLayout(False)
        Me.Panel294.ResumeLayout(False)
        Me.Panel294.PerformLayout()
        Me.Panel295.ResumeLayout(False)
        Me.Panel295.PerformLayout()
        Me.Panel296.ResumeLayout(False)
        Me.Panel297.ResumeLayout(False)
        Me.Panel297.PerformLayout()
        Me.Panel298.ResumeLayout(False)
        Me.Panel298.PerformLayout()
        Me.Panel299.ResumeLayout(False)
        Me.Panel299.PerformLayout()
        Me.page_register.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DG_GPIO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NU_Delay_Script, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel496.ResumeLayout(False)
        Me.Panel496.PerformLayout()
        CType(Me.num_addr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_i2c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.page_Other.ResumeLayout(False)
        Me.Panel_other_C_E.ResumeLayout(False)
        Me.Panel300.ResumeLayout(False)
        Me.Panel301.ResumeLayout(False)
        Me.Panel301.PerformLayout()
        Me.Panel302.ResumeLayout(False)
        Me.Panel302.PerformLayout()
        Me.Panel306.ResumeLayout(False)
        Me.Panel307.ResumeLayout(False)
        Me.Panel307.PerformLayout()
        Me.Panel308.ResumeLayout(False)
        Me.Panel308.PerformLayout()
        Me.Panel309.ResumeLayout(False)
        Me.Panel310.ResumeLayout(False)
        Me.Panel310.PerformLayout()
        Me.Panel311.ResumeLayout(False)
        Me.Panel311.PerformLayout()
        Me.Panel312.ResumeLayout(False)
        Me.Panel312.PerformLayout()
        Me.Panel_other_D.ResumeLayout(False)
        Me.Panel286.ResumeLayout(False)
        Me.Panel287.ResumeLayout(False)
        Me.Panel287.PerformLayout()
        Me.Panel291.ResumeLayout(False)
        Me.Panel291.PerformLayout()
        Me.Panel316.ResumeLayout(False)
        Me.Panel317.ResumeLayout(False)
        Me.Panel317.PerformLayout()
        Me.Panel318.ResumeLayout(False)
        Me.Panel318.PerformLayout()
        Me.Panel319.ResumeLayout(False)
        Me.Panel320.ResumeLayout(False)
        Me.Panel320.PerformLayout()
        Me.Panel321.ResumeLayout(False)
        Me.Panel321.PerformLayout()
        Me.Panel322.ResumeLayout(False)
        Me.Panel322.PerformLayout()
        Me.Panel_other_A.ResumeLayout(False)
        Me.Panel64.ResumeLayout(False)
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        Me.page_main.ResumeLayout(False)
        Me.Panel_main_B.ResumeLayout(False)
        Me.Panel173.ResumeLayout(False)
        Me.Panel173.PerformLayout()
        Me.Panel174.ResumeLayout(False)
        Me.Panel174.PerformLayout()
        Me.Panel175.ResumeLayout(False)
        Me.Panel175.PerformLayout()
        Me.Panel176.ResumeLayout(False)
        Me.Panel176.PerformLayout()
        Me.Panel353.ResumeLayout(False)
        Me.Panel353.PerformLayout()
        Me.Panel356.ResumeLayout(False)
        Me.Panel356.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.Panel91.ResumeLayout(False)
        Me.Panel91.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel157.ResumeLayout(False)
        Me.Panel157.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel90.ResumeLayout(False)
        Me.Panel90.PerformLayout()
        Me.Panel177.ResumeLayout(False)
        Me.Panel177.PerformLayout()
        Me.Panel156.ResumeLayout(False)
        Me.Panel156.PerformLayout()
        Me.Panel180.ResumeLayout(False)
        Me.Panel180.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel35.ResumeLayout(False)

    End Sub

End Class
