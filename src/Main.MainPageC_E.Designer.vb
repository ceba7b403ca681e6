Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.cbox_4A_b7_0_A.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_4A_b7_0_A.Location = New System.Drawing.Point(195, 147)
        Me.cbox_4A_b7_0_A.Name = "cbox_4A_b7_0_A"
        Me.cbox_4A_b7_0_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_4A_b7_0_A.TabIndex = 3444
        '
        'cbox_4B_b5_A
        '
        Me.cbox_4B_b5_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_4B_b5_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_4B_b5_A.FormattingEnabled = True
        Me.cbox_4B_b5_A.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_4B_b5_A.Location = New System.Drawing.Point(195, 123)
        Me.cbox_4B_b5_A.Name = "cbox_4B_b5_A"
        Me.cbox_4B_b5_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_4B_b5_A.TabIndex = 3442
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.check_4B_b0_A)
        Me.Panel13.Location = New System.Drawing.Point(195, 99)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(79, 23)
        Me.Panel13.TabIndex = 3441
        '
        'check_4B_b0_A
        '
        Me.check_4B_b0_A.AutoSize = True
        Me.check_4B_b0_A.Location = New System.Drawing.Point(30, 3)
        Me.check_4B_b0_A.Name = "check_4B_b0_A"
        Me.check_4B_b0_A.Size = New System.Drawing.Size(15, 14)
        Me.check_4B_b0_A.TabIndex = 3
        Me.check_4B_b0_A.UseVisualStyleBackColor = True
        '
        'cbox_48_b7_0_A
        '
        Me.cbox_48_b7_0_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_48_b7_0_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_48_b7_0_A.FormattingEnabled = True
        Me.cbox_48_b7_0_A.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_48_b7_0_A.Location = New System.Drawing.Point(114, 147)
        Me.cbox_48_b7_0_A.Name = "cbox_48_b7_0_A"
        Me.cbox_48_b7_0_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_48_b7_0_A.TabIndex = 3440
        '
        'cbox_49_b5_A
        '
        Me.cbox_49_b5_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_49_b5_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_49_b5_A.FormattingEnabled = True
        Me.cbox_49_b5_A.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_49_b5_A.Location = New System.Drawing.Point(114, 123)
        Me.cbox_49_b5_A.Name = "cbox_49_b5_A"
        Me.cbox_49_b5_A.Size = New System.Drawing.Size(79, 23)
        Me.cbox_49_b5_A.TabIndex = 3438
        '
        'cbox_3E_b2_A
        '
        Me.cbox_3E_b2_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_3E_b2_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_3E_b2_A.FormattingEnabled = True
        Me.cbox_3E_b2_A.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_3E_b2_A.Location = New System.Drawing.Point(114, 195)
        Me.cbox_3E_b2_A.Name = "cbox_3E_b2_A"
        Me.cbox_3E_b2_A.Size = New System.Drawing.Size(160, 23)
        Me.cbox_3E_b2_A.TabIndex = 3437
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.check_49_b0_A)
        Me.Panel17.Location = New System.Drawing.Point(114, 99)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(79, 23)
        Me.Panel17.TabIndex = 3436
        '
        'check_49_b0_A
        '
        Me.check_49_b0_A.AutoSize = True
        Me.check_49_b0_A.Location = New System.Drawing.Point(31, 3)
        Me.check_49_b0_A.Name = "check_49_b0_A"
        Me.check_49_b0_A.Size = New System.Drawing.Size(15, 14)
        Me.check_49_b0_A.TabIndex = 3
        Me.check_49_b0_A.UseVisualStyleBackColor = True
        '
        'Panel_main_C_E
        '
        Me.Panel_main_C_E.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_main_C_E.Controls.Add(Me.Panel44)
        Me.Panel_main_C_E.Controls.Add(Me.Panel58)
        Me.Panel_main_C_E.Controls.Add(Me.Panel182)
        Me.Panel_main_C_E.Controls.Add(Me.Panel183)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_71_b5_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.Panel184)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_70_b5_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.Panel196)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_57_b5_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.Panel197)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_56_b5_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.Panel198)
        Me.Panel_main_C_E.Controls.Add(Me.Panel199)
        Me.Panel_main_C_E.Controls.Add(Me.Panel200)
        Me.Panel_main_C_E.Controls.Add(Me.Panel201)
        Me.Panel_main_C_E.Controls.Add(Me.Panel202)
        Me.Panel_main_C_E.Controls.Add(Me.Panel206)
        Me.Panel_main_C_E.Controls.Add(Me.Panel208)
        Me.Panel_main_C_E.Controls.Add(Me.Panel210)
        Me.Panel_main_C_E.Controls.Add(Me.Panel337)
        Me.Panel_main_C_E.Controls.Add(Me.Panel340)
        Me.Panel_main_C_E.Controls.Add(Me.Panel343)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_5B_b6_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_3E_b6_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_6F_b5_4_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_6E_b2_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_6E_b6_4_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_6C_b2_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_6C_b1_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_64_b7_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_65_b5_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.Panel344)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_62_b7_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_63_b5_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_5B_b2_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.Panel345)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_55_b5_4_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_54_b2_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_54_b6_4_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_52_b2_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_52_b1_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_4A_b7_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_4B_b5_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.Panel350)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_48_b7_0_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_49_b5_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.cbox_3E_b2_C_E)
        Me.Panel_main_C_E.Controls.Add(Me.Panel351)
        Me.Panel_main_C_E.Location = New System.Drawing.Point(5, 5)
        Me.Panel_main_C_E.Name = "Panel_main_C_E"
        Me.Panel_main_C_E.Size = New System.Drawing.Size(767, 345)
        Me.Panel_main_C_E.TabIndex = 3548
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.TextBox16)
        Me.Panel44.Location = New System.Drawing.Point(2, 316)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(110, 23)
        Me.Panel44.TabIndex = 3534
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox16.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(0, 3)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(108, 14)
        Me.TextBox16.TabIndex = 3
        Me.TextBox16.Text = "SHUTDN_DLY"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.TextBox35)
        Me.Panel58.Location = New System.Drawing.Point(2, 292)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(110, 23)
        Me.Panel58.TabIndex = 3533
        '
        'TextBox35
        '
        Me.TextBox35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(0, 3)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(108, 14)
        Me.TextBox35.TabIndex = 3
        Me.TextBox35.Text = "EN_DLY"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel182
        '
        Me.Panel182.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel182.Controls.Add(Me.TextBox141)
        Me.Panel182.Location = New System.Drawing.Point(2, 196)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(110, 23)
        Me.Panel182.TabIndex = 3523
        '
        'TextBox141
        '
        Me.TextBox141.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox141.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox141.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.Location = New System.Drawing.Point(0, 3)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.Size = New System.Drawing.Size(108, 14)
        Me.TextBox141.TabIndex = 3
        Me.TextBox141.Text = "DVS_DOWN"
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel183
        '
        Me.Panel183.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel183.Controls.Add(Me.TextBox142)
        Me.Panel183.Location = New System.Drawing.Point(2, 268)
        Me.Panel183.Name = "Panel183"
        Me.Panel183.Size = New System.Drawing.Size(110, 23)
        Me.Panel183.TabIndex = 3530
        '
        'TextBox142
        '
        Me.TextBox142.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox142.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(0, 3)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.Size = New System.Drawing.Size(108, 14)
        Me.TextBox142.TabIndex = 3
        Me.TextBox142.Text = "SS_SLEW"
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_71_b5_0_C_E
        '
        Me.cbox_71_b5_0_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_71_b5_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_71_b5_0_C_E.FormattingEnabled = True
        Me.cbox_71_b5_0_C_E.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_71_b5_0_C_E.Location = New System.Drawing.Point(276, 316)
        Me.cbox_71_b5_0_C_E.Name = "cbox_71_b5_0_C_E"
        Me.cbox_71_b5_0_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_71_b5_0_C_E.TabIndex = 3494
        '
        'Panel184
        '
        Me.Panel184.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel184.Controls.Add(Me.TextBox143)
        Me.Panel184.Location = New System.Drawing.Point(2, 244)
        Me.Panel184.Name = "Panel184"
        Me.Panel184.Size = New System.Drawing.Size(110, 23)
        Me.Panel184.TabIndex = 3529
        '
        'TextBox143
        '
        Me.TextBox143.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox143.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(0, 3)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(108, 14)
        Me.TextBox143.TabIndex = 3
        Me.TextBox143.Text = "RSPDN"
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_70_b5_0_C_E
        '
        Me.cbox_70_b5_0_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_70_b5_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_70_b5_0_C_E.FormattingEnabled = True
        Me.cbox_70_b5_0_C_E.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_70_b5_0_C_E.Location = New System.Drawing.Point(276, 292)
        Me.cbox_70_b5_0_C_E.Name = "cbox_70_b5_0_C_E"
        Me.cbox_70_b5_0_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_70_b5_0_C_E.TabIndex = 3491
        '
        'Panel196
        '
        Me.Panel196.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel196.Controls.Add(Me.TextBox144)
        Me.Panel196.Location = New System.Drawing.Point(2, 220)
        Me.Panel196.Name = "Panel196"
        Me.Panel196.Size = New System.Drawing.Size(110, 23)
        Me.Panel196.TabIndex = 3528
        '
        'TextBox144
        '
        Me.TextBox144.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox144.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox144.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(0, 3)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.Size = New System.Drawing.Size(108, 14)
        Me.TextBox144.TabIndex = 3
        Me.TextBox144.Text = "RSPUP"
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_57_b5_0_C_E
        '
        Me.cbox_57_b5_0_C_E.BackColor = System.Drawing.Color.White
        Me.cbox_57_b5_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_57_b5_0_C_E.FormattingEnabled = True
        Me.cbox_57_b5_0_C_E.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_57_b5_0_C_E.Location = New System.Drawing.Point(114, 316)
        Me.cbox_57_b5_0_C_E.Name = "cbox_57_b5_0_C_E"
        Me.cbox_57_b5_0_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_57_b5_0_C_E.TabIndex = 3449
        '
        'Panel197
        '
        Me.Panel197.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel197.Controls.Add(Me.TextBox145)
        Me.Panel197.Location = New System.Drawing.Point(2, 76)
        Me.Panel197.Name = "Panel197"
        Me.Panel197.Size = New System.Drawing.Size(110, 23)
        Me.Panel197.TabIndex = 3527
        '
        'TextBox145
        '
        Me.TextBox145.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox145.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox145.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(0, 3)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Size = New System.Drawing.Size(108, 14)
        Me.TextBox145.TabIndex = 3
        Me.TextBox145.Text = "DVSPIN_POL"
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_56_b5_0_C_E
        '
        Me.cbox_56_b5_0_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_56_b5_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_56_b5_0_C_E.FormattingEnabled = True
        Me.cbox_56_b5_0_C_E.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms", "8 ms", "9 ms", "10 ms", "11 ms", "12 ms", "13 ms", "14 ms", "15 ms", "16 ms", "17 ms", "18 ms", "19 ms", "20 ms", "21 ms", "22 ms", "23 ms", "24 ms", "25 ms", "26 ms", "27 ms", "28 ms", "29 ms", "30 ms", "31 ms", "32 ms", "33 ms", "34 ms", "35 ms", "36 ms", "37 ms", "38 ms", "39 ms", "40 ms", "41 ms", "42 ms", "43 ms", "44 ms", "45 ms", "46 ms", "47 ms", "48 ms", "49 ms", "50 ms", "51 ms", "52 ms", "53 ms", "54 ms", "55 ms", "56 ms", "57 ms", "58 ms", "59 ms", "60 ms", "61 ms", "62 ms", "63 ms"})
        Me.cbox_56_b5_0_C_E.Location = New System.Drawing.Point(114, 292)
        Me.cbox_56_b5_0_C_E.Name = "cbox_56_b5_0_C_E"
        Me.cbox_56_b5_0_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_56_b5_0_C_E.TabIndex = 3446
        '
        'Panel198
        '
        Me.Panel198.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel198.Controls.Add(Me.TextBox146)
        Me.Panel198.Location = New System.Drawing.Point(2, 52)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(110, 23)
        Me.Panel198.TabIndex = 3526
        '
        'TextBox146
        '
        Me.TextBox146.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox146.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox146.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(0, 3)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ReadOnly = True
        Me.TextBox146.Size = New System.Drawing.Size(108, 14)
        Me.TextBox146.TabIndex = 3
        Me.TextBox146.Text = "DVSPIN_CTRL"
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel199
        '
        Me.Panel199.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel199.Controls.Add(Me.TextBox147)
        Me.Panel199.Location = New System.Drawing.Point(2, 148)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(110, 23)
        Me.Panel199.TabIndex = 3525
        '
        'TextBox147
        '
        Me.TextBox147.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox147.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(0, 3)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.ReadOnly = True
        Me.TextBox147.Size = New System.Drawing.Size(108, 14)
        Me.TextBox147.TabIndex = 3
        Me.TextBox147.Text = "DVS"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel200
        '
        Me.Panel200.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel200.Controls.Add(Me.TextBox179)
        Me.Panel200.Location = New System.Drawing.Point(2, 124)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Size = New System.Drawing.Size(110, 23)
        Me.Panel200.TabIndex = 3524
        '
        'TextBox179
        '
        Me.TextBox179.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox179.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox179.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(0, 3)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.ReadOnly = True
        Me.TextBox179.Size = New System.Drawing.Size(108, 14)
        Me.TextBox179.TabIndex = 3
        Me.TextBox179.Text = "DVSMODE"
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel201
        '
        Me.Panel201.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel201.Controls.Add(Me.TextBox180)
        Me.Panel201.Location = New System.Drawing.Point(2, 172)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(110, 23)
        Me.Panel201.TabIndex = 3522
        '
        'TextBox180
        '
        Me.TextBox180.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox180.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox180.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.Location = New System.Drawing.Point(0, 3)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.ReadOnly = True
        Me.TextBox180.Size = New System.Drawing.Size(108, 14)
        Me.TextBox180.TabIndex = 3
        Me.TextBox180.Text = "DVS_UP"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel202
        '
        Me.Panel202.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel202.Controls.Add(Me.TextBox181)
        Me.Panel202.Location = New System.Drawing.Point(2, 100)
        Me.Panel202.Name = "Panel202"
        Me.Panel202.Size = New System.Drawing.Size(110, 23)
        Me.Panel202.TabIndex = 3521
        '
        'TextBox181
        '
        Me.TextBox181.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox181.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox181.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.Location = New System.Drawing.Point(0, 3)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.ReadOnly = True
        Me.TextBox181.Size = New System.Drawing.Size(108, 14)
        Me.TextBox181.TabIndex = 3
        Me.TextBox181.Text = "ENDVS"
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel206
        '
        Me.Panel206.BackColor = System.Drawing.Color.DarkGray
        Me.Panel206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel206.Controls.Add(Me.TextBox183)
        Me.Panel206.Location = New System.Drawing.Point(357, 28)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Size = New System.Drawing.Size(79, 20)
        Me.Panel206.TabIndex = 3519
        '
        'TextBox183
        '
        Me.TextBox183.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox183.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox183.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox183.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox183.Location = New System.Drawing.Point(3, 2)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.ReadOnly = True
        Me.TextBox183.Size = New System.Drawing.Size(71, 14)
        Me.TextBox183.TabIndex = 1
        Me.TextBox183.Text = "DVS1"
        Me.TextBox183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel208
        '
        Me.Panel208.BackColor = System.Drawing.Color.DarkGray
        Me.Panel208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel208.Controls.Add(Me.Panel209)
        Me.Panel208.Controls.Add(Me.TextBox186)
        Me.Panel208.Location = New System.Drawing.Point(276, 28)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(79, 20)
        Me.Panel208.TabIndex = 3518
        '
        'Panel209
        '
        Me.Panel209.BackColor = System.Drawing.Color.DarkGray
        Me.Panel209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel209.Controls.Add(Me.TextBox185)
        Me.Panel209.Location = New System.Drawing.Point(-1, -1)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(79, 20)
        Me.Panel209.TabIndex = 3516
        '
        'TextBox185
        '
        Me.TextBox185.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox185.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox185.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox185.Location = New System.Drawing.Point(3, 2)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.ReadOnly = True
        Me.TextBox185.Size = New System.Drawing.Size(71, 14)
        Me.TextBox185.TabIndex = 1
        Me.TextBox185.Text = "DVS0"
        Me.TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox186
        '
        Me.TextBox186.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox186.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox186.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox186.Location = New System.Drawing.Point(3, 2)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.ReadOnly = True
        Me.TextBox186.Size = New System.Drawing.Size(71, 14)
        Me.TextBox186.TabIndex = 1
        Me.TextBox186.Text = "DVS0"
        Me.TextBox186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel210
        '
        Me.Panel210.BackColor = System.Drawing.Color.DarkGray
        Me.Panel210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel210.Controls.Add(Me.TextBox187)
        Me.Panel210.Location = New System.Drawing.Point(195, 28)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(79, 20)
        Me.Panel210.TabIndex = 3516
        '
        'TextBox187
        '
        Me.TextBox187.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox187.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox187.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox187.Location = New System.Drawing.Point(3, 2)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.ReadOnly = True
        Me.TextBox187.Size = New System.Drawing.Size(71, 14)
        Me.TextBox187.TabIndex = 1
        Me.TextBox187.Text = "DVS1"
        Me.TextBox187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel337
        '
        Me.Panel337.BackColor = System.Drawing.Color.DimGray
        Me.Panel337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel337.Controls.Add(Me.TextBox188)
        Me.Panel337.Location = New System.Drawing.Point(276, 4)
        Me.Panel337.Name = "Panel337"
        Me.Panel337.Size = New System.Drawing.Size(160, 22)
        Me.Panel337.TabIndex = 3517
        '
        'TextBox188
        '
        Me.TextBox188.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox188.BackColor = System.Drawing.Color.DimGray
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox188.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox188.Location = New System.Drawing.Point(3, 2)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.ReadOnly = True
        Me.TextBox188.Size = New System.Drawing.Size(152, 14)
        Me.TextBox188.TabIndex = 1
        Me.TextBox188.Text = "BUCK2"
        Me.TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel340
        '
        Me.Panel340.BackColor = System.Drawing.Color.DarkGray
        Me.Panel340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel340.Controls.Add(Me.Panel341)
        Me.Panel340.Controls.Add(Me.TextBox192)
        Me.Panel340.Location = New System.Drawing.Point(114, 28)
        Me.Panel340.Name = "Panel340"
        Me.Panel340.Size = New System.Drawing.Size(79, 20)
        Me.Panel340.TabIndex = 3515
        '
        'Panel341
        '
        Me.Panel341.BackColor = System.Drawing.Color.DarkGray
        Me.Panel341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel341.Controls.Add(Me.TextBox191)
        Me.Panel341.Location = New System.Drawing.Point(-1, -1)
        Me.Panel341.Name = "Panel341"
        Me.Panel341.Size = New System.Drawing.Size(79, 20)
        Me.Panel341.TabIndex = 3516
        '
        'TextBox191
        '
        Me.TextBox191.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox191.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox191.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox191.Location = New System.Drawing.Point(3, 2)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.ReadOnly = True
        Me.TextBox191.Size = New System.Drawing.Size(71, 14)
        Me.TextBox191.TabIndex = 1
        Me.TextBox191.Text = "DVS0"
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox192
        '
        Me.TextBox192.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox192.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox192.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox192.Location = New System.Drawing.Point(3, 2)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.ReadOnly = True
        Me.TextBox192.Size = New System.Drawing.Size(71, 14)
        Me.TextBox192.TabIndex = 1
        Me.TextBox192.Text = "DVS0"
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel343
        '
        Me.Panel343.BackColor = System.Drawing.Color.DimGray
        Me.Panel343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel343.Controls.Add(Me.TextBox194)
        Me.Panel343.Location = New System.Drawing.Point(114, 4)
        Me.Panel343.Name = "Panel343"
        Me.Panel343.Size = New System.Drawing.Size(160, 22)
        Me.Panel343.TabIndex = 3514
        '
        'TextBox194
        '
        Me.TextBox194.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox194.BackColor = System.Drawing.Color.DimGray
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox194.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox194.Location = New System.Drawing.Point(3, 2)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.ReadOnly = True
        Me.TextBox194.Size = New System.Drawing.Size(152, 14)
        Me.TextBox194.TabIndex = 1
        Me.TextBox194.Text = "BUCK1"
        Me.TextBox194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_5B_b6_C_E
        '
        Me.cbox_5B_b6_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_5B_b6_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_5B_b6_C_E.FormattingEnabled = True
        Me.cbox_5B_b6_C_E.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_5B_b6_C_E.Location = New System.Drawing.Point(276, 172)
        Me.cbox_5B_b6_C_E.Name = "cbox_5B_b6_C_E"
        Me.cbox_5B_b6_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_5B_b6_C_E.TabIndex = 3498
        '
        'cbox_3E_b6_C_E
        '
        Me.cbox_3E_b6_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_3E_b6_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_3E_b6_C_E.FormattingEnabled = True
        Me.cbox_3E_b6_C_E.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_3E_b6_C_E.Location = New System.Drawing.Point(114, 172)
        Me.cbox_3E_b6_C_E.Name = "cbox_3E_b6_C_E"
        Me.cbox_3E_b6_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_3E_b6_C_E.TabIndex = 3495
        '
        'cbox_6F_b5_4_C_E
        '
        Me.cbox_6F_b5_4_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6F_b5_4_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6F_b5_4_C_E.FormattingEnabled = True
        Me.cbox_6F_b5_4_C_E.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_6F_b5_4_C_E.Location = New System.Drawing.Point(276, 268)
        Me.cbox_6F_b5_4_C_E.Name = "cbox_6F_b5_4_C_E"
        Me.cbox_6F_b5_4_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6F_b5_4_C_E.TabIndex = 3494
        '
        'cbox_6E_b2_0_C_E
        '
        Me.cbox_6E_b2_0_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6E_b2_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6E_b2_0_C_E.FormattingEnabled = True
        Me.cbox_6E_b2_0_C_E.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_6E_b2_0_C_E.Location = New System.Drawing.Point(276, 244)
        Me.cbox_6E_b2_0_C_E.Name = "cbox_6E_b2_0_C_E"
        Me.cbox_6E_b2_0_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6E_b2_0_C_E.TabIndex = 3493
        '
        'cbox_6E_b6_4_C_E
        '
        Me.cbox_6E_b6_4_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6E_b6_4_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6E_b6_4_C_E.FormattingEnabled = True
        Me.cbox_6E_b6_4_C_E.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_6E_b6_4_C_E.Location = New System.Drawing.Point(276, 220)
        Me.cbox_6E_b6_4_C_E.Name = "cbox_6E_b6_4_C_E"
        Me.cbox_6E_b6_4_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6E_b6_4_C_E.TabIndex = 3492
        '
        'cbox_6C_b2_C_E
        '
        Me.cbox_6C_b2_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6C_b2_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6C_b2_C_E.FormattingEnabled = True
        Me.cbox_6C_b2_C_E.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_6C_b2_C_E.Location = New System.Drawing.Point(276, 76)
        Me.cbox_6C_b2_C_E.Name = "cbox_6C_b2_C_E"
        Me.cbox_6C_b2_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6C_b2_C_E.TabIndex = 3491
        '
        'cbox_6C_b1_0_C_E
        '
        Me.cbox_6C_b1_0_C_E.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_6C_b1_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6C_b1_0_C_E.FormattingEnabled = True
        Me.cbox_6C_b1_0_C_E.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL2"})
        Me.cbox_6C_b1_0_C_E.Location = New System.Drawing.Point(276, 52)
        Me.cbox_6C_b1_0_C_E.Name = "cbox_6C_b1_0_C_E"
        Me.cbox_6C_b1_0_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6C_b1_0_C_E.TabIndex = 3490
        '
        'cbox_64_b7_0_C_E
        '
        Me.cbox_64_b7_0_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_64_b7_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_64_b7_0_C_E.FormattingEnabled = True
        Me.cbox_64_b7_0_C_E.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_64_b7_0_C_E.Location = New System.Drawing.Point(357, 148)
        Me.cbox_64_b7_0_C_E.Name = "cbox_64_b7_0_C_E"
        Me.cbox_64_b7_0_C_E.Size = New System.Drawing.Size(79, 23)
        Me.cbox_64_b7_0_C_E.TabIndex = 3489
        '
        'cbox_65_b5_C_E
        '
        Me.cbox_65_b5_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_65_b5_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_65_b5_C_E.FormattingEnabled = True
        Me.cbox_65_b5_C_E.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_65_b5_C_E.Location = New System.Drawing.Point(357, 124)
        Me.cbox_65_b5_C_E.Name = "cbox_65_b5_C_E"
        Me.cbox_65_b5_C_E.Size = New System.Drawing.Size(79, 23)
        Me.cbox_65_b5_C_E.TabIndex = 3487
        '
        'Panel344
        '
        Me.Panel344.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel344.Controls.Add(Me.check_65_b0_C_E)
        Me.Panel344.Location = New System.Drawing.Point(357, 100)
        Me.Panel344.Name = "Panel344"
        Me.Panel344.Size = New System.Drawing.Size(79, 23)
        Me.Panel344.TabIndex = 3486
        '
        'check_65_b0_C_E
        '
        Me.check_65_b0_C_E.AutoSize = True
        Me.check_65_b0_C_E.Location = New System.Drawing.Point(28, 3)
        Me.check_65_b0_C_E.Name = "check_65_b0_C_E"
        Me.check_65_b0_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_65_b0_C_E.TabIndex = 3
        Me.check_65_b0_C_E.UseVisualStyleBackColor = True
        '
        'cbox_62_b7_0_C_E
        '
        Me.cbox_62_b7_0_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_62_b7_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_62_b7_0_C_E.FormattingEnabled = True
        Me.cbox_62_b7_0_C_E.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_62_b7_0_C_E.Location = New System.Drawing.Point(276, 148)
        Me.cbox_62_b7_0_C_E.Name = "cbox_62_b7_0_C_E"
        Me.cbox_62_b7_0_C_E.Size = New System.Drawing.Size(79, 23)
        Me.cbox_62_b7_0_C_E.TabIndex = 3485
        '
        'cbox_63_b5_C_E
        '
        Me.cbox_63_b5_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_63_b5_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_63_b5_C_E.FormattingEnabled = True
        Me.cbox_63_b5_C_E.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_63_b5_C_E.Location = New System.Drawing.Point(276, 124)
        Me.cbox_63_b5_C_E.Name = "cbox_63_b5_C_E"
        Me.cbox_63_b5_C_E.Size = New System.Drawing.Size(79, 23)
        Me.cbox_63_b5_C_E.TabIndex = 3483
        '
        'cbox_5B_b2_C_E
        '
        Me.cbox_5B_b2_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_5B_b2_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_5B_b2_C_E.FormattingEnabled = True
        Me.cbox_5B_b2_C_E.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_5B_b2_C_E.Location = New System.Drawing.Point(276, 196)
        Me.cbox_5B_b2_C_E.Name = "cbox_5B_b2_C_E"
        Me.cbox_5B_b2_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_5B_b2_C_E.TabIndex = 3482
        '
        'Panel345
        '
        Me.Panel345.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel345.Controls.Add(Me.check_63_b0_C_E)
        Me.Panel345.Location = New System.Drawing.Point(276, 100)
        Me.Panel345.Name = "Panel345"
        Me.Panel345.Size = New System.Drawing.Size(79, 23)
        Me.Panel345.TabIndex = 3481
        '
        'check_63_b0_C_E
        '
        Me.check_63_b0_C_E.AutoSize = True
        Me.check_63_b0_C_E.Location = New System.Drawing.Point(29, 3)
        Me.check_63_b0_C_E.Name = "check_63_b0_C_E"
        Me.check_63_b0_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_63_b0_C_E.TabIndex = 3
        Me.check_63_b0_C_E.UseVisualStyleBackColor = True
        '
        'cbox_55_b5_4_C_E
        '
        Me.cbox_55_b5_4_C_E.BackColor = System.Drawing.Color.White
        Me.cbox_55_b5_4_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_55_b5_4_C_E.FormattingEnabled = True
        Me.cbox_55_b5_4_C_E.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_55_b5_4_C_E.Location = New System.Drawing.Point(114, 268)
        Me.cbox_55_b5_4_C_E.Name = "cbox_55_b5_4_C_E"
        Me.cbox_55_b5_4_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_55_b5_4_C_E.TabIndex = 3449
        '
        'cbox_54_b2_0_C_E
        '
        Me.cbox_54_b2_0_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_54_b2_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_54_b2_0_C_E.FormattingEnabled = True
        Me.cbox_54_b2_0_C_E.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_54_b2_0_C_E.Location = New System.Drawing.Point(114, 244)
        Me.cbox_54_b2_0_C_E.Name = "cbox_54_b2_0_C_E"
        Me.cbox_54_b2_0_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_54_b2_0_C_E.TabIndex = 3448
        '
        'cbox_54_b6_4_C_E
        '
        Me.cbox_54_b6_4_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_54_b6_4_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_54_b6_4_C_E.FormattingEnabled = True
        Me.cbox_54_b6_4_C_E.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_54_b6_4_C_E.Location = New System.Drawing.Point(114, 220)
    End Sub

End Class
