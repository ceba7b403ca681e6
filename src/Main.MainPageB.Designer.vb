Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'cbox_5B_b2_B
        '
        Me.cbox_5B_b2_B.FormattingEnabled = True
        Me.cbox_5B_b2_B.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_5B_b2_B.Location = New System.Drawing.Point(276, 195)
        Me.cbox_5B_b2_B.Name = "cbox_5B_b2_B"
        Me.cbox_5B_b2_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_5B_b2_B.TabIndex = 3467
        '
        'cbox_7C_b7_0_B
        '
        Me.cbox_7C_b7_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_7C_b7_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_7C_b7_0_B.FormattingEnabled = True
        Me.cbox_7C_b7_0_B.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_7C_b7_0_B.Location = New System.Drawing.Point(438, 147)
        Me.cbox_7C_b7_0_B.Name = "cbox_7C_b7_0_B"
        Me.cbox_7C_b7_0_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_7C_b7_0_B.TabIndex = 3485
        '
        'cbox_99_b5_B
        '
        Me.cbox_99_b5_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_99_b5_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_99_b5_B.FormattingEnabled = True
        Me.cbox_99_b5_B.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_99_b5_B.Location = New System.Drawing.Point(681, 123)
        Me.cbox_99_b5_B.Name = "cbox_99_b5_B"
        Me.cbox_99_b5_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_99_b5_B.TabIndex = 3537
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Controls.Add(Me.check_7F_b0_B)
        Me.Panel90.Location = New System.Drawing.Point(519, 99)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(79, 23)
        Me.Panel90.TabIndex = 3486
        '
        'check_7F_b0_B
        '
        Me.check_7F_b0_B.AutoSize = True
        Me.check_7F_b0_B.Location = New System.Drawing.Point(28, 3)
        Me.check_7F_b0_B.Name = "check_7F_b0_B"
        Me.check_7F_b0_B.Size = New System.Drawing.Size(15, 14)
        Me.check_7F_b0_B.TabIndex = 3
        Me.check_7F_b0_B.UseVisualStyleBackColor = True
        '
        'cbox_63_b5_B
        '
        Me.cbox_63_b5_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_63_b5_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_63_b5_B.FormattingEnabled = True
        Me.cbox_63_b5_B.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_63_b5_B.Location = New System.Drawing.Point(276, 123)
        Me.cbox_63_b5_B.Name = "cbox_63_b5_B"
        Me.cbox_63_b5_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_63_b5_B.TabIndex = 3468
        '
        'cbox_7F_b5_B
        '
        Me.cbox_7F_b5_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_7F_b5_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_7F_b5_B.FormattingEnabled = True
        Me.cbox_7F_b5_B.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_7F_b5_B.Location = New System.Drawing.Point(519, 123)
        Me.cbox_7F_b5_B.Name = "cbox_7F_b5_B"
        Me.cbox_7F_b5_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_7F_b5_B.TabIndex = 3487
        '
        'Panel177
        '
        Me.Panel177.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel177.Controls.Add(Me.check_99_b0_B)
        Me.Panel177.Location = New System.Drawing.Point(681, 99)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(79, 23)
        Me.Panel177.TabIndex = 3536
        '
        'check_99_b0_B
        '
        Me.check_99_b0_B.AutoSize = True
        Me.check_99_b0_B.Location = New System.Drawing.Point(29, 3)
        Me.check_99_b0_B.Name = "check_99_b0_B"
        Me.check_99_b0_B.Size = New System.Drawing.Size(15, 14)
        Me.check_99_b0_B.TabIndex = 3
        Me.check_99_b0_B.UseVisualStyleBackColor = True
        '
        'cbox_7E_b7_0_B
        '
        Me.cbox_7E_b7_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_7E_b7_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_7E_b7_0_B.FormattingEnabled = True
        Me.cbox_7E_b7_0_B.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_7E_b7_0_B.Location = New System.Drawing.Point(519, 147)
        Me.cbox_7E_b7_0_B.Name = "cbox_7E_b7_0_B"
        Me.cbox_7E_b7_0_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_7E_b7_0_B.TabIndex = 3489
        '
        'cbox_62_b7_0_B
        '
        Me.cbox_62_b7_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_62_b7_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_62_b7_0_B.FormattingEnabled = True
        Me.cbox_62_b7_0_B.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_62_b7_0_B.Location = New System.Drawing.Point(276, 147)
        Me.cbox_62_b7_0_B.Name = "cbox_62_b7_0_B"
        Me.cbox_62_b7_0_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_62_b7_0_B.TabIndex = 3470
        '
        'cbox_75_b6_B
        '
        Me.cbox_75_b6_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_75_b6_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_75_b6_B.FormattingEnabled = True
        Me.cbox_75_b6_B.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_75_b6_B.Location = New System.Drawing.Point(438, 171)
        Me.cbox_75_b6_B.Name = "cbox_75_b6_B"
        Me.cbox_75_b6_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_75_b6_B.TabIndex = 3498
        '
        'cbox_96_b7_0_B
        '
        Me.cbox_96_b7_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_96_b7_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_96_b7_0_B.FormattingEnabled = True
        Me.cbox_96_b7_0_B.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_96_b7_0_B.Location = New System.Drawing.Point(600, 147)
        Me.cbox_96_b7_0_B.Name = "cbox_96_b7_0_B"
        Me.cbox_96_b7_0_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_96_b7_0_B.TabIndex = 3535
        '
        'cbox_86_b1_0_B
        '
        Me.cbox_86_b1_0_B.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_86_b1_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_86_b1_0_B.FormattingEnabled = True
        Me.cbox_86_b1_0_B.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL3"})
        Me.cbox_86_b1_0_B.Location = New System.Drawing.Point(438, 51)
        Me.cbox_86_b1_0_B.Name = "cbox_86_b1_0_B"
        Me.cbox_86_b1_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_86_b1_0_B.TabIndex = 3490
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel156.Controls.Add(Me.check_65_b0_B)
        Me.Panel156.Location = New System.Drawing.Point(357, 99)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(79, 23)
        Me.Panel156.TabIndex = 3471
        '
        'check_65_b0_B
        '
        Me.check_65_b0_B.AutoSize = True
        Me.check_65_b0_B.Location = New System.Drawing.Point(29, 3)
        Me.check_65_b0_B.Name = "check_65_b0_B"
        Me.check_65_b0_B.Size = New System.Drawing.Size(15, 14)
        Me.check_65_b0_B.TabIndex = 3
        Me.check_65_b0_B.UseVisualStyleBackColor = True
        '
        'cbox_86_b2_B
        '
        Me.cbox_86_b2_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_86_b2_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_86_b2_B.FormattingEnabled = True
        Me.cbox_86_b2_B.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_86_b2_B.Location = New System.Drawing.Point(438, 75)
        Me.cbox_86_b2_B.Name = "cbox_86_b2_B"
        Me.cbox_86_b2_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_86_b2_B.TabIndex = 3491
        '
        'cbox_97_b5_B
        '
        Me.cbox_97_b5_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_97_b5_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_97_b5_B.FormattingEnabled = True
        Me.cbox_97_b5_B.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_97_b5_B.Location = New System.Drawing.Point(600, 123)
        Me.cbox_97_b5_B.Name = "cbox_97_b5_B"
        Me.cbox_97_b5_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_97_b5_B.TabIndex = 3534
        '
        'cbox_89_b5_4_B
        '
        Me.cbox_89_b5_4_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_89_b5_4_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_89_b5_4_B.FormattingEnabled = True
        Me.cbox_89_b5_4_B.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_89_b5_4_B.Location = New System.Drawing.Point(438, 267)
        Me.cbox_89_b5_4_B.Name = "cbox_89_b5_4_B"
        Me.cbox_89_b5_4_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_89_b5_4_B.TabIndex = 3494
        '
        'cbox_65_b5_B
        '
        Me.cbox_65_b5_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_65_b5_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_65_b5_B.FormattingEnabled = True
        Me.cbox_65_b5_B.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_65_b5_B.Location = New System.Drawing.Point(357, 123)
        Me.cbox_65_b5_B.Name = "cbox_65_b5_B"
        Me.cbox_65_b5_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_65_b5_B.TabIndex = 3472
        '
        'cbox_88_b6_4_B
        '
        Me.cbox_88_b6_4_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_88_b6_4_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_88_b6_4_B.FormattingEnabled = True
        Me.cbox_88_b6_4_B.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_88_b6_4_B.Location = New System.Drawing.Point(438, 219)
        Me.cbox_88_b6_4_B.Name = "cbox_88_b6_4_B"
        Me.cbox_88_b6_4_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_88_b6_4_B.TabIndex = 3492
        '
        'cbox_8F_b2_B
        '
        Me.cbox_8F_b2_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_8F_b2_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_8F_b2_B.FormattingEnabled = True
        Me.cbox_8F_b2_B.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_8F_b2_B.Location = New System.Drawing.Point(600, 195)
        Me.cbox_8F_b2_B.Name = "cbox_8F_b2_B"
        Me.cbox_8F_b2_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_8F_b2_B.TabIndex = 3533
        '
        'cbox_88_b2_0_B
        '
        Me.cbox_88_b2_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_88_b2_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_88_b2_0_B.FormattingEnabled = True
        Me.cbox_88_b2_0_B.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_88_b2_0_B.Location = New System.Drawing.Point(438, 243)
        Me.cbox_88_b2_0_B.Name = "cbox_88_b2_0_B"
        Me.cbox_88_b2_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_88_b2_0_B.TabIndex = 3493
        '
        'cbox_64_b7_0_B
        '
        Me.cbox_64_b7_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_64_b7_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_64_b7_0_B.FormattingEnabled = True
        Me.cbox_64_b7_0_B.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_64_b7_0_B.Location = New System.Drawing.Point(357, 147)
        Me.cbox_64_b7_0_B.Name = "cbox_64_b7_0_B"
        Me.cbox_64_b7_0_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_64_b7_0_B.TabIndex = 3474
        '
        'Panel180
        '
        Me.Panel180.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel180.Controls.Add(Me.check_97_b0_B)
        Me.Panel180.Location = New System.Drawing.Point(600, 99)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Size = New System.Drawing.Size(79, 23)
        Me.Panel180.TabIndex = 3532
        '
        'check_97_b0_B
        '
        Me.check_97_b0_B.AutoSize = True
        Me.check_97_b0_B.Location = New System.Drawing.Point(30, 3)
        Me.check_97_b0_B.Name = "check_97_b0_B"
        Me.check_97_b0_B.Size = New System.Drawing.Size(15, 14)
        Me.check_97_b0_B.TabIndex = 3
        Me.check_97_b0_B.UseVisualStyleBackColor = True
        '
        'cbox_6C_b1_0_B
        '
        Me.cbox_6C_b1_0_B.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_6C_b1_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6C_b1_0_B.FormattingEnabled = True
        Me.cbox_6C_b1_0_B.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL2"})
        Me.cbox_6C_b1_0_B.Location = New System.Drawing.Point(276, 51)
        Me.cbox_6C_b1_0_B.Name = "cbox_6C_b1_0_B"
        Me.cbox_6C_b1_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6C_b1_0_B.TabIndex = 3475
        '
        'cbox_6C_b2_B
        '
        Me.cbox_6C_b2_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6C_b2_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6C_b2_B.FormattingEnabled = True
        Me.cbox_6C_b2_B.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_6C_b2_B.Location = New System.Drawing.Point(276, 75)
        Me.cbox_6C_b2_B.Name = "cbox_6C_b2_B"
        Me.cbox_6C_b2_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6C_b2_B.TabIndex = 3476
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.TextBox7)
        Me.Panel7.Location = New System.Drawing.Point(2, 195)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(110, 23)
        Me.Panel7.TabIndex = 3523
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(0, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(108, 14)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.Text = "DVS_DOWN"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_6E_b6_4_B
        '
        Me.cbox_6E_b6_4_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6E_b6_4_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6E_b6_4_B.FormattingEnabled = True
        Me.cbox_6E_b6_4_B.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_6E_b6_4_B.Location = New System.Drawing.Point(276, 219)
        Me.cbox_6E_b6_4_B.Name = "cbox_6E_b6_4_B"
        Me.cbox_6E_b6_4_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6E_b6_4_B.TabIndex = 3477
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.TextBox21)
        Me.Panel9.Location = New System.Drawing.Point(2, 267)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(110, 23)
        Me.Panel9.TabIndex = 3530
        '
        'TextBox21
        '
        Me.TextBox21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox21.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(0, 3)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(108, 14)
        Me.TextBox21.TabIndex = 3
        Me.TextBox21.Text = "SS_SLEW"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_6E_b2_0_B
        '
        Me.cbox_6E_b2_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6E_b2_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6E_b2_0_B.FormattingEnabled = True
        Me.cbox_6E_b2_0_B.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_6E_b2_0_B.Location = New System.Drawing.Point(276, 243)
        Me.cbox_6E_b2_0_B.Name = "cbox_6E_b2_0_B"
        Me.cbox_6E_b2_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6E_b2_0_B.TabIndex = 3478
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.TextBox67)
        Me.Panel20.Location = New System.Drawing.Point(2, 243)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(110, 23)
        Me.Panel20.TabIndex = 3529
        '
        'TextBox67
        '
        Me.TextBox67.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox67.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(0, 3)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(108, 14)
        Me.TextBox67.TabIndex = 3
        Me.TextBox67.Text = "RSPDN"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_6F_b5_4_B
        '
        Me.cbox_6F_b5_4_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_6F_b5_4_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_6F_b5_4_B.FormattingEnabled = True
        Me.cbox_6F_b5_4_B.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_6F_b5_4_B.Location = New System.Drawing.Point(276, 267)
        Me.cbox_6F_b5_4_B.Name = "cbox_6F_b5_4_B"
        Me.cbox_6F_b5_4_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_6F_b5_4_B.TabIndex = 3479
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.TextBox68)
        Me.Panel22.Location = New System.Drawing.Point(2, 219)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(110, 23)
        Me.Panel22.TabIndex = 3528
        '
        'TextBox68
        '
        Me.TextBox68.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox68.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(0, 3)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(108, 14)
        Me.TextBox68.TabIndex = 3
        Me.TextBox68.Text = "RSPUP"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_5B_b6_B
        '
        Me.cbox_5B_b6_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_5B_b6_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_5B_b6_B.FormattingEnabled = True
        Me.cbox_5B_b6_B.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_5B_b6_B.Location = New System.Drawing.Point(276, 171)
        Me.cbox_5B_b6_B.Name = "cbox_5B_b6_B"
        Me.cbox_5B_b6_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_5B_b6_B.TabIndex = 3497
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.TextBox69)
        Me.Panel25.Location = New System.Drawing.Point(2, 75)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(110, 23)
        Me.Panel25.TabIndex = 3527
        '
        'TextBox69
        '
        Me.TextBox69.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox69.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(0, 3)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(108, 14)
        Me.TextBox69.TabIndex = 3
        Me.TextBox69.Text = "DVSPIN_POL"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.DarkGray
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.Panel62)
        Me.Panel61.Controls.Add(Me.TextBox132)
        Me.Panel61.Location = New System.Drawing.Point(276, 28)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(79, 20)
        Me.Panel61.TabIndex = 3518
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.DarkGray
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.TextBox131)
        Me.Panel62.Location = New System.Drawing.Point(-1, -1)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(79, 20)
        Me.Panel62.TabIndex = 3516
        '
        'TextBox131
        '
        Me.TextBox131.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox131.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox131.Location = New System.Drawing.Point(3, 2)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Size = New System.Drawing.Size(71, 14)
        Me.TextBox131.TabIndex = 1
        Me.TextBox131.Text = "DVS0"
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox132
        '
        Me.TextBox132.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox132.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox132.Location = New System.Drawing.Point(3, 2)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(71, 14)
        Me.TextBox132.TabIndex = 1
        Me.TextBox132.Text = "DVS0"
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.TextBox70)
        Me.Panel27.Location = New System.Drawing.Point(2, 51)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(110, 23)
        Me.Panel27.TabIndex = 3526
        '
        'TextBox70
        '
        Me.TextBox70.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox70.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(0, 3)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(108, 14)
        Me.TextBox70.TabIndex = 3
        Me.TextBox70.Text = "DVSPIN_CTRL"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.DarkGray
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.TextBox80)
        Me.Panel50.Location = New System.Drawing.Point(357, 28)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(79, 20)
        Me.Panel50.TabIndex = 3519
        '
        'TextBox80
        '
        Me.TextBox80.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox80.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox80.Location = New System.Drawing.Point(3, 2)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(71, 14)
        Me.TextBox80.TabIndex = 1
        Me.TextBox80.Text = "DVS1"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.TextBox71)
        Me.Panel32.Location = New System.Drawing.Point(2, 147)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(110, 23)
        Me.Panel32.TabIndex = 3525
        '
        'TextBox71
        '
        Me.TextBox71.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox71.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(0, 3)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(108, 14)
        Me.TextBox71.TabIndex = 3
        Me.TextBox71.Text = "DVS"
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.TextBox73)
        Me.Panel35.Location = New System.Drawing.Point(2, 123)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(110, 23)
        Me.Panel35.TabIndex = 3524
        '
        'TextBox73
        '
        Me.TextBox73.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox73.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(0, 3)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(108, 14)
        Me.TextBox73.TabIndex = 3
        Me.TextBox73.Text = "DVSMODE"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.TextBox74)
        Me.Panel45.Location = New System.Drawing.Point(2, 171)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(110, 23)
        Me.Panel45.TabIndex = 3522
        '
        'TextBox74
        '
        Me.TextBox74.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox74.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(0, 3)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(108, 14)
        Me.TextBox74.TabIndex = 3
        Me.TextBox74.Text = "DVS_UP"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.TextBox75)
        Me.Panel46.Location = New System.Drawing.Point(2, 99)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(110, 23)
        Me.Panel46.TabIndex = 3521
        '
        'TextBox75
        '
        Me.TextBox75.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox75.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(0, 3)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.Size = New System.Drawing.Size(108, 14)
        Me.TextBox75.TabIndex = 3
        Me.TextBox75.Text = "ENDVS"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.DarkGray
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Controls.Add(Me.TextBox129)
        Me.Panel53.Location = New System.Drawing.Point(195, 28)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(79, 20)
        Me.Panel53.TabIndex = 3516
        '
        'TextBox129
        '
        Me.TextBox129.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox129.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox129.Location = New System.Drawing.Point(3, 2)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(71, 14)
        Me.TextBox129.TabIndex = 1
        Me.TextBox129.Text = "DVS1"
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.DarkGray
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Controls.Add(Me.Panel68)
        Me.Panel67.Controls.Add(Me.TextBox134)
        Me.Panel67.Location = New System.Drawing.Point(114, 28)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(79, 20)
        Me.Panel67.TabIndex = 3515
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.DarkGray
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Controls.Add(Me.TextBox133)
        Me.Panel68.Location = New System.Drawing.Point(-1, -1)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(79, 20)
        Me.Panel68.TabIndex = 3516
        '
        'TextBox133
        '
        Me.TextBox133.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox133.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox133.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox133.Location = New System.Drawing.Point(3, 2)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Size = New System.Drawing.Size(71, 14)
        Me.TextBox133.TabIndex = 1
        Me.TextBox133.Text = "DVS0"
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox134
        '
        Me.TextBox134.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox134.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox134.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox134.Location = New System.Drawing.Point(3, 2)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Size = New System.Drawing.Size(71, 14)
        Me.TextBox134.TabIndex = 1
        Me.TextBox134.Text = "DVS0"
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.DimGray
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Controls.Add(Me.TextBox136)
        Me.Panel88.Location = New System.Drawing.Point(114, 4)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(160, 22)
        Me.Panel88.TabIndex = 3514
        '
        'TextBox136
        '
        Me.TextBox136.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox136.BackColor = System.Drawing.Color.DimGray
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox136.Location = New System.Drawing.Point(3, 2)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(152, 14)
        Me.TextBox136.TabIndex = 1
        Me.TextBox136.Text = "BUCK1"
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_3E_b6_B
        '
        Me.cbox_3E_b6_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_3E_b6_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_3E_b6_B.FormattingEnabled = True
        Me.cbox_3E_b6_B.Items.AddRange(New Object() {"Auto Mode", "FCCM"})
        Me.cbox_3E_b6_B.Location = New System.Drawing.Point(114, 171)
        Me.cbox_3E_b6_B.Name = "cbox_3E_b6_B"
        Me.cbox_3E_b6_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_3E_b6_B.TabIndex = 3495
        '
        'cbox_55_b5_4_B
        '
        Me.cbox_55_b5_4_B.BackColor = System.Drawing.Color.White
        Me.cbox_55_b5_4_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_55_b5_4_B.FormattingEnabled = True
        Me.cbox_55_b5_4_B.Items.AddRange(New Object() {"10 mV / us", "5 mV /  us", "2.5 mV /  us", "1.25 mV /  us"})
        Me.cbox_55_b5_4_B.Location = New System.Drawing.Point(114, 267)
        Me.cbox_55_b5_4_B.Name = "cbox_55_b5_4_B"
        Me.cbox_55_b5_4_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_55_b5_4_B.TabIndex = 3449
        '
        'cbox_54_b2_0_B
        '
        Me.cbox_54_b2_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_54_b2_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_54_b2_0_B.FormattingEnabled = True
        Me.cbox_54_b2_0_B.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_54_b2_0_B.Location = New System.Drawing.Point(114, 243)
        Me.cbox_54_b2_0_B.Name = "cbox_54_b2_0_B"
        Me.cbox_54_b2_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_54_b2_0_B.TabIndex = 3448
        '
        'cbox_54_b6_4_B
        '
        Me.cbox_54_b6_4_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_54_b6_4_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_54_b6_4_B.FormattingEnabled = True
        Me.cbox_54_b6_4_B.Items.AddRange(New Object() {"16 mV step /  us", "8 mV step /  us", "4 mV step /  us", "2 mV step /  us", "1 mV step /  us", "0.5 mV step /  us"})
        Me.cbox_54_b6_4_B.Location = New System.Drawing.Point(114, 219)
        Me.cbox_54_b6_4_B.Name = "cbox_54_b6_4_B"
        Me.cbox_54_b6_4_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_54_b6_4_B.TabIndex = 3447
        '
        'cbox_52_b2_B
        '
        Me.cbox_52_b2_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_52_b2_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_52_b2_B.FormattingEnabled = True
        Me.cbox_52_b2_B.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_52_b2_B.Location = New System.Drawing.Point(114, 75)
        Me.cbox_52_b2_B.Name = "cbox_52_b2_B"
        Me.cbox_52_b2_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_52_b2_B.TabIndex = 3446
        '
        'cbox_52_b1_0_B
        '
        Me.cbox_52_b1_0_B.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_52_b1_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_52_b1_0_B.FormattingEnabled = True
        Me.cbox_52_b1_0_B.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL1"})
        Me.cbox_52_b1_0_B.Location = New System.Drawing.Point(114, 51)
        Me.cbox_52_b1_0_B.Name = "cbox_52_b1_0_B"
        Me.cbox_52_b1_0_B.Size = New System.Drawing.Size(160, 23)
        Me.cbox_52_b1_0_B.TabIndex = 3445
        '
        'cbox_4A_b7_0_B
        '
        Me.cbox_4A_b7_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_4A_b7_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_4A_b7_0_B.FormattingEnabled = True
        Me.cbox_4A_b7_0_B.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_4A_b7_0_B.Location = New System.Drawing.Point(195, 147)
        Me.cbox_4A_b7_0_B.Name = "cbox_4A_b7_0_B"
        Me.cbox_4A_b7_0_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_4A_b7_0_B.TabIndex = 3444
        '
        'cbox_4B_b5_B
        '
        Me.cbox_4B_b5_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_4B_b5_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_4B_b5_B.FormattingEnabled = True
        Me.cbox_4B_b5_B.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_4B_b5_B.Location = New System.Drawing.Point(195, 123)
        Me.cbox_4B_b5_B.Name = "cbox_4B_b5_B"
        Me.cbox_4B_b5_B.Size = New System.Drawing.Size(79, 23)
        Me.cbox_4B_b5_B.TabIndex = 3442
        '
        'Panel159
        '
        Me.Panel159.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel159.Controls.Add(Me.check_4B_b0_B)
        Me.Panel159.Location = New System.Drawing.Point(195, 99)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(79, 23)
        Me.Panel159.TabIndex = 3441
        '
        'check_4B_b0_B
        '
        Me.check_4B_b0_B.AutoSize = True
        Me.check_4B_b0_B.Location = New System.Drawing.Point(30, 3)
        Me.check_4B_b0_B.Name = "check_4B_b0_B"
        Me.check_4B_b0_B.Size = New System.Drawing.Size(15, 14)
        Me.check_4B_b0_B.TabIndex = 3
        Me.check_4B_b0_B.UseVisualStyleBackColor = True
        '
        'cbox_48_b7_0_B
        '
        Me.cbox_48_b7_0_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_48_b7_0_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_48_b7_0_B.FormattingEnabled = True
    End Sub

End Class
