Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.pic_15_b7_C_E.TabIndex = 2483
        Me.pic_15_b7_C_E.TabStop = False
        Me.Panel26.BackColor = System.Drawing.Color.LightYellow
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.pic_15_b5_C_E)
        Me.Panel26.Location = New System.Drawing.Point(217, 48)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(95, 23)
        Me.Panel26.TabIndex = 3424
        '
        'pic_15_b5_C_E
        '
        Me.pic_15_b5_C_E.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_15_b5_C_E.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b5_C_E.Location = New System.Drawing.Point(39, 2)
        Me.pic_15_b5_C_E.Name = "pic_15_b5_C_E"
        Me.pic_15_b5_C_E.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b5_C_E.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b5_C_E.TabIndex = 2481
        Me.pic_15_b5_C_E.TabStop = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.TextBox8)
        Me.Panel29.Location = New System.Drawing.Point(217, 3)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(95, 20)
        Me.Panel29.TabIndex = 3422
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.BackColor = System.Drawing.Color.DimGray
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox8.Location = New System.Drawing.Point(3, 2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(87, 14)
        Me.TextBox8.TabIndex = 1
        Me.TextBox8.Text = "BUCK2 (0x15)"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.LightYellow
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.pic_14_b7_C_E)
        Me.Panel30.Location = New System.Drawing.Point(120, 24)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(95, 23)
        Me.Panel30.TabIndex = 3416
        '
        'pic_14_b7_C_E
        '
        Me.pic_14_b7_C_E.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_14_b7_C_E.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b7_C_E.Location = New System.Drawing.Point(39, 3)
        Me.pic_14_b7_C_E.Name = "pic_14_b7_C_E"
        Me.pic_14_b7_C_E.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b7_C_E.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b7_C_E.TabIndex = 2484
        Me.pic_14_b7_C_E.TabStop = False
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.LightYellow
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Controls.Add(Me.TextBox10)
        Me.Panel57.Location = New System.Drawing.Point(3, 24)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(116, 23)
        Me.Panel57.TabIndex = 3417
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(0, 3)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(114, 14)
        Me.TextBox10.TabIndex = 3
        Me.TextBox10.Text = "POWER GOOD"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.LightYellow
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel70.Controls.Add(Me.TextBox12)
        Me.Panel70.Location = New System.Drawing.Point(3, 48)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(116, 23)
        Me.Panel70.TabIndex = 3419
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(0, 2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(114, 14)
        Me.TextBox12.TabIndex = 2
        Me.TextBox12.Text = "OVER VOLTAGE"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.LightYellow
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel72.Controls.Add(Me.pic_14_b5_C_E)
        Me.Panel72.Location = New System.Drawing.Point(120, 48)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(95, 23)
        Me.Panel72.TabIndex = 3418
        '
        'pic_14_b5_C_E
        '
        Me.pic_14_b5_C_E.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b5_C_E.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b5_C_E.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b5_C_E.Name = "pic_14_b5_C_E"
        Me.pic_14_b5_C_E.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b5_C_E.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b5_C_E.TabIndex = 2483
        Me.pic_14_b5_C_E.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label5.Location = New System.Drawing.Point(638, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 15)
        Me.Label5.TabIndex = 3394
        Me.Label5.Text = "Part No.:"
        '
        'Panel_status_A
        '
        Me.Panel_status_A.BackColor = System.Drawing.Color.DimGray
        Me.Panel_status_A.Controls.Add(Me.Panel333)
        Me.Panel_status_A.Controls.Add(Me.Panel334)
        Me.Panel_status_A.Controls.Add(Me.Panel335)
        Me.Panel_status_A.Controls.Add(Me.Panel336)
        Me.Panel_status_A.Controls.Add(Me.Panel124)
        Me.Panel_status_A.Controls.Add(Me.Panel125)
        Me.Panel_status_A.Controls.Add(Me.Panel126)
        Me.Panel_status_A.Controls.Add(Me.Panel127)
        Me.Panel_status_A.Controls.Add(Me.Panel128)
        Me.Panel_status_A.Controls.Add(Me.Panel129)
        Me.Panel_status_A.Controls.Add(Me.Panel130)
        Me.Panel_status_A.Controls.Add(Me.Panel131)
        Me.Panel_status_A.Controls.Add(Me.Panel132)
        Me.Panel_status_A.Controls.Add(Me.Panel133)
        Me.Panel_status_A.Controls.Add(Me.Panel134)
        Me.Panel_status_A.Controls.Add(Me.Panel135)
        Me.Panel_status_A.Controls.Add(Me.Panel136)
        Me.Panel_status_A.Controls.Add(Me.Panel137)
        Me.Panel_status_A.Controls.Add(Me.Panel138)
        Me.Panel_status_A.Location = New System.Drawing.Point(3, 3)
        Me.Panel_status_A.Name = "Panel_status_A"
        Me.Panel_status_A.Size = New System.Drawing.Size(521, 126)
        Me.Panel_status_A.TabIndex = 3435
        '
        'Panel333
        '
        Me.Panel333.BackColor = System.Drawing.Color.Ivory
        Me.Panel333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel333.Controls.Add(Me.pic_16_b6_A)
        Me.Panel333.Location = New System.Drawing.Point(316, 96)
        Me.Panel333.Name = "Panel333"
        Me.Panel333.Size = New System.Drawing.Size(95, 23)
        Me.Panel333.TabIndex = 3442
        '
        'pic_16_b6_A
        '
        Me.pic_16_b6_A.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_16_b6_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_16_b6_A.Location = New System.Drawing.Point(39, 2)
        Me.pic_16_b6_A.Name = "pic_16_b6_A"
        Me.pic_16_b6_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_16_b6_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_16_b6_A.TabIndex = 2481
        Me.pic_16_b6_A.TabStop = False
        '
        'Panel334
        '
        Me.Panel334.BackColor = System.Drawing.Color.Ivory
        Me.Panel334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel334.Controls.Add(Me.pic_15_b6_A)
        Me.Panel334.Location = New System.Drawing.Point(218, 96)
        Me.Panel334.Name = "Panel334"
        Me.Panel334.Size = New System.Drawing.Size(95, 23)
        Me.Panel334.TabIndex = 3441
        '
        'pic_15_b6_A
        '
        Me.pic_15_b6_A.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_15_b6_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b6_A.Location = New System.Drawing.Point(39, 2)
        Me.pic_15_b6_A.Name = "pic_15_b6_A"
        Me.pic_15_b6_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b6_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b6_A.TabIndex = 2481
        Me.pic_15_b6_A.TabStop = False
        '
        'Panel335
        '
        Me.Panel335.BackColor = System.Drawing.Color.Ivory
        Me.Panel335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel335.Controls.Add(Me.TextBox178)
        Me.Panel335.Location = New System.Drawing.Point(3, 96)
        Me.Panel335.Name = "Panel335"
        Me.Panel335.Size = New System.Drawing.Size(116, 23)
        Me.Panel335.TabIndex = 3440
        '
        'TextBox178
        '
        Me.TextBox178.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox178.BackColor = System.Drawing.Color.Ivory
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox178.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(0, 2)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.ReadOnly = True
        Me.TextBox178.Size = New System.Drawing.Size(114, 14)
        Me.TextBox178.TabIndex = 2
        Me.TextBox178.Text = "OVER CURRENT"
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel336
        '
        Me.Panel336.BackColor = System.Drawing.Color.Ivory
        Me.Panel336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel336.Controls.Add(Me.pic_14_b6_A)
        Me.Panel336.Location = New System.Drawing.Point(120, 96)
        Me.Panel336.Name = "Panel336"
        Me.Panel336.Size = New System.Drawing.Size(95, 23)
        Me.Panel336.TabIndex = 3439
        '
        'pic_14_b6_A
        '
        Me.pic_14_b6_A.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b6_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b6_A.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b6_A.Name = "pic_14_b6_A"
        Me.pic_14_b6_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b6_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b6_A.TabIndex = 2483
        Me.pic_14_b6_A.TabStop = False
        '
        'Panel124
        '
        Me.Panel124.BackColor = System.Drawing.Color.Ivory
        Me.Panel124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel124.Controls.Add(Me.pic_16_b4_A)
        Me.Panel124.Location = New System.Drawing.Point(316, 72)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(95, 23)
        Me.Panel124.TabIndex = 3433
        '
        'pic_16_b4_A
        '
        Me.pic_16_b4_A.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_16_b4_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_16_b4_A.Location = New System.Drawing.Point(39, 2)
        Me.pic_16_b4_A.Name = "pic_16_b4_A"
        Me.pic_16_b4_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_16_b4_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_16_b4_A.TabIndex = 2481
        Me.pic_16_b4_A.TabStop = False
        '
        'Panel125
        '
        Me.Panel125.BackColor = System.Drawing.Color.Ivory
        Me.Panel125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel125.Controls.Add(Me.pic_15_b4_A)
        Me.Panel125.Location = New System.Drawing.Point(218, 72)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(95, 23)
        Me.Panel125.TabIndex = 3432
        '
        'pic_15_b4_A
        '
        Me.pic_15_b4_A.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_15_b4_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b4_A.Location = New System.Drawing.Point(39, 2)
        Me.pic_15_b4_A.Name = "pic_15_b4_A"
        Me.pic_15_b4_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b4_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b4_A.TabIndex = 2481
        Me.pic_15_b4_A.TabStop = False
        '
        'Panel126
        '
        Me.Panel126.BackColor = System.Drawing.Color.Ivory
        Me.Panel126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel126.Controls.Add(Me.TextBox111)
        Me.Panel126.Location = New System.Drawing.Point(3, 72)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(116, 23)
        Me.Panel126.TabIndex = 3431
        '
        'TextBox111
        '
        Me.TextBox111.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox111.BackColor = System.Drawing.Color.Ivory
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(0, 2)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(114, 14)
        Me.TextBox111.TabIndex = 2
        Me.TextBox111.Text = "UNDER VOLTAGE"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel127
        '
        Me.Panel127.BackColor = System.Drawing.Color.Ivory
        Me.Panel127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel127.Controls.Add(Me.pic_14_b4_A)
        Me.Panel127.Location = New System.Drawing.Point(120, 72)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(95, 23)
        Me.Panel127.TabIndex = 3430
        '
        'pic_14_b4_A
        '
        Me.pic_14_b4_A.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b4_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b4_A.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b4_A.Name = "pic_14_b4_A"
        Me.pic_14_b4_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b4_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b4_A.TabIndex = 2483
        Me.pic_14_b4_A.TabStop = False
        '
        'Panel128
        '
        Me.Panel128.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel128.Controls.Add(Me.TextBox112)
        Me.Panel128.Location = New System.Drawing.Point(120, 3)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(95, 20)
        Me.Panel128.TabIndex = 3426
        '
        'TextBox112
        '
        Me.TextBox112.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox112.BackColor = System.Drawing.Color.DimGray
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox112.Location = New System.Drawing.Point(3, 2)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(87, 14)
        Me.TextBox112.TabIndex = 1
        Me.TextBox112.Text = "BUCK1 (0x14)"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel129
        '
        Me.Panel129.BackColor = System.Drawing.Color.LightYellow
        Me.Panel129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel129.Controls.Add(Me.pic_16_b7_A)
        Me.Panel129.Location = New System.Drawing.Point(316, 24)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(95, 23)
        Me.Panel129.TabIndex = 3423
        '
        'pic_16_b7_A
        '
        Me.pic_16_b7_A.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_16_b7_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_16_b7_A.Location = New System.Drawing.Point(39, 3)
        Me.pic_16_b7_A.Name = "pic_16_b7_A"
        Me.pic_16_b7_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_16_b7_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_16_b7_A.TabIndex = 2483
        Me.pic_16_b7_A.TabStop = False
        '
        'Panel130
        '
        Me.Panel130.BackColor = System.Drawing.Color.LightYellow
        Me.Panel130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel130.Controls.Add(Me.pic_15_b7_A)
        Me.Panel130.Location = New System.Drawing.Point(218, 24)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(95, 23)
        Me.Panel130.TabIndex = 3420
        '
        'pic_15_b7_A
        '
        Me.pic_15_b7_A.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_15_b7_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b7_A.Location = New System.Drawing.Point(39, 3)
        Me.pic_15_b7_A.Name = "pic_15_b7_A"
        Me.pic_15_b7_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b7_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b7_A.TabIndex = 2483
        Me.pic_15_b7_A.TabStop = False
        '
        'Panel131
        '
        Me.Panel131.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel131.Controls.Add(Me.TextBox113)
        Me.Panel131.Location = New System.Drawing.Point(218, 3)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(95, 20)
        Me.Panel131.TabIndex = 3425
        '
        'TextBox113
        '
        Me.TextBox113.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox113.BackColor = System.Drawing.Color.DimGray
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox113.Location = New System.Drawing.Point(3, 2)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(87, 14)
        Me.TextBox113.TabIndex = 1
        Me.TextBox113.Text = "BUCK2 (0x15)"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel132
        '
        Me.Panel132.BackColor = System.Drawing.Color.LightYellow
        Me.Panel132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel132.Controls.Add(Me.pic_15_b5_A)
        Me.Panel132.Location = New System.Drawing.Point(218, 48)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(95, 23)
        Me.Panel132.TabIndex = 3421
        '
        'pic_15_b5_A
        '
        Me.pic_15_b5_A.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_15_b5_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b5_A.Location = New System.Drawing.Point(39, 2)
        Me.pic_15_b5_A.Name = "pic_15_b5_A"
        Me.pic_15_b5_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b5_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b5_A.TabIndex = 2481
        Me.pic_15_b5_A.TabStop = False
        '
        'Panel133
        '
        Me.Panel133.BackColor = System.Drawing.Color.LightYellow
        Me.Panel133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel133.Controls.Add(Me.pic_16_b5_A)
        Me.Panel133.Location = New System.Drawing.Point(316, 48)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(95, 23)
        Me.Panel133.TabIndex = 3424
        '
        'pic_16_b5_A
        '
        Me.pic_16_b5_A.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_16_b5_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_16_b5_A.Location = New System.Drawing.Point(39, 2)
        Me.pic_16_b5_A.Name = "pic_16_b5_A"
        Me.pic_16_b5_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_16_b5_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_16_b5_A.TabIndex = 2481
        Me.pic_16_b5_A.TabStop = False
        '
        'Panel134
        '
        Me.Panel134.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel134.Controls.Add(Me.TextBox114)
        Me.Panel134.Location = New System.Drawing.Point(316, 3)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(95, 20)
        Me.Panel134.TabIndex = 3422
        '
        'TextBox114
        '
        Me.TextBox114.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox114.BackColor = System.Drawing.Color.DimGray
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox114.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox114.Location = New System.Drawing.Point(3, 2)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(87, 14)
        Me.TextBox114.TabIndex = 1
        Me.TextBox114.Text = "BUCK3 (0x16)"
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel135
        '
        Me.Panel135.BackColor = System.Drawing.Color.LightYellow
        Me.Panel135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel135.Controls.Add(Me.pic_14_b7_A)
        Me.Panel135.Location = New System.Drawing.Point(120, 24)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(95, 23)
        Me.Panel135.TabIndex = 3416
        '
        'pic_14_b7_A
        '
        Me.pic_14_b7_A.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_14_b7_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b7_A.Location = New System.Drawing.Point(39, 3)
        Me.pic_14_b7_A.Name = "pic_14_b7_A"
        Me.pic_14_b7_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b7_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b7_A.TabIndex = 2484
        Me.pic_14_b7_A.TabStop = False
        '
        'Panel136
        '
        Me.Panel136.BackColor = System.Drawing.Color.LightYellow
        Me.Panel136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel136.Controls.Add(Me.TextBox115)
        Me.Panel136.Location = New System.Drawing.Point(3, 24)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(116, 23)
        Me.Panel136.TabIndex = 3417
        '
        'TextBox115
        '
        Me.TextBox115.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox115.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox115.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(0, 3)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(114, 14)
        Me.TextBox115.TabIndex = 3
        Me.TextBox115.Text = "POWER GOOD"
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel137
        '
        Me.Panel137.BackColor = System.Drawing.Color.LightYellow
        Me.Panel137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel137.Controls.Add(Me.TextBox116)
        Me.Panel137.Location = New System.Drawing.Point(3, 48)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(116, 23)
        Me.Panel137.TabIndex = 3419
        '
        'TextBox116
        '
        Me.TextBox116.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox116.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(0, 2)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(114, 14)
        Me.TextBox116.TabIndex = 2
        Me.TextBox116.Text = "OVER VOLTAGE"
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel138
        '
        Me.Panel138.BackColor = System.Drawing.Color.LightYellow
        Me.Panel138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel138.Controls.Add(Me.pic_14_b5_A)
        Me.Panel138.Location = New System.Drawing.Point(120, 48)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(95, 23)
        Me.Panel138.TabIndex = 3418
        '
        'pic_14_b5_A
        '
        Me.pic_14_b5_A.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b5_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b5_A.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b5_A.Name = "pic_14_b5_A"
        Me.pic_14_b5_A.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b5_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b5_A.TabIndex = 2483
        Me.pic_14_b5_A.TabStop = False
        '
        'Panel_status_D
        '
        Me.Panel_status_D.BackColor = System.Drawing.Color.DimGray
        Me.Panel_status_D.Controls.Add(Me.Panel3)
        Me.Panel_status_D.Controls.Add(Me.Panel83)
        Me.Panel_status_D.Controls.Add(Me.Panel84)
        Me.Panel_status_D.Controls.Add(Me.Panel86)
        Me.Panel_status_D.Controls.Add(Me.Panel89)
        Me.Panel_status_D.Controls.Add(Me.Panel92)
        Me.Panel_status_D.Controls.Add(Me.Panel98)
        Me.Panel_status_D.Controls.Add(Me.Panel100)
        Me.Panel_status_D.Controls.Add(Me.Panel101)
        Me.Panel_status_D.Location = New System.Drawing.Point(2, 3)
        Me.Panel_status_D.Name = "Panel_status_D"
        Me.Panel_status_D.Size = New System.Drawing.Size(521, 126)
        Me.Panel_status_D.TabIndex = 3510
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Ivory
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TextBox99)
        Me.Panel3.Location = New System.Drawing.Point(3, 96)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(116, 23)
        Me.Panel3.TabIndex = 3436
        '
        'TextBox99
        '
        Me.TextBox99.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox99.BackColor = System.Drawing.Color.Ivory
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(0, 3)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(114, 14)
        Me.TextBox99.TabIndex = 1
        Me.TextBox99.Text = "OVER CURRENT"
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.Ivory
        Me.Panel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel83.Controls.Add(Me.pic_14_b6_D)
        Me.Panel83.Location = New System.Drawing.Point(120, 96)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(95, 23)
        Me.Panel83.TabIndex = 3435
        '
        'pic_14_b6_D
        '
        Me.pic_14_b6_D.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b6_D.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b6_D.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b6_D.Name = "pic_14_b6_D"
        Me.pic_14_b6_D.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b6_D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b6_D.TabIndex = 2483
        Me.pic_14_b6_D.TabStop = False
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.Ivory
        Me.Panel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel84.Controls.Add(Me.TextBox100)
        Me.Panel84.Location = New System.Drawing.Point(3, 72)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(116, 23)
        Me.Panel84.TabIndex = 3431
        '
        'TextBox100
        '
        Me.TextBox100.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox100.BackColor = System.Drawing.Color.Ivory
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(0, 2)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(114, 14)
        Me.TextBox100.TabIndex = 2
        Me.TextBox100.Text = "UNDER VOLTAGE"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.Ivory
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Controls.Add(Me.pic_14_b4_D)
        Me.Panel86.Location = New System.Drawing.Point(120, 72)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(95, 23)
        Me.Panel86.TabIndex = 3430
        '
        'pic_14_b4_D
        '
        Me.pic_14_b4_D.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b4_D.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b4_D.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b4_D.Name = "pic_14_b4_D"
        Me.pic_14_b4_D.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b4_D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b4_D.TabIndex = 2483
        Me.pic_14_b4_D.TabStop = False
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Controls.Add(Me.TextBox101)
        Me.Panel89.Location = New System.Drawing.Point(120, 3)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(95, 20)
        Me.Panel89.TabIndex = 3426
        '
        'TextBox101
        '
        Me.TextBox101.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox101.BackColor = System.Drawing.Color.DimGray
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox101.Location = New System.Drawing.Point(3, 2)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(87, 14)
        Me.TextBox101.TabIndex = 1
        Me.TextBox101.Text = "BUCK1 (0x14)"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.LightYellow
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.Controls.Add(Me.pic_14_b7_D)
        Me.Panel92.Location = New System.Drawing.Point(120, 24)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(95, 23)
        Me.Panel92.TabIndex = 3416
        '
        'pic_14_b7_D
        '
        Me.pic_14_b7_D.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_14_b7_D.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b7_D.Location = New System.Drawing.Point(39, 3)
        Me.pic_14_b7_D.Name = "pic_14_b7_D"
        Me.pic_14_b7_D.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b7_D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b7_D.TabIndex = 2484
        Me.pic_14_b7_D.TabStop = False
        '
        'Panel98
        '
        Me.Panel98.BackColor = System.Drawing.Color.LightYellow
        Me.Panel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel98.Controls.Add(Me.TextBox102)
        Me.Panel98.Location = New System.Drawing.Point(3, 24)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(116, 23)
        Me.Panel98.TabIndex = 3417
        '
        'TextBox102
        '
        Me.TextBox102.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox102.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(0, 3)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(114, 14)
        Me.TextBox102.TabIndex = 3
        Me.TextBox102.Text = "POWER GOOD"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel100
        '
        Me.Panel100.BackColor = System.Drawing.Color.LightYellow
        Me.Panel100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel100.Controls.Add(Me.TextBox103)
        Me.Panel100.Location = New System.Drawing.Point(3, 48)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(116, 23)
        Me.Panel100.TabIndex = 3419
        '
        'TextBox103
        '
        Me.TextBox103.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox103.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(0, 2)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(114, 14)
        Me.TextBox103.TabIndex = 2
        Me.TextBox103.Text = "OVER VOLTAGE"
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel101
        '
        Me.Panel101.BackColor = System.Drawing.Color.LightYellow
        Me.Panel101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel101.Controls.Add(Me.pic_14_b5_D)
        Me.Panel101.Location = New System.Drawing.Point(120, 48)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(95, 23)
        Me.Panel101.TabIndex = 3418
        '
        'pic_14_b5_D
        '
        Me.pic_14_b5_D.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b5_D.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b5_D.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b5_D.Name = "pic_14_b5_D"
        Me.pic_14_b5_D.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b5_D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b5_D.TabIndex = 2483
        Me.pic_14_b5_D.TabStop = False
        '
        'btn_single_read
        '
        Me.btn_single_read.BackgroundImage = CType(resources.GetObject("btn_single_read.BackgroundImage"), System.Drawing.Image)
        Me.btn_single_read.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_single_read.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_single_read.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_single_read.Location = New System.Drawing.Point(638, 89)
        Me.btn_single_read.Name = "btn_single_read"
        Me.btn_single_read.Size = New System.Drawing.Size(102, 36)
        Me.btn_single_read.TabIndex = 2198
        Me.btn_single_read.Text = "Read STATUS"
        Me.btn_single_read.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_single_read.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TextBox4)
        Me.Panel4.Location = New System.Drawing.Point(526, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(95, 20)
        Me.Panel4.TabIndex = 2226
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.BackColor = System.Drawing.Color.DimGray
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Location = New System.Drawing.Point(3, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(87, 14)
        Me.TextBox4.TabIndex = 1
        Me.TextBox4.Text = "STATUS (0x13)"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.DarkGray
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.Panel12)
        Me.Panel49.Controls.Add(Me.Panel104)
        Me.Panel49.Controls.Add(Me.Panel105)
        Me.Panel49.Location = New System.Drawing.Point(526, 27)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(97, 96)
        Me.Panel49.TabIndex = 2220
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.check_13_b7)
        Me.Panel12.Location = New System.Drawing.Point(3, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(89, 25)
        Me.Panel12.TabIndex = 2190
        '
        'check_13_b7
        '
        Me.check_13_b7.AutoCheck = False
        Me.check_13_b7.AutoSize = True
        Me.check_13_b7.Location = New System.Drawing.Point(3, 2)
        Me.check_13_b7.Name = "check_13_b7"
        Me.check_13_b7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.check_13_b7.Size = New System.Drawing.Size(58, 19)
        Me.check_13_b7.TabIndex = 3
        Me.check_13_b7.Text = "UVLO"
        Me.check_13_b7.UseVisualStyleBackColor = True
        '
        'Panel104
        '
        Me.Panel104.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel104.Controls.Add(Me.check_13_b1)
        Me.Panel104.Location = New System.Drawing.Point(3, 64)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(89, 25)
        Me.Panel104.TabIndex = 2188
        '
        'check_13_b1
        '
        Me.check_13_b1.AutoCheck = False
        Me.check_13_b1.AutoSize = True
        Me.check_13_b1.Location = New System.Drawing.Point(3, 2)
        Me.check_13_b1.Name = "check_13_b1"
        Me.check_13_b1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.check_13_b1.Size = New System.Drawing.Size(50, 19)
        Me.check_13_b1.TabIndex = 3
        Me.check_13_b1.Text = "OTP"
        Me.check_13_b1.UseVisualStyleBackColor = True
        '
        'Panel105
        '
        Me.Panel105.BackColor = System.Drawing.Color.Orange
        Me.Panel105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel105.Controls.Add(Me.check_13_b2)
        Me.Panel105.Location = New System.Drawing.Point(3, 34)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(89, 25)
        Me.Panel105.TabIndex = 2189
        '
        'check_13_b2
        '
        Me.check_13_b2.AutoCheck = False
        Me.check_13_b2.AutoSize = True
        Me.check_13_b2.Location = New System.Drawing.Point(3, 2)
        Me.check_13_b2.Name = "check_13_b2"
        Me.check_13_b2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.check_13_b2.Size = New System.Drawing.Size(74, 19)
        Me.check_13_b2.TabIndex = 2194
        Me.check_13_b2.Text = "HOT DIE"
        Me.check_13_b2.UseVisualStyleBackColor = True
        '
        'btn_Clear
        '
        Me.btn_Clear.BackgroundImage = CType(resources.GetObject("btn_Clear.BackgroundImage"), System.Drawing.Image)
        Me.btn_Clear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Clear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Clear.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Clear.Image = CType(resources.GetObject("btn_Clear.Image"), System.Drawing.Image)
        Me.btn_Clear.Location = New System.Drawing.Point(94, 352)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(116, 36)
        Me.btn_Clear.TabIndex = 2092
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Clear.UseVisualStyleBackColor = True
        '
        'txt_status
        '
        Me.txt_status.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_status.Location = New System.Drawing.Point(6, 6)
        Me.txt_status.Multiline = True
        Me.txt_status.Name = "txt_status"
        Me.txt_status.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_status.Size = New System.Drawing.Size(283, 340)
        Me.txt_status.TabIndex = 2091
        '
        'Panel_other_B
        '
        Me.Panel_other_B.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_other_B.Controls.Add(Me.Panel268)
        Me.Panel_other_B.Controls.Add(Me.Panel293)
        Me.Panel_other_B.Controls.Add(Me.Panel296)
        Me.Panel_other_B.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_other_B.Location = New System.Drawing.Point(3, 4)
        Me.Panel_other_B.Name = "Panel_other_B"
        Me.Panel_other_B.Size = New System.Drawing.Size(629, 277)
        Me.Panel_other_B.TabIndex = 2822
        '
        'Panel268
        '
        Me.Panel268.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel268.Controls.Add(Me.Panel278)
        Me.Panel268.Controls.Add(Me.Panel284)
        Me.Panel268.Location = New System.Drawing.Point(3, 3)
        Me.Panel268.Name = "Panel268"
        Me.Panel268.Size = New System.Drawing.Size(269, 108)
        Me.Panel268.TabIndex = 3378
        '
        'Panel278
        '
        Me.Panel278.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel278.Controls.Add(Me.cbox_23_b3_B)
        Me.Panel278.Controls.Add(Me.cbox_23_b4_B)
        Me.Panel278.Controls.Add(Me.Label33)
        Me.Panel278.Controls.Add(Me.Label34)
        Me.Panel278.Location = New System.Drawing.Point(4, 26)
        Me.Panel278.Name = "Panel278"
        Me.Panel278.Size = New System.Drawing.Size(258, 72)
        Me.Panel278.TabIndex = 2825
        '
        'cbox_23_b3_B
        '
        Me.cbox_23_b3_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b3_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b3_B.FormattingEnabled = True
        Me.cbox_23_b3_B.Items.AddRange(New Object() {"Active high", "Active low"})
        Me.cbox_23_b3_B.Location = New System.Drawing.Point(102, 37)
        Me.cbox_23_b3_B.Name = "cbox_23_b3_B"
        Me.cbox_23_b3_B.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b3_B.TabIndex = 3382
        '
        'cbox_23_b4_B
        '
        Me.cbox_23_b4_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b4_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b4_B.FormattingEnabled = True
        Me.cbox_23_b4_B.Items.AddRange(New Object() {"Open drain", "Sourcing & sinking"})
        Me.cbox_23_b4_B.Location = New System.Drawing.Point(102, 7)
        Me.cbox_23_b4_B.Name = "cbox_23_b4_B"
        Me.cbox_23_b4_B.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b4_B.TabIndex = 3381
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(3, 40)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(99, 15)
        Me.Label33.TabIndex = 2730
        Me.Label33.Text = "IO_IRQ_INVERT:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(3, 11)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(92, 15)
        Me.Label34.TabIndex = 2729
        Me.Label34.Text = "IO_IRQ_CMOS:"
        '
        'Panel284
        '
        Me.Panel284.BackColor = System.Drawing.Color.DimGray
        Me.Panel284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel284.Controls.Add(Me.TextBox126)
        Me.Panel284.Location = New System.Drawing.Point(4, 5)
        Me.Panel284.Name = "Panel284"
        Me.Panel284.Size = New System.Drawing.Size(258, 21)
        Me.Panel284.TabIndex = 2826
        '
        'TextBox126
        '
        Me.TextBox126.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox126.BackColor = System.Drawing.Color.DimGray
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox126.Location = New System.Drawing.Point(0, 2)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(247, 14)
        Me.TextBox126.TabIndex = 1
        Me.TextBox126.Text = "IO_INTCFG (0x23)"
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel293
        '
        Me.Panel293.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel293.Controls.Add(Me.Panel294)
        Me.Panel293.Controls.Add(Me.Panel295)
        Me.Panel293.Location = New System.Drawing.Point(276, 3)
        Me.Panel293.Name = "Panel293"
        Me.Panel293.Size = New System.Drawing.Size(301, 108)
        Me.Panel293.TabIndex = 3376
        '
        'Panel294
        '
        Me.Panel294.BackColor = System.Drawing.Color.DimGray
        Me.Panel294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel294.Controls.Add(Me.TextBox154)
        Me.Panel294.Location = New System.Drawing.Point(6, 6)
        Me.Panel294.Name = "Panel294"
        Me.Panel294.Size = New System.Drawing.Size(287, 21)
        Me.Panel294.TabIndex = 2823
        '
        'TextBox154
        '
        Me.TextBox154.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox154.BackColor = System.Drawing.Color.DimGray
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox154.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox154.Location = New System.Drawing.Point(0, 2)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Size = New System.Drawing.Size(282, 14)
        Me.TextBox154.TabIndex = 1
        Me.TextBox154.Text = "WATCHDOG RESET (0x25)"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel295
        '
        Me.Panel295.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel295.Controls.Add(Me.check_25_b7_B)
        Me.Panel295.Controls.Add(Me.check_25_b6_B)
        Me.Panel295.Controls.Add(Me.Label39)
        Me.Panel295.Controls.Add(Me.cbox_25_b2_0_B)
        Me.Panel295.Controls.Add(Me.check_25_b5_B)
        Me.Panel295.Controls.Add(Me.check_25_b4_B)
        Me.Panel295.Location = New System.Drawing.Point(6, 27)
        Me.Panel295.Name = "Panel295"
        Me.Panel295.Size = New System.Drawing.Size(287, 71)
        Me.Panel295.TabIndex = 2822
        '
        'check_25_b7_B
        '
        Me.check_25_b7_B.AutoSize = True
        Me.check_25_b7_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b7_B.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b7_B.Location = New System.Drawing.Point(215, 9)
        Me.check_25_b7_B.Name = "check_25_b7_B"
        Me.check_25_b7_B.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b7_B.TabIndex = 2722
        Me.check_25_b7_B.Text = "BUCK4"
        Me.check_25_b7_B.UseVisualStyleBackColor = True
        '
        'check_25_b6_B
        '
        Me.check_25_b6_B.AutoSize = True
        Me.check_25_b6_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b6_B.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b6_B.Location = New System.Drawing.Point(144, 9)
        Me.check_25_b6_B.Name = "check_25_b6_B"
        Me.check_25_b6_B.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b6_B.TabIndex = 4
        Me.check_25_b6_B.Text = "BUCK3"
        Me.check_25_b6_B.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(4, 40)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 15)
        Me.Label39.TabIndex = 2721
        Me.Label39.Text = "Reset Delay:"
        '
        'cbox_25_b2_0_B
        '
        Me.cbox_25_b2_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_25_b2_0_B.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_25_b2_0_B.FormattingEnabled = True
        Me.cbox_25_b2_0_B.Items.AddRange(New Object() {"0ms", "1.560ms", "3.125ms", "6.250ms", "12.500ms", "25.000ms", "50.000ms", "100.000ms"})
        Me.cbox_25_b2_0_B.Location = New System.Drawing.Point(97, 35)
        Me.cbox_25_b2_0_B.Name = "cbox_25_b2_0_B"
        Me.cbox_25_b2_0_B.Size = New System.Drawing.Size(81, 24)
        Me.cbox_25_b2_0_B.TabIndex = 2357
        '
        'check_25_b5_B
        '
        Me.check_25_b5_B.AutoSize = True
        Me.check_25_b5_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b5_B.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b5_B.Location = New System.Drawing.Point(74, 9)
        Me.check_25_b5_B.Name = "check_25_b5_B"
        Me.check_25_b5_B.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b5_B.TabIndex = 3
        Me.check_25_b5_B.Text = "BUCK2"
        Me.check_25_b5_B.UseVisualStyleBackColor = True
        '
        'check_25_b4_B
        '
        Me.check_25_b4_B.AutoSize = True
        Me.check_25_b4_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b4_B.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b4_B.Location = New System.Drawing.Point(4, 9)
        Me.check_25_b4_B.Name = "check_25_b4_B"
        Me.check_25_b4_B.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b4_B.TabIndex = 2
        Me.check_25_b4_B.Text = "BUCK1"
        Me.check_25_b4_B.UseVisualStyleBackColor = True
        '
        'Panel296
        '
        Me.Panel296.BackColor = System.Drawing.Color.Gainsboro
    End Sub
End Class
