Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel296.Controls.Add(Me.Panel297)
        Me.Panel296.Controls.Add(Me.Panel299)
        Me.Panel296.Location = New System.Drawing.Point(3, 115)
        Me.Panel296.Name = "Panel296"
        Me.Panel296.Size = New System.Drawing.Size(134, 64)
        Me.Panel296.TabIndex = 3378
        '
        'Panel297
        '
        Me.Panel297.BackColor = System.Drawing.Color.DimGray
        Me.Panel297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel297.Controls.Add(Me.Panel298)
        Me.Panel297.Controls.Add(Me.TextBox156)
        Me.Panel297.Location = New System.Drawing.Point(5, 6)
        Me.Panel297.Name = "Panel297"
        Me.Panel297.Size = New System.Drawing.Size(121, 21)
        Me.Panel297.TabIndex = 2794
        '
        'Panel298
        '
        Me.Panel298.BackColor = System.Drawing.Color.DimGray
        Me.Panel298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel298.Controls.Add(Me.TextBox155)
        Me.Panel298.Location = New System.Drawing.Point(-1, -1)
        Me.Panel298.Name = "Panel298"
        Me.Panel298.Size = New System.Drawing.Size(194, 21)
        Me.Panel298.TabIndex = 2795
        '
        'TextBox155
        '
        Me.TextBox155.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom) _
            Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox155.BackColor = System.Drawing.Color.DimGray
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox155.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox155.Location = New System.Drawing.Point(0, 2)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.ReadOnly = True
        Me.TextBox155.Size = New System.Drawing.Size(120, 14)
        Me.TextBox155.TabIndex = 1
        Me.TextBox155.Text = "SOFTRESET  (0x0F)"
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox156
        '
        Me.TextBox156.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom) _
            Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox156.BackColor = System.Drawing.Color.DimGray
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox156.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox156.Location = New System.Drawing.Point(0, 2)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.ReadOnly = True
        Me.TextBox156.Size = New System.Drawing.Size(116, 14)
        Me.TextBox156.TabIndex = 1
        Me.TextBox156.Text = "SOFTRESET  (0x0F)"
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel299
        '
        Me.Panel299.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel299.Controls.Add(Me.check_0F_b0_B)
        Me.Panel299.Location = New System.Drawing.Point(5, 27)
        Me.Panel299.Name = "Panel299"
        Me.Panel299.Size = New System.Drawing.Size(121, 26)
        Me.Panel299.TabIndex = 2793
        '
        'check_0F_b0_B
        '
        Me.check_0F_b0_B.AutoSize = True
        Me.check_0F_b0_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_0F_b0_B.ForeColor = System.Drawing.SystemColors.ControlText
        Me.check_0F_b0_B.Location = New System.Drawing.Point(6, 3)
        Me.check_0F_b0_B.Name = "check_0F_b0_B"
        Me.check_0F_b0_B.Size = New System.Drawing.Size(114, 19)
        Me.check_0F_b0_B.TabIndex = 2
        Me.check_0F_b0_B.Text = " Reset all digital"
        Me.check_0F_b0_B.UseVisualStyleBackColor = True
        '
        'dlgOpen
        '
        Me.dlgOpen.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'page_register
        '
        Me.page_register.BackColor = System.Drawing.Color.DarkGray
        Me.page_register.Controls.Add(Me.GroupBox2)
        Me.page_register.Controls.Add(Me.GroupBox1)
        Me.page_register.Controls.Add(Me.Panel496)
        Me.page_register.Controls.Add(Me.btn_read_Script)
        Me.page_register.Controls.Add(Me.data_i2c)
        Me.page_register.Controls.Add(Me.btn_write_Script)
        Me.page_register.Controls.Add(Me.btn_Export)
        Me.page_register.Controls.Add(Me.btn_Import)
        Me.page_register.Location = New System.Drawing.Point(4, 24)
        Me.page_register.Name = "page_register"
        Me.page_register.Size = New System.Drawing.Size(775, 399)
        Me.page_register.TabIndex = 3
        Me.page_register.Text = "Register"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_Apply_GPIO_Script)
        Me.GroupBox2.Controls.Add(Me.DG_GPIO)
        Me.GroupBox2.Location = New System.Drawing.Point(456, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(303, 271)
        Me.GroupBox2.TabIndex = 2692
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GPIO_Script"
        '
        'btn_Apply_GPIO_Script
        '
        Me.btn_Apply_GPIO_Script.BackColor = System.Drawing.Color.LightGray
        Me.btn_Apply_GPIO_Script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Apply_GPIO_Script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Apply_GPIO_Script.ForeColor = System.Drawing.Color.Black
        Me.btn_Apply_GPIO_Script.Image = CType(resources.GetObject("btn_Apply_GPIO_Script.Image"), System.Drawing.Image)
        Me.btn_Apply_GPIO_Script.Location = New System.Drawing.Point(12, 221)
        Me.btn_Apply_GPIO_Script.Name = "btn_Apply_GPIO_Script"
        Me.btn_Apply_GPIO_Script.Size = New System.Drawing.Size(139, 41)
        Me.btn_Apply_GPIO_Script.TabIndex = 3555
        Me.btn_Apply_GPIO_Script.Text = "Apply in Script"
        Me.btn_Apply_GPIO_Script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Apply_GPIO_Script.UseVisualStyleBackColor = False
        '
        'DG_GPIO
        '
        Me.DG_GPIO.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_GPIO.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GPIO_No, Me.GPIO_Logic})
        Me.DG_GPIO.Location = New System.Drawing.Point(12, 20)
        Me.DG_GPIO.Name = "DG_GPIO"
        Me.DG_GPIO.RowTemplate.Height = 24
        Me.DG_GPIO.Size = New System.Drawing.Size(281, 195)
        Me.DG_GPIO.TabIndex = 0
        '
        'GPIO_No
        '
        Me.GPIO_No.HeaderText = "GPIO No"
        Me.GPIO_No.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.GPIO_No.Name = "GPIO_No"
        Me.GPIO_No.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GPIO_No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'GPIO_Logic
        '
        Me.GPIO_Logic.HeaderText = "Logic"
        Me.GPIO_Logic.Items.AddRange(New Object() {"High", "Low"})
        Me.GPIO_Logic.Name = "GPIO_Logic"
        Me.GPIO_Logic.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GPIO_Logic.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NU_Delay_Script)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.btn_Delay_Script)
        Me.GroupBox1.Location = New System.Drawing.Point(456, 286)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(159, 106)
        Me.GroupBox1.TabIndex = 2691
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "I2C_Script"
        '
        'NU_Delay_Script
        '
        Me.NU_Delay_Script.DecimalPlaces = 1
        Me.NU_Delay_Script.Location = New System.Drawing.Point(79, 23)
        Me.NU_Delay_Script.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NU_Delay_Script.Name = "NU_Delay_Script"
        Me.NU_Delay_Script.Size = New System.Drawing.Size(56, 21)
        Me.NU_Delay_Script.TabIndex = 2693
        Me.NU_Delay_Script.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 15)
        Me.Label3.TabIndex = 2692
        Me.Label3.Text = "Delay(ms)"
        '
        'btn_Delay_Script
        '
        Me.btn_Delay_Script.BackgroundImage = CType(resources.GetObject("btn_Delay_Script.BackgroundImage"), System.Drawing.Image)
        Me.btn_Delay_Script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Delay_Script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Delay_Script.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Delay_Script.Location = New System.Drawing.Point(9, 53)
        Me.btn_Delay_Script.Name = "btn_Delay_Script"
        Me.btn_Delay_Script.Size = New System.Drawing.Size(130, 36)
        Me.btn_Delay_Script.TabIndex = 2690
        Me.btn_Delay_Script.Text = "Delay Set"
        Me.btn_Delay_Script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Delay_Script.UseVisualStyleBackColor = True
        '
        'btn_read_Script
        '
        Me.btn_read_Script.BackgroundImage = CType(resources.GetObject("btn_read_Script.BackgroundImage"), System.Drawing.Image)
        Me.btn_read_Script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_read_Script.Enabled = False
        Me.btn_read_Script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_read_Script.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_read_Script.Image = CType(resources.GetObject("btn_read_Script.Image"), System.Drawing.Image)
        Me.btn_read_Script.Location = New System.Drawing.Point(621, 340)
        Me.btn_read_Script.Name = "btn_read_Script"
        Me.btn_read_Script.Size = New System.Drawing.Size(130, 36)
        Me.btn_read_Script.TabIndex = 2689
        Me.btn_read_Script.Text = "Read in Script"
        Me.btn_read_Script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_read_Script.UseVisualStyleBackColor = True
        Me.btn_read_Script.Visible = False
        '
        'btn_write_Script
        '
        Me.btn_write_Script.BackgroundImage = CType(resources.GetObject("btn_write_Script.BackgroundImage"), System.Drawing.Image)
        Me.btn_write_Script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_write_Script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_write_Script.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_write_Script.Image = CType(resources.GetObject("btn_write_Script.Image"), System.Drawing.Image)
        Me.btn_write_Script.Location = New System.Drawing.Point(621, 301)
        Me.btn_write_Script.Name = "btn_write_Script"
        Me.btn_write_Script.Size = New System.Drawing.Size(130, 36)
        Me.btn_write_Script.TabIndex = 2689
        Me.btn_write_Script.Text = "Write in Script"
        Me.btn_write_Script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_write_Script.UseVisualStyleBackColor = True
        Me.btn_write_Script.Visible = False
        '
        'Panel496
        '
        Me.Panel496.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel496.Controls.Add(Me.btn_read)
        Me.Panel496.Controls.Add(Me.btn_write)
        Me.Panel496.Controls.Add(Me.Label13)
        Me.Panel496.Controls.Add(Me.Label10)
        Me.Panel496.Controls.Add(Me.btn_data_b4)
        Me.Panel496.Controls.Add(Me.num_addr)
        Me.Panel496.Controls.Add(Me.btn_data_b5)
        Me.Panel496.Controls.Add(Me.Label11)
        Me.Panel496.Controls.Add(Me.Label12)
        Me.Panel496.Controls.Add(Me.btn_data_b3)
        Me.Panel496.Controls.Add(Me.btn_data_b6)
        Me.Panel496.Controls.Add(Me.btn_data_b7)
        Me.Panel496.Controls.Add(Me.btn_data_b2)
        Me.Panel496.Controls.Add(Me.Label14)
        Me.Panel496.Controls.Add(Me.Label15)
        Me.Panel496.Controls.Add(Me.Label16)
        Me.Panel496.Controls.Add(Me.btn_data_b1)
        Me.Panel496.Controls.Add(Me.num_data)
        Me.Panel496.Controls.Add(Me.Label18)
        Me.Panel496.Controls.Add(Me.btn_data_b0)
        Me.Panel496.Controls.Add(Me.Label20)
        Me.Panel496.Controls.Add(Me.Label21)
        Me.Panel496.Location = New System.Drawing.Point(5, 264)
        Me.Panel496.Name = "Panel496"
        Me.Panel496.Size = New System.Drawing.Size(445, 90)
        Me.Panel496.TabIndex = 2482
        '
        'btn_read
        '
        Me.btn_read.BackgroundImage = CType(resources.GetObject("btn_read.BackgroundImage"), System.Drawing.Image)
        Me.btn_read.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_read.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_read.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_read.Image = CType(resources.GetObject("btn_read.Image"), System.Drawing.Image)
        Me.btn_read.Location = New System.Drawing.Point(336, 46)
        Me.btn_read.Name = "btn_read"
        Me.btn_read.Size = New System.Drawing.Size(95, 36)
        Me.btn_read.TabIndex = 2688
        Me.btn_read.Text = "Read"
        Me.btn_read.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_read.UseVisualStyleBackColor = True
        '
        'btn_write
        '
        Me.btn_write.BackgroundImage = CType(resources.GetObject("btn_write.BackgroundImage"), System.Drawing.Image)
        Me.btn_write.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_write.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_write.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_write.Image = CType(resources.GetObject("btn_write.Image"), System.Drawing.Image)
        Me.btn_write.Location = New System.Drawing.Point(336, 8)
        Me.btn_write.Name = "btn_write"
        Me.btn_write.Size = New System.Drawing.Size(95, 36)
        Me.btn_write.TabIndex = 2687
        Me.btn_write.Text = "Write"
        Me.btn_write.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_write.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 15)
        Me.Label13.TabIndex = 2126
        Me.Label13.Text = "Address = 0x"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 15)
        Me.Label10.TabIndex = 2123
        Me.Label10.Text = "Data ="
        '
        'btn_data_b4
        '
        Me.btn_data_b4.BackColor = System.Drawing.SystemColors.Window
        Me.btn_data_b4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_data_b4.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btn_data_b4.Location = New System.Drawing.Point(130, 55)
        Me.btn_data_b4.Name = "btn_data_b4"
        Me.btn_data_b4.Size = New System.Drawing.Size(25, 25)
        Me.btn_data_b4.TabIndex = 2110
        Me.btn_data_b4.Text = "0"
        Me.btn_data_b4.UseVisualStyleBackColor = False
        '
        'num_addr
        '
        Me.num_addr.Hexadecimal = True
        Me.num_addr.Location = New System.Drawing.Point(89, 7)
        Me.num_addr.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_addr.Name = "num_addr"
        Me.num_addr.Size = New System.Drawing.Size(60, 21)
        Me.num_addr.TabIndex = 2124
        Me.num_addr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_data_b5
        '
        Me.btn_data_b5.BackColor = System.Drawing.SystemColors.Window
        Me.btn_data_b5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_data_b5.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btn_data_b5.Location = New System.Drawing.Point(106, 55)
        Me.btn_data_b5.Name = "btn_data_b5"
        Me.btn_data_b5.Size = New System.Drawing.Size(25, 25)
        Me.btn_data_b5.TabIndex = 2109
        Me.btn_data_b5.Text = "0"
        Me.btn_data_b5.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(127, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 15)
        Me.Label11.TabIndex = 2118
        Me.Label11.Text = "b4"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(153, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 15)
        Me.Label12.TabIndex = 2119
        Me.Label12.Text = "b3"
        '
        'btn_data_b3
        '
        Me.btn_data_b3.BackColor = System.Drawing.SystemColors.Window
        Me.btn_data_b3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_data_b3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btn_data_b3.Location = New System.Drawing.Point(154, 55)
        Me.btn_data_b3.Name = "btn_data_b3"
        Me.btn_data_b3.Size = New System.Drawing.Size(25, 25)
        Me.btn_data_b3.TabIndex = 2111
        Me.btn_data_b3.Text = "0"
        Me.btn_data_b3.UseVisualStyleBackColor = False
        '
        'btn_data_b6
        '
        Me.btn_data_b6.BackColor = System.Drawing.SystemColors.Window
        Me.btn_data_b6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_data_b6.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btn_data_b6.Location = New System.Drawing.Point(82, 55)
        Me.btn_data_b6.Name = "btn_data_b6"
        Me.btn_data_b6.Size = New System.Drawing.Size(25, 25)
        Me.btn_data_b6.TabIndex = 2108
        Me.btn_data_b6.Text = "0"
        Me.btn_data_b6.UseVisualStyleBackColor = False
        '
        'btn_data_b7
        '
        Me.btn_data_b7.BackColor = System.Drawing.SystemColors.Window
        Me.btn_data_b7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_data_b7.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btn_data_b7.Location = New System.Drawing.Point(58, 55)
        Me.btn_data_b7.Name = "btn_data_b7"
        Me.btn_data_b7.Size = New System.Drawing.Size(25, 25)
        Me.btn_data_b7.TabIndex = 2107
        Me.btn_data_b7.Text = "0"
        Me.btn_data_b7.UseVisualStyleBackColor = False
        '
        'btn_data_b2
        '
        Me.btn_data_b2.BackColor = System.Drawing.SystemColors.Window
        Me.btn_data_b2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_data_b2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btn_data_b2.Location = New System.Drawing.Point(178, 55)
        Me.btn_data_b2.Name = "btn_data_b2"
        Me.btn_data_b2.Size = New System.Drawing.Size(25, 25)
        Me.btn_data_b2.TabIndex = 2112
        Me.btn_data_b2.Text = "0"
        Me.btn_data_b2.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(175, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 15)
        Me.Label14.TabIndex = 2120
        Me.Label14.Text = "b2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(103, 38)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 15)
        Me.Label15.TabIndex = 2117
        Me.Label15.Text = "b5"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(55, 38)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 15)
        Me.Label16.TabIndex = 2115
        Me.Label16.Text = "b7"
        '
        'btn_data_b1
        '
        Me.btn_data_b1.BackColor = System.Drawing.SystemColors.Window
        Me.btn_data_b1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_data_b1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btn_data_b1.Location = New System.Drawing.Point(202, 55)
        Me.btn_data_b1.Name = "btn_data_b1"
        Me.btn_data_b1.Size = New System.Drawing.Size(25, 25)
        Me.btn_data_b1.TabIndex = 2113
        Me.btn_data_b1.Text = "0"
        Me.btn_data_b1.UseVisualStyleBackColor = False
        '
        'num_data
        '
        Me.num_data.Hexadecimal = True
        Me.num_data.Location = New System.Drawing.Point(257, 55)
        Me.num_data.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_data.Name = "num_data"
        Me.num_data.Size = New System.Drawing.Size(60, 21)
        Me.num_data.TabIndex = 2105
        Me.num_data.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(199, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 15)
        Me.Label18.TabIndex = 2121
        Me.Label18.Text = "b1"
        '
        'btn_data_b0
        '
        Me.btn_data_b0.BackColor = System.Drawing.SystemColors.Window
        Me.btn_data_b0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_data_b0.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btn_data_b0.Location = New System.Drawing.Point(226, 55)
        Me.btn_data_b0.Name = "btn_data_b0"
        Me.btn_data_b0.Size = New System.Drawing.Size(25, 25)
        Me.btn_data_b0.TabIndex = 2114
        Me.btn_data_b0.Text = "0"
        Me.btn_data_b0.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(223, 38)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 15)
        Me.Label20.TabIndex = 2122
        Me.Label20.Text = "b0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(79, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 15)
        Me.Label21.TabIndex = 2116
        Me.Label21.Text = "b6"
        '
        'data_i2c
        '
        Me.data_i2c.AllowUserToAddRows = False
        Me.data_i2c.AllowUserToDeleteRows = False
        Me.data_i2c.AllowUserToResizeColumns = False
        Me.data_i2c.AllowUserToResizeRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data_i2c.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.PaleGreen
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.ForestGreen
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_i2c.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.data_i2c.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.data_i2c.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_Addr, Me.col_data, Me.col_name})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.NullValue = Nothing
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_i2c.DefaultCellStyle = DataGridViewCellStyle1
        Me.data_i2c.Location = New System.Drawing.Point(5, 3)
        Me.data_i2c.Name = "data_i2c"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_i2c.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.data_i2c.RowHeadersWidth = 51
        Me.data_i2c.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.data_i2c.RowTemplate.Height = 24
        Me.data_i2c.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.data_i2c.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.data_i2c.Size = New System.Drawing.Size(342, 249)
        Me.data_i2c.TabIndex = 2180
        '
        'col_Addr
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.col_Addr.DefaultCellStyle = DataGridViewCellStyle3
        Me.col_Addr.HeaderText = "Addr (Hex)"
        Me.col_Addr.MinimumWidth = 6
        Me.col_Addr.Name = "col_Addr"
        Me.col_Addr.ReadOnly = True
        Me.col_Addr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_Addr.Width = 70
        '
        'col_data
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.col_data.DefaultCellStyle = DataGridViewCellStyle4
        Me.col_data.HeaderText = "Data (Hex)"
        Me.col_data.MinimumWidth = 6
        Me.col_data.Name = "col_data"
        Me.col_data.ReadOnly = True
        Me.col_data.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_data.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_data.Width = 70
        '
        'col_name
        '
        Me.col_name.HeaderText = "Register Name"
        Me.col_name.MinimumWidth = 6
        Me.col_name.Name = "col_name"
        Me.col_name.ReadOnly = True
        Me.col_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_name.Width = 140
        '
        'btn_Export
        '
        Me.btn_Export.BackgroundImage = CType(resources.GetObject("btn_Export.BackgroundImage"), System.Drawing.Image)
        Me.btn_Export.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Export.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Export.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Export.Image = CType(resources.GetObject("btn_Export.Image"), System.Drawing.Image)
        Me.btn_Export.Location = New System.Drawing.Point(353, 41)
        Me.btn_Export.Name = "btn_Export"
        Me.btn_Export.Size = New System.Drawing.Size(95, 36)
        Me.btn_Export.TabIndex = 2480
        Me.btn_Export.Text = "Export"
        Me.btn_Export.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Export.UseVisualStyleBackColor = True
        '
        'btn_Import
        '
        Me.btn_Import.BackgroundImage = CType(resources.GetObject("btn_Import.BackgroundImage"), System.Drawing.Image)
        Me.btn_Import.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Import.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Import.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Import.Image = CType(resources.GetObject("btn_Import.Image"), System.Drawing.Image)
        Me.btn_Import.Location = New System.Drawing.Point(353, 3)
        Me.btn_Import.Name = "btn_Import"
        Me.btn_Import.Size = New System.Drawing.Size(95, 36)
        Me.btn_Import.TabIndex = 2479
        Me.btn_Import.Text = "Import"
        Me.btn_Import.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Import.UseVisualStyleBackColor = True
        '
        'page_Other
        '
        Me.page_Other.BackColor = System.Drawing.Color.DarkGray
        Me.page_Other.Controls.Add(Me.btn_apply_Other_script)
        Me.page_Other.Controls.Add(Me.Panel_other_C_E)
        Me.page_Other.Controls.Add(Me.btn_apply_Other)
        Me.page_Other.Controls.Add(Me.Panel_other_B)
        Me.page_Other.Controls.Add(Me.Panel_other_D)
        Me.page_Other.Controls.Add(Me.Panel_other_A)
        Me.page_Other.Location = New System.Drawing.Point(4, 24)
        Me.page_Other.Name = "page_Other"
        Me.page_Other.Size = New System.Drawing.Size(775, 399)
        Me.page_Other.TabIndex = 5
        Me.page_Other.Text = "Other"
        '
        'btn_apply_Other_script
        '
        Me.btn_apply_Other_script.BackColor = System.Drawing.Color.LightGray
        Me.btn_apply_Other_script.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_apply_Other_script.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_apply_Other_script.ForeColor = System.Drawing.Color.Black
        Me.btn_apply_Other_script.Image = CType(resources.GetObject("btn_apply_Other_script.Image"), System.Drawing.Image)
        Me.btn_apply_Other_script.Location = New System.Drawing.Point(618, 345)
        Me.btn_apply_Other_script.Name = "btn_apply_Other_script"
        Me.btn_apply_Other_script.Size = New System.Drawing.Size(139, 41)
        Me.btn_apply_Other_script.TabIndex = 3554
        Me.btn_apply_Other_script.Text = "Apply in Script"
        Me.btn_apply_Other_script.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_apply_Other_script.UseVisualStyleBackColor = False
        '
        'Panel_other_C_E
        '
        Me.Panel_other_C_E.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_other_C_E.Controls.Add(Me.Panel300)
        Me.Panel_other_C_E.Controls.Add(Me.Panel306)
        Me.Panel_other_C_E.Controls.Add(Me.Panel309)
        Me.Panel_other_C_E.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_other_C_E.Location = New System.Drawing.Point(3, 4)
        Me.Panel_other_C_E.Name = "Panel_other_C_E"
        Me.Panel_other_C_E.Size = New System.Drawing.Size(649, 277)
        Me.Panel_other_C_E.TabIndex = 2822
        '
        'Panel300
        '
        Me.Panel300.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel300.Controls.Add(Me.Panel301)
        Me.Panel300.Controls.Add(Me.Panel302)
        Me.Panel300.Location = New System.Drawing.Point(3, 3)
        Me.Panel300.Name = "Panel300"
        Me.Panel300.Size = New System.Drawing.Size(269, 108)
        Me.Panel300.TabIndex = 3378
        '
        'Panel301
        '
        Me.Panel301.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel301.Controls.Add(Me.cbox_23_b3_C_E)
        Me.Panel301.Controls.Add(Me.cbox_23_b4_C_E)
        Me.Panel301.Controls.Add(Me.Label43)
        Me.Panel301.Controls.Add(Me.Label44)
        Me.Panel301.Location = New System.Drawing.Point(4, 26)
        Me.Panel301.Name = "Panel301"
        Me.Panel301.Size = New System.Drawing.Size(258, 72)
        Me.Panel301.TabIndex = 2825
        '
        'cbox_23_b3_C_E
        '
        Me.cbox_23_b3_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b3_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b3_C_E.FormattingEnabled = True
        Me.cbox_23_b3_C_E.Items.AddRange(New Object() {"Active high", "Active low"})
        Me.cbox_23_b3_C_E.Location = New System.Drawing.Point(102, 41)
        Me.cbox_23_b3_C_E.Name = "cbox_23_b3_C_E"
        Me.cbox_23_b3_C_E.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b3_C_E.TabIndex = 3382
        '
        'cbox_23_b4_C_E
        '
        Me.cbox_23_b4_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b4_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b4_C_E.FormattingEnabled = True
        Me.cbox_23_b4_C_E.Items.AddRange(New Object() {"Open drain", "Sourcing & sinking"})
        Me.cbox_23_b4_C_E.Location = New System.Drawing.Point(102, 11)
        Me.cbox_23_b4_C_E.Name = "cbox_23_b4_C_E"
        Me.cbox_23_b4_C_E.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b4_C_E.TabIndex = 3381
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label43.Location = New System.Drawing.Point(3, 44)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(99, 15)
        Me.Label43.TabIndex = 2730
        Me.Label43.Text = "IO_IRQ_INVERT:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(3, 15)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(92, 15)
        Me.Label44.TabIndex = 2729
        Me.Label44.Text = "IO_IRQ_CMOS:"
        '
        'Panel302
        '
        Me.Panel302.BackColor = System.Drawing.Color.DimGray
        Me.Panel302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel302.Controls.Add(Me.TextBox157)
        Me.Panel302.Location = New System.Drawing.Point(4, 5)
        Me.Panel302.Name = "Panel302"
        Me.Panel302.Size = New System.Drawing.Size(258, 21)
        Me.Panel302.TabIndex = 2826
        '
        'TextBox157
        '
        Me.TextBox157.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom) _
            Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox157.BackColor = System.Drawing.Color.DimGray
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox157.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox157.Location = New System.Drawing.Point(0, 2)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Size = New System.Drawing.Size(247, 14)
        Me.TextBox157.TabIndex = 1
        Me.TextBox157.Text = "IO_INTCFG (0x23)"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel306
        '
        Me.Panel306.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel306.Controls.Add(Me.Panel307)
        Me.Panel306.Controls.Add(Me.Panel308)
        Me.Panel306.Location = New System.Drawing.Point(276, 3)
        Me.Panel306.Name = "Panel306"
        Me.Panel306.Size = New System.Drawing.Size(227, 108)
        Me.Panel306.TabIndex = 3376
        '
        'Panel307
        '
        Me.Panel307.BackColor = System.Drawing.Color.DimGray
        Me.Panel307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel307.Controls.Add(Me.TextBox159)
        Me.Panel307.Location = New System.Drawing.Point(6, 6)
        Me.Panel307.Name = "Panel307"
        Me.Panel307.Size = New System.Drawing.Size(213, 21)
        Me.Panel307.TabIndex = 2823
        '
        'TextBox159
        '
        Me.TextBox159.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom) _
            Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox159.BackColor = System.Drawing.Color.DimGray
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox159.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox159.Location = New System.Drawing.Point(0, 2)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.Size = New System.Drawing.Size(208, 14)
        Me.TextBox159.TabIndex = 1
        Me.TextBox159.Text = "WATCHDOG RESET (0x25)"
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel308
        '
        Me.Panel308.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel308.Controls.Add(Me.Label49)
        Me.Panel308.Controls.Add(Me.cbox_25_b2_0_C_E)
        Me.Panel308.Controls.Add(Me.check_25_b5_C_E)
        Me.Panel308.Controls.Add(Me.check_25_b4_C_E)
        Me.Panel308.Location = New System.Drawing.Point(6, 27)
        Me.Panel308.Name = "Panel308"
        Me.Panel308.Size = New System.Drawing.Size(213, 71)
        Me.Panel308.TabIndex = 2822
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label49.Location = New System.Drawing.Point(4, 41)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 15)
        Me.Label49.TabIndex = 2721
        Me.Label49.Text = "Reset Delay:"
        '
        'cbox_25_b2_0_C_E
        '
        Me.cbox_25_b2_0_C_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_25_b2_0_C_E.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_25_b2_0_C_E.FormattingEnabled = True
        Me.cbox_25_b2_0_C_E.Items.AddRange(New Object() {"0ms", "1.560ms", "3.125ms", "6.250ms", "12.500ms", "25.000ms", "50.000ms", "100.000ms"})
        Me.cbox_25_b2_0_C_E.Location = New System.Drawing.Point(97, 36)
        Me.cbox_25_b2_0_C_E.Name = "cbox_25_b2_0_C_E"
        Me.cbox_25_b2_0_C_E.Size = New System.Drawing.Size(81, 24)
        Me.cbox_25_b2_0_C_E.TabIndex = 2357
        '
        'check_25_b5_C_E
        '
        Me.check_25_b5_C_E.AutoSize = True
        Me.check_25_b5_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b5_C_E.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b5_C_E.Location = New System.Drawing.Point(76, 10)
        Me.check_25_b5_C_E.Name = "check_25_b5_C_E"
        Me.check_25_b5_C_E.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b5_C_E.TabIndex = 3
        Me.check_25_b5_C_E.Text = "BUCK2"
        Me.check_25_b5_C_E.UseVisualStyleBackColor = True
        '
        'check_25_b4_C_E
        '
        Me.check_25_b4_C_E.AutoSize = True
        Me.check_25_b4_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b4_C_E.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b4_C_E.Location = New System.Drawing.Point(6, 10)
        Me.check_25_b4_C_E.Name = "check_25_b4_C_E"
        Me.check_25_b4_C_E.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b4_C_E.TabIndex = 2
        Me.check_25_b4_C_E.Text = "BUCK1"
        Me.check_25_b4_C_E.UseVisualStyleBackColor = True
        '
        'Panel309
        '
        Me.Panel309.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel309.Controls.Add(Me.Panel310)
        Me.Panel309.Controls.Add(Me.Panel312)
        Me.Panel309.Location = New System.Drawing.Point(3, 114)
        Me.Panel309.Name = "Panel309"
        Me.Panel309.Size = New System.Drawing.Size(134, 64)
        Me.Panel309.TabIndex = 3378
        '
        'Panel310
        '
        Me.Panel310.BackColor = System.Drawing.Color.DimGray
        Me.Panel310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel310.Controls.Add(Me.Panel311)
        Me.Panel310.Controls.Add(Me.TextBox161)
        Me.Panel310.Location = New System.Drawing.Point(5, 6)
        Me.Panel310.Name = "Panel310"
        Me.Panel310.Size = New System.Drawing.Size(121, 21)
        Me.Panel310.TabIndex = 2794
        '
        'Panel311
        '
        Me.Panel311.BackColor = System.Drawing.Color.DimGray
        Me.Panel311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel311.Controls.Add(Me.TextBox160)
        Me.Panel311.Location = New System.Drawing.Point(-1, -1)
        Me.Panel311.Name = "Panel311"
        Me.Panel311.Size = New System.Drawing.Size(194, 21)
        Me.Panel311.TabIndex = 2795
        '
        'TextBox160
        '
        Me.TextBox160.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom) _
            Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox160.BackColor = System.Drawing.Color.DimGray
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox160.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox160.Location = New System.Drawing.Point(0, 2)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(120, 14)
        Me.TextBox160.TabIndex = 1
        Me.TextBox160.Text = "SOFTRESET  (0x0F)"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox161
        '
        Me.TextBox161.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom) _
            Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox161.BackColor = System.Drawing.Color.DimGray
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox161.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.ForeColor = System.Drawing.Color.Ivory
        Me.TextBox161.Location = New System.Drawing.Point(0, 2)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Size = New System.Drawing.Size(116, 14)
        Me.TextBox161.TabIndex = 1
        Me.TextBox161.Text = "SOFTRESET  (0x0F)"
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel312
        '
        Me.Panel312.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel312.Controls.Add(Me.check_0F_b0_C_E)
        Me.Panel312.Location = New System.Drawing.Point(5, 27)
        Me.Panel312.Name = "Panel312"
        Me.Panel312.Size = New System.Drawing.Size(121, 26)
        Me.Panel312.TabIndex = 2793
        '
        'check_0F_b0_C_E
        '
        Me.check_0F_b0_C_E.AutoSize = True
        Me.check_0F_b0_C_E.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_0F_b0_C_E.ForeColor = System.Drawing.SystemColors.ControlText
        Me.check_0F_b0_C_E.Location = New System.Drawing.Point(6, 3)
        Me.check_0F_b0_C_E.Name = "check_0F_b0_C_E"
        Me.check_0F_b0_C_E.Size = New System.Drawing.Size(114, 19)
        Me.check_0F_b0_C_E.TabIndex = 2
        Me.check_0F_b0_C_E.Text = " Reset all digital"
        Me.check_0F_b0_C_E.UseVisualStyleBackColor = True
        '
        'btn_apply_Other
        '
        Me.btn_apply_Other.BackgroundImage = CType(resources.GetObject("btn_apply_Other.BackgroundImage"), System.Drawing.Image)
        Me.btn_apply_Other.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_apply_Other.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_apply_Other.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_apply_Other.Image = CType(resources.GetObject("btn_apply_Other.Image"), System.Drawing.Image)
        Me.btn_apply_Other.Location = New System.Drawing.Point(617, 298)
        Me.btn_apply_Other.Name = "btn_apply_Other"
        Me.btn_apply_Other.Size = New System.Drawing.Size(139, 41)
        Me.btn_apply_Other.TabIndex = 2781
        Me.btn_apply_Other.Text = "Apply"
        Me.btn_apply_Other.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_apply_Other.UseVisualStyleBackColor = True
        '
        'Panel_other_D
        '
        Me.Panel_other_D.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_other_D.Controls.Add(Me.Panel286)
        Me.Panel_other_D.Controls.Add(Me.Panel316)
        Me.Panel_other_D.Controls.Add(Me.Panel319)
        Me.Panel_other_D.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_other_D.Location = New System.Drawing.Point(3, 4)
        Me.Panel_other_D.Name = "Panel_other_D"
        Me.Panel_other_D.Size = New System.Drawing.Size(629, 277)
        Me.Panel_other_D.TabIndex = 2823
        '
        'Panel286
        '
        Me.Panel286.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel286.Controls.Add(Me.Panel287)
        Me.Panel286.Controls.Add(Me.Panel291)
        Me.Panel286.Location = New System.Drawing.Point(3, 3)
        Me.Panel286.Name = "Panel286"
        Me.Panel286.Size = New System.Drawing.Size(269, 108)
        Me.Panel286.TabIndex = 3378
        '
        'Panel287
        '
        Me.Panel287.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel287.Controls.Add(Me.cbox_23_b3_D)
        Me.Panel287.Controls.Add(Me.cbox_23_b4_D)
        Me.Panel287.Controls.Add(Me.Label51)
        Me.Panel287.Controls.Add(Me.Label52)
        Me.Panel287.Location = New System.Drawing.Point(4, 26)
        Me.Panel287.Name = "Panel287"
        Me.Panel287.Size = New System.Drawing.Size(258, 72)
        Me.Panel287.TabIndex = 2825
        '
        'cbox_23_b3_D
        '
        Me.cbox_23_b3_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b3_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b3_D.FormattingEnabled = True
        Me.cbox_23_b3_D.Items.AddRange(New Object() {"Active high", "Active low"})
        Me.cbox_23_b3_D.Location = New System.Drawing.Point(101, 37)
        Me.cbox_23_b3_D.Name = "cbox_23_b3_D"
        Me.cbox_23_b3_D.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b3_D.TabIndex = 3382
        '
        'cbox_23_b4_D
        '
        Me.cbox_23_b4_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_23_b4_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_23_b4_D.FormattingEnabled = True
        Me.cbox_23_b4_D.Items.AddRange(New Object() {"Open drain", "Sourcing & sinking"})
        Me.cbox_23_b4_D.Location = New System.Drawing.Point(101, 7)
        Me.cbox_23_b4_D.Name = "cbox_23_b4_D"
        Me.cbox_23_b4_D.Size = New System.Drawing.Size(149, 23)
        Me.cbox_23_b4_D.TabIndex = 3381
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label51.Location = New System.Drawing.Point(2, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(99, 15)
        Me.Label51.TabIndex = 2730
        Me.Label51.Text = "IO_IRQ_INVERT:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Location = New System.Drawing.Point(2, 11)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(92, 15)
        Me.Label52.TabIndex = 2729
        Me.Label52.Text = "IO_IRQ_CMOS:"
        '
        'Panel291
        '
        Me.Panel291.BackColor = System.Drawing.Color.DimGray
        Me.Panel291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel291.Controls.Add(Me.TextBox152)
        Me.Panel291.Location = New System.Drawing.Point(4, 5)
        Me.Panel291.Name = "Panel291"
        Me.Panel291.Size = New System.Drawing.Size(258, 21)
        Me.Panel291.TabIndex = 2826
        '
        'TextBox152
        '
        Me.TextBox152.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom) _
            Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox152.BackColor = System.Drawing.Color.DimGray
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox152.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox152.Location = New System.Drawing.Point(0, 2)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Size = New System.Drawing.Size(247, 14)
        Me.TextBox152.TabIndex = 1
        Me.TextBox152.Text = "IO_INTCFG (0x23)"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel316
        '
        Me.Panel316.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel316.Controls.Add(Me.Panel317)
        Me.Panel316.Controls.Add(Me.Panel318)
        Me.Panel316.Location = New System.Drawing.Point(276, 3)
        Me.Panel316.Name = "Panel316"
        Me.Panel316.Size = New System.Drawing.Size(227, 108)
        Me.Panel316.TabIndex = 3376
        '
        'Panel317
        '
        Me.Panel317.BackColor = System.Drawing.Color.DimGray
        Me.Panel317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel317.Controls.Add(Me.TextBox163)
        Me.Panel317.Location = New System.Drawing.Point(6, 6)
        Me.Panel317.Name = "Panel317"
        Me.Panel317.Size = New System.Drawing.Size(213, 21)
        Me.Panel317.TabIndex = 2823
        '
        'TextBox163
        '
        Me.TextBox163.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom) _
            Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox163.BackColor = System.Drawing.Color.DimGray
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox163.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox163.Location = New System.Drawing.Point(0, 2)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.ReadOnly = True
        Me.TextBox163.Size = New System.Drawing.Size(208, 14)
        Me.TextBox163.TabIndex = 1
        Me.TextBox163.Text = "WATCHDOG RESET (0x25)"
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel318
        '
        Me.Panel318.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel318.Controls.Add(Me.Label57)
        Me.Panel318.Controls.Add(Me.cbox_25_b2_0_D)
        Me.Panel318.Controls.Add(Me.check_25_b4_D)
        Me.Panel318.Location = New System.Drawing.Point(6, 27)
        Me.Panel318.Name = "Panel318"
        Me.Panel318.Size = New System.Drawing.Size(213, 71)
        Me.Panel318.TabIndex = 2822
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label57.Location = New System.Drawing.Point(7, 37)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(77, 15)
        Me.Label57.TabIndex = 2721
        Me.Label57.Text = "Reset Delay:"
        '
        'cbox_25_b2_0_D
        '
        Me.cbox_25_b2_0_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_25_b2_0_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_25_b2_0_D.FormattingEnabled = True
        Me.cbox_25_b2_0_D.Items.AddRange(New Object() {"0ms", "1.560ms", "3.125ms", "6.250ms", "12.500ms", "25.000ms", "50.000ms", "100.000ms"})
        Me.cbox_25_b2_0_D.Location = New System.Drawing.Point(101, 33)
        Me.cbox_25_b2_0_D.Name = "cbox_25_b2_0_D"
        Me.cbox_25_b2_0_D.Size = New System.Drawing.Size(81, 24)
        Me.cbox_25_b2_0_D.TabIndex = 2357
        '
        'check_25_b4_D
        '
        Me.check_25_b4_D.AutoSize = True
        Me.check_25_b4_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_25_b4_D.ForeColor = System.Drawing.SystemColors.WindowText
        Me.check_25_b4_D.Location = New System.Drawing.Point(6, 8)
        Me.check_25_b4_D.Name = "check_25_b4_D"
        Me.check_25_b4_D.Size = New System.Drawing.Size(67, 19)
        Me.check_25_b4_D.TabIndex = 2
        Me.check_25_b4_D.Text = "BUCK1"
        Me.check_25_b4_D.UseVisualStyleBackColor = True
        '
        'Panel319
        '
        Me.Panel319.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel319.Controls.Add(Me.Panel320)
        Me.Panel319.Controls.Add(Me.Panel322)
        Me.Panel319.Location = New System.Drawing.Point(3, 115)
        Me.Panel319.Name = "Panel319"
        Me.Panel319.Size = New System.Drawing.Size(134, 64)
        Me.Panel319.TabIndex = 3378
        '
        'Panel320
        '
        Me.Panel320.BackColor = System.Drawing.Color.DimGray
        Me.Panel320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel320.Controls.Add(Me.Panel321)
        Me.Panel320.Controls.Add(Me.TextBox165)
        Me.Panel320.Location = New System.Drawing.Point(5, 6)
        Me.Panel320.Name = "Panel320"
        Me.Panel320.Size = New System.Drawing.Size(121, 21)
        Me.Panel320.TabIndex = 2794
        '
        'Panel321
        '
        Me.Panel321.BackColor = System.Drawing.Color.DimGray
        Me.Panel321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel321.Controls.Add(Me.TextBox164)
        Me.Panel321.Location = New System.Drawing.Point(-1, -1)
        Me.Panel321.Name = "Panel321"
        Me.Panel321.Size = New System.Drawing.Size(194, 21)
        Me.Panel321.TabIndex = 2795
        '
        'TextBox164
        '
        Me.TextBox164.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom) _
            Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox164.BackColor = System.Drawing.Color.DimGray
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.None

    End Sub

End Class
