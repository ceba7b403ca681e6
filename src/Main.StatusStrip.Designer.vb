Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()


        CType(Me.pic_15_b5_C_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        CType(Me.pic_14_b7_C_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel57.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel72.SuspendLayout()
        CType(Me.pic_14_b5_C_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_status_A.SuspendLayout()
        Me.Panel333.SuspendLayout()
        CType(Me.pic_16_b6_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel334.SuspendLayout()
        CType(Me.pic_15_b6_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel335.SuspendLayout()
        Me.Panel336.SuspendLayout()
        CType(Me.pic_14_b6_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel124.SuspendLayout()
        CType(Me.pic_16_b4_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel125.SuspendLayout()
        CType(Me.pic_15_b4_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel126.SuspendLayout()
        Me.Panel127.SuspendLayout()
        CType(Me.pic_14_b4_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel128.SuspendLayout()
        Me.Panel129.SuspendLayout()
        CType(Me.pic_16_b7_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel130.SuspendLayout()
        CType(Me.pic_15_b7_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel131.SuspendLayout()
        Me.Panel132.SuspendLayout()
        CType(Me.pic_15_b5_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel133.SuspendLayout()
        CType(Me.pic_16_b5_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel134.SuspendLayout()
        Me.Panel135.SuspendLayout()
        CType(Me.pic_14_b7_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel136.SuspendLayout()
        Me.Panel137.SuspendLayout()
        Me.Panel138.SuspendLayout()
        CType(Me.pic_14_b5_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_status_D.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel83.SuspendLayout()
        CType(Me.pic_14_b6_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel84.SuspendLayout()
        Me.Panel86.SuspendLayout()
        CType(Me.pic_14_b4_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel89.SuspendLayout()
        Me.Panel92.SuspendLayout()
        CType(Me.pic_14_b7_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel98.SuspendLayout()
        Me.Panel100.SuspendLayout()
        Me.Panel101.SuspendLayout()
        CType(Me.pic_14_b5_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel104.SuspendLayout()
        Me.Panel105.SuspendLayout()
        Me.Panel_other_B.SuspendLayout()
        Me.Panel268.SuspendLayout()
        Me.Panel278.SuspendLayout()
        Me.Panel284.SuspendLayout()
        Me.Panel293.SuspendLayout()
        Me.Panel294.SuspendLayout()
        Me.Panel295.SuspendLayout()
        Me.Panel296.SuspendLayout()
        Me.Panel297.SuspendLayout()
        Me.Panel298.SuspendLayout()
        Me.Panel299.SuspendLayout()
        Me.page_register.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DG_GPIO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NU_Delay_Script, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel496.SuspendLayout()
        CType(Me.num_addr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_i2c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.page_Other.SuspendLayout()
        Me.Panel_other_C_E.SuspendLayout()
        Me.Panel300.SuspendLayout()
        Me.Panel301.SuspendLayout()
        Me.Panel302.SuspendLayout()
        Me.Panel306.SuspendLayout()
        Me.Panel307.SuspendLayout()
        Me.Panel308.SuspendLayout()
        Me.Panel309.SuspendLayout()
        Me.Panel310.SuspendLayout()
        Me.Panel311.SuspendLayout()
        Me.Panel312.SuspendLayout()
        Me.Panel_other_D.SuspendLayout()
        Me.Panel286.SuspendLayout()
        Me.Panel287.SuspendLayout()
        Me.Panel291.SuspendLayout()
        Me.Panel316.SuspendLayout()
        Me.Panel317.SuspendLayout()
        Me.Panel318.SuspendLayout()
        Me.Panel319.SuspendLayout()
        Me.Panel320.SuspendLayout()
        Me.Panel321.SuspendLayout()
        Me.Panel322.SuspendLayout()
        Me.Panel_other_A.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Panel80.SuspendLayout()
        Me.Panel82.SuspendLayout()
        Me.page_main.SuspendLayout()
        Me.Panel_main_B.SuspendLayout()
        Me.Panel173.SuspendLayout()
        Me.Panel174.SuspendLayout()
        Me.Panel175.SuspendLayout()
        Me.Panel176.SuspendLayout()
        Me.Panel353.SuspendLayout()
        Me.Panel356.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.Panel91.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel157.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel90.SuspendLayout()
        Me.Panel177.SuspendLayout()
        Me.Panel156.SuspendLayout()
        Me.Panel180.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.Panel88.SuspendLayout()
        Me.Panel159.SuspendLayout()
        Me.Panel171.SuspendLayout()
        Me.Panel_main_D.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.Panel75.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel178.SuspendLayout()
        Me.Panel179.SuspendLayout()
        Me.Panel185.SuspendLayout()
        Me.Panel186.SuspendLayout()
        Me.Panel187.SuspendLayout()
        Me.Panel192.SuspendLayout()
        Me.Panel194.SuspendLayout()
        Me.Panel195.SuspendLayout()
        Me.Panel207.SuspendLayout()
        Me.Panel347.SuspendLayout()
        Me.Panel348.SuspendLayout()
        Me.Panel_main_A.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel99.SuspendLayout()
        Me.Panel160.SuspendLayout()
        Me.Panel161.SuspendLayout()
        Me.Panel162.SuspendLayout()
        Me.Panel163.SuspendLayout()
        Me.Panel164.SuspendLayout()
        Me.Panel165.SuspendLayout()
        Me.Panel166.SuspendLayout()
        Me.Panel167.SuspendLayout()
        Me.Panel168.SuspendLayout()
        Me.Panel169.SuspendLayout()
        Me.Panel152.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel153.SuspendLayout()
        Me.Panel154.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel155.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel87.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel_main_C_E.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel182.SuspendLayout()
        Me.Panel183.SuspendLayout()
        Me.Panel184.SuspendLayout()
        Me.Panel196.SuspendLayout()
        Me.Panel197.SuspendLayout()
        Me.Panel198.SuspendLayout()
        Me.Panel199.SuspendLayout()
        Me.Panel200.SuspendLayout()
        Me.Panel201.SuspendLayout()
        Me.Panel202.SuspendLayout()
        Me.Panel206.SuspendLayout()
        Me.Panel208.SuspendLayout()
        Me.Panel209.SuspendLayout()
        Me.Panel210.SuspendLayout()
        Me.Panel337.SuspendLayout()
        Me.Panel340.SuspendLayout()
        Me.Panel341.SuspendLayout()
        Me.Panel343.SuspendLayout()
        Me.Panel344.SuspendLayout()
        Me.Panel345.SuspendLayout()
        Me.Panel350.SuspendLayout()
        Me.Panel351.SuspendLayout()
        Me.TabControl_Main.SuspendLayout()
        Me.page_mask.SuspendLayout()
        Me.Panel_mask_A.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel93.SuspendLayout()
        Me.Panel102.SuspendLayout()
        Me.Panel140.SuspendLayout()
        Me.Panel141.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel273.SuspendLayout()
        Me.Panel281.SuspendLayout()
        Me.Panel282.SuspendLayout()
        Me.Panel142.SuspendLayout()
        Me.Panel143.SuspendLayout()
        Me.Panel144.SuspendLayout()
        Me.Panel146.SuspendLayout()
        Me.Panel147.SuspendLayout()
        Me.Panel148.SuspendLayout()
        Me.Panel150.SuspendLayout()
        Me.Panel151.SuspendLayout()
        Me.Panel189.SuspendLayout()
        Me.Panel190.SuspendLayout()
        Me.Panel191.SuspendLayout()
        Me.Panel193.SuspendLayout()
        Me.Panel211.SuspendLayout()
        Me.Panel212.SuspendLayout()
        Me.Panel213.SuspendLayout()
        Me.Panel214.SuspendLayout()
        Me.Panel215.SuspendLayout()
        Me.Panel_mask_B.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel239.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel139.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel145.SuspendLayout()
        Me.Panel149.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel235.SuspendLayout()
        Me.Panel236.SuspendLayout()
        Me.Panel237.SuspendLayout()
        Me.Panel238.SuspendLayout()
        Me.Panel204.SuspendLayout()
        Me.Panel205.SuspendLayout()
        Me.Panel216.SuspendLayout()
        Me.Panel217.SuspendLayout()
        Me.Panel218.SuspendLayout()
        Me.Panel219.SuspendLayout()
        Me.Panel233.SuspendLayout()
        Me.Panel226.SuspendLayout()
        Me.Panel220.SuspendLayout()
        Me.Panel225.SuspendLayout()
        Me.Panel221.SuspendLayout()
        Me.Panel222.SuspendLayout()
        Me.Panel223.SuspendLayout()
        Me.Panel224.SuspendLayout()
        Me.Panel227.SuspendLayout()
        Me.Panel228.SuspendLayout()
        Me.Panel229.SuspendLayout()
        Me.Panel230.SuspendLayout()
        Me.Panel232.SuspendLayout()
        Me.Panel234.SuspendLayout()
        Me.Panel_mask_C_E.SuspendLayout()
        Me.Panel241.SuspendLayout()
        Me.Panel244.SuspendLayout()
        Me.Panel247.SuspendLayout()
        Me.Panel248.SuspendLayout()
        Me.Panel249.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel250.SuspendLayout()
        Me.Panel251.SuspendLayout()
        Me.Panel252.SuspendLayout()
        Me.Panel253.SuspendLayout()
        Me.Panel254.SuspendLayout()
        Me.Panel256.SuspendLayout()
        Me.Panel257.SuspendLayout()
        Me.Panel258.SuspendLayout()
        Me.Panel260.SuspendLayout()
        Me.Panel261.SuspendLayout()
        Me.Panel262.SuspendLayout()
        Me.Panel265.SuspendLayout()
        Me.Panel266.SuspendLayout()
        Me.Panel269.SuspendLayout()
        Me.Panel270.SuspendLayout()
        Me.Panel_mask_D.SuspendLayout()
        Me.Panel246.SuspendLayout()
        Me.Panel263.SuspendLayout()
        Me.Panel271.SuspendLayout()
        Me.Panel272.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel274.SuspendLayout()
        Me.Panel275.SuspendLayout()
        Me.Panel276.SuspendLayout()
        Me.Panel277.SuspendLayout()
        Me.Panel279.SuspendLayout()
        Me.Panel283.SuspendLayout()
        Me.Panel285.SuspendLayout()
        Me.Panel288.SuspendLayout()
        Me.Panel289.SuspendLayout()
        Me.Panel292.SuspendLayout()
        Me.page_hidden.SuspendLayout()
        Me.Panel325.SuspendLayout()
        Me.Panel362.SuspendLayout()
        Me.Panel364.SuspendLayout()
        Me.Panel240.SuspendLayout()
        Me.Panel323.SuspendLayout()
        Me.Panel324.SuspendLayout()
        Me.Panel489.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.NU_Loop_Script, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Silver
        Me.StatusStrip1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel6, Me.status_Version, Me.ToolStripStatusLabel8, Me.status_bridge, Me.ToolStripStatusLabel2, Me.status_product, Me.ToolStripStatusLabel1, Me.status_error})
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 587)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1142, 24)
        Me.StatusStrip1.TabIndex = 2079
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(33, 19)
        Me.ToolStripStatusLabel6.Text = "Ver:"
        '
        'status_Version
        '
        Me.status_Version.BackColor = System.Drawing.Color.WhiteSmoke
        Me.status_Version.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.status_Version.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.status_Version.Name = "status_Version"
        Me.status_Version.Size = New System.Drawing.Size(38, 19)
        Me.status_Version.Text = "1.0.0"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(88, 19)
        Me.ToolStripStatusLabel8.Text = "Bridge Board:"
        '
        'status_bridge
        '
        Me.status_bridge.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.status_bridge.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.status_bridge.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.status_bridge.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.status_bridge.Name = "status_bridge"
        Me.status_bridge.Size = New System.Drawing.Size(112, 19)
        Me.status_bridge.Text = "No board detected"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(73, 19)
        Me.ToolStripStatusLabel2.Text = "Product ID:"
        '
        'status_product
        '
        Me.status_product.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.status_product.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.status_product.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.status_product.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.status_product.Name = "status_product"
        Me.status_product.Size = New System.Drawing.Size(37, 19)
        Me.status_product.Text = "0x00"
        Me.status_product.ToolTipText = "0x00 [7:0]"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(51, 19)
        Me.ToolStripStatusLabel1.Text = "Status:"
        '
        'status_error
        '
        Me.status_error.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.status_error.Name = "status_error"
        Me.status_error.Size = New System.Drawing.Size(34, 19)
        Me.status_error.Text = "Error"
        '
        'panel_monitor
        '
        Me.panel_monitor.BackColor = System.Drawing.Color.DimGray
        Me.panel_monitor.Controls.Add(Me.Label_connect)
        Me.panel_monitor.Controls.Add(Me.pic_connect)
        Me.panel_monitor.Controls.Add(Me.Label2)
        Me.panel_monitor.Controls.Add(Me.cbox_IC)
        Me.panel_monitor.Controls.Add(Me.Panel_status_B)
        Me.panel_monitor.Controls.Add(Me.Panel_status_C_E)
        Me.panel_monitor.Controls.Add(Me.Label5)
        Me.panel_monitor.Controls.Add(Me.Panel_status_A)
        Me.panel_monitor.Controls.Add(Me.Panel_status_D)
        Me.panel_monitor.Controls.Add(Me.btn_single_read)
        Me.panel_monitor.Controls.Add(Me.Panel4)
        Me.panel_monitor.Controls.Add(Me.Panel49)
        Me.panel_monitor.Location = New System.Drawing.Point(2, 4)
        Me.panel_monitor.Name = "panel_monitor"
        Me.panel_monitor.Size = New System.Drawing.Size(817, 133)
        Me.panel_monitor.TabIndex = 2302
        '
        'Label_connect
        '
        Me.Label_connect.AutoSize = True
        Me.Label_connect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_connect.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label_connect.Location = New System.Drawing.Point(700, 55)
        Me.Label_connect.Name = "Label_connect"
        Me.Label_connect.Size = New System.Drawing.Size(75, 15)
        Me.Label_connect.TabIndex = 4213
        Me.Label_connect.Text = "Connect fail!"
        '
        'pic_connect
        '
        Me.pic_connect.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_connect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_connect.Location = New System.Drawing.Point(684, 55)
        Me.pic_connect.Name = "pic_connect"
        Me.pic_connect.Size = New System.Drawing.Size(15, 15)
        Me.pic_connect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_connect.TabIndex = 4212
        Me.pic_connect.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.Location = New System.Drawing.Point(639, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 15)
        Me.Label2.TabIndex = 4211
        Me.Label2.Text = "Status:"
        '
        'cbox_IC
        '
        Me.cbox_IC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbox_IC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox_IC.FormattingEnabled = True
        Me.cbox_IC.Items.AddRange(New Object() {"RTQ5756A (2+1+1)", "RTQ5756B (1+1+1+1)", "RTQ5756C (3+1)", "RTQ5756D (4+0)", "RTQ5756E (2+2)"})
        Me.cbox_IC.Location = New System.Drawing.Point(641, 27)
        Me.cbox_IC.Name = "cbox_IC"
        Me.cbox_IC.Size = New System.Drawing.Size(157, 23)
        Me.cbox_IC.TabIndex = 4210
        '
        'Panel_status_B
        '
        Me.Panel_status_B.BackColor = System.Drawing.Color.DimGray
        Me.Panel_status_B.Controls.Add(Me.Panel328)
        Me.Panel_status_B.Controls.Add(Me.Panel103)
        Me.Panel_status_B.Controls.Add(Me.Panel329)
        Me.Panel_status_B.Controls.Add(Me.Panel331)
        Me.Panel_status_B.Controls.Add(Me.Panel332)
        Me.Panel_status_B.Controls.Add(Me.Panel106)
        Me.Panel_status_B.Controls.Add(Me.Panel108)
        Me.Panel_status_B.Controls.Add(Me.Panel109)
        Me.Panel_status_B.Controls.Add(Me.Panel330)
        Me.Panel_status_B.Controls.Add(Me.Panel110)
        Me.Panel_status_B.Controls.Add(Me.Panel111)
        Me.Panel_status_B.Controls.Add(Me.Panel107)
        Me.Panel_status_B.Controls.Add(Me.Panel112)
        Me.Panel_status_B.Controls.Add(Me.Panel113)
        Me.Panel_status_B.Controls.Add(Me.Panel119)
        Me.Panel_status_B.Controls.Add(Me.Panel118)
        Me.Panel_status_B.Controls.Add(Me.Panel120)
        Me.Panel_status_B.Controls.Add(Me.Panel114)
        Me.Panel_status_B.Controls.Add(Me.Panel121)
        Me.Panel_status_B.Controls.Add(Me.Panel122)
        Me.Panel_status_B.Controls.Add(Me.Panel123)
        Me.Panel_status_B.Controls.Add(Me.Panel116)
        Me.Panel_status_B.Controls.Add(Me.Panel115)
        Me.Panel_status_B.Controls.Add(Me.Panel117)
        Me.Panel_status_B.Location = New System.Drawing.Point(3, 3)
        Me.Panel_status_B.Name = "Panel_status_B"
        Me.Panel_status_B.Size = New System.Drawing.Size(521, 126)
        Me.Panel_status_B.TabIndex = 3510
        '
        'Panel328
        '
        Me.Panel328.BackColor = System.Drawing.Color.Ivory
        Me.Panel328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel328.Controls.Add(Me.pic_17_b6_B)
        Me.Panel328.Location = New System.Drawing.Point(411, 96)
        Me.Panel328.Name = "Panel328"
        Me.Panel328.Size = New System.Drawing.Size(95, 23)
        Me.Panel328.TabIndex = 3439
        '
        'pic_17_b6_B
        '
        Me.pic_17_b6_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_17_b6_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_17_b6_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_17_b6_B.Name = "pic_17_b6_B"
        Me.pic_17_b6_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_17_b6_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_17_b6_B.TabIndex = 2481
        Me.pic_17_b6_B.TabStop = False
        '
        'Panel103
        '
        Me.Panel103.BackColor = System.Drawing.Color.Ivory
        Me.Panel103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel103.Controls.Add(Me.pic_17_b4_B)
        Me.Panel103.Location = New System.Drawing.Point(411, 72)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(95, 23)
        Me.Panel103.TabIndex = 3434
        '
        'pic_17_b4_B
        '
        Me.pic_17_b4_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_17_b4_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_17_b4_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_17_b4_B.Name = "pic_17_b4_B"
        Me.pic_17_b4_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_17_b4_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_17_b4_B.TabIndex = 2481
        Me.pic_17_b4_B.TabStop = False
        '
        'Panel329
        '
        Me.Panel329.BackColor = System.Drawing.Color.Ivory
        Me.Panel329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel329.Controls.Add(Me.pic_16_b6_B)
        Me.Panel329.Location = New System.Drawing.Point(314, 96)
        Me.Panel329.Name = "Panel329"
        Me.Panel329.Size = New System.Drawing.Size(95, 23)
        Me.Panel329.TabIndex = 3438
        '
        'pic_16_b6_B
        '
        Me.pic_16_b6_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_16_b6_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_16_b6_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_16_b6_B.Name = "pic_16_b6_B"
        Me.pic_16_b6_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_16_b6_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_16_b6_B.TabIndex = 2481
        Me.pic_16_b6_B.TabStop = False
        '
        'Panel331
        '
        Me.Panel331.BackColor = System.Drawing.Color.Ivory
        Me.Panel331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel331.Controls.Add(Me.TextBox177)
        Me.Panel331.Location = New System.Drawing.Point(3, 96)
        Me.Panel331.Name = "Panel331"
        Me.Panel331.Size = New System.Drawing.Size(116, 23)
        Me.Panel331.TabIndex = 3436
        '
        'TextBox177
        '
        Me.TextBox177.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox177.BackColor = System.Drawing.Color.Ivory
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox177.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.Location = New System.Drawing.Point(0, 2)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ReadOnly = True
        Me.TextBox177.Size = New System.Drawing.Size(114, 14)
        Me.TextBox177.TabIndex = 2
        Me.TextBox177.Text = "OVER CURRENT"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel332
        '
        Me.Panel332.BackColor = System.Drawing.Color.Ivory
        Me.Panel332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel332.Controls.Add(Me.pic_14_b6_B)
        Me.Panel332.Location = New System.Drawing.Point(120, 96)
        Me.Panel332.Name = "Panel332"
        Me.Panel332.Size = New System.Drawing.Size(95, 23)
        Me.Panel332.TabIndex = 3435
        '
        'pic_14_b6_B
        '
        Me.pic_14_b6_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b6_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b6_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b6_B.Name = "pic_14_b6_B"
        Me.pic_14_b6_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b6_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b6_B.TabIndex = 2483
        Me.pic_14_b6_B.TabStop = False
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.Ivory
        Me.Panel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel106.Controls.Add(Me.pic_16_b4_B)
        Me.Panel106.Location = New System.Drawing.Point(314, 72)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(95, 23)
        Me.Panel106.TabIndex = 3433
        '
        'pic_16_b4_B
        '
        Me.pic_16_b4_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_16_b4_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_16_b4_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_16_b4_B.Name = "pic_16_b4_B"
        Me.pic_16_b4_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_16_b4_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_16_b4_B.TabIndex = 2481
        Me.pic_16_b4_B.TabStop = False
        '
        'Panel108
        '
        Me.Panel108.BackColor = System.Drawing.Color.Ivory
        Me.Panel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel108.Controls.Add(Me.TextBox104)
        Me.Panel108.Location = New System.Drawing.Point(3, 72)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(116, 23)
        Me.Panel108.TabIndex = 3431
        '
        'TextBox104
        '
        Me.TextBox104.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox104.BackColor = System.Drawing.Color.Ivory
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox104.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(0, 2)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(114, 14)
        Me.TextBox104.TabIndex = 2
        Me.TextBox104.Text = "UNDER VOLTAGE"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel109
        '
        Me.Panel109.BackColor = System.Drawing.Color.Ivory
        Me.Panel109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel109.Controls.Add(Me.pic_14_b4_B)
        Me.Panel109.Location = New System.Drawing.Point(120, 72)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(95, 23)
        Me.Panel109.TabIndex = 3430
        '
        'pic_14_b4_B
        '
        Me.pic_14_b4_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b4_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b4_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b4_B.Name = "pic_14_b4_B"
        Me.pic_14_b4_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b4_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b4_B.TabIndex = 2483
        Me.pic_14_b4_B.TabStop = False
        '
        'Panel330
        '
        Me.Panel330.BackColor = System.Drawing.Color.Ivory
        Me.Panel330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel330.Controls.Add(Me.pic_15_b6_B)
        Me.Panel330.Location = New System.Drawing.Point(217, 96)
        Me.Panel330.Name = "Panel330"
        Me.Panel330.Size = New System.Drawing.Size(95, 23)
        Me.Panel330.TabIndex = 3437
        '
        'pic_15_b6_B
        '
        Me.pic_15_b6_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_15_b6_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b6_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_15_b6_B.Name = "pic_15_b6_B"
        Me.pic_15_b6_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b6_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b6_B.TabIndex = 2481
        Me.pic_15_b6_B.TabStop = False
        '
        'Panel110
        '
        Me.Panel110.BackColor = System.Drawing.Color.LightYellow
        Me.Panel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel110.Controls.Add(Me.pic_17_b7_B)
        Me.Panel110.Location = New System.Drawing.Point(411, 24)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(95, 23)
        Me.Panel110.TabIndex = 3427
        '
        'pic_17_b7_B
        '
        Me.pic_17_b7_B.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_17_b7_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_17_b7_B.Location = New System.Drawing.Point(39, 3)
        Me.pic_17_b7_B.Name = "pic_17_b7_B"
        Me.pic_17_b7_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_17_b7_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_17_b7_B.TabIndex = 2483
        Me.pic_17_b7_B.TabStop = False
        '
        'Panel111
        '
        Me.Panel111.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel111.Controls.Add(Me.TextBox105)
        Me.Panel111.Location = New System.Drawing.Point(120, 3)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(95, 20)
        Me.Panel111.TabIndex = 3426
        '
        'TextBox105
        '
        Me.TextBox105.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox105.BackColor = System.Drawing.Color.DimGray
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox105.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox105.Location = New System.Drawing.Point(3, 2)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(87, 14)
        Me.TextBox105.TabIndex = 1
        Me.TextBox105.Text = "BUCK1 (0x14)"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel107
        '
        Me.Panel107.BackColor = System.Drawing.Color.Ivory
        Me.Panel107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel107.Controls.Add(Me.pic_15_b4_B)
        Me.Panel107.Location = New System.Drawing.Point(217, 72)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(95, 23)
        Me.Panel107.TabIndex = 3432
        '
        'pic_15_b4_B
        '
        Me.pic_15_b4_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_15_b4_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b4_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_15_b4_B.Name = "pic_15_b4_B"
        Me.pic_15_b4_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b4_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b4_B.TabIndex = 2481
        Me.pic_15_b4_B.TabStop = False
        '
        'Panel112
        '
        Me.Panel112.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel112.Controls.Add(Me.TextBox106)
        Me.Panel112.Location = New System.Drawing.Point(411, 3)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(95, 20)
        Me.Panel112.TabIndex = 3429
        '
        'TextBox106
        '
        Me.TextBox106.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox106.BackColor = System.Drawing.Color.DimGray
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox106.Location = New System.Drawing.Point(3, 2)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(87, 14)
        Me.TextBox106.TabIndex = 1
        Me.TextBox106.Text = "BUCK4 (0x17)"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel113
        '
        Me.Panel113.BackColor = System.Drawing.Color.LightYellow
        Me.Panel113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel113.Controls.Add(Me.pic_17_b5_B)
        Me.Panel113.Location = New System.Drawing.Point(411, 48)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(95, 23)
        Me.Panel113.TabIndex = 3428
        '
        'pic_17_b5_B
        '
        Me.pic_17_b5_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_17_b5_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_17_b5_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_17_b5_B.Name = "pic_17_b5_B"
        Me.pic_17_b5_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_17_b5_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_17_b5_B.TabIndex = 2481
        Me.pic_17_b5_B.TabStop = False
        '
        'Panel119
        '
        Me.Panel119.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel119.Controls.Add(Me.TextBox108)
        Me.Panel119.Location = New System.Drawing.Point(314, 3)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(95, 20)
        Me.Panel119.TabIndex = 3422
        '
        'TextBox108
        '
        Me.TextBox108.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox108.BackColor = System.Drawing.Color.DimGray
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox108.Location = New System.Drawing.Point(3, 2)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(87, 14)
        Me.TextBox108.TabIndex = 1
        Me.TextBox108.Text = "BUCK3 (0x16)"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel118
        '
        Me.Panel118.BackColor = System.Drawing.Color.LightYellow
        Me.Panel118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel118.Controls.Add(Me.pic_16_b5_B)
        Me.Panel118.Location = New System.Drawing.Point(314, 48)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(95, 23)
        Me.Panel118.TabIndex = 3424
        '
        'pic_16_b5_B
        '
        Me.pic_16_b5_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_16_b5_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_16_b5_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_16_b5_B.Name = "pic_16_b5_B"
        Me.pic_16_b5_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_16_b5_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_16_b5_B.TabIndex = 2481
        Me.pic_16_b5_B.TabStop = False
        '
        'Panel120
        '
        Me.Panel120.BackColor = System.Drawing.Color.LightYellow
        Me.Panel120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel120.Controls.Add(Me.pic_14_b7_B)
        Me.Panel120.Location = New System.Drawing.Point(120, 24)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(95, 23)
        Me.Panel120.TabIndex = 3416
        '
        'pic_14_b7_B
        '
        Me.pic_14_b7_B.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_14_b7_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b7_B.Location = New System.Drawing.Point(39, 3)
        Me.pic_14_b7_B.Name = "pic_14_b7_B"
        Me.pic_14_b7_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b7_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b7_B.TabIndex = 2484
        Me.pic_14_b7_B.TabStop = False
        '
        'Panel114
        '
        Me.Panel114.BackColor = System.Drawing.Color.LightYellow
        Me.Panel114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel114.Controls.Add(Me.pic_16_b7_B)
        Me.Panel114.Location = New System.Drawing.Point(314, 24)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(95, 23)
        Me.Panel114.TabIndex = 3423
        '
        'pic_16_b7_B
        '
        Me.pic_16_b7_B.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_16_b7_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_16_b7_B.Location = New System.Drawing.Point(39, 3)
        Me.pic_16_b7_B.Name = "pic_16_b7_B"
        Me.pic_16_b7_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_16_b7_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_16_b7_B.TabIndex = 2483
        Me.pic_16_b7_B.TabStop = False
        '
        'Panel121
        '
        Me.Panel121.BackColor = System.Drawing.Color.LightYellow
        Me.Panel121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel121.Controls.Add(Me.TextBox109)
        Me.Panel121.Location = New System.Drawing.Point(3, 24)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(116, 23)
        Me.Panel121.TabIndex = 3417
        '
        'TextBox109
        '
        Me.TextBox109.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox109.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(0, 3)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(114, 14)
        Me.TextBox109.TabIndex = 3
        Me.TextBox109.Text = "POWER GOOD"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel122
        '
        Me.Panel122.BackColor = System.Drawing.Color.LightYellow
        Me.Panel122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel122.Controls.Add(Me.TextBox110)
        Me.Panel122.Location = New System.Drawing.Point(3, 48)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(116, 23)
        Me.Panel122.TabIndex = 3419
        '
        'TextBox110
        '
        Me.TextBox110.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox110.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(0, 2)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(114, 14)
        Me.TextBox110.TabIndex = 2
        Me.TextBox110.Text = "OVER VOLTAGE"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel123
        '
        Me.Panel123.BackColor = System.Drawing.Color.LightYellow
        Me.Panel123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel123.Controls.Add(Me.pic_14_b5_B)
        Me.Panel123.Location = New System.Drawing.Point(120, 48)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(95, 23)
        Me.Panel123.TabIndex = 3418
        '
        'pic_14_b5_B
        '
        Me.pic_14_b5_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b5_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b5_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b5_B.Name = "pic_14_b5_B"
        Me.pic_14_b5_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b5_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b5_B.TabIndex = 2483
        Me.pic_14_b5_B.TabStop = False
        '
        'Panel116
        '
        Me.Panel116.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel116.Controls.Add(Me.TextBox107)
        Me.Panel116.Location = New System.Drawing.Point(217, 3)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(95, 20)
        Me.Panel116.TabIndex = 3425
        '
        'TextBox107
        '
        Me.TextBox107.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox107.BackColor = System.Drawing.Color.DimGray
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox107.Location = New System.Drawing.Point(3, 2)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(87, 14)
        Me.TextBox107.TabIndex = 1
        Me.TextBox107.Text = "BUCK2 (0x15)"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel115
        '
        Me.Panel115.BackColor = System.Drawing.Color.LightYellow
        Me.Panel115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel115.Controls.Add(Me.pic_15_b7_B)
        Me.Panel115.Location = New System.Drawing.Point(217, 24)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(95, 23)
        Me.Panel115.TabIndex = 3420
        '
        'pic_15_b7_B
        '
        Me.pic_15_b7_B.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_15_b7_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b7_B.Location = New System.Drawing.Point(39, 3)
        Me.pic_15_b7_B.Name = "pic_15_b7_B"
        Me.pic_15_b7_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b7_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b7_B.TabIndex = 2483
        Me.pic_15_b7_B.TabStop = False
        '
        'Panel117
        '
        Me.Panel117.BackColor = System.Drawing.Color.LightYellow
        Me.Panel117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel117.Controls.Add(Me.pic_15_b5_B)
        Me.Panel117.Location = New System.Drawing.Point(217, 48)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(95, 23)
        Me.Panel117.TabIndex = 3421
        '
        'pic_15_b5_B
        '
        Me.pic_15_b5_B.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_15_b5_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b5_B.Location = New System.Drawing.Point(39, 2)
        Me.pic_15_b5_B.Name = "pic_15_b5_B"
        Me.pic_15_b5_B.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b5_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b5_B.TabIndex = 2481
        Me.pic_15_b5_B.TabStop = False
        '
        'Panel_status_C_E
        '
        Me.Panel_status_C_E.BackColor = System.Drawing.Color.DimGray
        Me.Panel_status_C_E.Controls.Add(Me.Panel94)
        Me.Panel_status_C_E.Controls.Add(Me.Panel95)
        Me.Panel_status_C_E.Controls.Add(Me.Panel96)
        Me.Panel_status_C_E.Controls.Add(Me.Panel34)
        Me.Panel_status_C_E.Controls.Add(Me.Panel36)
        Me.Panel_status_C_E.Controls.Add(Me.Panel37)
        Me.Panel_status_C_E.Controls.Add(Me.Panel8)
        Me.Panel_status_C_E.Controls.Add(Me.Panel21)
        Me.Panel_status_C_E.Controls.Add(Me.Panel26)
        Me.Panel_status_C_E.Controls.Add(Me.Panel29)
        Me.Panel_status_C_E.Controls.Add(Me.Panel30)
        Me.Panel_status_C_E.Controls.Add(Me.Panel57)
        Me.Panel_status_C_E.Controls.Add(Me.Panel70)
        Me.Panel_status_C_E.Controls.Add(Me.Panel72)
        Me.Panel_status_C_E.Location = New System.Drawing.Point(3, 3)
        Me.Panel_status_C_E.Name = "Panel_status_C_E"
        Me.Panel_status_C_E.Size = New System.Drawing.Size(521, 126)
        Me.Panel_status_C_E.TabIndex = 3396
        '
        'Panel94
        '
        Me.Panel94.BackColor = System.Drawing.Color.Ivory
        Me.Panel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel94.Controls.Add(Me.pic_15_b6_C_E)
        Me.Panel94.Location = New System.Drawing.Point(217, 96)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(95, 23)
        Me.Panel94.TabIndex = 3439
        '
        'pic_15_b6_C_E
        '
        Me.pic_15_b6_C_E.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_15_b6_C_E.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b6_C_E.Location = New System.Drawing.Point(39, 2)
        Me.pic_15_b6_C_E.Name = "pic_15_b6_C_E"
        Me.pic_15_b6_C_E.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b6_C_E.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b6_C_E.TabIndex = 2481
        Me.pic_15_b6_C_E.TabStop = False
        '
        'Panel95
        '
        Me.Panel95.BackColor = System.Drawing.Color.Ivory
        Me.Panel95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel95.Controls.Add(Me.TextBox1)
        Me.Panel95.Location = New System.Drawing.Point(3, 96)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(116, 23)
        Me.Panel95.TabIndex = 3436
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.Ivory
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(0, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(114, 14)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "OVER CURRENT"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.Ivory
        Me.Panel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel96.Controls.Add(Me.pic_14_b6_C_E)
        Me.Panel96.Location = New System.Drawing.Point(120, 96)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(95, 23)
        Me.Panel96.TabIndex = 3435
        '
        'pic_14_b6_C_E
        '
        Me.pic_14_b6_C_E.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b6_C_E.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b6_C_E.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b6_C_E.Name = "pic_14_b6_C_E"
        Me.pic_14_b6_C_E.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b6_C_E.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b6_C_E.TabIndex = 2483
        Me.pic_14_b6_C_E.TabStop = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Ivory
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.pic_15_b4_C_E)
        Me.Panel34.Location = New System.Drawing.Point(217, 72)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(95, 23)
        Me.Panel34.TabIndex = 3433
        '
        'pic_15_b4_C_E
        '
        Me.pic_15_b4_C_E.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_15_b4_C_E.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b4_C_E.Location = New System.Drawing.Point(39, 2)
        Me.pic_15_b4_C_E.Name = "pic_15_b4_C_E"
        Me.pic_15_b4_C_E.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b4_C_E.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_15_b4_C_E.TabIndex = 2481
        Me.pic_15_b4_C_E.TabStop = False
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Ivory
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.TextBox20)
        Me.Panel36.Location = New System.Drawing.Point(3, 72)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(116, 23)
        Me.Panel36.TabIndex = 3431
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox20.BackColor = System.Drawing.Color.Ivory
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(0, 2)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(114, 14)
        Me.TextBox20.TabIndex = 2
        Me.TextBox20.Text = "UNDER VOLTAGE"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Ivory
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.pic_14_b4_C_E)
        Me.Panel37.Location = New System.Drawing.Point(120, 72)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(95, 23)
        Me.Panel37.TabIndex = 3430
        '
        'pic_14_b4_C_E
        '
        Me.pic_14_b4_C_E.BackColor = System.Drawing.Color.OrangeRed
        Me.pic_14_b4_C_E.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_14_b4_C_E.Location = New System.Drawing.Point(39, 2)
        Me.pic_14_b4_C_E.Name = "pic_14_b4_C_E"
        Me.pic_14_b4_C_E.Size = New System.Drawing.Size(15, 15)
        Me.pic_14_b4_C_E.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_14_b4_C_E.TabIndex = 2483
        Me.pic_14_b4_C_E.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.TextBox2)
        Me.Panel8.Location = New System.Drawing.Point(120, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(95, 20)
        Me.Panel8.TabIndex = 3426
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.Color.DimGray
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Location = New System.Drawing.Point(3, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(87, 14)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Text = "BUCK1 (0x14)"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.LightYellow
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.pic_15_b7_C_E)
        Me.Panel21.Location = New System.Drawing.Point(217, 24)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(95, 23)
        Me.Panel21.TabIndex = 3423
        '
        'pic_15_b7_C_E
        '
        Me.pic_15_b7_C_E.BackColor = System.Drawing.Color.LawnGreen
        Me.pic_15_b7_C_E.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_15_b7_C_E.Location = New System.Drawing.Point(39, 3)
        Me.pic_15_b7_C_E.Name = "pic_15_b7_C_E"
        Me.pic_15_b7_C_E.Size = New System.Drawing.Size(15, 15)
        Me.pic_15_b7_C_E.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage

    End Sub

End Class
