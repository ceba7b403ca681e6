Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.cbox_54_b6_4_C_E.Name = "cbox_54_b6_4_C_E"
        Me.cbox_54_b6_4_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_54_b6_4_C_E.TabIndex = 3447
        '
        'cbox_52_b2_C_E
        '
        Me.cbox_52_b2_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_52_b2_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_52_b2_C_E.FormattingEnabled = True
        Me.cbox_52_b2_C_E.Items.AddRange(New Object() {"VSEL: 0=DVS1; 1=DVS0", "VSEL: 0=DVS0; 1=DVS1"})
        Me.cbox_52_b2_C_E.Location = New System.Drawing.Point(114, 76)
        Me.cbox_52_b2_C_E.Name = "cbox_52_b2_C_E"
        Me.cbox_52_b2_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_52_b2_C_E.TabIndex = 3446
        '
        'cbox_52_b1_0_C_E
        '
        Me.cbox_52_b1_0_C_E.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbox_52_b1_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_52_b1_0_C_E.FormattingEnabled = True
        Me.cbox_52_b1_0_C_E.Items.AddRange(New Object() {"Use DVS0 setting", "Use DVS1 setting", "VSEL1"})
        Me.cbox_52_b1_0_C_E.Location = New System.Drawing.Point(114, 52)
        Me.cbox_52_b1_0_C_E.Name = "cbox_52_b1_0_C_E"
        Me.cbox_52_b1_0_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_52_b1_0_C_E.TabIndex = 3445
        '
        'cbox_4A_b7_0_C_E
        '
        Me.cbox_4A_b7_0_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_4A_b7_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_4A_b7_0_C_E.FormattingEnabled = True
        Me.cbox_4A_b7_0_C_E.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_4A_b7_0_C_E.Location = New System.Drawing.Point(195, 148)
        Me.cbox_4A_b7_0_C_E.Name = "cbox_4A_b7_0_C_E"
        Me.cbox_4A_b7_0_C_E.Size = New System.Drawing.Size(79, 23)
        Me.cbox_4A_b7_0_C_E.TabIndex = 3444
        '
        'cbox_4B_b5_C_E
        '
        Me.cbox_4B_b5_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_4B_b5_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_4B_b5_C_E.FormattingEnabled = True
        Me.cbox_4B_b5_C_E.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_4B_b5_C_E.Location = New System.Drawing.Point(195, 124)
        Me.cbox_4B_b5_C_E.Name = "cbox_4B_b5_C_E"
        Me.cbox_4B_b5_C_E.Size = New System.Drawing.Size(79, 23)
        Me.cbox_4B_b5_C_E.TabIndex = 3442
        '
        'Panel350
        '
        Me.Panel350.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel350.Controls.Add(Me.check_4B_b0_C_E)
        Me.Panel350.Location = New System.Drawing.Point(195, 100)
        Me.Panel350.Name = "Panel350"
        Me.Panel350.Size = New System.Drawing.Size(79, 23)
        Me.Panel350.TabIndex = 3441
        '
        'check_4B_b0_C_E
        '
        Me.check_4B_b0_C_E.AutoSize = True
        Me.check_4B_b0_C_E.Location = New System.Drawing.Point(30, 3)
        Me.check_4B_b0_C_E.Name = "check_4B_b0_C_E"
        Me.check_4B_b0_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_4B_b0_C_E.TabIndex = 3
        Me.check_4B_b0_C_E.UseVisualStyleBackColor = True
        '
        'cbox_48_b7_0_C_E
        '
        Me.cbox_48_b7_0_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_48_b7_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_48_b7_0_C_E.FormattingEnabled = True
        Me.cbox_48_b7_0_C_E.Items.AddRange(New Object() {"0.400V", "0.405V", "0.410V", "0.415V", "0.420V", "0.425V", "0.430V", "0.435V", "0.440V", "0.445V", "0.450V", "0.455V", "0.460V", "0.465V", "0.470V", "0.475V", "0.480V", "0.485V", "0.490V", "0.495V", "0.500V", "0.505V", "0.510V", "0.515V", "0.520V", "0.525V", "0.530V", "0.535V", "0.540V", "0.545V", "0.550V", "0.555V", "0.560V", "0.565V", "0.570V", "0.575V", "0.580V", "0.585V", "0.590V", "0.595V", "0.600V", "0.605V", "0.610V", "0.615V", "0.620V", "0.625V", "0.630V", "0.635V", "0.640V", "0.645V", "0.650V", "0.655V", "0.660V", "0.665V", "0.670V", "0.675V", "0.680V", "0.685V", "0.690V", "0.695V", "0.700V", "0.705V", "0.710V", "0.715V", "0.720V", "0.725V", "0.730V", "0.735V", "0.740V", "0.745V", "0.750V", "0.755V", "0.760V", "0.765V", "0.770V", "0.775V", "0.780V", "0.785V", "0.790V", "0.795V", "0.800V", "0.805V", "0.810V", "0.815V", "0.820V", "0.825V", "0.830V", "0.835V", "0.840V", "0.845V", "0.850V", "0.855V", "0.860V", "0.865V", "0.870V", "0.875V", "0.880V", "0.885V", "0.890V", "0.895V", "0.900V", "0.905V", "0.910V", "0.915V", "0.920V", "0.925V", "0.930V", "0.935V", "0.940V", "0.945V", "0.950V", "0.955V", "0.960V", "0.965V", "0.970V", "0.975V", "0.980V", "0.985V", "0.990V", "0.995V", "1.000V", "1.005V", "1.010V", "1.015V", "1.020V", "1.025V", "1.030V", "1.035V", "1.040V", "1.045V", "1.050V", "1.055V", "1.060V", "1.065V", "1.070V", "1.075V", "1.080V", "1.085V", "1.090V", "1.095V", "1.100V", "1.105V", "1.110V", "1.115V", "1.120V", "1.125V", "1.130V", "1.135V", "1.140V", "1.145V", "1.150V", "1.155V", "1.160V", "1.165V", "1.170V", "1.175V", "1.180V", "1.185V", "1.190V", "1.195V", "1.200V", "1.205V", "1.210V", "1.215V", "1.220V", "1.225V", "1.230V", "1.235V", "1.240V", "1.245V", "1.250V", "1.255V", "1.260V", "1.265V", "1.270V", "1.275V", "1.280V", "1.285V", "1.290V", "1.295V", "1.300V", "1.310V", "1.320V", "1.330V", "1.340V", "1.350V", "1.360V", "1.370V", "1.380V", "1.390V", "1.400V", "1.410V", "1.420V", "1.430V", "1.440V", "1.450V", "1.460V", "1.470V", "1.480V", "1.490V", "1.500V", "1.510V", "1.520V", "1.530V", "1.540V", "1.550V", "1.560V", "1.570V", "1.580V", "1.590V", "1.600V", "1.610V", "1.620V", "1.630V", "1.640V", "1.650V", "1.660V", "1.670V", "1.680V", "1.690V", "1.700V", "1.710V", "1.720V", "1.730V", "1.740V", "1.750V", "1.760V", "1.770V", "1.780V", "1.790V", "1.800V", "1.810V", "1.820V", "1.830V", "1.840V", "1.850V", "1.860V", "1.870V", "1.880V", "1.890V", "1.900V", "1.910V", "1.920V", "1.930V", "1.940V", "1.950V", "1.960V", "1.970V", "1.980V", "1.990V", "2.000V", "2.010V", "2.020V", "2.030V", "2.040V", "2.050V"})
        Me.cbox_48_b7_0_C_E.Location = New System.Drawing.Point(114, 148)
        Me.cbox_48_b7_0_C_E.Name = "cbox_48_b7_0_C_E"
        Me.cbox_48_b7_0_C_E.Size = New System.Drawing.Size(79, 23)
        Me.cbox_48_b7_0_C_E.TabIndex = 3440
        '
        'cbox_49_b5_C_E
        '
        Me.cbox_49_b5_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_49_b5_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_49_b5_C_E.FormattingEnabled = True
        Me.cbox_49_b5_C_E.Items.AddRange(New Object() {"AUTO", "FCCM"})
        Me.cbox_49_b5_C_E.Location = New System.Drawing.Point(114, 124)
        Me.cbox_49_b5_C_E.Name = "cbox_49_b5_C_E"
        Me.cbox_49_b5_C_E.Size = New System.Drawing.Size(79, 23)
        Me.cbox_49_b5_C_E.TabIndex = 3438
        '
        'cbox_3E_b2_C_E
        '
        Me.cbox_3E_b2_C_E.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_3E_b2_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_3E_b2_C_E.FormattingEnabled = True
        Me.cbox_3E_b2_C_E.Items.AddRange(New Object() {"Decay", "FCCM"})
        Me.cbox_3E_b2_C_E.Location = New System.Drawing.Point(114, 196)
        Me.cbox_3E_b2_C_E.Name = "cbox_3E_b2_C_E"
        Me.cbox_3E_b2_C_E.Size = New System.Drawing.Size(160, 23)
        Me.cbox_3E_b2_C_E.TabIndex = 3437
        '
        'Panel351
        '
        Me.Panel351.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel351.Controls.Add(Me.check_49_b0_C_E)
        Me.Panel351.Location = New System.Drawing.Point(114, 100)
        Me.Panel351.Name = "Panel351"
        Me.Panel351.Size = New System.Drawing.Size(79, 23)
        Me.Panel351.TabIndex = 3436
        '
        'check_49_b0_C_E
        '
        Me.check_49_b0_C_E.AutoSize = True
        Me.check_49_b0_C_E.Location = New System.Drawing.Point(31, 3)
        Me.check_49_b0_C_E.Name = "check_49_b0_C_E"
        Me.check_49_b0_C_E.Size = New System.Drawing.Size(15, 14)
        Me.check_49_b0_C_E.TabIndex = 3
        Me.check_49_b0_C_E.UseVisualStyleBackColor = True
        '
        'btn_apply_Main
        '
        Me.btn_apply_Main.BackgroundImage = CType(resources.GetObject("btn_apply_Main.BackgroundImage"), System.Drawing.Image)
        Me.btn_apply_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_apply_Main.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_apply_Main.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_apply_Main.Image = CType(resources.GetObject("btn_apply_Main.Image"), System.Drawing.Image)
        Me.btn_apply_Main.Location = New System.Drawing.Point(620, 353)
        Me.btn_apply_Main.Name = "btn_apply_Main"
        Me.btn_apply_Main.Size = New System.Drawing.Size(139, 41)
        Me.btn_apply_Main.TabIndex = 2779
        Me.btn_apply_Main.Text = "Apply"
        Me.btn_apply_Main.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_apply_Main.UseVisualStyleBackColor = True
        '
        'TabControl_Main
        '
        Me.TabControl_Main.Controls.Add(Me.page_main)
        Me.TabControl_Main.Controls.Add(Me.page_mask)
        Me.TabControl_Main.Controls.Add(Me.page_Other)
        Me.TabControl_Main.Controls.Add(Me.page_register)
        Me.TabControl_Main.Controls.Add(Me.page_hidden)
        Me.TabControl_Main.Location = New System.Drawing.Point(4, 140)
        Me.TabControl_Main.Name = "TabControl_Main"
        Me.TabControl_Main.SelectedIndex = 0
        Me.TabControl_Main.Size = New System.Drawing.Size(783, 427)
        Me.TabControl_Main.TabIndex = 2301
        '
        'page_mask
        '
        Me.page_mask.BackColor = System.Drawing.Color.DarkGray
        Me.page_mask.Controls.Add(Me.btn_apply_Mask_script)
        Me.page_mask.Controls.Add(Me.Panel_mask_A)
        Me.page_mask.Controls.Add(Me.Panel_mask_B)
        Me.page_mask.Controls.Add(Me.Panel_mask_C_E)
        Me.page_mask.Controls.Add(Me.Panel_mask_D)
        Me.page_mask.Controls.Add(Me.btn_apply_Mask)
        Me.page_mask.Location = New System.Drawing.Point(4, 24)
        Me.page_mask.Name = "page_mask"
        Me.page_mask.Padding = New System.Windows.Forms.Padding(3)
        Me.page_mask.Size = New System.Drawing.Size(775, 399)
        Me.page_mask.TabIndex = 6
        Me.page_mask.Text = "Mask & Protection"
        '
        'btn_apply_Mask_script
        '
        Me.btn_apply_Mask_script.BackColor = System.Drawing.Color.LightGray
        Me.btn_apply_Mask_script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_apply_Mask_script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_apply_Mask_script.ForeColor = System.Drawing.Color.Black
        Me.btn_apply_Mask_script.Image = CType(resources.GetObject("btn_apply_Mask_script.Image"), System.Drawing.Image)
        Me.btn_apply_Mask_script.Location = New System.Drawing.Point(623, 339)
        Me.btn_apply_Mask_script.Name = "btn_apply_Mask_script"
        Me.btn_apply_Mask_script.Size = New System.Drawing.Size(139, 41)
        Me.btn_apply_Mask_script.TabIndex = 3553
        Me.btn_apply_Mask_script.Text = "Apply in Script"
        Me.btn_apply_Mask_script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_apply_Mask_script.UseVisualStyleBackColor = False
        '
        'Panel_mask_A
        '
        Me.Panel_mask_A.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_mask_A.Controls.Add(Me.Panel59)
        Me.Panel_mask_A.Controls.Add(Me.Panel141)
        Me.Panel_mask_A.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_mask_A.Location = New System.Drawing.Point(3, 4)
        Me.Panel_mask_A.Name = "Panel_mask_A"
        Me.Panel_mask_A.Size = New System.Drawing.Size(759, 279)
        Me.Panel_mask_A.TabIndex = 2822
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.Panel6)
        Me.Panel59.Controls.Add(Me.Label26)
        Me.Panel59.Controls.Add(Me.cbox_39_b3_A)
        Me.Panel59.Controls.Add(Me.Panel93)
        Me.Panel59.Controls.Add(Me.cbox_38_b3_A)
        Me.Panel59.Controls.Add(Me.Panel102)
        Me.Panel59.Controls.Add(Me.cbox_37_b3_A)
        Me.Panel59.Controls.Add(Me.Panel140)
        Me.Panel59.Location = New System.Drawing.Point(3, 156)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(452, 81)
        Me.Panel59.TabIndex = 3364
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.TextBox11)
        Me.Panel6.Location = New System.Drawing.Point(3, 44)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(109, 23)
        Me.Panel6.TabIndex = 3434
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(3, 3)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(101, 14)
        Me.TextBox11.TabIndex = 4
        Me.TextBox11.Text = "OVER CURRENT"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(5, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 16)
        Me.Label26.TabIndex = 2227
        Me.Label26.Text = "Protection:"
        '
        'cbox_39_b3_A
        '
        Me.cbox_39_b3_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_39_b3_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_39_b3_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_39_b3_A.FormattingEnabled = True
        Me.cbox_39_b3_A.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_39_b3_A.Location = New System.Drawing.Point(332, 44)
        Me.cbox_39_b3_A.Name = "cbox_39_b3_A"
        Me.cbox_39_b3_A.Size = New System.Drawing.Size(106, 23)
        Me.cbox_39_b3_A.TabIndex = 3370
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.Color.DimGray
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel93.Controls.Add(Me.TextBox17)
        Me.Panel93.Location = New System.Drawing.Point(332, 20)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(106, 22)
        Me.Panel93.TabIndex = 2796
        '
        'TextBox17
        '
        Me.TextBox17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox17.BackColor = System.Drawing.Color.DimGray
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox17.Location = New System.Drawing.Point(0, 2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(101, 14)
        Me.TextBox17.TabIndex = 1
        Me.TextBox17.Text = "BUCK3 (0x39)"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_38_b3_A
        '
        Me.cbox_38_b3_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_38_b3_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_38_b3_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_38_b3_A.FormattingEnabled = True
        Me.cbox_38_b3_A.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_38_b3_A.Location = New System.Drawing.Point(223, 44)
        Me.cbox_38_b3_A.Name = "cbox_38_b3_A"
        Me.cbox_38_b3_A.Size = New System.Drawing.Size(106, 23)
        Me.cbox_38_b3_A.TabIndex = 3371
        '
        'Panel102
        '
        Me.Panel102.BackColor = System.Drawing.Color.DimGray
        Me.Panel102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel102.Controls.Add(Me.TextBox18)
        Me.Panel102.Location = New System.Drawing.Point(223, 20)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(106, 22)
        Me.Panel102.TabIndex = 2796
        '
        'TextBox18
        '
        Me.TextBox18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox18.BackColor = System.Drawing.Color.DimGray
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox18.Location = New System.Drawing.Point(0, 2)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(101, 14)
        Me.TextBox18.TabIndex = 1
        Me.TextBox18.Text = "BUCK2 (0x38)"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_37_b3_A
        '
        Me.cbox_37_b3_A.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_37_b3_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_37_b3_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_37_b3_A.FormattingEnabled = True
        Me.cbox_37_b3_A.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_37_b3_A.Location = New System.Drawing.Point(114, 44)
        Me.cbox_37_b3_A.Name = "cbox_37_b3_A"
        Me.cbox_37_b3_A.Size = New System.Drawing.Size(106, 23)
        Me.cbox_37_b3_A.TabIndex = 3369
        '
        'Panel140
        '
        Me.Panel140.BackColor = System.Drawing.Color.DimGray
        Me.Panel140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel140.Controls.Add(Me.TextBox33)
        Me.Panel140.Location = New System.Drawing.Point(114, 20)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(106, 22)
        Me.Panel140.TabIndex = 2795
        '
        'TextBox33
        '
        Me.TextBox33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox33.BackColor = System.Drawing.Color.DimGray
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox33.Location = New System.Drawing.Point(0, 2)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(101, 14)
        Me.TextBox33.TabIndex = 1
        Me.TextBox33.Text = "BUCK1 (0x37)"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel141
        '
        Me.Panel141.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel141.Controls.Add(Me.Panel1)
        Me.Panel141.Controls.Add(Me.Panel273)
        Me.Panel141.Controls.Add(Me.Panel281)
        Me.Panel141.Controls.Add(Me.Panel282)
        Me.Panel141.Controls.Add(Me.Label27)
        Me.Panel141.Controls.Add(Me.Panel142)
        Me.Panel141.Controls.Add(Me.Panel143)
        Me.Panel141.Controls.Add(Me.Panel144)
        Me.Panel141.Controls.Add(Me.Panel146)
        Me.Panel141.Controls.Add(Me.Panel147)
        Me.Panel141.Controls.Add(Me.Panel148)
        Me.Panel141.Controls.Add(Me.Panel150)
        Me.Panel141.Controls.Add(Me.Panel151)
        Me.Panel141.Controls.Add(Me.Panel189)
        Me.Panel141.Controls.Add(Me.Panel190)
        Me.Panel141.Controls.Add(Me.Panel191)
        Me.Panel141.Controls.Add(Me.Panel193)
        Me.Panel141.Controls.Add(Me.Panel211)
        Me.Panel141.Controls.Add(Me.Panel212)
        Me.Panel141.Controls.Add(Me.Panel213)
        Me.Panel141.Controls.Add(Me.Panel214)
        Me.Panel141.Controls.Add(Me.Panel215)
        Me.Panel141.Location = New System.Drawing.Point(3, 4)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(551, 148)
        Me.Panel141.TabIndex = 3375
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Location = New System.Drawing.Point(3, 117)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(109, 23)
        Me.Panel1.TabIndex = 3435
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(3, 3)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(101, 14)
        Me.TextBox6.TabIndex = 3
        Me.TextBox6.Text = "UNDER VOLTAGE"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel273
        '
        Me.Panel273.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel273.Controls.Add(Me.TextBox95)
        Me.Panel273.Location = New System.Drawing.Point(3, 93)
        Me.Panel273.Name = "Panel273"
        Me.Panel273.Size = New System.Drawing.Size(109, 23)
        Me.Panel273.TabIndex = 3434
        '
        'TextBox95
        '
        Me.TextBox95.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox95.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox95.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(3, 3)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(101, 14)
        Me.TextBox95.TabIndex = 3
        Me.TextBox95.Text = "OVER VOLTAGE"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel281
        '
        Me.Panel281.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel281.Controls.Add(Me.TextBox96)
        Me.Panel281.Location = New System.Drawing.Point(3, 45)
        Me.Panel281.Name = "Panel281"
        Me.Panel281.Size = New System.Drawing.Size(109, 23)
        Me.Panel281.TabIndex = 3432
        '
        'TextBox96
        '
        Me.TextBox96.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox96.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox96.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(3, 3)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(101, 14)
        Me.TextBox96.TabIndex = 4
        Me.TextBox96.Text = "POWER GOOD"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel282
        '
        Me.Panel282.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel282.Controls.Add(Me.TextBox97)
        Me.Panel282.Location = New System.Drawing.Point(3, 69)
        Me.Panel282.Name = "Panel282"
        Me.Panel282.Size = New System.Drawing.Size(109, 23)
        Me.Panel282.TabIndex = 3433
        '
        'TextBox97
        '
        Me.TextBox97.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox97.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(5, 3)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(98, 14)
        Me.TextBox97.TabIndex = 3
        Me.TextBox97.Text = "OVER CURRENT"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(2, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 16)
        Me.Label27.TabIndex = 3431
        Me.Label27.Text = "Mask:"
        '
        'Panel142
        '
        Me.Panel142.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel142.Controls.Add(Me.check_34_b6_A)
        Me.Panel142.Location = New System.Drawing.Point(206, 69)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(91, 23)
        Me.Panel142.TabIndex = 3430
        '
        'check_34_b6_A
        '
        Me.check_34_b6_A.AutoSize = True
        Me.check_34_b6_A.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b6_A.Name = "check_34_b6_A"
        Me.check_34_b6_A.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b6_A.TabIndex = 5
        Me.check_34_b6_A.UseVisualStyleBackColor = True
        '
        'Panel143
        '
        Me.Panel143.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel143.Controls.Add(Me.check_35_b6_A)
        Me.Panel143.Location = New System.Drawing.Point(299, 69)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(91, 23)
        Me.Panel143.TabIndex = 3429
        '
        'check_35_b6_A
        '
        Me.check_35_b6_A.AutoSize = True
        Me.check_35_b6_A.Location = New System.Drawing.Point(37, 3)
        Me.check_35_b6_A.Name = "check_35_b6_A"
        Me.check_35_b6_A.Size = New System.Drawing.Size(15, 14)
        Me.check_35_b6_A.TabIndex = 5
        Me.check_35_b6_A.UseVisualStyleBackColor = True
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel144.Controls.Add(Me.check_33_b6_A)
        Me.Panel144.Location = New System.Drawing.Point(114, 69)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(90, 23)
        Me.Panel144.TabIndex = 3428
        '
        'check_33_b6_A
        '
        Me.check_33_b6_A.AutoSize = True
        Me.check_33_b6_A.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b6_A.Name = "check_33_b6_A"
        Me.check_33_b6_A.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b6_A.TabIndex = 5
        Me.check_33_b6_A.UseVisualStyleBackColor = True
        '
        'Panel146
        '
        Me.Panel146.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel146.Controls.Add(Me.check_32_b1_A)
        Me.Panel146.Controls.Add(Me.check_32_b2_A)
        Me.Panel146.Controls.Add(Me.check_32_b7_A)
        Me.Panel146.Location = New System.Drawing.Point(394, 43)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(149, 73)
        Me.Panel146.TabIndex = 3421
        '
        'check_32_b1_A
        '
        Me.check_32_b1_A.AutoSize = True
        Me.check_32_b1_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b1_A.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b1_A.Location = New System.Drawing.Point(5, 51)
        Me.check_32_b1_A.Name = "check_32_b1_A"
        Me.check_32_b1_A.Size = New System.Drawing.Size(118, 19)
        Me.check_32_b1_A.TabIndex = 2354
        Me.check_32_b1_A.Text = "FLT_MASKTSDR"
        Me.check_32_b1_A.UseVisualStyleBackColor = True
        '
        'check_32_b2_A
        '
        Me.check_32_b2_A.AutoSize = True
        Me.check_32_b2_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b2_A.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b2_A.Location = New System.Drawing.Point(5, 28)
        Me.check_32_b2_A.Name = "check_32_b2_A"
        Me.check_32_b2_A.Size = New System.Drawing.Size(103, 19)
        Me.check_32_b2_A.TabIndex = 2353
        Me.check_32_b2_A.Text = "FLT_MASKHD"
        Me.check_32_b2_A.UseVisualStyleBackColor = True
        '
        'check_32_b7_A
        '
        Me.check_32_b7_A.AutoSize = True
        Me.check_32_b7_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_32_b7_A.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_32_b7_A.Location = New System.Drawing.Point(5, 4)
        Me.check_32_b7_A.Name = "check_32_b7_A"
        Me.check_32_b7_A.Size = New System.Drawing.Size(117, 19)
        Me.check_32_b7_A.TabIndex = 2349
        Me.check_32_b7_A.Text = "FLT_MASKUVLO"
        Me.check_32_b7_A.UseVisualStyleBackColor = True
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel147.Controls.Add(Me.check_34_b4_A)
        Me.Panel147.Location = New System.Drawing.Point(206, 117)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(91, 23)
        Me.Panel147.TabIndex = 3412
        '
        'check_34_b4_A
        '
        Me.check_34_b4_A.AutoSize = True
        Me.check_34_b4_A.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b4_A.Name = "check_34_b4_A"
        Me.check_34_b4_A.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b4_A.TabIndex = 5
        Me.check_34_b4_A.UseVisualStyleBackColor = True
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel148.Controls.Add(Me.check_35_b4_A)
        Me.Panel148.Location = New System.Drawing.Point(299, 117)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(91, 23)
        Me.Panel148.TabIndex = 3411
        '
        'check_35_b4_A
        '
        Me.check_35_b4_A.AutoSize = True
        Me.check_35_b4_A.Location = New System.Drawing.Point(37, 3)
        Me.check_35_b4_A.Name = "check_35_b4_A"
        Me.check_35_b4_A.Size = New System.Drawing.Size(15, 14)
        Me.check_35_b4_A.TabIndex = 5
        Me.check_35_b4_A.UseVisualStyleBackColor = True
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel150.Controls.Add(Me.check_33_b4_A)
        Me.Panel150.Location = New System.Drawing.Point(114, 117)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(90, 23)
        Me.Panel150.TabIndex = 3409
        '
        'check_33_b4_A
        '
        Me.check_33_b4_A.AutoSize = True
        Me.check_33_b4_A.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b4_A.Name = "check_33_b4_A"
        Me.check_33_b4_A.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b4_A.TabIndex = 5
        Me.check_33_b4_A.UseVisualStyleBackColor = True
        '
        'Panel151
        '
        Me.Panel151.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel151.Controls.Add(Me.check_34_b7_A)
        Me.Panel151.Location = New System.Drawing.Point(206, 45)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(91, 23)
        Me.Panel151.TabIndex = 3407
        '
        'check_34_b7_A
        '
        Me.check_34_b7_A.AutoSize = True
        Me.check_34_b7_A.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b7_A.Name = "check_34_b7_A"
        Me.check_34_b7_A.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b7_A.TabIndex = 5
        Me.check_34_b7_A.UseVisualStyleBackColor = True
        '
        'Panel189
        '
        Me.Panel189.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel189.Controls.Add(Me.check_34_b5_A)
        Me.Panel189.Location = New System.Drawing.Point(206, 93)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Size = New System.Drawing.Size(91, 23)
        Me.Panel189.TabIndex = 3408
        '
        'check_34_b5_A
        '
        Me.check_34_b5_A.AutoSize = True
        Me.check_34_b5_A.Location = New System.Drawing.Point(37, 3)
        Me.check_34_b5_A.Name = "check_34_b5_A"
        Me.check_34_b5_A.Size = New System.Drawing.Size(15, 14)
        Me.check_34_b5_A.TabIndex = 5
        Me.check_34_b5_A.UseVisualStyleBackColor = True
        '
        'Panel190
        '
        Me.Panel190.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel190.Controls.Add(Me.check_35_b7_A)
        Me.Panel190.Location = New System.Drawing.Point(299, 45)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(91, 23)
        Me.Panel190.TabIndex = 3405
        '
        'check_35_b7_A
        '
        Me.check_35_b7_A.AutoSize = True
        Me.check_35_b7_A.Location = New System.Drawing.Point(37, 3)
        Me.check_35_b7_A.Name = "check_35_b7_A"
        Me.check_35_b7_A.Size = New System.Drawing.Size(15, 14)
        Me.check_35_b7_A.TabIndex = 5
        Me.check_35_b7_A.UseVisualStyleBackColor = True
        '
        'Panel191
        '
        Me.Panel191.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel191.Controls.Add(Me.check_35_b5_A)
        Me.Panel191.Location = New System.Drawing.Point(299, 93)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(91, 23)
        Me.Panel191.TabIndex = 3406
        '
        'check_35_b5_A
        '
        Me.check_35_b5_A.AutoSize = True
        Me.check_35_b5_A.Location = New System.Drawing.Point(37, 3)
        Me.check_35_b5_A.Name = "check_35_b5_A"
        Me.check_35_b5_A.Size = New System.Drawing.Size(15, 14)
        Me.check_35_b5_A.TabIndex = 5
        Me.check_35_b5_A.UseVisualStyleBackColor = True
        '
        'Panel193
        '
        Me.Panel193.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel193.Controls.Add(Me.check_33_b7_A)
        Me.Panel193.Location = New System.Drawing.Point(114, 45)
        Me.Panel193.Name = "Panel193"
        Me.Panel193.Size = New System.Drawing.Size(90, 23)
        Me.Panel193.TabIndex = 3401
        '
        'check_33_b7_A
        '
        Me.check_33_b7_A.AutoSize = True
        Me.check_33_b7_A.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b7_A.Name = "check_33_b7_A"
        Me.check_33_b7_A.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b7_A.TabIndex = 5
        Me.check_33_b7_A.UseVisualStyleBackColor = True
        '
        'Panel211
        '
        Me.Panel211.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel211.Controls.Add(Me.check_33_b5_A)
        Me.Panel211.Location = New System.Drawing.Point(114, 93)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(90, 23)
        Me.Panel211.TabIndex = 3403
        '
        'check_33_b5_A
        '
        Me.check_33_b5_A.AutoSize = True
        Me.check_33_b5_A.Location = New System.Drawing.Point(37, 3)
        Me.check_33_b5_A.Name = "check_33_b5_A"
        Me.check_33_b5_A.Size = New System.Drawing.Size(15, 14)
        Me.check_33_b5_A.TabIndex = 5
        Me.check_33_b5_A.UseVisualStyleBackColor = True
        '
        'Panel212
        '
        Me.Panel212.BackColor = System.Drawing.Color.DimGray
        Me.Panel212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel212.Controls.Add(Me.TextBox58)
        Me.Panel212.Location = New System.Drawing.Point(394, 21)
        Me.Panel212.Name = "Panel212"
        Me.Panel212.Size = New System.Drawing.Size(149, 22)
        Me.Panel212.TabIndex = 2797
        '
        'TextBox58
        '
        Me.TextBox58.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox58.BackColor = System.Drawing.Color.DimGray
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox58.Location = New System.Drawing.Point(6, 3)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(135, 14)
        Me.TextBox58.TabIndex = 1
        Me.TextBox58.Text = "FLT_MASKTEMP (0x32)"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel213
        '
        Me.Panel213.BackColor = System.Drawing.Color.DimGray
        Me.Panel213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel213.Controls.Add(Me.TextBox59)
        Me.Panel213.Location = New System.Drawing.Point(299, 21)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Size = New System.Drawing.Size(91, 22)
        Me.Panel213.TabIndex = 2796
        '
        'TextBox59
        '
        Me.TextBox59.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox59.BackColor = System.Drawing.Color.DimGray
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox59.Location = New System.Drawing.Point(0, 2)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(86, 14)
        Me.TextBox59.TabIndex = 1
        Me.TextBox59.Text = "BUCK3 (0x35)"
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel214
        '
        Me.Panel214.BackColor = System.Drawing.Color.DimGray
        Me.Panel214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel214.Controls.Add(Me.TextBox60)
        Me.Panel214.Location = New System.Drawing.Point(206, 21)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Size = New System.Drawing.Size(91, 22)
        Me.Panel214.TabIndex = 2796
        '
        'TextBox60
        '
        Me.TextBox60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox60.BackColor = System.Drawing.Color.DimGray
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox60.Location = New System.Drawing.Point(0, 2)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(86, 14)
        Me.TextBox60.TabIndex = 1
        Me.TextBox60.Text = "BUCK2 (0x34)"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel215
        '
        Me.Panel215.BackColor = System.Drawing.Color.DimGray
        Me.Panel215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel215.Controls.Add(Me.TextBox61)
        Me.Panel215.Location = New System.Drawing.Point(113, 21)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Size = New System.Drawing.Size(91, 22)
        Me.Panel215.TabIndex = 2795
        '
        'TextBox61
        '
        Me.TextBox61.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox61.BackColor = System.Drawing.Color.DimGray
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox61.Location = New System.Drawing.Point(0, 2)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(86, 14)
        Me.TextBox61.TabIndex = 1
        Me.TextBox61.Text = "BUCK1 (0x33)"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_mask_B
        '
        Me.Panel_mask_B.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_mask_B.Controls.Add(Me.Panel39)
        Me.Panel_mask_B.Controls.Add(Me.Panel149)
        Me.Panel_mask_B.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_mask_B.Location = New System.Drawing.Point(3, 4)
        Me.Panel_mask_B.Name = "Panel_mask_B"
        Me.Panel_mask_B.Size = New System.Drawing.Size(759, 279)
        Me.Panel_mask_B.TabIndex = 2823
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.cbox_3A_b3_B)
        Me.Panel39.Controls.Add(Me.Panel239)
        Me.Panel39.Controls.Add(Me.Panel56)
        Me.Panel39.Controls.Add(Me.Label1)
        Me.Panel39.Controls.Add(Me.cbox_38_b3_B)
        Me.Panel39.Controls.Add(Me.Panel139)
        Me.Panel39.Controls.Add(Me.cbox_39_b3_B)
        Me.Panel39.Controls.Add(Me.Panel60)
        Me.Panel39.Controls.Add(Me.cbox_37_b3_B)
        Me.Panel39.Controls.Add(Me.Panel145)
        Me.Panel39.Location = New System.Drawing.Point(3, 156)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(564, 81)
        Me.Panel39.TabIndex = 3364
        '
        'cbox_3A_b3_B
        '
        Me.cbox_3A_b3_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_3A_b3_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_3A_b3_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_3A_b3_B.FormattingEnabled = True
        Me.cbox_3A_b3_B.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_3A_b3_B.Location = New System.Drawing.Point(441, 44)
        Me.cbox_3A_b3_B.Name = "cbox_3A_b3_B"
        Me.cbox_3A_b3_B.Size = New System.Drawing.Size(106, 23)
        Me.cbox_3A_b3_B.TabIndex = 3437
        '
        'Panel239
        '
        Me.Panel239.BackColor = System.Drawing.Color.DimGray
        Me.Panel239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel239.Controls.Add(Me.TextBox85)
        Me.Panel239.Location = New System.Drawing.Point(441, 20)
        Me.Panel239.Name = "Panel239"
        Me.Panel239.Size = New System.Drawing.Size(106, 22)
        Me.Panel239.TabIndex = 3436
        '
        'TextBox85
        '
        Me.TextBox85.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox85.BackColor = System.Drawing.Color.DimGray
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox85.Location = New System.Drawing.Point(0, 2)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(101, 14)
        Me.TextBox85.TabIndex = 1
        Me.TextBox85.Text = "BUCK4 (0x3A)"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Controls.Add(Me.TextBox19)
        Me.Panel56.Location = New System.Drawing.Point(3, 44)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(109, 23)
        Me.Panel56.TabIndex = 3434
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(3, 3)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(101, 14)
        Me.TextBox19.TabIndex = 4
        Me.TextBox19.Text = "OVER CURRENT"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(5, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 16)
        Me.Label1.TabIndex = 2227
        Me.Label1.Text = "Protection:"
        '
        'cbox_38_b3_B
        '
        Me.cbox_38_b3_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_38_b3_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_38_b3_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_38_b3_B.FormattingEnabled = True
        Me.cbox_38_b3_B.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_38_b3_B.Location = New System.Drawing.Point(223, 44)
        Me.cbox_38_b3_B.Name = "cbox_38_b3_B"
        Me.cbox_38_b3_B.Size = New System.Drawing.Size(106, 23)
        Me.cbox_38_b3_B.TabIndex = 3370
        '
        'Panel139
        '
        Me.Panel139.BackColor = System.Drawing.Color.DimGray
        Me.Panel139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel139.Controls.Add(Me.TextBox56)
        Me.Panel139.Location = New System.Drawing.Point(332, 20)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(106, 22)
        Me.Panel139.TabIndex = 2796
        '
        'TextBox56
        '
        Me.TextBox56.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox56.BackColor = System.Drawing.Color.DimGray
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox56.Location = New System.Drawing.Point(0, 2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(101, 14)
        Me.TextBox56.TabIndex = 1
        Me.TextBox56.Text = "BUCK3 (0x39)"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_39_b3_B
        '
        Me.cbox_39_b3_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_39_b3_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_39_b3_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_39_b3_B.FormattingEnabled = True
        Me.cbox_39_b3_B.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_39_b3_B.Location = New System.Drawing.Point(332, 44)
        Me.cbox_39_b3_B.Name = "cbox_39_b3_B"
        Me.cbox_39_b3_B.Size = New System.Drawing.Size(106, 23)
        Me.cbox_39_b3_B.TabIndex = 3371
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.DimGray
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.TextBox55)
        Me.Panel60.Location = New System.Drawing.Point(223, 20)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(106, 22)
        Me.Panel60.TabIndex = 2796
        '
        'TextBox55
        '
        Me.TextBox55.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox55.BackColor = System.Drawing.Color.DimGray
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox55.Location = New System.Drawing.Point(0, 2)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(101, 14)
        Me.TextBox55.TabIndex = 1
        Me.TextBox55.Text = "BUCK2 (0x38)"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbox_37_b3_B
        '
        Me.cbox_37_b3_B.BackColor = System.Drawing.Color.Gainsboro
        Me.cbox_37_b3_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_37_b3_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_37_b3_B.FormattingEnabled = True
        Me.cbox_37_b3_B.Items.AddRange(New Object() {"UV Shuntdown", "UV Hiccip"})
        Me.cbox_37_b3_B.Location = New System.Drawing.Point(114, 44)
        Me.cbox_37_b3_B.Name = "cbox_37_b3_B"
        Me.cbox_37_b3_B.Size = New System.Drawing.Size(106, 23)
        Me.cbox_37_b3_B.TabIndex = 3369
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.DimGray
        Me.Panel145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel145.Controls.Add(Me.TextBox57)
        Me.Panel145.Location = New System.Drawing.Point(114, 20)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(106, 22)
        Me.Panel145.TabIndex = 2795
        '
        'TextBox57
        '
        Me.TextBox57.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox57.BackColor = System.Drawing.Color.DimGray
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox57.Location = New System.Drawing.Point(0, 2)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(101, 14)
        Me.TextBox57.TabIndex = 1
        Me.TextBox57.Text = "BUCK1 (0x37)"
    End Sub

End Class
