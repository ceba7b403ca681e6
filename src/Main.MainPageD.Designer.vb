Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.cbox_48_b7_0_B.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_48_b7_0_B.Location = New System.Drawing.Point(114, 147)
        Me.cbox_48_b7_0_B.Name = "cbox_48_b7_0_B"
        Me.cbox_48_b7_0_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_48_b7_0_B.TabIndex = 3440
        '
        'cbox_49_b5_B
        '
        Me.cbox_49_b5_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_49_b5_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_49_b5_B.FormattingEnabled = True
        Me.cbox_49_b5_B.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_49_b5_B.Location = New System.Drawing.Point(114, 123)
        Me.cbox_49_b5_B.Name = "cbox_49_b5_B"
        Me.cbox_49_b5_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_49_b5_B.TabIndex = 3438
        '
        'cbox_3E_b2_B
        '
        Me.cbox_3E_b2_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_3E_b2_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_3E_b2_B.FormattingEnabled = True
        Me.cbox_3E_b2_B.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_3E_b2_B.Location = New System.Drawing.Point(114, 195)
        Me.cbox_3E_b2_B.Name = "cbox_3E_b2_B"
        Me.cbox_3E_b2_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_3E_b2_B.TabIndex = 3437
        '
        'Panel171
        '
        Me.Panel171.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel171.Controls.Add(Me.check_49_b0_B)
        Me.Panel171.Location = New System.Drawing.Point(114, 99)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(79, 23)
        Me.Panel171.TabIndex = 3436
        '
        'check_49_b0_B
        '
        Me.check_49_b0_B.AutoSize = True
        Me.check_49_b0_B.Location = New System.Drawing.Point(31, 3)
        Me.check_49_b0_B.Name = "check_49_b0_B"
        Me.check_49_b0_B.Size = New System.Drawing.Size(15, 14)
        Me.check_49_b0_B.TabIndex = 3
        Me.check_49_b0_B.UseVisualStyleBackColor = True
        '
        'Panel_main_D
        '
        Me.Panel_main_D.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_main_D.Controls.Add(Me.Panel18)
        Me.Panel_main_D.Controls.Add(Me.Panel43)
        Me.Panel_main_D.Controls.Add(Me.Panel24)
        Me.Panel_main_D.Controls.Add(Me.cbox_57_b5_0_D)
        Me.Panel_main_D.Controls.Add(Me.Panel66)
        Me.Panel_main_D.Controls.Add(Me.cbox_56_b5_0_D)
        Me.Panel_main_D.Controls.Add(Me.Panel73)
        Me.Panel_main_D.Controls.Add(Me.Panel75)
        Me.Panel_main_D.Controls.Add(Me.Panel76)
        Me.Panel_main_D.Controls.Add(Me.Panel178)
        Me.Panel_main_D.Controls.Add(Me.Panel179)
        Me.Panel_main_D.Controls.Add(Me.Panel185)
        Me.Panel_main_D.Controls.Add(Me.Panel186)
        Me.Panel_main_D.Controls.Add(Me.Panel187)
        Me.Panel_main_D.Controls.Add(Me.Panel192)
        Me.Panel_main_D.Controls.Add(Me.Panel194)
        Me.Panel_main_D.Controls.Add(Me.Panel207)
        Me.Panel_main_D.Controls.Add(Me.cbox_3E_b6_D)
        Me.Panel_main_D.Controls.Add(Me.cbox_55_b5_4_D)
        Me.Panel_main_D.Controls.Add(Me.cbox_54_b2_0_D)
        Me.Panel_main_D.Controls.Add(Me.cbox_54_b6_4_D)
        Me.Panel_main_D.Controls.Add(Me.cbox_52_b2_D)
        Me.Panel_main_D.Controls.Add(Me.cbox_52_b1_0_D)
        Me.Panel_main_D.Controls.Add(Me.cbox_4A_b7_0_D)
        Me.Panel_main_D.Controls.Add(Me.cbox_4B_b5_D)
        Me.Panel_main_D.Controls.Add(Me.Panel347)
        Me.Panel_main_D.Controls.Add(Me.cbox_48_b7_0_D)
        Me.Panel_main_D.Controls.Add(Me.cbox_49_b5_D)
        Me.Panel_main_D.Controls.Add(Me.cbox_3E_b2_D)
        Me.Panel_main_D.Controls.Add(Me.Panel348)
        Me.Panel_main_D.Location = New System.Drawing.Point(3, 4)
        Me.Panel_main_D.Name = "Panel_main_D"
        Me.Panel_main_D.Size = New System.Drawing.Size(767, 345)
        Me.Panel_main_D.TabIndex = 3549
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.TextBox14)
        Me.Panel18.Location = New System.Drawing.Point(2, 315)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(110, 23)
        Me.Panel18.TabIndex = 3532
        '
        'TextBox14
        '
        Me.TextBox14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox14.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(0, 3)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(108, 14)
        Me.TextBox14.TabIndex = 3
        Me.TextBox14.Text = "SHUTDN_DLY"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.TextBox15)
        Me.Panel43.Location = New System.Drawing.Point(2, 291)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(110, 23)
        Me.Panel43.TabIndex = 3531
        '
        'TextBox15
        '
        Me.TextBox15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(0, 3)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(108, 14)
        Me.TextBox15.TabIndex = 3
        Me.TextBox15.Text = "EN_DLY"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.TextBox38)
        Me.Panel24.Location = New System.Drawing.Point(2, 195)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(110, 23)
        Me.Panel24.TabIndex = 3523
        '
        'TextBox38
        '
        Me.TextBox38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(0, 3)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(108, 14)
        Me.TextBox38.TabIndex = 3
        Me.TextBox38.Text = "DVS_DOWN"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_57_b5_0_D
        '
        Me.cbox_57_b5_0_D.BackColor = System.Drawing.Color.White
        Me.cbox_57_b5_0_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_57_b5_0_D.FormattingEnabled = True
        Me.cbox_57_b5_0_D.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_57_b5_0_D.Location = New System.Drawing.Point(114, 315)
        Me.cbox_57_b5_0_D.Name = "cbox_57_b5_0_D"
        Me.cbox_57_b5_0_D.Size = New System.Drawing.Size(160, 23)
        Me.cbox_57_b5_0_D.TabIndex = 3449
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.TextBox39)
        Me.Panel66.Location = New System.Drawing.Point(2, 267)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(110, 23)
        Me.Panel66.TabIndex = 3530
        '
        'TextBox39
        '
        Me.TextBox39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox39.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(0, 3)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(108, 14)
        Me.TextBox39.TabIndex = 3
        Me.TextBox39.Text = "SS_SLEW"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_56_b5_0_D
        '
        Me.cbox_56_b5_0_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_56_b5_0_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_56_b5_0_D.FormattingEnabled = True
        Me.cbox_56_b5_0_D.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_56_b5_0_D.Location = New System.Drawing.Point(114, 291)
        Me.cbox_56_b5_0_D.Name = "cbox_56_b5_0_D"
        Me.cbox_56_b5_0_D.Size = New System.Drawing.Size(160, 23)
        Me.cbox_56_b5_0_D.TabIndex = 3446
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Controls.Add(Me.TextBox40)
        Me.Panel73.Location = New System.Drawing.Point(2, 243)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(110, 23)
        Me.Panel73.TabIndex = 3529
        '
        'TextBox40
        '
        Me.TextBox40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(0, 3)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(108, 14)
        Me.TextBox40.TabIndex = 3
        Me.TextBox40.Text = "RSPDN"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Controls.Add(Me.TextBox41)
        Me.Panel75.Location = New System.Drawing.Point(2, 219)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(110, 23)
        Me.Panel75.TabIndex = 3528
        '
        'TextBox41
        '
        Me.TextBox41.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox41.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(0, 3)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(108, 14)
        Me.TextBox41.TabIndex = 3
        Me.TextBox41.Text = "RSPUP"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.TextBox42)
        Me.Panel76.Location = New System.Drawing.Point(2, 75)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(110, 23)
        Me.Panel76.TabIndex = 3527
        '
        'TextBox42
        '
        Me.TextBox42.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox42.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(0, 3)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(108, 14)
        Me.TextBox42.TabIndex = 3
        Me.TextBox42.Text = "DVSPIN_POL"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel178
        '
        Me.Panel178.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel178.Controls.Add(Me.TextBox43)
        Me.Panel178.Location = New System.Drawing.Point(2, 51)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(110, 23)
        Me.Panel178.TabIndex = 3526
        '
        'TextBox43
        '
        Me.TextBox43.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox43.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(0, 3)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(108, 14)
        Me.TextBox43.TabIndex = 3
        Me.TextBox43.Text = "DVSPIN_CTRL"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel179
        '
        Me.Panel179.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel179.Controls.Add(Me.TextBox44)
        Me.Panel179.Location = New System.Drawing.Point(2, 147)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(110, 23)
        Me.Panel179.TabIndex = 3525
        '
        'TextBox44
        '
        Me.TextBox44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(0, 3)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(108, 14)
        Me.TextBox44.TabIndex = 3
        Me.TextBox44.Text = "DVS"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel185
        '
        Me.Panel185.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel185.Controls.Add(Me.TextBox45)
        Me.Panel185.Location = New System.Drawing.Point(2, 123)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(110, 23)
        Me.Panel185.TabIndex = 3524
        '
        'TextBox45
        '
        Me.TextBox45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox45.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(0, 3)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(108, 14)
        Me.TextBox45.TabIndex = 3
        Me.TextBox45.Text = "DVSMODE"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel186
        '
        Me.Panel186.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel186.Controls.Add(Me.TextBox48)
        Me.Panel186.Location = New System.Drawing.Point(2, 171)
        Me.Panel186.Name = "Panel186"
        Me.Panel186.Size = New System.Drawing.Size(110, 23)
        Me.Panel186.TabIndex = 3522
        '
        'TextBox48
        '
        Me.TextBox48.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox48.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(0, 3)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(108, 14)
        Me.TextBox48.TabIndex = 3
        Me.TextBox48.Text = "DVS_UP"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel187
        '
        Me.Panel187.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel187.Controls.Add(Me.TextBox51)
        Me.Panel187.Location = New System.Drawing.Point(2, 99)
        Me.Panel187.Name = "Panel187"
        Me.Panel187.Size = New System.Drawing.Size(110, 23)
        Me.Panel187.TabIndex = 3521
        '
        'TextBox51
        '
        Me.TextBox51.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox51.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(0, 3)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(108, 14)
        Me.TextBox51.TabIndex = 3
        Me.TextBox51.Text = "ENDVS"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel192
        '
        Me.Panel192.BackColor = System.Drawing.Color.DarkGray
        Me.Panel192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel192.Controls.Add(Me.TextBox66)
        Me.Panel192.Location = New System.Drawing.Point(195, 28)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(79, 20)
        Me.Panel192.TabIndex = 3516
        '
        'TextBox66
        '
        Me.TextBox66.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox66.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox66.Location = New System.Drawing.Point(3, 2)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(71, 14)
        Me.TextBox66.TabIndex = 1
        Me.TextBox66.Text = "DVS1"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel194
        '
        Me.Panel194.BackColor = System.Drawing.Color.DarkGray
        Me.Panel194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel194.Controls.Add(Me.Panel195)
        Me.Panel194.Controls.Add(Me.TextBox190)
        Me.Panel194.Location = New System.Drawing.Point(114, 28)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(79, 20)
        Me.Panel194.TabIndex = 3515
        '
        'Panel195
        '
        Me.Panel195.BackColor = System.Drawing.Color.DarkGray
        Me.Panel195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel195.Controls.Add(Me.TextBox189)
        Me.Panel195.Location = New System.Drawing.Point(-1, -1)
        Me.Panel195.Name = "Panel195"
        Me.Panel195.Size = New System.Drawing.Size(79, 20)
        Me.Panel195.TabIndex = 3516
        '
        'TextBox189
        '
        Me.TextBox189.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox189.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox189.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox189.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox189.Location = New System.Drawing.Point(3, 2)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.ReadOnly = True
        Me.TextBox189.Size = New System.Drawing.Size(71, 14)
        Me.TextBox189.TabIndex = 1
        Me.TextBox189.Text = "DVS0"
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox190
        '
        Me.TextBox190.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox190.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox190.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox190.Location = New System.Drawing.Point(3, 2)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.ReadOnly = True
        Me.TextBox190.Size = New System.Drawing.Size(71, 14)
        Me.TextBox190.TabIndex = 1
        Me.TextBox190.Text = "DVS0"
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel207
        '
        Me.Panel207.BackColor = System.Drawing.Color.DimGray
        Me.Panel207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel207.Controls.Add(Me.TextBox193)
        Me.Panel207.Location = New System.Drawing.Point(114, 4)
        Me.Panel207.Name = "Panel207"
        Me.Panel207.Size = New System.Drawing.Size(160, 22)
        Me.Panel207.TabIndex = 3514
        '
        'TextBox193
        '
        Me.TextBox193.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox193.BackColor = System.Drawing.Color.DimGray
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox193.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox193.Location = New System.Drawing.Point(3, 2)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.ReadOnly = True
        Me.TextBox193.Size = New System.Drawing.Size(152, 14)
        Me.TextBox193.TabIndex = 1
        Me.TextBox193.Text = "BUCK1"
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_3E_b6_D
        '
        Me.cbox_3E_b6_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_3E_b6_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_3E_b6_D.FormattingEnabled = True
        Me.cbox_3E_b6_D.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_3E_b6_D.Location = New System.Drawing.Point(114, 171)
        Me.cbox_3E_b6_D.Name = "cbox_3E_b6_D"
        Me.cbox_3E_b6_D.Size = New System.Drawing.Size(160, 23)
        Me.cbox_3E_b6_D.TabIndex = 3495
        '
        'cbox_55_b5_4_D
        '
        Me.cbox_55_b5_4_D.BackColor = System.Drawing.Color.White
        Me.cbox_55_b5_4_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_55_b5_4_D.FormattingEnabled = True
        Me.cbox_55_b5_4_D.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_55_b5_4_D.Location = New System.Drawing.Point(114, 267)
        Me.cbox_55_b5_4_D.Name = "cbox_55_b5_4_D"
        Me.cbox_55_b5_4_D.Size = New System.Drawing.Size(160, 23)
        Me.cbox_55_b5_4_D.TabIndex = 3449
        '
        'cbox_54_b2_0_D
        '
        Me.cbox_54_b2_0_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_54_b2_0_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_54_b2_0_D.FormattingEnabled = True
        Me.cbox_54_b2_0_D.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_54_b2_0_D.Location = New System.Drawing.Point(114, 243)
        Me.cbox_54_b2_0_D.Name = "cbox_54_b2_0_D"
        Me.cbox_54_b2_0_D.Size = New System.Drawing.Size(160, 23)
        Me.cbox_54_b2_0_D.TabIndex = 3448
        '
        'cbox_54_b6_4_D
        '
        Me.cbox_54_b6_4_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_54_b6_4_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_54_b6_4_D.FormattingEnabled = True
        Me.cbox_54_b6_4_D.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_54_b6_4_D.Location = New System.Drawing.Point(114, 219)
        Me.cbox_54_b6_4_D.Name = "cbox_54_b6_4_D"
        Me.cbox_54_b6_4_D.Size = New System.Drawing.Size(160, 23)
        Me.cbox_54_b6_4_D.TabIndex = 3447
        '
        'cbox_52_b2_D
        '
        Me.cbox_52_b2_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_52_b2_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_52_b2_D.FormattingEnabled = True
        Me.cbox_52_b2_D.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_52_b2_D.Location = New System.Drawing.Point(114, 75)
        Me.cbox_52_b2_D.Name = "cbox_52_b2_D"
        Me.cbox_52_b2_D.Size = New System.Drawing.Size(160, 23)
        Me.cbox_52_b2_D.TabIndex = 3446
        '
        'cbox_52_b1_0_D
        '
        Me.cbox_52_b1_0_D.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_52_b1_0_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_52_b1_0_D.FormattingEnabled = True
        Me.cbox_52_b1_0_D.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL1"})
        Me.cbox_52_b1_0_D.Location = New System.Drawing.Point(114, 51)
        Me.cbox_52_b1_0_D.Name = "cbox_52_b1_0_D"
        Me.cbox_52_b1_0_D.Size = New System.Drawing.Size(160, 23)
        Me.cbox_52_b1_0_D.TabIndex = 3445
        '
        'cbox_4A_b7_0_D
        '
        Me.cbox_4A_b7_0_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_4A_b7_0_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_4A_b7_0_D.FormattingEnabled = True
        Me.cbox_4A_b7_0_D.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_4A_b7_0_D.Location = New System.Drawing.Point(195, 147)
        Me.cbox_4A_b7_0_D.Name = "cbox_4A_b7_0_D"
        Me.cbox_4A_b7_0_D.Size = New System.Drawing.Size(79, 23)
        Me.cbox_4A_b7_0_D.TabIndex = 3444
        '
        'cbox_4B_b5_D
        '
        Me.cbox_4B_b5_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_4B_b5_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_4B_b5_D.FormattingEnabled = True
        Me.cbox_4B_b5_D.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_4B_b5_D.Location = New System.Drawing.Point(195, 123)
        Me.cbox_4B_b5_D.Name = "cbox_4B_b5_D"
        Me.cbox_4B_b5_D.Size = New System.Drawing.Size(79, 23)
        Me.cbox_4B_b5_D.TabIndex = 3442
        '
        'Panel347
        '
        Me.Panel347.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel347.Controls.Add(Me.check_4B_b0_D)
        Me.Panel347.Location = New System.Drawing.Point(195, 99)
        Me.Panel347.Name = "Panel347"
        Me.Panel347.Size = New System.Drawing.Size(79, 23)
        Me.Panel347.TabIndex = 3441
        '
        'check_4B_b0_D
        '
        Me.check_4B_b0_D.AutoSize = True
        Me.check_4B_b0_D.Location = New System.Drawing.Point(30, 3)
        Me.check_4B_b0_D.Name = "check_4B_b0_D"
        Me.check_4B_b0_D.Size = New System.Drawing.Size(15, 14)
        Me.check_4B_b0_D.TabIndex = 3
        Me.check_4B_b0_D.UseVisualStyleBackColor = True
        '
        'cbox_48_b7_0_D
        '
        Me.cbox_48_b7_0_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_48_b7_0_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_48_b7_0_D.FormattingEnabled = True
        Me.cbox_48_b7_0_D.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_48_b7_0_D.Location = New System.Drawing.Point(114, 147)
        Me.cbox_48_b7_0_D.Name = "cbox_48_b7_0_D"
        Me.cbox_48_b7_0_D.Size = New System.Drawing.Size(79, 23)
        Me.cbox_48_b7_0_D.TabIndex = 3440
        '
        'cbox_49_b5_D
        '
        Me.cbox_49_b5_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_49_b5_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_49_b5_D.FormattingEnabled = True
        Me.cbox_49_b5_D.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_49_b5_D.Location = New System.Drawing.Point(114, 123)
        Me.cbox_49_b5_D.Name = "cbox_49_b5_D"
        Me.cbox_49_b5_D.Size = New System.Drawing.Size(79, 23)
        Me.cbox_49_b5_D.TabIndex = 3438
        '
        'cbox_3E_b2_D
        '
        Me.cbox_3E_b2_D.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_3E_b2_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_3E_b2_D.FormattingEnabled = True
        Me.cbox_3E_b2_D.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_3E_b2_D.Location = New System.Drawing.Point(114, 195)
        Me.cbox_3E_b2_D.Name = "cbox_3E_b2_D"
        Me.cbox_3E_b2_D.Size = New System.Drawing.Size(160, 23)
        Me.cbox_3E_b2_D.TabIndex = 3437
        '
        'Panel348
        '
        Me.Panel348.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel348.Controls.Add(Me.check_49_b0_D)
        Me.Panel348.Location = New System.Drawing.Point(114, 99)
        Me.Panel348.Name = "Panel348"
        Me.Panel348.Size = New System.Drawing.Size(79, 23)
        Me.Panel348.TabIndex = 3436
        '
        'check_49_b0_D
        '
        Me.check_49_b0_D.AutoSize = True
        Me.check_49_b0_D.Location = New System.Drawing.Point(31, 3)
        Me.check_49_b0_D.Name = "check_49_b0_D"
        Me.check_49_b0_D.Size = New System.Drawing.Size(15, 14)
        Me.check_49_b0_D.TabIndex = 3
        Me.check_49_b0_D.UseVisualStyleBackColor = True
        '
        'Panel_main_A
        '
        Me.Panel_main_A.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_main_A.Controls.Add(Me.Panel63)
        Me.Panel_main_A.Controls.Add(Me.Panel99)
        Me.Panel_main_A.Controls.Add(Me.Panel160)
        Me.Panel_main_A.Controls.Add(Me.Panel161)
        Me.Panel_main_A.Controls.Add(Me.Panel162)
        Me.Panel_main_A.Controls.Add(Me.cbox_71_b5_0_A)
        Me.Panel_main_A.Controls.Add(Me.Panel163)
        Me.Panel_main_A.Controls.Add(Me.Panel164)
        Me.Panel_main_A.Controls.Add(Me.cbox_70_b5_0_A)
        Me.Panel_main_A.Controls.Add(Me.Panel165)
        Me.Panel_main_A.Controls.Add(Me.Panel166)
        Me.Panel_main_A.Controls.Add(Me.cbox_8B_b5_0_A)
        Me.Panel_main_A.Controls.Add(Me.Panel167)
        Me.Panel_main_A.Controls.Add(Me.Panel168)
        Me.Panel_main_A.Controls.Add(Me.cbox_8A_b5_0_A)
        Me.Panel_main_A.Controls.Add(Me.Panel169)
        Me.Panel_main_A.Controls.Add(Me.cbox_57_b5_0_A)
        Me.Panel_main_A.Controls.Add(Me.Panel152)
        Me.Panel_main_A.Controls.Add(Me.Panel16)
        Me.Panel_main_A.Controls.Add(Me.cbox_56_b5_0_A)
        Me.Panel_main_A.Controls.Add(Me.Panel153)
        Me.Panel_main_A.Controls.Add(Me.Panel14)
        Me.Panel_main_A.Controls.Add(Me.Panel155)
        Me.Panel_main_A.Controls.Add(Me.Panel28)
        Me.Panel_main_A.Controls.Add(Me.Panel5)
        Me.Panel_main_A.Controls.Add(Me.Panel87)
        Me.Panel_main_A.Controls.Add(Me.Panel2)
        Me.Panel_main_A.Controls.Add(Me.cbox_5B_b6_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_75_b6_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_3E_b6_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_6F_b5_4_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_6E_b2_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_6E_b6_4_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_6C_b2_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_6C_b1_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_64_b7_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_65_b5_A)
        Me.Panel_main_A.Controls.Add(Me.Panel31)
        Me.Panel_main_A.Controls.Add(Me.cbox_62_b7_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_63_b5_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_5B_b2_A)
        Me.Panel_main_A.Controls.Add(Me.Panel54)
        Me.Panel_main_A.Controls.Add(Me.cbox_89_b5_4_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_88_b2_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_88_b6_4_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_86_b2_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_86_b1_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_7E_b7_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_7F_b5_A)
        Me.Panel_main_A.Controls.Add(Me.Panel11)
        Me.Panel_main_A.Controls.Add(Me.cbox_7C_b7_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_7D_b5_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_75_b2_A)
        Me.Panel_main_A.Controls.Add(Me.Panel15)
        Me.Panel_main_A.Controls.Add(Me.cbox_55_b5_4_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_54_b2_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_54_b6_4_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_52_b2_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_52_b1_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_4A_b7_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_4B_b5_A)
        Me.Panel_main_A.Controls.Add(Me.Panel13)
        Me.Panel_main_A.Controls.Add(Me.cbox_48_b7_0_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_49_b5_A)
        Me.Panel_main_A.Controls.Add(Me.cbox_3E_b2_A)
        Me.Panel_main_A.Controls.Add(Me.Panel17)
        Me.Panel_main_A.Location = New System.Drawing.Point(3, 4)
        Me.Panel_main_A.Name = "Panel_main_A"
        Me.Panel_main_A.Size = New System.Drawing.Size(767, 345)
        Me.Panel_main_A.TabIndex = 2816
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Controls.Add(Me.TextBox86)
        Me.Panel63.Location = New System.Drawing.Point(2, 315)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(110, 23)
        Me.Panel63.TabIndex = 3534
        '
        'TextBox86
        '
        Me.TextBox86.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox86.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(0, 3)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(108, 14)
        Me.TextBox86.TabIndex = 3
        Me.TextBox86.Text = "SHUTDN_DLY"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel99
        '
        Me.Panel99.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel99.Controls.Add(Me.TextBox88)
        Me.Panel99.Location = New System.Drawing.Point(2, 291)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(110, 23)
        Me.Panel99.TabIndex = 3533
        '
        'TextBox88
        '
        Me.TextBox88.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox88.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(0, 3)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(108, 14)
        Me.TextBox88.TabIndex = 3
        Me.TextBox88.Text = "EN_DLY"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel160.Controls.Add(Me.TextBox3)
        Me.Panel160.Location = New System.Drawing.Point(2, 195)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(110, 23)
        Me.Panel160.TabIndex = 3523
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(0, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(108, 14)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = "DVS_DOWN"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel161.Controls.Add(Me.TextBox5)
        Me.Panel161.Location = New System.Drawing.Point(2, 267)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(110, 23)
        Me.Panel161.TabIndex = 3530
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(0, 3)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(108, 14)
        Me.TextBox5.TabIndex = 3
        Me.TextBox5.Text = "SS_SLEW"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel162
        '
        Me.Panel162.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel162.Controls.Add(Me.TextBox9)
        Me.Panel162.Location = New System.Drawing.Point(2, 243)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(110, 23)
        Me.Panel162.TabIndex = 3529
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(0, 3)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(108, 14)
        Me.TextBox9.TabIndex = 3
        Me.TextBox9.Text = "RSPDN"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_71_b5_0_A
        '
        Me.cbox_71_b5_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_71_b5_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_71_b5_0_A.FormattingEnabled = True
        Me.cbox_71_b5_0_A.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_71_b5_0_A.Location = New System.Drawing.Point(276, 315)
        Me.cbox_71_b5_0_A.Name = "cbox_71_b5_0_A"
        Me.cbox_71_b5_0_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_71_b5_0_A.TabIndex = 3494
        '
        'Panel163
        '
        Me.Panel163.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel163.Controls.Add(Me.TextBox22)
        Me.Panel163.Location = New System.Drawing.Point(2, 219)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(110, 23)
        Me.Panel163.TabIndex = 3528
        '
        'TextBox22
        '
        Me.TextBox22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox22.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(0, 3)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(108, 14)
        Me.TextBox22.TabIndex = 3
        Me.TextBox22.Text = "RSPUP"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel164
        '
        Me.Panel164.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel164.Controls.Add(Me.TextBox23)
        Me.Panel164.Location = New System.Drawing.Point(2, 75)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(110, 23)
        Me.Panel164.TabIndex = 3527
        '
        'TextBox23
        '
        Me.TextBox23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox23.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(0, 3)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(108, 14)
        Me.TextBox23.TabIndex = 3
        Me.TextBox23.Text = "DVSPIN_POL"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_70_b5_0_A
        '
        Me.cbox_70_b5_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_70_b5_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_70_b5_0_A.FormattingEnabled = True
    End Sub

End Class
